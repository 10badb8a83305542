''' <summary>
''' Edits the appointment message of the client open in frmCustomersMod. The text is kept in
''' frmCustomersMod.strCustomerApptMsg and stored when that form is saved.
''' </summary>
Public Class frmCustomersApptMsg

    Private Sub frmCustomersApptMsg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        txtMessage.Text = "" & frmCustomersMod.strCustomerApptMsg
    End Sub

    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        frmCustomersMod.strCustomerApptMsg = txtMessage.Text
        Me.Close()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
