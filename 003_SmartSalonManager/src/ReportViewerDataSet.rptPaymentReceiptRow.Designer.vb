Option Strict Off
Option Explicit On

Partial Public Class ReportViewerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rptGiftCertificatesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusinessPhoneFax() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptGiftCertificates.BusinessPhoneFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessPhoneFax' in table 'rptGiftCertificates' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptGiftCertificates.BusinessPhoneFaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusinessEmailAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptGiftCertificates.BusinessEmailAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessEmailAddress' in table 'rptGiftCertificates' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptGiftCertificates.BusinessEmailAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusinessWebsite() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptGiftCertificates.BusinessWebsiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessWebsite' in table 'rptGiftCertificates' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptGiftCertificates.BusinessWebsiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptGiftCertificates.CustomerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerName' in table 'rptGiftCertificates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptGiftCertificates.CustomerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerStreet() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptGiftCertificates.CustomerStreetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerStreet' in table 'rptGiftCertificates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptGiftCertificates.CustomerStreetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerCityStatePostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptGiftCertificates.CustomerCityStatePostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerCityStatePostalCode' in table 'rptGiftCertificate"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptGiftCertificates.CustomerCityStatePostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptGiftCertificates.CustomerPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerPhone' in table 'rptGiftCertificates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptGiftCertificates.CustomerPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CurrentGiftCertNumber() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerptGiftCertificates.CurrentGiftCertNumberColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentGiftCertNumber' in table 'rptGiftCertificates' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptGiftCertificates.CurrentGiftCertNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerptGiftCertificates.AmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount' in table 'rptGiftCertificates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptGiftCertificates.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expires() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerptGiftCertificates.ExpiresColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expires' in table 'rptGiftCertificates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptGiftCertificates.ExpiresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tablerptGiftCertificates.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tablerptGiftCertificates.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusinessNameNull() As Boolean
            Return Me.IsNull(Me.tablerptGiftCertificates.BusinessNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusinessNameNull()
            Me(Me.tablerptGiftCertificates.BusinessNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusinessStreetNull() As Boolean
            Return Me.IsNull(Me.tablerptGiftCertificates.BusinessStreetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusinessStreetNull()
            Me(Me.tablerptGiftCertificates.BusinessStreetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusinessCityStatePostalCodeNull() As Boolean
            Return Me.IsNull(Me.tablerptGiftCertificates.BusinessCityStatePostalCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusinessCityStatePostalCodeNull()
            Me(Me.tablerptGiftCertificates.BusinessCityStatePostalCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusinessPhoneFaxNull() As Boolean
            Return Me.IsNull(Me.tablerptGiftCertificates.BusinessPhoneFaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusinessPhoneFaxNull()
            Me(Me.tablerptGiftCertificates.BusinessPhoneFaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusinessEmailAddressNull() As Boolean
            Return Me.IsNull(Me.tablerptGiftCertificates.BusinessEmailAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusinessEmailAddressNull()
            Me(Me.tablerptGiftCertificates.BusinessEmailAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusinessWebsiteNull() As Boolean
            Return Me.IsNull(Me.tablerptGiftCertificates.BusinessWebsiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusinessWebsiteNull()
            Me(Me.tablerptGiftCertificates.BusinessWebsiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerNameNull() As Boolean
            Return Me.IsNull(Me.tablerptGiftCertificates.CustomerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerNameNull()
            Me(Me.tablerptGiftCertificates.CustomerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerStreetNull() As Boolean
            Return Me.IsNull(Me.tablerptGiftCertificates.CustomerStreetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerStreetNull()
            Me(Me.tablerptGiftCertificates.CustomerStreetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerCityStatePostalCodeNull() As Boolean
            Return Me.IsNull(Me.tablerptGiftCertificates.CustomerCityStatePostalCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerCityStatePostalCodeNull()
            Me(Me.tablerptGiftCertificates.CustomerCityStatePostalCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerPhoneNull() As Boolean
            Return Me.IsNull(Me.tablerptGiftCertificates.CustomerPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerPhoneNull()
            Me(Me.tablerptGiftCertificates.CustomerPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurrentGiftCertNumberNull() As Boolean
            Return Me.IsNull(Me.tablerptGiftCertificates.CurrentGiftCertNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurrentGiftCertNumberNull()
            Me(Me.tablerptGiftCertificates.CurrentGiftCertNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmountNull() As Boolean
            Return Me.IsNull(Me.tablerptGiftCertificates.AmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmountNull()
            Me(Me.tablerptGiftCertificates.AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpiresNull() As Boolean
            Return Me.IsNull(Me.tablerptGiftCertificates.ExpiresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpiresNull()
            Me(Me.tablerptGiftCertificates.ExpiresColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class rptPaymentReceiptRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerptPaymentReceipt = CType(Me.Table,rptPaymentReceiptDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'rptPaymentReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptPaymentReceipt.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatePrinted() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.DatePrintedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatePrinted' in table 'rptPaymentReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptPaymentReceipt.DatePrintedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusinessName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.BusinessNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessName' in table 'rptPaymentReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptPaymentReceipt.BusinessNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusinessStreet() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.BusinessStreetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessStreet' in table 'rptPaymentReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptPaymentReceipt.BusinessStreetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusinessCityStatePostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.BusinessCityStatePostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessCityStatePostalCode' in table 'rptPaymentReceipt'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptPaymentReceipt.BusinessCityStatePostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusinessPhoneFax() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.BusinessPhoneFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessPhoneFax' in table 'rptPaymentReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptPaymentReceipt.BusinessPhoneFaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusinessEmailAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.BusinessEmailAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessEmailAddress' in table 'rptPaymentReceipt' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptPaymentReceipt.BusinessEmailAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusinessWebsite() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.BusinessWebsiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessWebsite' in table 'rptPaymentReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptPaymentReceipt.BusinessWebsiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.CustomerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerName' in table 'rptPaymentReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptPaymentReceipt.CustomerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerStreet() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.CustomerStreetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerStreet' in table 'rptPaymentReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptPaymentReceipt.CustomerStreetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerCityStatePostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.CustomerCityStatePostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerCityStatePostalCode' in table 'rptPaymentReceipt' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptPaymentReceipt.CustomerCityStatePostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.CustomerEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerEmail' in table 'rptPaymentReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptPaymentReceipt.CustomerEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TTLProducts() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.TTLProductsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TTLProducts' in table 'rptPaymentReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptPaymentReceipt.TTLProductsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TTlServices() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.TTlServicesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TTlServices' in table 'rptPaymentReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptPaymentReceipt.TTlServicesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TTLTax1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.TTLTax1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TTLTax1' in table 'rptPaymentReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptPaymentReceipt.TTLTax1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TTLTax2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.TTLTax2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TTLTax2' in table 'rptPaymentReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptPaymentReceipt.TTLTax2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TTLTTL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.TTLTTLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TTLTTL' in table 'rptPaymentReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptPaymentReceipt.TTLTTLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaidText() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.PaidTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaidText' in table 'rptPaymentReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptPaymentReceipt.PaidTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax1Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.Tax1NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax1Name' in table 'rptPaymentReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptPaymentReceipt.Tax1NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax2Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.Tax2NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax2Name' in table 'rptPaymentReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptPaymentReceipt.Tax2NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Footer() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.FooterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Footer' in table 'rptPaymentReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptPaymentReceipt.FooterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrderNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.OrderNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrderNumber' in table 'rptPaymentReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptPaymentReceipt.OrderNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.QtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Qty' in table 'rptPaymentReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptPaymentReceipt.QtyColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
