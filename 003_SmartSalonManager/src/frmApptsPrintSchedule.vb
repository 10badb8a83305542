''' <summary>
''' Lets the user either preview the schedule control on the main appointments form's default
''' instance, or open the single-employee schedule report modally.
''' </summary>
Public Class frmApptsPrintSchedule

    Private Sub frmApptsPrintSchedule_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Pressing Escape now activates btnClose.
        Me.CancelButton = btnClose
    End Sub

    Private Sub btnPrintAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintAll.Click
        My.Forms.frmApptsMain.Schedule1.GoPreview()
    End Sub

    Private Sub btnPrintSingleEmployee_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintSingleEmployee.Click
        My.Forms.frmRptApptSingleEmployeeSchedule.ShowDialog()
    End Sub
End Class
