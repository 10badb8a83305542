Option Strict Off
Option Explicit On

Imports System.Data.SqlServerCe

Namespace ReportViewerSqlCETableAdapters
    
    '''<summary>
    '''The connection and select shared by the report table adapters: each reads the report
    '''table of its name, the columns of its typed table, through SQL Server Compact.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public MustInherit Class ReportTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private ReadOnly _tableName As String
        
        Private _connection As SqlCeConnection
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal tableName As String)
            MyBase.New
            Me._tableName = tableName
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As SqlCeConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New SqlCeConnection(strPublicConnectionString)
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        ''' <summary>
        ''' Selects the typed table's columns, in its order, from the table of the same name and
        ''' returns the number of rows read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Function FillTable(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Dim columnNames As New List(Of String)
            For Each column As Global.System.Data.DataColumn In dataTable.Columns
                columnNames.Add(column.ColumnName)
            Next
            Dim adapter As New SqlCeDataAdapter("SELECT " & String.Join(", ", columnNames) & " FROM " & Me._tableName, Me.Connection)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return adapter.Fill(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Reads the rptApptSingleEmployeeSchedule table into its typed table.
    '''</summary>
    Public Class rptApptSingleEmployeeScheduleTableAdapter
        Inherits Global.Smart_Salon_Manager.ReportViewerSqlCETableAdapters.ReportTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("rptApptSingleEmployeeSchedule")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function Fill(ByVal dataTable As ReportViewerSqlCE.rptApptSingleEmployeeScheduleDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Reads the rptCustomerLastVisit table into its typed table.
    '''</summary>
    Public Class rptCustomerLastVisitTableAdapter
        Inherits Global.Smart_Salon_Manager.ReportViewerSqlCETableAdapters.ReportTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("rptCustomerLastVisit")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function Fill(ByVal dataTable As ReportViewerSqlCE.rptCustomerLastVisitDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Reads the rptCustomerList table into its typed table.
    '''</summary>
    Public Class rptCustomerListTableAdapter
        Inherits Global.Smart_Salon_Manager.ReportViewerSqlCETableAdapters.ReportTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("rptCustomerList")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function Fill(ByVal dataTable As ReportViewerSqlCE.rptCustomerListDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Reads the rptCustomersNotes table into its typed table.
    '''</summary>
    Public Class rptCustomersNotesTableAdapter
        Inherits Global.Smart_Salon_Manager.ReportViewerSqlCETableAdapters.ReportTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("rptCustomersNotes")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function Fill(ByVal dataTable As ReportViewerSqlCE.rptCustomersNotesDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Reads the rptCustomerVisits table into its typed table.
    '''</summary>
    Public Class rptCustomerVisitsTableAdapter
        Inherits Global.Smart_Salon_Manager.ReportViewerSqlCETableAdapters.ReportTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("rptCustomerVisits")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function Fill(ByVal dataTable As ReportViewerSqlCE.rptCustomerVisitsDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Reads the rptDeletedAppointments table into its typed table.
    '''</summary>
    Public Class rptDeletedAppointmentsTableAdapter
        Inherits Global.Smart_Salon_Manager.ReportViewerSqlCETableAdapters.ReportTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("rptDeletedAppointments")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function Fill(ByVal dataTable As ReportViewerSqlCE.rptDeletedAppointmentsDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Reads the rptEmployeeCommissions table into its typed table.
    '''</summary>
    Public Class rptEmployeeCommissionsTableAdapter
        Inherits Global.Smart_Salon_Manager.ReportViewerSqlCETableAdapters.ReportTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("rptEmployeeCommissions")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function Fill(ByVal dataTable As ReportViewerSqlCE.rptEmployeeCommissionsDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Reads the rptEmployeeList table into its typed table.
    '''</summary>
    Public Class rptEmployeeListTableAdapter
        Inherits Global.Smart_Salon_Manager.ReportViewerSqlCETableAdapters.ReportTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("rptEmployeeList")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function Fill(ByVal dataTable As ReportViewerSqlCE.rptEmployeeListDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Reads the rptEmployeeOpenAppointments table into its typed table.
    '''</summary>
    Public Class rptEmployeeOpenAppointmentsTableAdapter
        Inherits Global.Smart_Salon_Manager.ReportViewerSqlCETableAdapters.ReportTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("rptEmployeeOpenAppointments")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function Fill(ByVal dataTable As ReportViewerSqlCE.rptEmployeeOpenAppointmentsDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Reads the rptGiftCertificates table into its typed table.
    '''</summary>
    Public Class rptGiftCertificatesTableAdapter
        Inherits Global.Smart_Salon_Manager.ReportViewerSqlCETableAdapters.ReportTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("rptGiftCertificates")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function Fill(ByVal dataTable As ReportViewerSqlCE.rptGiftCertificatesDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Reads the rptMarketingLabels table into its typed table.
    '''</summary>
    Public Class rptMarketingLabelsTableAdapter
        Inherits Global.Smart_Salon_Manager.ReportViewerSqlCETableAdapters.ReportTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("rptMarketingLabels")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function Fill(ByVal dataTable As ReportViewerSqlCE.rptMarketingLabelsDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Reads the rptMultipleEmployeePayroll table into its typed table.
    '''</summary>
    Public Class rptMultipleEmployeePayrollTableAdapter
        Inherits Global.Smart_Salon_Manager.ReportViewerSqlCETableAdapters.ReportTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("rptMultipleEmployeePayroll")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function Fill(ByVal dataTable As ReportViewerSqlCE.rptMultipleEmployeePayrollDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Reads the rptNoShows table into its typed table.
    '''</summary>
    Public Class rptNoShowsTableAdapter
        Inherits Global.Smart_Salon_Manager.ReportViewerSqlCETableAdapters.ReportTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("rptNoShows")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function Fill(ByVal dataTable As ReportViewerSqlCE.rptNoShowsDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Reads the rptPaymentReceipt table into its typed table.
    '''</summary>
    Public Class rptPaymentReceiptTableAdapter
        Inherits Global.Smart_Salon_Manager.ReportViewerSqlCETableAdapters.ReportTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("rptPaymentReceipt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function Fill(ByVal dataTable As ReportViewerSqlCE.rptPaymentReceiptDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Reads the rptProductSales table into its typed table.
    '''</summary>
    Public Class rptProductSalesTableAdapter
        Inherits Global.Smart_Salon_Manager.ReportViewerSqlCETableAdapters.ReportTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("rptProductSales")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function Fill(ByVal dataTable As ReportViewerSqlCE.rptProductSalesDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Reads the rptProductsList table into its typed table.
    '''</summary>
    Public Class rptProductsListTableAdapter
        Inherits Global.Smart_Salon_Manager.ReportViewerSqlCETableAdapters.ReportTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("rptProductsList")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function Fill(ByVal dataTable As ReportViewerSqlCE.rptProductsListDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Reads the rptProductsReorder table into its typed table.
    '''</summary>
    Public Class rptProductsReorderTableAdapter
        Inherits Global.Smart_Salon_Manager.ReportViewerSqlCETableAdapters.ReportTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("rptProductsReorder")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function Fill(ByVal dataTable As ReportViewerSqlCE.rptProductsReorderDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Reads the rptReturn table into its typed table.
    '''</summary>
    Public Class rptReturnTableAdapter
        Inherits Global.Smart_Salon_Manager.ReportViewerSqlCETableAdapters.ReportTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("rptReturn")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function Fill(ByVal dataTable As ReportViewerSqlCE.rptReturnDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Reads the rptSalesByCategory table into its typed table.
    '''</summary>
    Public Class rptSalesByCategoryTableAdapter
        Inherits Global.Smart_Salon_Manager.ReportViewerSqlCETableAdapters.ReportTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("rptSalesByCategory")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function Fill(ByVal dataTable As ReportViewerSqlCE.rptSalesByCategoryDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Reads the rptSalesTicketsContaining table into its typed table.
    '''</summary>
    Public Class rptSalesTicketsContainingTableAdapter
        Inherits Global.Smart_Salon_Manager.ReportViewerSqlCETableAdapters.ReportTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("rptSalesTicketsContaining")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function Fill(ByVal dataTable As ReportViewerSqlCE.rptSalesTicketsContainingDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Reads the rptServicesList table into its typed table.
    '''</summary>
    Public Class rptServicesListTableAdapter
        Inherits Global.Smart_Salon_Manager.ReportViewerSqlCETableAdapters.ReportTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("rptServicesList")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function Fill(ByVal dataTable As ReportViewerSqlCE.rptServicesListDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Reads the rptSuppliersList table into its typed table.
    '''</summary>
    Public Class rptSuppliersListTableAdapter
        Inherits Global.Smart_Salon_Manager.ReportViewerSqlCETableAdapters.ReportTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("rptSuppliersList")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function Fill(ByVal dataTable As ReportViewerSqlCE.rptSuppliersListDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Reads the rptTotalSales table into its typed table.
    '''</summary>
    Public Class rptTotalSalesTableAdapter
        Inherits Global.Smart_Salon_Manager.ReportViewerSqlCETableAdapters.ReportTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("rptTotalSales")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function Fill(ByVal dataTable As ReportViewerSqlCE.rptTotalSalesDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Reads the rptTotalTips table into its typed table.
    '''</summary>
    Public Class rptTotalTipsTableAdapter
        Inherits Global.Smart_Salon_Manager.ReportViewerSqlCETableAdapters.ReportTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("rptTotalTips")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function Fill(ByVal dataTable As ReportViewerSqlCE.rptTotalTipsDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Reads the rptTotalsEndOfDay table into its typed table.
    '''</summary>
    Public Class rptTotalsEndOfDayTableAdapter
        Inherits Global.Smart_Salon_Manager.ReportViewerSqlCETableAdapters.ReportTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("rptTotalsEndOfDay")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function Fill(ByVal dataTable As ReportViewerSqlCE.rptTotalsEndOfDayDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
End Namespace
