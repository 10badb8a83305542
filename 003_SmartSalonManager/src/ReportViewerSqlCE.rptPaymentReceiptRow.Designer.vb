Partial Public Class ReportViewerSqlCE
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rptSalesByCategoryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AmtPaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerptSalesByCategory.AmtPaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmtPaid' in table 'rptSalesByCategory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptSalesByCategory.AmtPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusinessName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptSalesByCategory.BusinessNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessName' in table 'rptSalesByCategory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptSalesByCategory.BusinessNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logo1() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptSalesByCategory.Logo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo1' in table 'rptSalesByCategory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptSalesByCategory.Logo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateOfSaleNull() As Boolean
            Return Me.IsNull(Me.tablerptSalesByCategory.DateOfSaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateOfSaleNull()
            Me(Me.tablerptSalesByCategory.DateOfSaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemNameNull() As Boolean
            Return Me.IsNull(Me.tablerptSalesByCategory.ItemNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemNameNull()
            Me(Me.tablerptSalesByCategory.ItemNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemCodeNull() As Boolean
            Return Me.IsNull(Me.tablerptSalesByCategory.ItemCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemCodeNull()
            Me(Me.tablerptSalesByCategory.ItemCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmtPaidNull() As Boolean
            Return Me.IsNull(Me.tablerptSalesByCategory.AmtPaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmtPaidNull()
            Me(Me.tablerptSalesByCategory.AmtPaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusinessNameNull() As Boolean
            Return Me.IsNull(Me.tablerptSalesByCategory.BusinessNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusinessNameNull()
            Me(Me.tablerptSalesByCategory.BusinessNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogo1Null() As Boolean
            Return Me.IsNull(Me.tablerptSalesByCategory.Logo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogo1Null()
            Me(Me.tablerptSalesByCategory.Logo1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class rptTotalSalesRow
        Inherits Global.System.Data.DataRow
        
        Private tablerptTotalSales As rptTotalSalesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerptTotalSales = CType(Me.Table,rptTotalSalesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablerptTotalSales.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablerptTotalSales.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateOfSale() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerptTotalSales.DateOfSaleColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateOfSale' in table 'rptTotalSales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptTotalSales.DateOfSaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaymentType() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptTotalSales.PaymentTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentType' in table 'rptTotalSales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptTotalSales.PaymentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerptTotalSales.SubTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubTotal' in table 'rptTotalSales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptTotalSales.SubTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalWithTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerptTotalSales.TotalWithTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalWithTax' in table 'rptTotalSales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptTotalSales.TotalWithTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GrossProfit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerptTotalSales.GrossProfitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrossProfit' in table 'rptTotalSales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptTotalSales.GrossProfitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NetProfit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerptTotalSales.NetProfitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetProfit' in table 'rptTotalSales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptTotalSales.NetProfitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusinessName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptTotalSales.BusinessNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessName' in table 'rptTotalSales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptTotalSales.BusinessNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logo1() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptTotalSales.Logo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo1' in table 'rptTotalSales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptTotalSales.Logo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateOfSaleNull() As Boolean
            Return Me.IsNull(Me.tablerptTotalSales.DateOfSaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateOfSaleNull()
            Me(Me.tablerptTotalSales.DateOfSaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaymentTypeNull() As Boolean
            Return Me.IsNull(Me.tablerptTotalSales.PaymentTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaymentTypeNull()
            Me(Me.tablerptTotalSales.PaymentTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubTotalNull() As Boolean
            Return Me.IsNull(Me.tablerptTotalSales.SubTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubTotalNull()
            Me(Me.tablerptTotalSales.SubTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalWithTaxNull() As Boolean
            Return Me.IsNull(Me.tablerptTotalSales.TotalWithTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalWithTaxNull()
            Me(Me.tablerptTotalSales.TotalWithTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGrossProfitNull() As Boolean
            Return Me.IsNull(Me.tablerptTotalSales.GrossProfitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGrossProfitNull()
            Me(Me.tablerptTotalSales.GrossProfitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNetProfitNull() As Boolean
            Return Me.IsNull(Me.tablerptTotalSales.NetProfitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNetProfitNull()
            Me(Me.tablerptTotalSales.NetProfitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusinessNameNull() As Boolean
            Return Me.IsNull(Me.tablerptTotalSales.BusinessNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusinessNameNull()
            Me(Me.tablerptTotalSales.BusinessNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogo1Null() As Boolean
            Return Me.IsNull(Me.tablerptTotalSales.Logo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogo1Null()
            Me(Me.tablerptTotalSales.Logo1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class rptPaymentReceiptRow
        Inherits Global.System.Data.DataRow
        
        Private tablerptPaymentReceipt As rptPaymentReceiptDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerptPaymentReceipt = CType(Me.Table,rptPaymentReceiptDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablerptPaymentReceipt.IDColumn),Integer)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessCityStatePostalCode' in table 'rptPaymentReceipt' is"& _ 
                            " DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessEmailAddress' in table 'rptPaymentReceipt' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerCityStatePostalCode' in table 'rptPaymentReceipt' is "& _ 
                            "DBNull.", e)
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
        
    End Class
    
End Class
