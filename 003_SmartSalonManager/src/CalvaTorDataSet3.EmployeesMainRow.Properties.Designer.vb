Option Strict Off
Option Explicit On

Partial Public Class CalvaTorDataSet3
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CustomersMainRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBillAttentionNull()
            Me(Me.tableCustomersMain.BillAttentionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBillTermsNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.BillTermsColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBillTermsNull()
            Me(Me.tableCustomersMain.BillTermsColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTaxExemptIDNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.TaxExemptIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTaxExemptIDNull()
            Me(Me.tableCustomersMain.TaxExemptIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTermsNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.TermsColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTermsNull()
            Me(Me.tableCustomersMain.TermsColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEnableOnlineNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.EnableOnlineColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEnableOnlineNull()
            Me(Me.tableCustomersMain.EnableOnlineColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLIDNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.LIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLIDNull()
            Me(Me.tableCustomersMain.LIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLastLoginNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.LastLoginColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLastLoginNull()
            Me(Me.tableCustomersMain.LastLoginColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPreferredEmployeeIDNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.PreferredEmployeeIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPreferredEmployeeIDNull()
            Me(Me.tableCustomersMain.PreferredEmployeeIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPartsDiscountNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.PartsDiscountColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPartsDiscountNull()
            Me(Me.tableCustomersMain.PartsDiscountColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLaborDiscountNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.LaborDiscountColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLaborDiscountNull()
            Me(Me.tableCustomersMain.LaborDiscountColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsProductDiscountNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.ProductDiscountColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetProductDiscountNull()
            Me(Me.tableCustomersMain.ProductDiscountColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsServiceDiscountNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.ServiceDiscountColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetServiceDiscountNull()
            Me(Me.tableCustomersMain.ServiceDiscountColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsOtherDiscountNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.OtherDiscountColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetOtherDiscountNull()
            Me(Me.tableCustomersMain.OtherDiscountColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsImageNameNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.ImageNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetImageNameNull()
            Me(Me.tableCustomersMain.ImageNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGenderNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.GenderColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGenderNull()
            Me(Me.tableCustomersMain.GenderColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEnableApptMessageNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.EnableApptMessageColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEnableApptMessageNull()
            Me(Me.tableCustomersMain.EnableApptMessageColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsApptMessageNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.ApptMessageColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetApptMessageNull()
            Me(Me.tableCustomersMain.ApptMessageColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLoyaltyPointsNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.LoyaltyPointsColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLoyaltyPointsNull()
            Me(Me.tableCustomersMain.LoyaltyPointsColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAppIDNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.AppIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAppIDNull()
            Me(Me.tableCustomersMain.AppIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUploadNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.UploadColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUploadNull()
            Me(Me.tableCustomersMain.UploadColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUploadedNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.UploadedColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUploadedNull()
            Me(Me.tableCustomersMain.UploadedColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsImageNameMainNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.ImageNameMainColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetImageNameMainNull()
            Me(Me.tableCustomersMain.ImageNameMainColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsImageNameBeforeNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.ImageNameBeforeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetImageNameBeforeNull()
            Me(Me.tableCustomersMain.ImageNameBeforeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsImageNameAfterNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.ImageNameAfterColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetImageNameAfterNull()
            Me(Me.tableCustomersMain.ImageNameAfterColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEnableCustomerApptMsgNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.EnableCustomerApptMsgColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEnableCustomerApptMsgNull()
            Me(Me.tableCustomersMain.EnableCustomerApptMsgColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCustomerApptMessageNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.CustomerApptMessageColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCustomerApptMessageNull()
            Me(Me.tableCustomersMain.CustomerApptMessageColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAgeGroupNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.AgeGroupColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAgeGroupNull()
            Me(Me.tableCustomersMain.AgeGroupColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSkinTypeNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.SkinTypeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSkinTypeNull()
            Me(Me.tableCustomersMain.SkinTypeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLastVisitNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.LastVisitColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLastVisitNull()
            Me(Me.tableCustomersMain.LastVisitColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class EmployeesMainRow
        Inherits Global.System.Data.DataRow

        Private tableEmployeesMain As EmployeesMainDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEmployeesMain = CType(Me.Table, EmployeesMainDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableEmployeesMain.IDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableEmployeesMain.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OnlineCustID() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableEmployeesMain.OnlineCustIDColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnlineCustID' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableEmployeesMain.OnlineCustIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FirstName() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployeesMain.FirstNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstName' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEmployeesMain.FirstNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MiddleInitial() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployeesMain.MiddleInitialColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MiddleInitial' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEmployeesMain.MiddleInitialColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LastName() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployeesMain.LastNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastName' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEmployeesMain.LastNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FullName() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployeesMain.FullNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullName' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEmployeesMain.FullNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Address() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployeesMain.AddressColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEmployeesMain.AddressColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property City() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployeesMain.CityColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEmployeesMain.CityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property State() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployeesMain.StateColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEmployeesMain.StateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PostalCode() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployeesMain.PostalCodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalCode' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEmployeesMain.PostalCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Category() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployeesMain.CategoryColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Category' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEmployeesMain.CategoryColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FullAddress() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployeesMain.FullAddressColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullAddress' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEmployeesMain.FullAddressColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property HomePhone() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployeesMain.HomePhoneColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HomePhone' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEmployeesMain.HomePhoneColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CellPhone() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployeesMain.CellPhoneColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CellPhone' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEmployeesMain.CellPhoneColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Email() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployeesMain.EmailColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEmployeesMain.EmailColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EnableOnline() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableEmployeesMain.EnableOnlineColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableOnline' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableEmployeesMain.EnableOnlineColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ServiceCommission() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableEmployeesMain.ServiceCommissionColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServiceCommission' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableEmployeesMain.ServiceCommissionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ProductCommission() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableEmployeesMain.ProductCommissionColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductCommission' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableEmployeesMain.ProductCommissionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ImageName() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployeesMain.ImageNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImageName' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEmployeesMain.ImageNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LoginID() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployeesMain.LoginIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoginID' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEmployeesMain.LoginIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SocialSecurityNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployeesMain.SocialSecurityNumberColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocialSecurityNumber' in table 'EmployeesMain' is DBNull." & _
                            "", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEmployeesMain.SocialSecurityNumberColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AppID() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployeesMain.AppIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppID' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEmployeesMain.AppIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PIN() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployeesMain.PINColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PIN' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEmployeesMain.PINColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property XChargeMerchantID() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployeesMain.XChargeMerchantIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'XChargeMerchantID' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEmployeesMain.XChargeMerchantIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Inactive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableEmployeesMain.InactiveColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inactive' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableEmployeesMain.InactiveColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BirthDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableEmployeesMain.BirthDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BirthDate' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableEmployeesMain.BirthDateColumn) = value
            End Set
        End Property

    End Class

End Class
