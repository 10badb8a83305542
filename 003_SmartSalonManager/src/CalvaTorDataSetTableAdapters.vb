Option Strict Off
Option Explicit On

Namespace CalvaTorDataSetTableAdapters
    
    '''<summary>
    '''Reads the rptEmployeeCommissionsmelraVio table into its typed table.
    '''</summary>
    Public Class rptEmployeeCommissionsmelraVioTableAdapter
        Inherits Global.Smart_Salon_Manager.ReportViewerSqlCETableAdapters.ReportTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("rptEmployeeCommissionsmelraVio")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function Fill(ByVal dataTable As CalvaTorDataSet.rptEmployeeCommissionsmelraVioDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
    
End Namespace
