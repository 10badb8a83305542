Partial Public Class CalvaTorDataSetSQL
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CustomersMainRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillChargeLimit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.BillChargeLimitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillChargeLimit' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.BillChargeLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillAttention() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.BillAttentionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillAttention' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.BillAttentionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillTerms() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.BillTermsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillTerms' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.BillTermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxExemptID() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.TaxExemptIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxExemptID' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.TaxExemptIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Terms() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.TermsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terms' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.TermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnableOnline() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.EnableOnlineColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableOnline' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.EnableOnlineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LID() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.LIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LID' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.LIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Password() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.PasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastLogin() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.LastLoginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastLogin' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.LastLoginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PreferredEmployeeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.PreferredEmployeeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreferredEmployeeID' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.PreferredEmployeeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PartsDiscount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.PartsDiscountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartsDiscount' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.PartsDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LaborDiscount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.LaborDiscountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LaborDiscount' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.LaborDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductDiscount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.ProductDiscountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductDiscount' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.ProductDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ServiceDiscount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.ServiceDiscountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServiceDiscount' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.ServiceDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDiscount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.OtherDiscountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDiscount' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.OtherDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImageName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.ImageNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImageName' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.ImageNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gender() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.GenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gender' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.GenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnableApptMessage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.EnableApptMessageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableApptMessage' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.EnableApptMessageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ApptMessage() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.ApptMessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApptMessage' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.ApptMessageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoyaltyPoints() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.LoyaltyPointsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoyaltyPoints' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.LoyaltyPointsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AppID() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.AppIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppID' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.AppIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Upload() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.UploadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Upload' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.UploadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Uploaded() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.UploadedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uploaded' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.UploadedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImageNameMain() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.ImageNameMainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImageNameMain' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.ImageNameMainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImageNameBefore() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.ImageNameBeforeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImageNameBefore' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.ImageNameBeforeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImageNameAfter() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.ImageNameAfterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImageNameAfter' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.ImageNameAfterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnableCustomerApptMsg() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.EnableCustomerApptMsgColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableCustomerApptMsg' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.EnableCustomerApptMsgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerApptMessage() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.CustomerApptMessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerApptMessage' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.CustomerApptMessageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoyaltyPointsExpireDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.LoyaltyPointsExpireDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoyaltyPointsExpireDate' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.LoyaltyPointsExpireDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOnlineCustIDNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.OnlineCustIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOnlineCustIDNull()
            Me(Me.tableCustomersMain.OnlineCustIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemTypeNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.ItemTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemTypeNull()
            Me(Me.tableCustomersMain.ItemTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tableCustomersMain.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirstNameNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.FirstNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirstNameNull()
            Me(Me.tableCustomersMain.FirstNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastNameNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.LastNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastNameNull()
            Me(Me.tableCustomersMain.LastNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFullNameNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.FullNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFullNameNull()
            Me(Me.tableCustomersMain.FullNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCategoryNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.CategoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCategoryNull()
            Me(Me.tableCustomersMain.CategoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHomePhoneNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.HomePhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHomePhoneNull()
            Me(Me.tableCustomersMain.HomePhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWorkPhoneNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.WorkPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWorkPhoneNull()
            Me(Me.tableCustomersMain.WorkPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCellPhoneNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.CellPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCellPhoneNull()
            Me(Me.tableCustomersMain.CellPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPagerNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.PagerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPagerNull()
            Me(Me.tableCustomersMain.PagerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactPhoneNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.ContactPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactPhoneNull()
            Me(Me.tableCustomersMain.ContactPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStreetNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.StreetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStreetNull()
            Me(Me.tableCustomersMain.StreetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStreet2Null() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.Street2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStreet2Null()
            Me(Me.tableCustomersMain.Street2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStreet3Null() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.Street3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStreet3Null()
            Me(Me.tableCustomersMain.Street3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCityNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.CityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCityNull()
            Me(Me.tableCustomersMain.CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStateNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.StateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStateNull()
            Me(Me.tableCustomersMain.StateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostalCodeNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.PostalCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostalCodeNull()
            Me(Me.tableCustomersMain.PostalCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tableCustomersMain.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirstVisitNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.FirstVisitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirstVisitNull()
            Me(Me.tableCustomersMain.FirstVisitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirthdayNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.BirthdayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirthdayNull()
            Me(Me.tableCustomersMain.BirthdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnniversaryNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.AnniversaryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnniversaryNull()
            Me(Me.tableCustomersMain.AnniversaryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecialDayNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.SpecialDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecialDayNull()
            Me(Me.tableCustomersMain.SpecialDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaymentsNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.PaymentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaymentsNull()
            Me(Me.tableCustomersMain.PaymentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCommentsNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.CommentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCommentsNull()
            Me(Me.tableCustomersMain.CommentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCityStateZipNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.CityStateZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCityStateZipNull()
            Me(Me.tableCustomersMain.CityStateZipColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
