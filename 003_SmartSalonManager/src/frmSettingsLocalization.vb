''' <summary>
''' Localization settings window; its load handler does nothing yet.
''' </summary>
Public Class frmSettingsLocalization

    Private Sub frmSettingsLocalization_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
