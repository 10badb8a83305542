Option Strict Off
Option Explicit On

Partial Public Class CalvaTorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CustomersMainRow
        Inherits Global.System.Data.DataRow
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReferredByNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.ReferredByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReferredByNull()
            Me(Me.tableCustomersMain.ReferredByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxIDNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.TaxIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxIDNull()
            Me(Me.tableCustomersMain.TaxIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPartsMarkupNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.PartsMarkupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPartsMarkupNull()
            Me(Me.tableCustomersMain.PartsMarkupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLaborRateNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.LaborRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLaborRateNull()
            Me(Me.tableCustomersMain.LaborRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableCustomersMain.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxExemptNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.TaxExemptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxExemptNull()
            Me(Me.tableCustomersMain.TaxExemptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWebsiteNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.WebsiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWebsiteNull()
            Me(Me.tableCustomersMain.WebsiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccountNumberNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.AccountNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccountNumberNull()
            Me(Me.tableCustomersMain.AccountNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillNameNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.BillNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillNameNull()
            Me(Me.tableCustomersMain.BillNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillStreetNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.BillStreetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillStreetNull()
            Me(Me.tableCustomersMain.BillStreetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillCityNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.BillCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillCityNull()
            Me(Me.tableCustomersMain.BillCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillStateNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.BillStateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillStateNull()
            Me(Me.tableCustomersMain.BillStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillPostalCodeNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.BillPostalCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillPostalCodeNull()
            Me(Me.tableCustomersMain.BillPostalCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillChargeLimitNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.BillChargeLimitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillChargeLimitNull()
            Me(Me.tableCustomersMain.BillChargeLimitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillAttentionNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.BillAttentionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillAttentionNull()
            Me(Me.tableCustomersMain.BillAttentionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillTermsNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.BillTermsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillTermsNull()
            Me(Me.tableCustomersMain.BillTermsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxExemptIDNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.TaxExemptIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxExemptIDNull()
            Me(Me.tableCustomersMain.TaxExemptIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTermsNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.TermsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTermsNull()
            Me(Me.tableCustomersMain.TermsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIDNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.LIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIDNull()
            Me(Me.tableCustomersMain.LIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPasswordNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.PasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPasswordNull()
            Me(Me.tableCustomersMain.PasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastLoginNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.LastLoginColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastLoginNull()
            Me(Me.tableCustomersMain.LastLoginColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPreferredEmployeeIDNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.PreferredEmployeeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPreferredEmployeeIDNull()
            Me(Me.tableCustomersMain.PreferredEmployeeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPartsDiscountNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.PartsDiscountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPartsDiscountNull()
            Me(Me.tableCustomersMain.PartsDiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLaborDiscountNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.LaborDiscountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLaborDiscountNull()
            Me(Me.tableCustomersMain.LaborDiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDiscountNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.OtherDiscountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDiscountNull()
            Me(Me.tableCustomersMain.OtherDiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImageNameNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.ImageNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImageNameNull()
            Me(Me.tableCustomersMain.ImageNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGenderNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.GenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGenderNull()
            Me(Me.tableCustomersMain.GenderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnableApptMessageNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.EnableApptMessageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnableApptMessageNull()
            Me(Me.tableCustomersMain.EnableApptMessageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsApptMessageNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.ApptMessageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetApptMessageNull()
            Me(Me.tableCustomersMain.ApptMessageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoyaltyPointsNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.LoyaltyPointsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoyaltyPointsNull()
            Me(Me.tableCustomersMain.LoyaltyPointsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAppIDNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.AppIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAppIDNull()
            Me(Me.tableCustomersMain.AppIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUploadNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.UploadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUploadNull()
            Me(Me.tableCustomersMain.UploadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUploadedNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.UploadedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUploadedNull()
            Me(Me.tableCustomersMain.UploadedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImageNameMainNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.ImageNameMainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImageNameMainNull()
            Me(Me.tableCustomersMain.ImageNameMainColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImageNameBeforeNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.ImageNameBeforeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImageNameBeforeNull()
            Me(Me.tableCustomersMain.ImageNameBeforeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImageNameAfterNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.ImageNameAfterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImageNameAfterNull()
            Me(Me.tableCustomersMain.ImageNameAfterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemTypeNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.ItemTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemTypeNull()
            Me(Me.tableCustomersMain.ItemTypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class rptCustomerLastVisitmelraVioRow
        Inherits Global.System.Data.DataRow
        
        Private tablerptCustomerLastVisitmelraVio As rptCustomerLastVisitmelraVioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerptCustomerLastVisitmelraVio = CType(Me.Table,rptCustomerLastVisitmelraVioDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerptCustomerLastVisitmelraVio.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'rptCustomerLastVisitmelraVio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCustomerLastVisitmelraVio.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FullName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptCustomerLastVisitmelraVio.FullNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullName' in table 'rptCustomerLastVisitmelraVio' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCustomerLastVisitmelraVio.FullNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptCustomerLastVisitmelraVio.ContactPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactPhone' in table 'rptCustomerLastVisitmelraVio' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCustomerLastVisitmelraVio.ContactPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastVisit() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerptCustomerLastVisitmelraVio.LastVisitColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastVisit' in table 'rptCustomerLastVisitmelraVio' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCustomerLastVisitmelraVio.LastVisitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptCustomerLastVisitmelraVio.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'rptCustomerLastVisitmelraVio' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCustomerLastVisitmelraVio.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tablerptCustomerLastVisitmelraVio.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tablerptCustomerLastVisitmelraVio.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFullNameNull() As Boolean
            Return Me.IsNull(Me.tablerptCustomerLastVisitmelraVio.FullNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFullNameNull()
            Me(Me.tablerptCustomerLastVisitmelraVio.FullNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactPhoneNull() As Boolean
            Return Me.IsNull(Me.tablerptCustomerLastVisitmelraVio.ContactPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactPhoneNull()
            Me(Me.tablerptCustomerLastVisitmelraVio.ContactPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastVisitNull() As Boolean
            Return Me.IsNull(Me.tablerptCustomerLastVisitmelraVio.LastVisitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastVisitNull()
            Me(Me.tablerptCustomerLastVisitmelraVio.LastVisitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tablerptCustomerLastVisitmelraVio.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tablerptCustomerLastVisitmelraVio.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class rptNoShowsmelraVioRow
        Inherits Global.System.Data.DataRow
        
        Private tablerptNoShowsmelraVio As rptNoShowsmelraVioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerptNoShowsmelraVio = CType(Me.Table,rptNoShowsmelraVioDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerptNoShowsmelraVio.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'rptNoShowsmelraVio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptNoShowsmelraVio.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoShowDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerptNoShowsmelraVio.NoShowDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoShowDate' in table 'rptNoShowsmelraVio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptNoShowsmelraVio.NoShowDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoShowTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerptNoShowsmelraVio.NoShowTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoShowTime' in table 'rptNoShowsmelraVio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptNoShowsmelraVio.NoShowTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FullName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptNoShowsmelraVio.FullNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullName' in table 'rptNoShowsmelraVio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptNoShowsmelraVio.FullNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Services() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptNoShowsmelraVio.ServicesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Services' in table 'rptNoShowsmelraVio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptNoShowsmelraVio.ServicesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptNoShowsmelraVio.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'rptNoShowsmelraVio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptNoShowsmelraVio.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tablerptNoShowsmelraVio.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tablerptNoShowsmelraVio.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoShowDateNull() As Boolean
            Return Me.IsNull(Me.tablerptNoShowsmelraVio.NoShowDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoShowDateNull()
            Me(Me.tablerptNoShowsmelraVio.NoShowDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoShowTimeNull() As Boolean
            Return Me.IsNull(Me.tablerptNoShowsmelraVio.NoShowTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoShowTimeNull()
            Me(Me.tablerptNoShowsmelraVio.NoShowTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFullNameNull() As Boolean
            Return Me.IsNull(Me.tablerptNoShowsmelraVio.FullNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFullNameNull()
            Me(Me.tablerptNoShowsmelraVio.FullNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsServicesNull() As Boolean
            Return Me.IsNull(Me.tablerptNoShowsmelraVio.ServicesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetServicesNull()
            Me(Me.tablerptNoShowsmelraVio.ServicesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
