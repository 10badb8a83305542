Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.Math
Imports System.DateTime

''' <summary>
''' Login form that admits either the built-in admin account or an employee row from EmployeesMain,
''' then records the login ID in the shared strPublicLoginID and closes.
''' </summary>
Public Class frmToolsLogin
    ''' <summary>
    ''' Set by Validate and read by btnLogin_Click right afterwards, so Validate must run before
    ''' this flag is checked.
    ''' </summary>
    Dim booPassValidation As Boolean
    Dim strComputerType As String
    Dim strTimeMessage As String
    Dim strFirstName As String
    Dim strSQL As String
    Dim cn As SqlCeConnection
    Dim cmd As SqlCeCommand
    Dim dr As SqlCeDataReader
    Dim cb As SqlCeCommandBuilder

    Private Sub frmLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Takes the server path from the splash form's instance, so that form must have set it
        ' before this form loads.
        strServerPath = frmToolsSplash.strServerPath
    End Sub

    ''' <summary>
    ''' End terminates the whole application at once, not just this form.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        End 'Close up program
    End Sub

    ''' <summary>
    ''' Runs Validate, then on success greets the user by time of day and first name, stores the
    ''' login ID and closes the form; on failure it clears both boxes for re-entry.
    ''' </summary>
    Private Sub btnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogin.Click
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        Try
            Validate()
            If booPassValidation = False Then
                txtLoginID.Text = ""
                txtPassword.Text = ""
            Else
                GetTimeOfDay()
                MsgBox(strTimeMessage & strFirstName, , strPublicAppName)
                strPublicLoginID = Trim(LCase(txtLoginID.Text))
                Me.close()
            End If
        Catch ex As Exception
            ' Database errors inside Validate are logged there and not rethrown, so they arrive
            ' here as a failed validation rather than as this message.
            MsgBox("There was an error processing your login." & vbcrlf & "Please try again.", MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Sets booPassValidation on every path, reporting invalid input itself; the admin account is
    ''' checked against a stored setting and never touches the database.
    ''' </summary>
    Private Sub Validate()
        Dim strPassword As String
        Dim cmd As SqlCeCommand
        Dim cn As SqlCeConnection
        Dim dr As SqlCeDataReader
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        booPassValidation = False
        ' The ID is trimmed and lowercased, so " Admin " also takes the admin path.
        If Trim(LCase(txtLoginID.Text)) = "admin" Then
            strPassword = GetStringSetting("Settings" & strPublicAppInitials, "AdminPassword")
            ' The stored setting is decrypted and compared with the trimmed, lowercased password
            ' as typed.
            If Dcrypt(strPassword) = Trim(LCase(txtPassword.Text)) Then
                booPassValidation = True
                strFirstName = "Admin"
                Exit Sub
            Else
                MsgBox("Invalid Login ID or Password, please re-enter.", MsgBoxStyle.Information)
                booPassValidation = False
                Exit Sub
            End If
        End If
        If Trim(txtLoginID.Text) = "" Or Trim(txtPassword.Text) = "" Then
            booPassValidation = False
            MsgBox("Invalid Login ID or Password, please re-enter.", MsgBoxStyle.Information)
            Exit Sub
        Else
            Try
                strSQL = "select ID, FirstName, LastName, LoginID, TechPassword " & _
                "from EmployeesMain where AppID LIKE @AppID and LoginID=@LoginID"
                cn = New SqlCeConnection(strPublicConnectionstring)
                cn.Open()
                cmd = New SqlCeCommand(strSQL, cn)
                ' The % wrappers make LIKE match any AppID that contains strPublicAppID anywhere
                ' in it, for example a row with AppID "X;Y" when strPublicAppID is "Y".
                cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
                ' Only trimmed here; the TextChanged handler already keeps the box lowercase.
                cmd.Parameters.AddWithValue("@LoginID", Trim(txtLoginID.Text))
                dr = cmd.ExecuteReader()
                ' Only the first matching row is used, even when several employees share the login
                ' ID.
                If dr.Read Then
                    ' The stored password is lowercased and compared with the box text, which the
                    ' LostFocus handler lowercases, so the check ignores case.
                    If LCase(dr("TechPassword")) <> txtPassword.Text Then
                        MsgBox("Invalid Password.", MsgBoxStyle.Information)
                        booPassValidation = False
                        Exit Sub
                    ElseIf LCase(dr("TechPassword")) = txtPassword.Text Then
                        booPassValidation = True
                        strFirstName = dr("FirstName")
                    Else
                        MsgBox("Invalid LoginID.", MsgBoxStyle.Information)
                        booPassValidation = False
                        Exit Sub
                    End If
                Else
                    MsgBox("Invalid LoginID.", MsgBoxStyle.Information)
                    booPassValidation = False
                    Exit Sub
                End If
                dr.Close()
                cn.Close()
            Catch ex As Exception
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            Finally
                ' Finally closes the reader and connection on every path, including the early Exit
                ' Sub returns.
                If dr IsNot Nothing Then dr.Close()
                If cn IsNot Nothing Then cn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Compares the current short time against fixed clock bands; for example, 2:30 PM falls in the
    ''' second band and gives "Good Afternoon, ".
    ''' </summary>
    Private Sub GetTimeOfDay()
        Dim now As DateTime = DateTime.Now

        If now.ToShortTimeString >= CDate("5:00 AM") And now.ToShortTimeString < CDate("11:59:59 AM") Then
            strTimeMessage = "Good Morning, "
        ElseIf now.ToShortTimeString >= CDate("12:00 PM") And now.ToShortTimeString < CDate("5:59:59 PM") Then
            strTimeMessage = "Good Afternoon, "
        ElseIf now.ToShortTimeString >= CDate("6:00 PM") And now.ToShortTimeString < CDate("11:59:59 PM") Then
            strTimeMessage = "Good Evening, "
        ElseIf now.ToShortTimeString >= CDate("12:00 AM") And now.ToShortTimeString < CDate("4:59:59 AM") Then
            strTimeMessage = "Hello, "
        End If
    End Sub

    Private Sub txtPassword_LostFocus1(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPassword.LostFocus
        ' Lowercasing here keeps the box in line with the lowercased stored password compared in
        ' Validate.
        txtPassword.Text = LCase(txtPassword.Text)
    End Sub

    Private Sub txtLoginID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLoginID.TextChanged
        ' Assigning Text moves the caret, so its position is saved and restored to let typing
        ' continue where it was.
        Dim intCaretPos As Integer = txtLoginID.SelectionStart
        txtLoginID.Text = LCase(txtLoginID.Text)
        txtLoginID.SelectionStart = intCaretPos
    End Sub

    Private Sub btnSelectDB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSelectDB.Click
        ' Opens the database selection form modally; login continues only after it closes.
        frmToolsSelectAccessDatabase.ShowDialog()
    End Sub

End Class
