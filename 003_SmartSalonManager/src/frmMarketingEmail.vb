' Builds a per-login working table of marketing recipients from the selection query held by
' frmMarketingMain, lets the user remove entries, and mails one plain-text message to each
' remaining row. On load the table is dropped and recreated, filled from that query with blank
' emails skipped, and listed in ListBox1. Selecting an entry records its ID, which the remove
' button uses to delete that row before the list is reloaded from the table. Sending runs
' Validations, asks for confirmation, then reads the table row by row and sends each message
' through the configured SMTP account.
Imports System.Net
Imports System.Net.Mail
Imports System.Data.SqlServerCe
Public Class frmMarketingEmail
    ''' <summary>
    ''' Acts as the result of Validations, which sets it just before btnSendEMail_Click reads it.
    ''' </summary>
    Dim booPassValidations As Boolean
    Dim booGridClicked As Boolean

    ''' <summary>
    ''' ID of the last selected list entry, used by the remove button; before any selection it is 0,
    ''' and since IDs start at 1 a delete then matches no row.
    ''' </summary>
    Dim intMarketingEmailID As Integer

    ''' <summary>
    ''' Shared SQL text, built by CreateTable and by the remove button.
    ''' </summary>
    Dim strSQL As String

    Private Sub frmMarketingEmail_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Clears the subject and body on every close, including the close that follows sending.
        ClearFields()
    End Sub

    Private Sub frmMarketingEmail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        booGridClicked = False


        'esc key will close this form
        Me.CancelButton = btnClose

        ' The table name carries the login ID so each login works in its own table; dropping first
        ' lets the CREATE below run when a table is left over from an earlier session, and the
        ' create, populate, fill order must hold.
        modUtils.PublicDropTable("tmpMarketingEmail" & modPublicVars.strPublicLoginID)
        CreateTable()
        PopulateTable()
        FillListBox()
    End Sub

    Private Sub ClearFields()
        txtBody.Text = ""
        txtSubject.Text = ""
    End Sub


    Private Sub FillListBox()
        ListBox1.Items.Clear()
        Dim sql As String
        Try
            ' Every row in the working table is listed, pairing its ID with its FullName for
            ' display.
            sql = "select * from tmpMarketingEmail" & modPublicVars.strPublicLoginID
            Dim _connSmart As New SqlCeConnection(modPublicVars.strPublicConnectionString)
            _connSmart.Open()

            Dim cmd As SqlCeCommand = New SqlCeCommand(sql, _connSmart)
            Dim rs As SqlCeDataReader
            rs = cmd.ExecuteReader

            While rs.Read()
                ListBox1.Items.Add(New VDPair(rs.Item("ID"), rs.Item("FullName")))
            End While
            rs.Close()
            _connSmart.Close()
        Catch ex As Exception
            ' On failure the error is logged and the list keeps whatever rows were added before
            ' it.
            modPublicVars.strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            modUtils.LogError(Me.Name.ToString & ": " & modPublicVars.strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub

    Private Sub SendEmail()

        Dim intEmailsSent As Integer

        ' With unusable settings the method returns before the summary message, so nothing is sent
        ' or reported.
        If modUtils.CheckEmailSettings() = False Then
            Exit Sub
        End If
        Dim strGetOptionsEmailAddress As String
        Dim strGetOptionsEmailPassword As String
        Dim strGetOptionsEmailHost As String

        strGetOptionsEmailAddress = modUtils.GetStringSetting("SettingsMain", "EmailAddress")
        strGetOptionsEmailPassword = modUtils.GetStringSetting("SettingsMain", "EmailPassword")
        strGetOptionsEmailHost = modUtils.GetStringSetting("SettingsMain", "SMTPHost")

        Try

            Dim strSQLLocal As String
            strSQLLocal = "SELECT * from tmpMarketingEmail" & modPublicVars.strPublicLoginID

            Dim SQLcnnBOO As SqlCeConnection = New SqlCeConnection(modPublicVars.strPublicConnectionString)
            SQLcnnBOO.Open()
            Dim SQLcmd As SqlCeCommand = New SqlCeCommand(strSQLLocal, SQLcnnBOO)
            Dim SQLRS As SqlCeDataReader
            SQLRS = SQLcmd.ExecuteReader
            ' Counts only messages whose Send call returned.
            intEmailsSent = 0
            While SQLRS.Read
                Dim msg As New MailMessage
                ' A fresh client and credential are built for each row, all from the same three
                ' settings.
                Dim client As New SmtpClient(strGetOptionsEmailHost)
                Dim basicAuthenticationInfo As New System.Net.NetworkCredential(strGetOptionsEmailAddress, strGetOptionsEmailPassword)

                client.UseDefaultCredentials = False

                client.Credentials = basicAuthenticationInfo
                ' An invalid address throws here. That ends the whole loop, so later
                ' customers get nothing and the count covers only earlier sends.
                msg.To.Add(New MailAddress("" & SQLRS.Item("Email")))

                msg.From = New MailAddress(strGetOptionsEmailAddress)
                msg.Subject = txtSubject.Text()
                msg.Body = txtBody.Text()
                ' The string "False" converts to the Boolean False, so the body goes out as plain
                ' text.
                msg.IsBodyHtml = "False"

                client.Host = strGetOptionsEmailHost
                client.Send(msg)

                intEmailsSent = intEmailsSent + 1
            End While
            SQLRS.Close()
            SQLcnnBOO.Close()
        Catch ex As Exception
            modPublicVars.strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            modUtils.LogError(Me.Name.ToString & ": " & modPublicVars.strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        ' Runs after a normal finish and after a logged exception, so the count reflects sends
        ' made before any failure; closing then clears the fields.
        MsgBox(intEmailsSent & " Message(s) sent.", MsgBoxStyle.Information)
        Me.Close()
    End Sub

    Private Sub Validations()
        ' Starts true; the first failing check, taken in the order business name, subject, body,
        ' sets it false, shows its message and stops.
        booPassValidations = True

        If Trim(modUtils.GetStringSetting("SettingsMain", "BusinessName")) = "" Then
            booPassValidations = False
            MsgBox("Invalid Business Name." & vbCrLf & "Please click Tools/Options to change.", MsgBoxStyle.Information)
            Exit Sub
        End If

        If Trim(txtSubject.Text) = "" Then
            booPassValidations = False
            MsgBox("Email Subject must not be blank.", MsgBoxStyle.Information)
            Exit Sub
        End If

        If Trim(txtBody.Text) = "" Then
            booPassValidations = False
            MsgBox("Email Message must not be blank.", MsgBoxStyle.Information)
            Exit Sub
        End If

    End Sub


    Private Sub CreateTable()
        strSQL = "CREATE TABLE tmpMarketingEmail" & modPublicVars.strPublicLoginID & " ("

        ' IDENTITY(1,1) numbers rows from 1 upward, which is what the list entries and the delete
        ' by ID refer to.
        strSQL = strSQL & "[ID] INTEGER IDENTITY(1,1) NOT NULL,"

        strSQL = strSQL & "[FullName] nvarchar(100),"
        strSQL = strSQL & "[Email] nvarchar(50)"

        strSQL = strSQL & ")"

        modDataAccess.RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name())

    End Sub

    Private Sub PopulateTable()
        Dim sql As String
        Try
            ' The query text comes from frmMarketingMain and must return FullName and Email
            ' columns.
            sql = frmMarketingMain.strMarketingSelectionSQL

            Dim _connSmart As New SqlCeConnection(modPublicVars.strPublicConnectionString)
            _connSmart.Open()

            Dim cmd As SqlCeCommand = New SqlCeCommand(sql, _connSmart)
            Dim rs As SqlCeDataReader
            rs = cmd.ExecuteReader

            While rs.Read()
                ' Prefixing "" turns a database null into an empty string, so both null and blank
                ' emails are skipped.
                If "" & rs.Item("Email") <> "" Then Call WriteInfo("" & rs.Item("FullName"), "" & rs.Item("Email"))
            End While
            rs.Close()
            _connSmart.Close()
        Catch ex As Exception
            modPublicVars.strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
            modUtils.LogError(Me.Name.ToString & ": " & modPublicVars.strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        modUtils.PauseTime(0)
    End Sub

    Private Sub WriteInfo(ByVal FullName As String, ByVal EmailAddress As String)

        Dim _insertSQL06 As String

        _insertSQL06 = "Insert into tmpMarketingEmail" & modPublicVars.strPublicLoginID & " ("

        _insertSQL06 = _insertSQL06 & "FullName,"
        _insertSQL06 = _insertSQL06 & "Email"
        _insertSQL06 = _insertSQL06 & ") Values ( "

        ' Single quotes are doubled to fit the SQL literal, so a value such as Jo's is stored via
        ' 'Jo''s'.
        _insertSQL06 = _insertSQL06 & "'" & Replace(FullName, "'", "''") & "',"
        _insertSQL06 = _insertSQL06 & "'" & Replace(EmailAddress, "'", "''") & "')"

        modDataAccess.RunSQL(_insertSQL06, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name())

    End Sub


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnRemoveCustomerFromList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveCustomerFromList.Click

        Dim strMsg As String
        Dim ResponseAns As DialogResult

        ' ListBox1.Text is the selected entry's displayed name.
        strMsg = "Remove customer " & ListBox1.Text & " from Group Email list?"
        ResponseAns = MessageBox.Show(strMsg, "", MessageBoxButtons.YesNo)
        If ResponseAns.Equals(DialogResult.Yes) Then
            strSQL = "DELETE FROM tmpMarketingEmail" & modPublicVars.strPublicLoginID & " where ID=" & intMarketingEmailID
            modDataAccess.RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name())
            modUtils.PauseTime(1)
            ' Reloads from the table so the deleted row disappears from the list.
            FillListBox()
        Else
            Exit Sub
        End If

    End Sub

    Private Sub btnSendEMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendEMail.Click

        Validations()

        If booPassValidations = True Then
            Dim intAnswer As String
            ' Only OK leads to sending; the result is held in a String and compared through
            ' conversion to MsgBoxResult.Ok.
            intAnswer = MsgBox("Send Email message to Client(s)?", MsgBoxStyle.Question + MsgBoxStyle.OkCancel + MsgBoxStyle.Critical, "")

            If intAnswer = MsgBoxResult.Ok Then
                SendEmail()
            End If
        End If

    End Sub


    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

        Try
            ' Any exception from reading the selection is swallowed, leaving the previously
            ' recorded ID in place.
            intMarketingEmailID = CType(ListBox1.SelectedItem, VDPair).Value
            If intMarketingEmailID > 0 Then
                booGridClicked = True
            End If
        Catch ex As Exception
        End Try

    End Sub


End Class
