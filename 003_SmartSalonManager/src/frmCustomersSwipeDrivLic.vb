Public Class frmCustomersSwipeDrivLic


    'This form has loaded
    Private Sub frmCustomersSwipeDrivLic_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Form_Load()
    End Sub

    'This form only uses real work variables.
    Dim strParsedData, strFirstName, strLastName As String

    'The user clicked the Parse Data button.
    Private Sub Command1_Click()
        ParseData()
    End Sub

    'The user clicked the close button.
    Private Sub btnClose_Click() Handles btnClose.Click
        GetFirstAndLastName()
        Me.Close()
    End Sub

    'The user clicked the GetInfo button.
    Private Sub btnGetInfo_Click()
        ' Input of only spaces counts as no swipe.
        If Trim(txtSwipeData.Text) = "" Then
            MsgBox("Please swipe the Driver's License.", MsgBoxStyle.Information)
            Exit Sub
        End If
        ParseData()
    End Sub

    'This form has loaded.
    Private Sub Form_Load()
        lblMessage.Text = "Please swipe driver's license now."
    End Sub

    Private Sub txtswipedata_Change()
        ' The CR/LF pair puts the instruction on its own line.
        lblMessage.Text = "Data received." & vbCrLf & "Please click the Close button."
    End Sub

    Private Sub ParseData()
    End Sub

    Private Sub CapitalizeFirstLetter(ByVal strWord)
    End Sub

    Private Sub GetFirstAndLastName()
    End Sub
End Class
