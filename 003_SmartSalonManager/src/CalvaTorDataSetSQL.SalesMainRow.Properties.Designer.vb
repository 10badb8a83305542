Option Strict Off
Option Explicit On

Partial Public Class CalvaTorDataSetSQL
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SalesItemsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemType() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesItems.ItemTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemType' in table 'SalesItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesItems.ItemTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesItems.ItemCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemCode' in table 'SalesItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesItems.ItemCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesItems.ItemNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemName' in table 'SalesItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesItems.ItemNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSalesItems.QtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Qty' in table 'SalesItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesItems.QtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SingleCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesItems.SingleCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SingleCost' in table 'SalesItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesItems.SingleCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SinglePrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesItems.SinglePriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SinglePrice' in table 'SalesItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesItems.SinglePriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesItems.TotalCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalCost' in table 'SalesItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesItems.TotalCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesItems.TotalPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalPrice' in table 'SalesItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesItems.TotalPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesItems.Tax1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax1' in table 'SalesItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesItems.Tax1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesItems.Tax2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax2' in table 'SalesItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesItems.Tax2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LaborHours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSalesItems.LaborHoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LaborHours' in table 'SalesItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesItems.LaborHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalesIDNull() As Boolean
            Return Me.IsNull(Me.tableSalesItems.SalesIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalesIDNull()
            Me(Me.tableSalesItems.SalesIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemTypeNull() As Boolean
            Return Me.IsNull(Me.tableSalesItems.ItemTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemTypeNull()
            Me(Me.tableSalesItems.ItemTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemCodeNull() As Boolean
            Return Me.IsNull(Me.tableSalesItems.ItemCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemCodeNull()
            Me(Me.tableSalesItems.ItemCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemNameNull() As Boolean
            Return Me.IsNull(Me.tableSalesItems.ItemNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemNameNull()
            Me(Me.tableSalesItems.ItemNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtyNull() As Boolean
            Return Me.IsNull(Me.tableSalesItems.QtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtyNull()
            Me(Me.tableSalesItems.QtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSingleCostNull() As Boolean
            Return Me.IsNull(Me.tableSalesItems.SingleCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSingleCostNull()
            Me(Me.tableSalesItems.SingleCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSinglePriceNull() As Boolean
            Return Me.IsNull(Me.tableSalesItems.SinglePriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSinglePriceNull()
            Me(Me.tableSalesItems.SinglePriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalCostNull() As Boolean
            Return Me.IsNull(Me.tableSalesItems.TotalCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalCostNull()
            Me(Me.tableSalesItems.TotalCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalPriceNull() As Boolean
            Return Me.IsNull(Me.tableSalesItems.TotalPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalPriceNull()
            Me(Me.tableSalesItems.TotalPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTax1Null() As Boolean
            Return Me.IsNull(Me.tableSalesItems.Tax1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTax1Null()
            Me(Me.tableSalesItems.Tax1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTax2Null() As Boolean
            Return Me.IsNull(Me.tableSalesItems.Tax2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTax2Null()
            Me(Me.tableSalesItems.Tax2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLaborHoursNull() As Boolean
            Return Me.IsNull(Me.tableSalesItems.LaborHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLaborHoursNull()
            Me(Me.tableSalesItems.LaborHoursColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SalesMainRow
        Inherits Global.System.Data.DataRow
        
        Private tableSalesMain As SalesMainDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSalesMain = CType(Me.Table,SalesMainDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableSalesMain.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableSalesMain.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateOfSale() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSalesMain.DateOfSaleColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateOfSale' in table 'SalesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesMain.DateOfSaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSalesMain.CustomerIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerID' in table 'SalesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesMain.CustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrderID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSalesMain.OrderIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrderID' in table 'SalesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesMain.OrderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmployeeID1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSalesMain.EmployeeID1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeID1' in table 'SalesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesMain.EmployeeID1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmployeeID2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSalesMain.EmployeeID2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeID2' in table 'SalesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesMain.EmployeeID2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VehicleID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSalesMain.VehicleIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VehicleID' in table 'SalesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesMain.VehicleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalLaborHours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSalesMain.TotalLaborHoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalLaborHours' in table 'SalesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesMain.TotalLaborHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesMain.TotalCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalCost' in table 'SalesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesMain.TotalCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaymentType() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesMain.PaymentTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentType' in table 'SalesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesMain.PaymentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalTax1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesMain.TotalTax1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalTax1' in table 'SalesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesMain.TotalTax1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalTax2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesMain.TotalTax2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalTax2' in table 'SalesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesMain.TotalTax2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesMain.TotalAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalAmount' in table 'SalesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesMain.TotalAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalAmountWithTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesMain.TotalAmountWithTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalAmountWithTax' in table 'SalesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesMain.TotalAmountWithTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreditCardType() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesMain.CreditCardTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditCardType' in table 'SalesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesMain.CreditCardTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreditCardAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesMain.CreditCardAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditCardAmount' in table 'SalesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesMain.CreditCardAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CashAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesMain.CashAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashAmount' in table 'SalesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesMain.CashAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesMain.CheckAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckAmount' in table 'SalesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesMain.CheckAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GrossProfit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesMain.GrossProfitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrossProfit' in table 'SalesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesMain.GrossProfitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NetProfit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesMain.NetProfitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetProfit' in table 'SalesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesMain.NetProfitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrderType() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesMain.OrderTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrderType' in table 'SalesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesMain.OrderTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AppID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesMain.AppIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppID' in table 'SalesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesMain.AppIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comments() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesMain.CommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comments' in table 'SalesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesMain.CommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Employee1Commission() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSalesMain.Employee1CommissionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Employee1Commission' in table 'SalesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesMain.Employee1CommissionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Employee2Commission() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSalesMain.Employee2CommissionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Employee2Commission' in table 'SalesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesMain.Employee2CommissionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Upload() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSalesMain.UploadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Upload' in table 'SalesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesMain.UploadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Uploaded() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSalesMain.UploadedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uploaded' in table 'SalesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesMain.UploadedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateOfSaleNull() As Boolean
            Return Me.IsNull(Me.tableSalesMain.DateOfSaleColumn)
        End Function
        
    End Class
    
End Class
