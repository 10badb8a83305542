' Sends one email over SMTP, using host, sender and login settings read from the SettingsMain
' table just before each send. SendEmail calls GetSMTP first, which fills the module's private
' fields, then builds the client and message from those fields. A failure in either step is logged
' through LogError under the failing method's name rather than raised to the caller.
Imports System.Net.Mail
Imports System.Data.SqlServerCe
Module modEmail
    ''' <summary>
    ''' These fields persist between calls, and GetSMTP overwrites them only when a settings row is
    ''' read, so otherwise they keep the previous send's values, or Nothing on first use.
    ''' </summary>
    Private strSMTPHost As String
    Private strEmailFromAddress As String
    Private strEmailUserName As String
    Private strEmailPassword As String
    Public Sub SendEmail(ByVal ToAddress As String, ByVal Subject As String, ByVal Body As String, ByVal IsBodyHTML As Boolean)
        GetSMTP()
        Try
            Using objMail As New MailMessage()
            Using Client As New Net.Mail.SmtpClient(strSMTPHost)
            Dim cred As New System.Net.NetworkCredential(strEmailUserName, strEmailPassword)
            Client.UseDefaultCredentials = False
            Client.Credentials = cred

            ' Only one recipient is added, and MailAddress parses the string, so a malformed
            ' address throws into the Catch and nothing is sent.
            objMail.To.Add(New System.Net.Mail.MailAddress(ToAddress))
            objMail.From = New System.Net.Mail.MailAddress(strEmailFromAddress)
            objMail.Subject = Subject
            objMail.Body = Body
            objMail.IsBodyHtml = IsBodyHTML


            Client.Host = strSMTPHost
            Client.Send(objMail)
            End Using
            End Using
        Catch ex As Exception
            ' The method name is stored in the shared strPublicProcedureName before it is used in
            ' the log text.
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError("modEmail:" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub GetSMTP()
        Try
            Dim sSQL As String
            sSQL = "select ID, SMTPHost, EmailAddress, EmailUserName, EmailPassword from SettingsMain"

            Using objConnection As New SqlCeConnection(strPublicConnectionString)
            objConnection.Open()

            Dim objCommand As New SqlCeCommand(sSQL, objConnection)
            Using objDataReader As SqlCeDataReader = objCommand.ExecuteReader()

            ' Only the first row the query returns is used, and no ordering is specified.
            If objDataReader.Read() Then
                strSMTPHost = objDataReader("SMTPHost")
                strEmailFromAddress = objDataReader("EmailAddress")
                strEmailUserName = objDataReader("EmailUserName")
                strEmailPassword = objDataReader("EmailPassword")
            End If

            objDataReader.Close()
            objConnection.Close()
            End Using
            End Using

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError("modEmail:" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
End Module
