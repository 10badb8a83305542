Option Strict Off
Option Explicit On

Namespace ReportViewerDataSetTableAdapters
    
    '''<summary>
    '''Reads the rptDayClose table into its typed table.
    '''</summary>
    Public Class rptDayCloseTableAdapter
        Inherits Global.Smart_Salon_Manager.ReportViewerSqlCETableAdapters.ReportTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("rptDayClose")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function Fill(ByVal dataTable As ReportViewerDataSet.rptDayCloseDataTable) As Integer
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
        Public Overridable Function Fill(ByVal dataTable As ReportViewerDataSet.rptMultipleEmployeePayrollDataTable) As Integer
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
        Public Overridable Function Fill(ByVal dataTable As ReportViewerDataSet.rptTotalSalesDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Reads the rptTotalTax table into its typed table.
    '''</summary>
    Public Class rptTotalTaxTableAdapter
        Inherits Global.Smart_Salon_Manager.ReportViewerSqlCETableAdapters.ReportTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("rptTotalTax")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function Fill(ByVal dataTable As ReportViewerDataSet.rptTotalTaxDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Reads the SettingsMain table into its typed table.
    '''</summary>
    Public Class SettingsMainTableAdapter
        Inherits Global.Smart_Salon_Manager.ReportViewerSqlCETableAdapters.ReportTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("SettingsMain")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function Fill(ByVal dataTable As ReportViewerDataSet.SettingsMainDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
End Namespace
