Partial Public Class CalvaTorDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SuppliersMainRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhone1Null()
            Me(Me.tableSuppliersMain.Phone1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhone2Null() As Boolean
            Return Me.IsNull(Me.tableSuppliersMain.Phone2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhone2Null()
            Me(Me.tableSuppliersMain.Phone2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tableSuppliersMain.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tableSuppliersMain.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCreditLimitNull() As Boolean
            Return Me.IsNull(Me.tableSuppliersMain.CreditLimitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCreditLimitNull()
            Me(Me.tableSuppliersMain.CreditLimitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNetTermsNull() As Boolean
            Return Me.IsNull(Me.tableSuppliersMain.NetTermsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNetTermsNull()
            Me(Me.tableSuppliersMain.NetTermsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccountNumberNull() As Boolean
            Return Me.IsNull(Me.tableSuppliersMain.AccountNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccountNumberNull()
            Me(Me.tableSuppliersMain.AccountNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCommentsNull() As Boolean
            Return Me.IsNull(Me.tableSuppliersMain.CommentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCommentsNull()
            Me(Me.tableSuppliersMain.CommentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImageNameNull() As Boolean
            Return Me.IsNull(Me.tableSuppliersMain.ImageNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImageNameNull()
            Me(Me.tableSuppliersMain.ImageNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAppIDNull() As Boolean
            Return Me.IsNull(Me.tableSuppliersMain.AppIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAppIDNull()
            Me(Me.tableSuppliersMain.AppIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DayCloseSsRow
        Inherits Global.System.Data.DataRow
        
        Private tableDayCloseSs As DayCloseSsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDayCloseSs = CType(Me.Table,DayCloseSsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableDayCloseSs.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableDayCloseSs.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OpeningCash() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayCloseSs.OpeningCashColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpeningCash' in table 'DayCloseSs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayCloseSs.OpeningCashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OpeningCashDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDayCloseSs.OpeningCashDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpeningCashDate' in table 'DayCloseSs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayCloseSs.OpeningCashDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OpeningCashTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDayCloseSs.OpeningCashTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpeningCashTime' in table 'DayCloseSs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayCloseSs.OpeningCashTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OpeningCashUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableDayCloseSs.OpeningCashUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpeningCashUser' in table 'DayCloseSs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayCloseSs.OpeningCashUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClosingCash() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayCloseSs.ClosingCashColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClosingCash' in table 'DayCloseSs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayCloseSs.ClosingCashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClosingCashDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDayCloseSs.ClosingCashDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClosingCashDate' in table 'DayCloseSs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayCloseSs.ClosingCashDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClosingCashTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDayCloseSs.ClosingCashTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClosingCashTime' in table 'DayCloseSs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayCloseSs.ClosingCashTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CashSales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayCloseSs.CashSalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashSales' in table 'DayCloseSs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayCloseSs.CashSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreditCardSales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayCloseSs.CreditCardSalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditCardSales' in table 'DayCloseSs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayCloseSs.CreditCardSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckSales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayCloseSs.CheckSalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckSales' in table 'DayCloseSs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayCloseSs.CheckSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductSales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayCloseSs.ProductSalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductSales' in table 'DayCloseSs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayCloseSs.ProductSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ServiceSales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayCloseSs.ServiceSalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServiceSales' in table 'DayCloseSs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayCloseSs.ServiceSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Variance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayCloseSs.VarianceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Variance' in table 'DayCloseSs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayCloseSs.VarianceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OpeningCashDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDayCloseSs.OpeningCashDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpeningCashDateTime' in table 'DayCloseSs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayCloseSs.OpeningCashDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ServicePackageSales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayCloseSs.ServicePackageSalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServicePackageSales' in table 'DayCloseSs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayCloseSs.ServicePackageSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClosingCashDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDayCloseSs.ClosingCashDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClosingCashDateTime' in table 'DayCloseSs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayCloseSs.ClosingCashDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOpeningCashNull() As Boolean
            Return Me.IsNull(Me.tableDayCloseSs.OpeningCashColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOpeningCashNull()
            Me(Me.tableDayCloseSs.OpeningCashColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOpeningCashDateNull() As Boolean
            Return Me.IsNull(Me.tableDayCloseSs.OpeningCashDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOpeningCashDateNull()
            Me(Me.tableDayCloseSs.OpeningCashDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOpeningCashTimeNull() As Boolean
            Return Me.IsNull(Me.tableDayCloseSs.OpeningCashTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOpeningCashTimeNull()
            Me(Me.tableDayCloseSs.OpeningCashTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOpeningCashUserNull() As Boolean
            Return Me.IsNull(Me.tableDayCloseSs.OpeningCashUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOpeningCashUserNull()
            Me(Me.tableDayCloseSs.OpeningCashUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClosingCashNull() As Boolean
            Return Me.IsNull(Me.tableDayCloseSs.ClosingCashColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClosingCashNull()
            Me(Me.tableDayCloseSs.ClosingCashColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClosingCashDateNull() As Boolean
            Return Me.IsNull(Me.tableDayCloseSs.ClosingCashDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClosingCashDateNull()
            Me(Me.tableDayCloseSs.ClosingCashDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClosingCashTimeNull() As Boolean
            Return Me.IsNull(Me.tableDayCloseSs.ClosingCashTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClosingCashTimeNull()
            Me(Me.tableDayCloseSs.ClosingCashTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCashSalesNull() As Boolean
            Return Me.IsNull(Me.tableDayCloseSs.CashSalesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCashSalesNull()
            Me(Me.tableDayCloseSs.CashSalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCreditCardSalesNull() As Boolean
            Return Me.IsNull(Me.tableDayCloseSs.CreditCardSalesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCreditCardSalesNull()
            Me(Me.tableDayCloseSs.CreditCardSalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheckSalesNull() As Boolean
            Return Me.IsNull(Me.tableDayCloseSs.CheckSalesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCheckSalesNull()
            Me(Me.tableDayCloseSs.CheckSalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProductSalesNull() As Boolean
            Return Me.IsNull(Me.tableDayCloseSs.ProductSalesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProductSalesNull()
            Me(Me.tableDayCloseSs.ProductSalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsServiceSalesNull() As Boolean
            Return Me.IsNull(Me.tableDayCloseSs.ServiceSalesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetServiceSalesNull()
            Me(Me.tableDayCloseSs.ServiceSalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVarianceNull() As Boolean
            Return Me.IsNull(Me.tableDayCloseSs.VarianceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVarianceNull()
            Me(Me.tableDayCloseSs.VarianceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOpeningCashDateTimeNull() As Boolean
            Return Me.IsNull(Me.tableDayCloseSs.OpeningCashDateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOpeningCashDateTimeNull()
            Me(Me.tableDayCloseSs.OpeningCashDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsServicePackageSalesNull() As Boolean
            Return Me.IsNull(Me.tableDayCloseSs.ServicePackageSalesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetServicePackageSalesNull()
            Me(Me.tableDayCloseSs.ServicePackageSalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClosingCashDateTimeNull() As Boolean
            Return Me.IsNull(Me.tableDayCloseSs.ClosingCashDateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClosingCashDateTimeNull()
            Me(Me.tableDayCloseSs.ClosingCashDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TipsMainSsRow
        Inherits Global.System.Data.DataRow
        
        Private tableTipsMainSs As TipsMainSsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTipsMainSs = CType(Me.Table,TipsMainSsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTipsMainSs.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTipsMainSs.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatePurchased() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTipsMainSs.DatePurchasedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatePurchased' in table 'TipsMainSs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipsMainSs.DatePurchasedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TicketsMainID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTipsMainSs.TicketsMainIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TicketsMainID' in table 'TipsMainSs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipsMainSs.TicketsMainIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmployeeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTipsMainSs.EmployeeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeID' in table 'TipsMainSs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipsMainSs.EmployeeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTipsMainSs.CustomerIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerID' in table 'TipsMainSs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipsMainSs.CustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTipsMainSs.AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount' in table 'TipsMainSs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipsMainSs.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatePurchasedNull() As Boolean
            Return Me.IsNull(Me.tableTipsMainSs.DatePurchasedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatePurchasedNull()
            Me(Me.tableTipsMainSs.DatePurchasedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTicketsMainIDNull() As Boolean
            Return Me.IsNull(Me.tableTipsMainSs.TicketsMainIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTicketsMainIDNull()
            Me(Me.tableTipsMainSs.TicketsMainIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmployeeIDNull() As Boolean
            Return Me.IsNull(Me.tableTipsMainSs.EmployeeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmployeeIDNull()
            Me(Me.tableTipsMainSs.EmployeeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerIDNull() As Boolean
            Return Me.IsNull(Me.tableTipsMainSs.CustomerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerIDNull()
            Me(Me.tableTipsMainSs.CustomerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmountNull() As Boolean
            Return Me.IsNull(Me.tableTipsMainSs.AmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmountNull()
            Me(Me.tableTipsMainSs.AmountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class rptTotalTipsmelraVioRow
        Inherits Global.System.Data.DataRow
        
        Private tablerptTotalTipsmelraVio As rptTotalTipsmelraVioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerptTotalTipsmelraVio = CType(Me.Table,rptTotalTipsmelraVioDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablerptTotalTipsmelraVio.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablerptTotalTipsmelraVio.IDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
