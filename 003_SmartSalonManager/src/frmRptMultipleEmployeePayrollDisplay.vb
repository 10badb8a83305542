' On load, the form points the payroll table adapter at the shared connection string, fills the
' report dataset's multiple-employee payroll table, then refreshes the viewer so it renders those
' rows.
Imports Smart_Salon_Manager.modPublicVars
Public Class frmRptMultipleEmployeePayrollDisplay
    Private Sub frmRptMultipleEmployeePayrollDisplay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This runs before Fill so the query uses the shared connection string.
        Me.rptMultipleEmployeePayrollTableAdapter.Connection.ConnectionString = strPublicConnectionString
        Me.rptMultipleEmployeePayrollTableAdapter.Fill(Me.ReportViewerSqlCE.rptMultipleEmployeePayroll)
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.RefreshReport()

    End Sub

    Private Sub ReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ReportViewer1_Load_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportViewer1.Load

    End Sub
End Class
