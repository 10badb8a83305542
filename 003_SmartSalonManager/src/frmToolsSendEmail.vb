' Fills in an email's subject, body and recipient from one of two calling forms, then sends it
' over SMTP with the account stored in settings. Load checks the shared caller name to choose the
' source of the values. For the appointment-reminder path, GetApptInfo first loads the appointment
' row into the private fields. Those fields are then passed to GetConstants along with the
' reminder body template. Sending reads the SMTP settings, delivers the message and logs any
' failure instead of showing it.
Imports System.Net
Imports System.Net.Mail
Imports System.Windows.Forms
Imports System.Data.SqlServerCe
Public Class frmToolsSendEmail
    ''' <summary>
    ''' These fields are set only by GetApptInfo. They stay Nothing when no matching appointment row
    ''' is found.
    ''' </summary>
    Private strCustomerName, strCustomerPhone, strStartTime, strEmployee As String
    Private strService1, strService2, strService3, strService4, strService5 As String
    Private Sub frmToolsSendEmail_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        ' The caller is matched by exact string. If neither name matches, the text boxes are left
        ' empty.
        If strPublicFrmToolsSendEmailCalledFrom = "frmOnlineApptsMain" Then
            ' Subject and body come from templates held by frmOnlineApptsMain. The appointment
            ' date string must be convertible by CDate, otherwise the conversion throws while the
            ' form loads.
            txtSubject.Text = (GetConstants(frmOnlineApptsMain.strSubject, frmOnlineApptsMain.strEmailApptCustomerName, CDate(frmOnlineApptsMain.strEmailApptDate), frmOnlineApptsMain.strEmailApptTime, frmOnlineApptsMain.strEmailEmployeeName, frmOnlineApptsMain.strEmailPhone, frmOnlineApptsMain.strSendEmailToAddress, frmOnlineApptsMain.strEmailService1, frmOnlineApptsMain.strEmailService2, frmOnlineApptsMain.strEmailService3, frmOnlineApptsMain.strEmailService4, frmOnlineApptsMain.strEmailService5))
            txtBody.Text = (GetConstants(frmOnlineApptsMain.strBody, frmOnlineApptsMain.strEmailApptCustomerName, CDate(frmOnlineApptsMain.strEmailApptDate), frmOnlineApptsMain.strEmailApptTime, frmOnlineApptsMain.strEmailEmployeeName, frmOnlineApptsMain.strEmailPhone, frmOnlineApptsMain.strSendEmailToAddress, frmOnlineApptsMain.strEmailService1, frmOnlineApptsMain.strEmailService2, frmOnlineApptsMain.strEmailService3, frmOnlineApptsMain.strEmailService4, frmOnlineApptsMain.strEmailService5))
            txtEmailAddress.Text = frmOnlineApptsMain.strSendEmailToAddress
        ElseIf strPublicFrmToolsSendEmailCalledFrom = "frmApptsMain" Then
            Me.Text = "Send Appointment Reminder Message"
            txtSubject.Text = frmApptsMain.strReminderEmailSubject
            txtEmailAddress.Text = frmApptsMain.strReminderEmailAddress
            ' This has to run before the body is built, because it fills the customer, time,
            ' employee and service fields used next.
            GetApptInfo(frmApptsMain.strRefID)
            txtBody.Text = (GetConstants(GetStringSetting("SettingsOnline" & strPublicAppInitials, "CustomerAppointmentsReminderMessageBody"),
                                         strCustomerName,
                                         frmApptsMain.dtStartDate,
                                         strStartTime,
                                         strEmployee,
                                         strCustomerPhone,
                                         txtEmailAddress.Text,
                                         strService1, strService2, strService3, strService4, strService5))
        End If
    End Sub
    Private Sub SendEmail()
        ' Nothing is sent when CheckEmailSettings returns False.
        If CheckEmailSettings() = False Then Exit Sub
        Dim emailAddress As String = GetStringSetting("SettingsMain", "EmailAddress")
        Dim pwd As String = GetStringSetting("SettingsMain", "EmailPassword")
        Dim smtpHost As String = GetStringSetting("SettingsMain", "SMTPHost")

        Try
        ' The Using block disposes both the message and the client after the send, even when Send
        ' throws.
        Using message As New MailMessage, emailClient As New SmtpClient(smtpHost)
        Dim basicAuthenticationInfo As New System.Net.NetworkCredential(emailAddress, pwd)
        emailClient.UseDefaultCredentials = False
        emailClient.Credentials = basicAuthenticationInfo

        ' A malformed address makes MailAddress throw. The catch below then logs it, so "Message
        ' sent." is not shown.
        message.To.Add(New MailAddress(txtEmailAddress.Text))
        message.From = New MailAddress(emailAddress)
        message.Subject = txtSubject.Text
        message.Body = txtBody.Text
        ' Visual Basic converts the string "False" to the Boolean False, so the body goes out as
        ' plain text.
        message.IsBodyHtml = "False"
        emailClient.Host = smtpHost

        emailClient.Send(message)
        End Using

        MsgBox("Message sent.", MsgBoxStyle.Information, "")
        Catch ex As Exception
            ' The log entry combines form name, method name and exception message.
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError((Me.Name.ToString & ":" & strPublicProcedureName & ": " & ex.Message & " "))
        End Try

    End Sub

    Private Sub btnSendEmail_Click(sender As System.Object, e As System.EventArgs) Handles btnSendEmail.Click
        SendEmail()
        ' The form closes whether or not the send succeeded.
        Me.Close()
    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub GetApptInfo(ByVal RefID As String)

        Try

            ' The table name is prefixed with the application initials. RefID is bound as a
            ' parameter rather than concatenated into the query.
            Dim query As String = "select * from " & strPublicAppInitials & "AppointmentsMain where RefID=@RefID"
            Using cn As SqlCeConnection = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As SqlCeCommand = New SqlCeCommand(query, cn)
            ' A Nothing RefID is sent as an empty string.
            cmd.Parameters.AddWithValue("@RefID", If(RefID, String.Empty))
            Using dr As SqlCeDataReader = cmd.ExecuteReader

            ' Only the first matching row is read.
            If dr.Read = True Then

                ' The customer name is resolved from CustomerID, while the other values are copied
                ' straight from the row's columns.
                strCustomerName = GetCustomerName(dr("CustomerID"))
                strCustomerPhone = dr("Phone")
                strEmployee = dr("EmployeeName")
                strStartTime = dr("StartTime")
                strService1 = dr("Service1Name")
                strService2 = dr("Service2Name")
                strService3 = dr("Service3Name")
                strService4 = dr("Service4Name")
                strService5 = dr("Service5Name")

            End If

            dr.Close()
            End Using
            cn.Close()
            End Using

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError((Me.Name.ToString & ":" & strPublicProcedureName & ": " & ex.Message & " "))
        End Try

    End Sub

End Class
