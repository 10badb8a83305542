Imports System.Data.SqlServerCe

''' <summary>
''' Asks the employee picked on frmTimeClockMain for their PIN (or social security number when the
''' time clock is set to use it) and sets frmTimeClockMain.booPassEmployeeLogin.
''' </summary>
Public Class frmTimeClockLoginEmployee

    Private Sub frmTimeClockLoginEmployee_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        Me.AcceptButton = btnOK
        frmTimeClockMain.booPassEmployeeLogin = False
        lblEmployeeName.Text = frmTimeClockMain.strEmployeeNameClicked
        If booPublicUseSSN = True Then lblPIN.Text = "Social Security Number" Else lblPIN.Text = "PIN"
        txtPIN.Text = ""
        txtPIN.Select()
    End Sub

    Private Function GetEmployeeCode() As String
        GetEmployeeCode = ""
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand("select PIN, SocialSecurityNumber from EmployeesMain where ID=@ID", cn)
            cmd.Parameters.AddWithValue("@ID", frmTimeClockMain.intEmployeeIDClicked)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                If booPublicUseSSN = True Then GetEmployeeCode = "" & dr("SocialSecurityNumber") Else GetEmployeeCode = "" & dr("PIN")
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim strCode As String = GetEmployeeCode().Trim
        If strCode <> "" And txtPIN.Text.Trim = strCode Then
            frmTimeClockMain.booPassEmployeeLogin = True
            Me.Close()
        Else
            MsgBox("Invalid " & lblPIN.Text & ".")
            txtPIN.Text = ""
            txtPIN.Select()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
