''' <summary>
''' Lists the wild cards a reminder message may hold. GetConstants replaces each with the
''' appointment's value when the message is built (frmToolsSendEmail).
''' </summary>
Public Class frmSettingsWildCards

    Private Sub frmSettingsWildCards_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        lstWildCards.Items.Clear()
        lstWildCards.Items.Add("[CustomerName]  -  Client's name")
        lstWildCards.Items.Add("[ApptDate]  -  Appointment date")
        lstWildCards.Items.Add("[ApptTime]  -  Appointment time")
        lstWildCards.Items.Add("[EmployeeName]  -  Employee's name")
        lstWildCards.Items.Add("[Phone]  -  Client's phone")
        lstWildCards.Items.Add("[Email]  -  Client's email address")
        For intService As Integer = 1 To 5
            lstWildCards.Items.Add("[Service" & intService & "]  -  Service " & intService)
        Next
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
