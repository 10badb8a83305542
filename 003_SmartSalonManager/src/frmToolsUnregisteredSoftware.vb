''' <summary>
''' Shows a notice that this copy is unregistered and offers four choices: keep going, open the
''' activation dialog, visit the online store, or quit the whole program.
''' </summary>
Public Class frmToolsUnregisteredSoftware
    Private Sub frmToolsUnregisteredSoftware_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Builds the notice text on load, putting the public application name into the first
        ' sentence and ending paragraphs with blank lines.
        Dim strContent As String = "This is an unregistered copy of " & strPublicAppName & vbNewLine

        strContent = strContent & "If you have purchased a license to use this software, then you must register it immediately." & vbNewLine & vbNewLine
        strContent = strContent & "If you have not purchased a license to use this software, you have "
        strContent = strContent & "30 days to evaluate the software from the time of installation." & vbNewLine & vbNewLine

        Me.Label2.Text = strContent
    End Sub

    Private Sub btnContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinue.Click
        ' Closes only this notice, so the program carries on running.
        Me.Close()
    End Sub

    Private Sub btnRegistration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegistration.Click
        ' ShowDialog blocks until the activation form closes, and this notice stays open
        ' afterwards.
        My.Forms.frmToolsSoftwareActivation.ShowDialog()
    End Sub

    ''' <summary>
    ''' End stops the whole process at once instead of closing just this form.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        End
    End Sub

    Private Sub btnOrderOnline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOrderOnline.Click
        DisplayURL("http://www.vendor-store.example")
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub
End Class
