''' <summary>
''' Form with an empty Load handler and no other members.
''' </summary>
Public Class frmReports

    Private Sub frmReports_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
