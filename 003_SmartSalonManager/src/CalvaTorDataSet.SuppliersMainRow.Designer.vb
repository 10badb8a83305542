Option Strict Off
Option Explicit On

Partial Public Class CalvaTorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ItemsMainSalonRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurrentPricingTypeNull()
            Me(Me.tableItemsMainSalon.CurrentPricingTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class rptProductsReordermelraVioRow
        Inherits Global.System.Data.DataRow
        
        Private tablerptProductsReordermelraVio As rptProductsReordermelraVioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerptProductsReordermelraVio = CType(Me.Table,rptProductsReordermelraVioDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerptProductsReordermelraVio.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'rptProductsReordermelraVio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptProductsReordermelraVio.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptProductsReordermelraVio.ItemCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemCode' in table 'rptProductsReordermelraVio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptProductsReordermelraVio.ItemCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptProductsReordermelraVio.ItemNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemName' in table 'rptProductsReordermelraVio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptProductsReordermelraVio.ItemNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brand() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptProductsReordermelraVio.BrandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brand' in table 'rptProductsReordermelraVio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptProductsReordermelraVio.BrandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantity() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerptProductsReordermelraVio.QuantityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'rptProductsReordermelraVio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptProductsReordermelraVio.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SupplierName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptProductsReordermelraVio.SupplierNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierName' in table 'rptProductsReordermelraVio' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablerptProductsReordermelraVio.SupplierNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReorderQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerptProductsReordermelraVio.ReorderQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReorderQty' in table 'rptProductsReordermelraVio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptProductsReordermelraVio.ReorderQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptProductsReordermelraVio.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'rptProductsReordermelraVio' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptProductsReordermelraVio.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tablerptProductsReordermelraVio.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tablerptProductsReordermelraVio.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemCodeNull() As Boolean
            Return Me.IsNull(Me.tablerptProductsReordermelraVio.ItemCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemCodeNull()
            Me(Me.tablerptProductsReordermelraVio.ItemCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemNameNull() As Boolean
            Return Me.IsNull(Me.tablerptProductsReordermelraVio.ItemNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemNameNull()
            Me(Me.tablerptProductsReordermelraVio.ItemNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrandNull() As Boolean
            Return Me.IsNull(Me.tablerptProductsReordermelraVio.BrandColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrandNull()
            Me(Me.tablerptProductsReordermelraVio.BrandColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantityNull() As Boolean
            Return Me.IsNull(Me.tablerptProductsReordermelraVio.QuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantityNull()
            Me(Me.tablerptProductsReordermelraVio.QuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSupplierNameNull() As Boolean
            Return Me.IsNull(Me.tablerptProductsReordermelraVio.SupplierNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSupplierNameNull()
            Me(Me.tablerptProductsReordermelraVio.SupplierNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReorderQtyNull() As Boolean
            Return Me.IsNull(Me.tablerptProductsReordermelraVio.ReorderQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReorderQtyNull()
            Me(Me.tablerptProductsReordermelraVio.ReorderQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tablerptProductsReordermelraVio.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tablerptProductsReordermelraVio.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class rptTotalsEndOfDaymelraVioRow
        Inherits Global.System.Data.DataRow
        
        Private tablerptTotalsEndOfDaymelraVio As rptTotalsEndOfDaymelraVioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerptTotalsEndOfDaymelraVio = CType(Me.Table,rptTotalsEndOfDaymelraVioDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerptTotalsEndOfDaymelraVio.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'rptTotalsEndOfDaymelraVio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptTotalsEndOfDaymelraVio.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransactionDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerptTotalsEndOfDaymelraVio.TransactionDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransactionDate' in table 'rptTotalsEndOfDaymelraVio' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptTotalsEndOfDaymelraVio.TransactionDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cash() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerptTotalsEndOfDaymelraVio.CashColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cash' in table 'rptTotalsEndOfDaymelraVio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptTotalsEndOfDaymelraVio.CashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Checks() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerptTotalsEndOfDaymelraVio.ChecksColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Checks' in table 'rptTotalsEndOfDaymelraVio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptTotalsEndOfDaymelraVio.ChecksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreditCard() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerptTotalsEndOfDaymelraVio.CreditCardColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditCard' in table 'rptTotalsEndOfDaymelraVio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptTotalsEndOfDaymelraVio.CreditCardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerptTotalsEndOfDaymelraVio.TipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tips' in table 'rptTotalsEndOfDaymelraVio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptTotalsEndOfDaymelraVio.TipsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerptTotalsEndOfDaymelraVio.CompanyNameColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'rptTotalsEndOfDaymelraVio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptTotalsEndOfDaymelraVio.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tablerptTotalsEndOfDaymelraVio.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tablerptTotalsEndOfDaymelraVio.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransactionDateNull() As Boolean
            Return Me.IsNull(Me.tablerptTotalsEndOfDaymelraVio.TransactionDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransactionDateNull()
            Me(Me.tablerptTotalsEndOfDaymelraVio.TransactionDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCashNull() As Boolean
            Return Me.IsNull(Me.tablerptTotalsEndOfDaymelraVio.CashColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCashNull()
            Me(Me.tablerptTotalsEndOfDaymelraVio.CashColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChecksNull() As Boolean
            Return Me.IsNull(Me.tablerptTotalsEndOfDaymelraVio.ChecksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChecksNull()
            Me(Me.tablerptTotalsEndOfDaymelraVio.ChecksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCreditCardNull() As Boolean
            Return Me.IsNull(Me.tablerptTotalsEndOfDaymelraVio.CreditCardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCreditCardNull()
            Me(Me.tablerptTotalsEndOfDaymelraVio.CreditCardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipsNull() As Boolean
            Return Me.IsNull(Me.tablerptTotalsEndOfDaymelraVio.TipsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipsNull()
            Me(Me.tablerptTotalsEndOfDaymelraVio.TipsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tablerptTotalsEndOfDaymelraVio.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tablerptTotalsEndOfDaymelraVio.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SuppliersMainRow
        Inherits Global.System.Data.DataRow
        
        Private tableSuppliersMain As SuppliersMainDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSuppliersMain = CType(Me.Table,SuppliersMainDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSuppliersMain.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'SuppliersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuppliersMain.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OnlineCustID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSuppliersMain.OnlineCustIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnlineCustID' in table 'SuppliersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuppliersMain.OnlineCustIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSuppliersMain.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'SuppliersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuppliersMain.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableSuppliersMain.AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address' in table 'SuppliersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuppliersMain.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tableSuppliersMain.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'SuppliersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuppliersMain.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tableSuppliersMain.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'SuppliersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuppliersMain.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableSuppliersMain.PostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalCode' in table 'SuppliersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuppliersMain.PostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactFirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSuppliersMain.ContactFirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactFirstName' in table 'SuppliersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuppliersMain.ContactFirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactLastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSuppliersMain.ContactLastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactLastName' in table 'SuppliersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuppliersMain.ContactLastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableSuppliersMain.ContactEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactEmail' in table 'SuppliersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuppliersMain.ContactEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSuppliersMain.Phone1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone1' in table 'SuppliersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuppliersMain.Phone1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSuppliersMain.Phone2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone2' in table 'SuppliersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuppliersMain.Phone2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableSuppliersMain.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'SuppliersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuppliersMain.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreditLimit() As String
            Get
                Try 
                    Return CType(Me(Me.tableSuppliersMain.CreditLimitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditLimit' in table 'SuppliersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuppliersMain.CreditLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NetTerms() As String
            Get
                Try 
                    Return CType(Me(Me.tableSuppliersMain.NetTermsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetTerms' in table 'SuppliersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuppliersMain.NetTermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AccountNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableSuppliersMain.AccountNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountNumber' in table 'SuppliersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSuppliersMain.AccountNumberColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
