''' <summary>
''' Text messages (e-mail to the carrier's SMS gateway) reaching the SMTP stand-in. The program's own
''' entry points to the text message settings and to employee messaging are disabled in its main and
''' settings windows, so the settings a salon has are put in its settings row.
''' </summary>
Public Class MessagingTests

    Private Shared Sub Tick(ByVal main As frmMain)
        Dim timer As Timer = CType(GetType(frmMain).GetField("_tim1Minute", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(main), Timer)
        GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(timer, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub DayCloseSummaryIsTextedOnceInItsSetHourToTheCarrierGateway()
        Dim main As frmMain = SettingsTests.FirstStart()
        MarketingTests.SetEmailSettings(main)
        RunSQL("Update Settings" & strPublicAppInitials & " SET SMSCarrier1='Telenor', Mgr1CellPhoneNumber='555.222-3333', EnableSMSDayCloseReports=1, SMSDayCloseReportTime='" & Format(Now, "h:00 tt") & "'", "test")
        RunSQL("Insert into DayClose" & strPublicAppInitials & " (OpeningCashDateTime, ClosingCashDateTime, CashSales, CreditCardSales, CheckSales, ProductSales, ServiceSales, ServicePackageSales, Variance) Values ('" & Date.Today & "', '" & Date.Today.AddHours(18) & "', 120.5, 80, 0, 40, 160.5, 0, -2)", "test")
        main = SettingsTests.Restart()
        Dim db As New DBGetSet()
        Dim sentFlags As Func(Of Integer) = Function() CInt(db.GetRecordCount("select ID from DayClose" & strPublicAppInitials & " where SMSDayCloseSentToday = 1"))

        ' A carrier with no known gateway sends nothing and leaves the day unmarked.
        Tick(main)
        Assert.Empty(ReceivedMail())
        Assert.Equal(0, sentFlags())

        RunSQL("Update Settings" & strPublicAppInitials & " SET SMSCarrier1='T-Mobile USA'", "test")
        Tick(main)
        Tick(main)
        Assert.Equal({"Text Message sent."}, Messages)
        Dim mail As List(Of String) = ReceivedMail()
        Assert.Equal(1, mail.Count)
        Assert.Contains("To: 5552223333@tmomail.net", mail(0))
        Assert.Contains("Cash:120.50,CC:80.00,Chk:0.00,Prod:40.00,Svc:160.50,Pkg:0.00,Var:-2.00,", mail(0))
        Assert.Equal(1, sentFlags())
    End Sub

End Class
