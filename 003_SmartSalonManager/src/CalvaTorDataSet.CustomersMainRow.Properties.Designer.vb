Option Strict Off
Option Explicit On

Partial Public Class CalvaTorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rptGiftCertificatesmelraVioRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerptGiftCertificatesmelraVio.AmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount' in table 'rptGiftCertificatesmelraVio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptGiftCertificatesmelraVio.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expires() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerptGiftCertificatesmelraVio.ExpiresColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expires' in table 'rptGiftCertificatesmelraVio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptGiftCertificatesmelraVio.ExpiresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tablerptGiftCertificatesmelraVio.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tablerptGiftCertificatesmelraVio.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusinessNameNull() As Boolean
            Return Me.IsNull(Me.tablerptGiftCertificatesmelraVio.BusinessNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusinessNameNull()
            Me(Me.tablerptGiftCertificatesmelraVio.BusinessNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusinessStreetNull() As Boolean
            Return Me.IsNull(Me.tablerptGiftCertificatesmelraVio.BusinessStreetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusinessStreetNull()
            Me(Me.tablerptGiftCertificatesmelraVio.BusinessStreetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusinessCityStatePostalCodeNull() As Boolean
            Return Me.IsNull(Me.tablerptGiftCertificatesmelraVio.BusinessCityStatePostalCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusinessCityStatePostalCodeNull()
            Me(Me.tablerptGiftCertificatesmelraVio.BusinessCityStatePostalCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusinessPhoneFaxNull() As Boolean
            Return Me.IsNull(Me.tablerptGiftCertificatesmelraVio.BusinessPhoneFaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusinessPhoneFaxNull()
            Me(Me.tablerptGiftCertificatesmelraVio.BusinessPhoneFaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusinessEmailAddressNull() As Boolean
            Return Me.IsNull(Me.tablerptGiftCertificatesmelraVio.BusinessEmailAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusinessEmailAddressNull()
            Me(Me.tablerptGiftCertificatesmelraVio.BusinessEmailAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusinessWebsiteNull() As Boolean
            Return Me.IsNull(Me.tablerptGiftCertificatesmelraVio.BusinessWebsiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusinessWebsiteNull()
            Me(Me.tablerptGiftCertificatesmelraVio.BusinessWebsiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerNameNull() As Boolean
            Return Me.IsNull(Me.tablerptGiftCertificatesmelraVio.CustomerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerNameNull()
            Me(Me.tablerptGiftCertificatesmelraVio.CustomerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerStreetNull() As Boolean
            Return Me.IsNull(Me.tablerptGiftCertificatesmelraVio.CustomerStreetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerStreetNull()
            Me(Me.tablerptGiftCertificatesmelraVio.CustomerStreetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerCityStatePostalCodeNull() As Boolean
            Return Me.IsNull(Me.tablerptGiftCertificatesmelraVio.CustomerCityStatePostalCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerCityStatePostalCodeNull()
            Me(Me.tablerptGiftCertificatesmelraVio.CustomerCityStatePostalCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerPhoneNull() As Boolean
            Return Me.IsNull(Me.tablerptGiftCertificatesmelraVio.CustomerPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerPhoneNull()
            Me(Me.tablerptGiftCertificatesmelraVio.CustomerPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurrentGiftCertNumberNull() As Boolean
            Return Me.IsNull(Me.tablerptGiftCertificatesmelraVio.CurrentGiftCertNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurrentGiftCertNumberNull()
            Me(Me.tablerptGiftCertificatesmelraVio.CurrentGiftCertNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmountNull() As Boolean
            Return Me.IsNull(Me.tablerptGiftCertificatesmelraVio.AmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmountNull()
            Me(Me.tablerptGiftCertificatesmelraVio.AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpiresNull() As Boolean
            Return Me.IsNull(Me.tablerptGiftCertificatesmelraVio.ExpiresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpiresNull()
            Me(Me.tablerptGiftCertificatesmelraVio.ExpiresColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CustomersMainRow
        Inherits Global.System.Data.DataRow
        
        Private tableCustomersMain As CustomersMainDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCustomersMain = CType(Me.Table,CustomersMainDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OnlineCustID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.OnlineCustIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnlineCustID' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.OnlineCustIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstName' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.LastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastName' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FullName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.FullNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullName' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.FullNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Category() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.CategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Category' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.CategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HomePhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.HomePhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HomePhone' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.HomePhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WorkPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.WorkPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WorkPhone' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.WorkPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CellPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.CellPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CellPhone' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.CellPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pager() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.PagerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pager' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.PagerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.ContactPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactPhone' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.ContactPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Street() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.StreetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Street' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.StreetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Street2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.Street2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Street2' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.Street2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Street3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.Street3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Street3' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.Street3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.PostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalCode' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.PostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirstVisit() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.FirstVisitColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstVisit' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.FirstVisitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Birthday() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.BirthdayColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Birthday' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.BirthdayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Anniversary() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.AnniversaryColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anniversary' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.AnniversaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpecialDay() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.SpecialDayColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpecialDay' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.SpecialDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Payments() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.PaymentsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Payments' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.PaymentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comments() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.CommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comments' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.CommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CityStateZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.CityStateZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CityStateZip' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.CityStateZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReferredBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.ReferredByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReferredBy' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.ReferredByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxID() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.TaxIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxID' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.TaxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PartsMarkup() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.PartsMarkupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartsMarkup' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.PartsMarkupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LaborRate() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.LaborRateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LaborRate' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.LaborRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxExempt() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.TaxExemptColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxExempt' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.TaxExemptColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
