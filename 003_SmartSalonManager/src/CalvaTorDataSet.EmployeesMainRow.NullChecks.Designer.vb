Partial Public Class CalvaTorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EmployeesMainRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalaryNull()
            Me(Me.tableEmployeesMain.SalaryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayPeriodNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.PayPeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayPeriodNull()
            Me(Me.tableEmployeesMain.PayPeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayTypeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.PayTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayTypeNull()
            Me(Me.tableEmployeesMain.PayTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableEmployeesMain.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDepartmentNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.DepartmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDepartmentNull()
            Me(Me.tableEmployeesMain.DepartmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotebookSortOrderSsNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.NotebookSortOrderSsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotebookSortOrderSsNull()
            Me(Me.tableEmployeesMain.NotebookSortOrderSsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotebookSortOrderSaNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.NotebookSortOrderSaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotebookSortOrderSaNull()
            Me(Me.tableEmployeesMain.NotebookSortOrderSaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncludeInApptNotebookSsNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.IncludeInApptNotebookSsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncludeInApptNotebookSsNull()
            Me(Me.tableEmployeesMain.IncludeInApptNotebookSsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncludeInApptNotebookSaNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.IncludeInApptNotebookSaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncludeInApptNotebookSaNull()
            Me(Me.tableEmployeesMain.IncludeInApptNotebookSaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUploadNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.UploadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUploadNull()
            Me(Me.tableEmployeesMain.UploadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUploadedNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.UploadedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUploadedNull()
            Me(Me.tableEmployeesMain.UploadedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncludeInApptNotebookScNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.IncludeInApptNotebookScColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncludeInApptNotebookScNull()
            Me(Me.tableEmployeesMain.IncludeInApptNotebookScColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotebookSortOrderScNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.NotebookSortOrderScColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotebookSortOrderScNull()
            Me(Me.tableEmployeesMain.NotebookSortOrderScColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSundayWorkNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.SundayWorkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSundayWorkNull()
            Me(Me.tableEmployeesMain.SundayWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSundayStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.SundayStartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSundayStartTimeNull()
            Me(Me.tableEmployeesMain.SundayStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSundayEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.SundayEndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSundayEndTimeNull()
            Me(Me.tableEmployeesMain.SundayEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMondayWorkNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.MondayWorkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMondayWorkNull()
            Me(Me.tableEmployeesMain.MondayWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMondayStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.MondayStartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMondayStartTimeNull()
            Me(Me.tableEmployeesMain.MondayStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMondayEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.MondayEndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMondayEndTimeNull()
            Me(Me.tableEmployeesMain.MondayEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTuesdayWorkNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.TuesdayWorkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTuesdayWorkNull()
            Me(Me.tableEmployeesMain.TuesdayWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTuesdayStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.TuesdayStartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTuesdayStartTimeNull()
            Me(Me.tableEmployeesMain.TuesdayStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTuesdayEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.TuesdayEndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTuesdayEndTimeNull()
            Me(Me.tableEmployeesMain.TuesdayEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWednesdayWorkNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.WednesdayWorkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWednesdayWorkNull()
            Me(Me.tableEmployeesMain.WednesdayWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWednesdayStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.WednesdayStartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWednesdayStartTimeNull()
            Me(Me.tableEmployeesMain.WednesdayStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWednesdayEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.WednesdayEndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWednesdayEndTimeNull()
            Me(Me.tableEmployeesMain.WednesdayEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsThursdayWorkNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.ThursdayWorkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetThursdayWorkNull()
            Me(Me.tableEmployeesMain.ThursdayWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsThursdayStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.ThursdayStartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetThursdayStartTimeNull()
            Me(Me.tableEmployeesMain.ThursdayStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsThursdayEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.ThursdayEndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetThursdayEndTimeNull()
            Me(Me.tableEmployeesMain.ThursdayEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFridayWorkNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.FridayWorkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFridayWorkNull()
            Me(Me.tableEmployeesMain.FridayWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFridayStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.FridayStartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFridayStartTimeNull()
            Me(Me.tableEmployeesMain.FridayStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFridayEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.FridayEndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFridayEndTimeNull()
            Me(Me.tableEmployeesMain.FridayEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaturdayWorkNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.SaturdayWorkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaturdayWorkNull()
            Me(Me.tableEmployeesMain.SaturdayWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaturdayStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.SaturdayStartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaturdayStartTimeNull()
            Me(Me.tableEmployeesMain.SaturdayStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaturdayEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.SaturdayEndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaturdayEndTimeNull()
            Me(Me.tableEmployeesMain.SaturdayEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class rptEmployeeCommissionsmelraVioRow
        Inherits Global.System.Data.DataRow
        
        Private tablerptEmployeeCommissionsmelraVio As rptEmployeeCommissionsmelraVioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerptEmployeeCommissionsmelraVio = CType(Me.Table,rptEmployeeCommissionsmelraVioDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerptEmployeeCommissionsmelraVio.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'rptEmployeeCommissionsmelraVio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptEmployeeCommissionsmelraVio.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransactionDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerptEmployeeCommissionsmelraVio.TransactionDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransactionDate' in table 'rptEmployeeCommissionsmelraVio' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptEmployeeCommissionsmelraVio.TransactionDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptEmployeeCommissionsmelraVio.CustomerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerName' in table 'rptEmployeeCommissionsmelraVio' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptEmployeeCommissionsmelraVio.CustomerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemType() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptEmployeeCommissionsmelraVio.ItemTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemType' in table 'rptEmployeeCommissionsmelraVio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptEmployeeCommissionsmelraVio.ItemTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptEmployeeCommissionsmelraVio.ItemNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemName' in table 'rptEmployeeCommissionsmelraVio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptEmployeeCommissionsmelraVio.ItemNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantity() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerptEmployeeCommissionsmelraVio.QuantityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'rptEmployeeCommissionsmelraVio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptEmployeeCommissionsmelraVio.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SalePrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerptEmployeeCommissionsmelraVio.SalePriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalePrice' in table 'rptEmployeeCommissionsmelraVio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptEmployeeCommissionsmelraVio.SalePriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalSale() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerptEmployeeCommissionsmelraVio.TotalSaleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalSale' in table 'rptEmployeeCommissionsmelraVio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptEmployeeCommissionsmelraVio.TotalSaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CommissionRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerptEmployeeCommissionsmelraVio.CommissionRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommissionRate' in table 'rptEmployeeCommissionsmelraVio' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptEmployeeCommissionsmelraVio.CommissionRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CommissionAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerptEmployeeCommissionsmelraVio.CommissionAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommissionAmt' in table 'rptEmployeeCommissionsmelraVio' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptEmployeeCommissionsmelraVio.CommissionAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReportName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptEmployeeCommissionsmelraVio.ReportNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReportName' in table 'rptEmployeeCommissionsmelraVio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptEmployeeCommissionsmelraVio.ReportNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptEmployeeCommissionsmelraVio.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'rptEmployeeCommissionsmelraVio' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptEmployeeCommissionsmelraVio.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tablerptEmployeeCommissionsmelraVio.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tablerptEmployeeCommissionsmelraVio.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransactionDateNull() As Boolean
            Return Me.IsNull(Me.tablerptEmployeeCommissionsmelraVio.TransactionDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransactionDateNull()
            Me(Me.tablerptEmployeeCommissionsmelraVio.TransactionDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerNameNull() As Boolean
            Return Me.IsNull(Me.tablerptEmployeeCommissionsmelraVio.CustomerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerNameNull()
            Me(Me.tablerptEmployeeCommissionsmelraVio.CustomerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemTypeNull() As Boolean
            Return Me.IsNull(Me.tablerptEmployeeCommissionsmelraVio.ItemTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemTypeNull()
            Me(Me.tablerptEmployeeCommissionsmelraVio.ItemTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemNameNull() As Boolean
            Return Me.IsNull(Me.tablerptEmployeeCommissionsmelraVio.ItemNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemNameNull()
            Me(Me.tablerptEmployeeCommissionsmelraVio.ItemNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantityNull() As Boolean
            Return Me.IsNull(Me.tablerptEmployeeCommissionsmelraVio.QuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantityNull()
            Me(Me.tablerptEmployeeCommissionsmelraVio.QuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalePriceNull() As Boolean
            Return Me.IsNull(Me.tablerptEmployeeCommissionsmelraVio.SalePriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalePriceNull()
            Me(Me.tablerptEmployeeCommissionsmelraVio.SalePriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalSaleNull() As Boolean
            Return Me.IsNull(Me.tablerptEmployeeCommissionsmelraVio.TotalSaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalSaleNull()
            Me(Me.tablerptEmployeeCommissionsmelraVio.TotalSaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCommissionRateNull() As Boolean
            Return Me.IsNull(Me.tablerptEmployeeCommissionsmelraVio.CommissionRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCommissionRateNull()
            Me(Me.tablerptEmployeeCommissionsmelraVio.CommissionRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCommissionAmtNull() As Boolean
            Return Me.IsNull(Me.tablerptEmployeeCommissionsmelraVio.CommissionAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCommissionAmtNull()
            Me(Me.tablerptEmployeeCommissionsmelraVio.CommissionAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReportNameNull() As Boolean
            Return Me.IsNull(Me.tablerptEmployeeCommissionsmelraVio.ReportNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReportNameNull()
            Me(Me.tablerptEmployeeCommissionsmelraVio.ReportNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tablerptEmployeeCommissionsmelraVio.CompanyNameColumn)
        End Function
        
    End Class
    
End Class
