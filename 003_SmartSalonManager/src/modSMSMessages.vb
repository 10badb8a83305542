Imports System.Data.SqlServerCe
Module modSMSMessages
    ''' <summary>
    ''' Builds a one-line summary of today's day-close totals for a text message, or returns an
    ''' empty string when no row matches or any step fails.
    ''' </summary>
    Public Function SMSDayClose() As String
        Dim StrMes As String = ""
        Dim cnnActivity As SqlCeConnection = Nothing
        Dim dtrDayClose As SqlCeDataReader = Nothing
        Try
            Dim intCashSales As Double
            Dim intCreditCardSales As Double
            Dim intCheckSales As Double
            Dim intProductSales As Double
            Dim intServiceSales As Double
            Dim intServicePackageSales As Double
            Dim intVariance As Double
            Dim dateClosingCashDateTime As Date
            Dim cmdSelect As SqlCeCommand
            ' The table name carries the app-initials suffix, and the filter compares
            ' OpeningCashDateTime with today's date at midnight, written as text in the current
            ' culture's date format.
            Dim sSQL As String = "SELECT * from DayClose" & strPublicAppInitials & " where OpeningCashDateTime='" & Date.Today & "'"

            cnnActivity = New SqlCeConnection(strPublicConnectionString)

                cnnActivity.Open()

                cmdSelect = New SqlCeCommand(sSQL, cnnActivity)
                dtrDayClose = cmdSelect.ExecuteReader
                ' Only the first matching row is used, and any further rows are ignored.
                If dtrDayClose.Read Then
                    ' Prefixing "" turns a DBNull column into "", so Val yields 0 instead of
                    ' throwing; Val also reads only the leading numeric part of the text.
                    intCashSales = Val("" & dtrDayClose("CashSales"))
                    intCreditCardSales = Val("" & dtrDayClose("CreditCardSales"))
                    intCheckSales = Val("" & dtrDayClose("CheckSales"))
                    intProductSales = Val("" & dtrDayClose("ProductSales"))
                    intServiceSales = Val("" & dtrDayClose("ServiceSales"))
                    intServicePackageSales = Val("" & dtrDayClose("ServicePackageSales"))
                    intVariance = Val("" & dtrDayClose("Variance"))
                    ' CDate throws on a null closing time before StrMes is set, so the catch logs
                    ' the error and the function returns "".
                    dateClosingCashDateTime = CDate(dtrDayClose("ClosingCashDateTime"))
                    ' Each total is rounded to the configured decimal places, so 1234.5 with 2
                    ' places gives "Cash:1,234.50"; FormatNumber's group separators can add extra
                    ' commas next to the field separators.
                    StrMes = "Cash:" & FormatNumber(intCashSales, intPublicRoundingDecimalPlaces) & ",CC:" & FormatNumber(intCreditCardSales, intPublicRoundingDecimalPlaces) & ",Chk:" & FormatNumber(intCheckSales, intPublicRoundingDecimalPlaces) & ",Prod:" & FormatNumber(intProductSales, intPublicRoundingDecimalPlaces) & ",Svc:" & FormatNumber(intServiceSales, intPublicRoundingDecimalPlaces) & ",Pkg:" & FormatNumber(intServicePackageSales, intPublicRoundingDecimalPlaces) & ",Var:" & FormatNumber(intVariance, intPublicRoundingDecimalPlaces)
                    ' The closing time is appended from the raw column value in its default string
                    ' form, not from the parsed date.
                    StrMes += "," & dtrDayClose("ClosingCashDateTime")
                End If
                dtrDayClose.Close()
                cnnActivity.Close()

        Catch ex As Exception
            ' Errors are logged rather than raised, so callers only see an empty result.
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError("modSMSMessages: " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            ' These checks also close the reader and connection when an exception skipped the
            ' earlier closes.
            If dtrDayClose IsNot Nothing Then dtrDayClose.Close()
            If cnnActivity IsNot Nothing Then cnnActivity.Close()
        End Try

        Return StrMes
    End Function

    ''' <summary>
    ''' Normalises the number, appends the carrier gateway suffix to form an e-mail address, and
    ''' hands that address to the private sender.
    ''' </summary>
    Public Sub SendSMSMessage(ByVal CellPhoneNumber As String, ByVal SMSSuffix As String, ByVal Message As String)
        ' Dashes, dots, spaces and parentheses are stripped, so "555-123.4567" becomes
        ' "5551234567".
        CellPhoneNumber = Replace(CellPhoneNumber, "-", "")
        CellPhoneNumber = Replace(CellPhoneNumber, ".", "")
        CellPhoneNumber = Replace(CellPhoneNumber, " ", "")
        CellPhoneNumber = Replace(CellPhoneNumber, "(", "")
        CellPhoneNumber = Replace(CellPhoneNumber, ")", "")
        ' The suffix is appended before the emptiness check, so the message box appears only when
        ' both the stripped number and the suffix are blank; for example "(555) 123-4567" with
        ' suffix "@gw" becomes "5551234567@gw".
        CellPhoneNumber = CellPhoneNumber & SMSSuffix
        If CellPhoneNumber.Trim = "" Then
            MsgBox("Invalid Cell Phone Number.")
        Else
            SendSMSMessage2(CellPhoneNumber, Message)
        End If
    End Sub

    ''' <summary>
    ''' Sends the message as a plain e-mail through the SMTP server named in settings,
    ''' authenticating with the stored sender address and password.
    ''' </summary>
    Private Sub SendSMSMessage2(ByVal CellPhoneNumber As String, ByVal Message As String)
        Dim SMTP As System.Net.Mail.SmtpClient
        Dim mail As System.Net.Mail.MailMessage
        Dim eCred As System.Net.NetworkCredential

        Try
            ' If the e-mail settings check fails, the method returns quietly, and the Finally
            ' block still runs.
            If CheckEmailSettings() = False Then Exit Sub
            Dim FromEmailAddress As String = GetStringSetting("SettingsMain", "EmailAddress")
            Dim FromEmailPassword As String = GetStringSetting("SettingsMain", "EmailPassword")
            Dim FromMailServer As String = GetStringSetting("SettingsMain", "SMTPHost")

            mail = New System.Net.Mail.MailMessage
            SMTP = New System.Net.Mail.SmtpClient(FromMailServer)
            eCred = New System.Net.NetworkCredential(FromEmailAddress, FromEmailPassword)
            SMTP.UseDefaultCredentials = False
            SMTP.Credentials = eCred
            ' MailAddress throws on a malformed address. That error is logged and reported to the
            ' user.
            mail.To.Add(New System.Net.Mail.MailAddress(CellPhoneNumber))
            mail.From = New System.Net.Mail.MailAddress(FromEmailAddress)
            mail.Subject = "Smart Salon Manager Text Message"
            mail.Body = Message
            mail.IsBodyHtml = "False"
            ' The host given to the constructor is assigned again here before sending.
            SMTP.Host = FromMailServer
            SMTP.Send(mail)
            ' The confirmation is shown only when Send returns without throwing.
            MsgBox("Text Message sent.", MsgBoxStyle.Information, "")
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            ' Failures, including SMTP and address errors, are written to the log under the module
            ' prefix given here.
            LogError("modUtils2: " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            ' Disposing the message and client releases their resources whether or not sending
            ' succeeded.
            If mail IsNot Nothing Then mail.Dispose()
            If SMTP IsNot Nothing Then SMTP.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Maps a carrier name to the e-mail domain suffix that SendSMSMessage appends to the number;
    ''' with no return type declared, the function returns Object.
    ''' </summary>
    Public Function GetSMSSuffix(ByVal CellPhoneCarrier As String)
        Dim SMSSuffix As Object
        SMSSuffix = ""
        ' Names must match exactly, so an unlisted or differently spelled carrier falls through
        ' and returns "", leaving SendSMSMessage with a bare number.
        If CellPhoneCarrier = "Aliant" Then
            SMSSuffix = "@chat.wirefree.ca"
        ElseIf CellPhoneCarrier = "Alltel" Then
            SMSSuffix = "@message.alltel.com"
        ElseIf CellPhoneCarrier = "Ameritech" Then
            SMSSuffix = "@paging.acswireless.com"
        ElseIf CellPhoneCarrier = "AT&T" Then
            SMSSuffix = "@txt.att.net"
        ElseIf CellPhoneCarrier = "Bell Mobility Canada" Then
            SMSSuffix = "@txt.bellmobility.ca"
        ElseIf CellPhoneCarrier = "Bellsouth" Then
            SMSSuffix = "@bellsouth.cl"
        ElseIf CellPhoneCarrier = "Bellsouth Mobility" Then
            SMSSuffix = "@blsdcs.net"
        ElseIf CellPhoneCarrier = "Cellular South" Then
            SMSSuffix = "@csouth1.com"
        ElseIf CellPhoneCarrier = "CellularOne (Dobson)" Then
            SMSSuffix = "@mobile.celloneusa.com"
        ElseIf CellPhoneCarrier = "CellularOne West" Then
            SMSSuffix = "@mycellone.com"
        ElseIf CellPhoneCarrier = "Cincinnati Bell" Then
            SMSSuffix = "@gocbw.com"
        ElseIf CellPhoneCarrier = "Manitoba Telecom Systems" Then
            SMSSuffix = "@text.mtsmobility.com"
        ElseIf CellPhoneCarrier = "Metro PCS" Then
            SMSSuffix = "@mymetropcs.com"
        ElseIf CellPhoneCarrier = "MobileOne" Then
            SMSSuffix = "@m1.com.sg"
        ElseIf CellPhoneCarrier = "Nextel" Then
            SMSSuffix = "@messaging.nextel.com"
        ElseIf CellPhoneCarrier = "Pagenet" Then
            SMSSuffix = "@pagenet.net"
        ElseIf CellPhoneCarrier = "PSC Wireless" Then
            SMSSuffix = "@pscel.com"
        ElseIf CellPhoneCarrier = "Qualcomm" Then
            SMSSuffix = "@pager.qualcomm.com"
        ElseIf CellPhoneCarrier = "Qwest" Then
            SMSSuffix = "@qwestmp.com"
        ElseIf CellPhoneCarrier = "Sprint PCS" Then
            SMSSuffix = "@messaging.sprintpcs.com"
        ElseIf CellPhoneCarrier = "T-Mobile UK" Then
            SMSSuffix = "@t-mobile.uk.net"
        ElseIf CellPhoneCarrier = "T-Mobile USA" Then
            SMSSuffix = "@tmomail.net"
        ElseIf CellPhoneCarrier = "US Cellular" Then
            SMSSuffix = "@email.uscc.net"
        ElseIf CellPhoneCarrier = "Verizon Wireless" Then
            SMSSuffix = "@vtext.com"
        ElseIf CellPhoneCarrier = "Virgin Mobile Canada" Then
            ' This carrier gets the same suffix as the previous branch.
            SMSSuffix = "@vtext.com"
        End If
        Return SMSSuffix
    End Function

End Module
