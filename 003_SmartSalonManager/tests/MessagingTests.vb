''' <summary>
''' Text messages (e-mail to the carrier's SMS gateway) reaching the SMTP stand-in: the manager's
''' text message settings (Settings, Text Message Settings) with their test message, employee
''' messaging (Tools, Employee Messaging), and the day-close summary sent by the one-minute timer.
''' </summary>
Public Class MessagingTests

    Private Shared Sub Tick(ByVal main As frmMain)
        Dim timer As Timer = CType(GetType(frmMain).GetField("_tim1Minute", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(main), Timer)
        GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(timer, {EventArgs.Empty})
    End Sub

    ''' <summary>Opens Settings, then Text Message Settings, lets the action fill the form, and saves both.</summary>
    Private Shared Sub TextMessageSettings(ByVal main As frmMain, ByVal fill As Action(Of frmSettingsTextMessage))
        Answer(Of frmSettingsTextMessage)(Sub(f)
                                              fill(f)
                                              f.btnSaveAndClose.PerformClick()
                                          End Sub)
        Answer(Of frmSettingsMain)(Sub(f)
                                       f.TabControl1.SelectedTab = f.TabPage2
                                       f.btnTextMessageSettings.PerformClick()
                                       ' The settings window is one instance that keeps its page: leave it on the first.
                                       f.TabControl1.SelectedTab = f.TabPage1
                                       f.btnSaveAndClose.PerformClick()
                                   End Sub)
        main.SettingsToolStripMenuItem.PerformClick()
    End Sub

    <Fact>
    Public Sub DayCloseSummaryIsTextedOnceInItsSetHourToTheCarrierGateway()
        Dim main As frmMain = SettingsTests.FirstStart()
        MarketingTests.SetEmailSettings(main)
        TextMessageSettings(main, Sub(f)
                                      f.txtMgr1CellPhoneNumber.Text = "555.222-3333"
                                      f.cmbMgr1CellPhoneCarrier.Text = "Telenor"
                                      f.chkEnableSMSDayCloseReports.Checked = True
                                      f.cmbSMSDayCloseReportTime.Text = Format(Now, "h:00 tt")
                                  End Sub)
        RunSQL("Insert into DayClose" & strPublicAppInitials & " (OpeningCashDateTime, ClosingCashDateTime, CashSales, CreditCardSales, CheckSales, ProductSales, ServiceSales, ServicePackageSales, Variance) Values ('" & Date.Today & "', '" & Date.Today.AddHours(18) & "', 120.5, 80, 0, 40, 160.5, 0, -2)", "test")
        main = SettingsTests.Restart()
        Dim db As New DBGetSet()
        Dim sentFlags As Func(Of Integer) = Function() CInt(db.GetRecordCount("select ID from DayClose" & strPublicAppInitials & " where SMSDayCloseSentToday = 1"))

        ' A carrier with no known gateway sends nothing and leaves the day unmarked.
        Tick(main)
        Assert.Empty(ReceivedMail())
        Assert.Equal(0, sentFlags())

        TextMessageSettings(main, Sub(f) f.cmbMgr1CellPhoneCarrier.Text = "T-Mobile USA")
        Tick(main)
        Tick(main)
        Assert.Equal({"Text Message sent."}, Messages)
        Dim mail As List(Of String) = ReceivedMail()
        Assert.Equal(1, mail.Count)
        Assert.Contains("To: 5552223333@tmomail.net", mail(0))
        Assert.Contains("Cash:120.50,CC:80.00,Chk:0.00,Prod:40.00,Svc:160.50,Pkg:0.00,Var:-2.00,", mail(0))
        Assert.Equal(1, sentFlags())
    End Sub

    ''' <summary>
    ''' From Employee Messaging the manager sets the salon's number and carrier and sends the test
    ''' message, then texts two employees at their cell phones through that carrier's gateway.
    ''' </summary>
    <Fact>
    Public Sub TestMessageAndEmployeeMessagesReachTheCarrierGateway()
        Dim main As frmMain = SettingsTests.FirstStart()
        MarketingTests.SetEmailSettings(main)
        For Each employee As String() In {New String() {"Siri Berg", "555-301-4400"}, New String() {"Jon Lie", "555.301.4411"}, New String() {"Ola Dal", ""}}
            RunSQL("Insert into EmployeesMain (FullName, LastName, CellPhone, AppID) Values ('" & employee(0) & "', '" & employee(0).Split(" "c)(1) & "', '" & employee(1) & "', '" & strPublicAppID & "')", "test")
        Next
        MessageAnswer = DialogResult.Yes
        Dim listed As String() = Nothing
        Answer(Of frmSettingsTextMessage)(Sub(f)
                                              f.btnSendTestMessage.PerformClick()
                                              f.txtMgr1CellPhoneNumber.Text = "555-222-3333"
                                              f.cmbMgr1CellPhoneCarrier.Text = "Verizon Wireless"
                                              f.btnSendTestMessage.PerformClick()
                                              f.txtMgr1CellPhoneNumber.Text = "(555) 222-3333"
                                              f.btnSendTestMessage.PerformClick()
                                              f.btnSaveAndClose.PerformClick()
                                          End Sub)
        Answer(Of frmToolsEmployeeMessaging)(Sub(f)
                                                 f.btnSMSSettings.PerformClick()
                                                 listed = f.cmbEmployee.Items.Cast(Of Object).Select(Function(i) i.ToString()).ToArray()
                                                 f.cmbEmployee.SelectedIndex = 1
                                                 f.btnSendMessage.PerformClick()
                                                 f.txtMessage.Text = "Staff meeting at 8."
                                                 f.btnSendMessage.PerformClick()
                                                 f.cmbEmployee.SelectedIndex = 0
                                                 f.btnSendMessage.PerformClick()
                                                 f.cmbEmployee.Text = "Ola Dal"
                                                 f.btnSendMessage.PerformClick()
                                                 f.Close()
                                             End Sub)
        main.EmployeeMessagingToolStripMenuItem.PerformClick()
        Assert.Equal({"Siri Berg", "Jon Lie"}, listed)
        Assert.Equal({"Invalid Cell Phone Number.", "Send Test Message to 555-222-3333?" & vbCrLf, "Text Message sent.", "Send Test Message to (555) 222-3333?" & vbCrLf, "Text Message sent.", "Invalid Message.", "Send Test Message to Jon Lie?" & vbCrLf, "Text Message sent.", "Send Test Message to Siri Berg?" & vbCrLf, "Text Message sent.", "Invalid Employee or Employee has invalid cell phone number."}, Messages)
        Dim mail As List(Of String) = ReceivedMail()
        Assert.Equal(4, mail.Count)
        Assert.Contains("To: 5552223333@vtext.com", mail(0))
        Assert.Contains("This is a test Message from Smart Salon Manager.", mail(0))
        Assert.Contains("To: 5552223333@vtext.com", mail(1))
        Assert.Contains("To: 5553014411@vtext.com", mail(2))
        Assert.Contains("Staff meeting at 8.", mail(2))
        Assert.Contains("To: 5553014400@vtext.com", mail(3))
    End Sub

End Class
