''' <summary>
''' Reports that other forms open: the gift certificates printed after a checkout sells them, and
''' their expiry; the day's item sales at day close; End Of Day counting today's sales only.
''' </summary>
Public Class MoreReportsTests

    ''' <summary>A ticket for client 1 selling the first gift certificate in the given quantity, paid 50.00 cash.</summary>
    Private Shared Sub SellGiftCertificates(ByVal qty As String)
        SalesTests.NewTicket(1, Sub(li)
                                    li.radGiftCertificates.Checked = True
                                    li.cmbDescription.SelectedIndex = 0
                                    li.txtQty.Text = qty
                                    li.btnAddItem.PerformClick()
                                End Sub,
                             Sub(c)
                                 c.txtCash.Text = "5000"
                                 c.btnProcessPayment.PerformClick()
                             End Sub)
    End Sub

    <Fact>
    Public Sub CheckoutPrintsEachGiftCertificateSold()
        SalesTests.SalonWithProduct()
        RunSQL("insert into GiftCertsMain (ItemCode, GiftCertName, ExpirationAmount, ExpirationType, Price, AppID) values ('GC25', 'Gift 25', 1, 'Year', 25, '" & strPublicAppID & "')", "test")
        RunSQL("update Settings" & strPublicAppInitials & " set CurrentGiftCertNumber=500", "test")
        ' A certificate sold on an earlier ticket is not printed again.
        RunSQL("insert into GiftCerting (DatePurchased, GiftCertItemCode, GiftCertNumber, Expires, CustomerID, TicketsMainID, AppID) values ('11/10/2026', 'GC25', 400, '11/10/2027', 1, 99, '" & strPublicAppID & "')", "test")
        Dim printed As New List(Of DataRow)
        For i As Integer = 1 To 2
            Answer(Of frmRptGiftCertificate)(Sub(f)
                                                 printed.AddRange(ReportsTests.ViewerRows(f).Rows.Cast(Of DataRow)())
                                                 f.Close()
                                             End Sub)
        Next
        SellGiftCertificates("2")
        Assert.Empty(Messages)
        Assert.Equal(2, printed.Count)
        Assert.Equal({"Ann Lee", "Ann Lee"}, printed.Select(Function(r) r("CustomerName").ToString()))
        Assert.Equal({25.0, 25.0}, printed.Select(Function(r) CDbl(r("Amount"))))
        Assert.DoesNotContain(400, printed.Select(Function(r) CInt(r("CurrentGiftCertNumber"))))
    End Sub

    <Fact>
    Public Sub GiftCertificateOfTwelveMonthsExpiresInAYear()
        SalesTests.SalonWithProduct()
        RunSQL("insert into GiftCertsMain (ItemCode, GiftCertName, ExpirationAmount, ExpirationType, Price, AppID) values ('GC25', 'Gift 25', 12, 'Months', 25, '" & strPublicAppID & "')", "test")
        Answer(Of frmRptGiftCertificate)(Sub(f) f.Close())
        SellGiftCertificates("1")
        Assert.Empty(Messages)
        Assert.Equal(Date.Today.AddMonths(12), CDate(SalesTests.Text("select ExpireDate as V from LiveGiftCerts")))
    End Sub

    <Fact>
    Public Sub GiftCertificateWithCentsPrintsUnderADecimalCommaCulture()
        SalesTests.SalonWithProduct()
        RunSQL("insert into GiftCertsMain (ItemCode, GiftCertName, ExpirationAmount, ExpirationType, Price, AppID) values ('GC25', 'Gift 25.50', 1, 'Year', 25.5, '" & strPublicAppID & "')", "test")
        Dim printed As DataTable = Nothing
        Answer(Of frmRptGiftCertificate)(Sub(f)
                                             printed = ReportsTests.ViewerRows(f)
                                             f.Close()
                                         End Sub)
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            SellGiftCertificates("1")
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        Assert.Equal({25.5}, printed.Rows.Cast(Of DataRow)().Select(Function(r) CDbl(r("Amount"))))
    End Sub

    ''' <summary>A ticket saved and paid today (with its time of day): a product, a service and a service package; a second ticket saved and left unpaid; the day opened and closed.</summary>
    <Fact>
    Public Sub DayCloseAddsUpTodaysItemSales()
        SalesTests.SalonWithProduct()
        RunSQL("insert into ItemsMainSalon (ItemType, ItemCode, ItemName, Price, AppID) values ('Services', 'S1', 'Cut', 30, '" & strPublicAppID & "')", "test")
        RunSQL("insert into ItemsMainSalon (ItemType, ItemCode, ItemName, Price, AppID) values ('Service Packages', 'K1', 'Five Cuts', 100, '" & strPublicAppID & "')", "test")
        SalesTests.NewTicket(1, Sub(li)
                                    SalesTests.AddShampoo(li, "1")
                                    For Each kind As RadioButton In {li.radServices, li.radServicePackages}
                                        kind.Checked = True
                                        li.cmbDescription.SelectedIndex = 0
                                        li.btnAddItem.PerformClick()
                                    Next
                                End Sub,
                             Sub(c)
                                 c.txtCash.Text = "20000"
                                 c.btnProcessPayment.PerformClick()
                             End Sub)
        MessageAnswer = DialogResult.Yes
        SalesTests.NewTicket(1, Sub(li) SalesTests.AddShampoo(li, "1"), Sub(c) c.Close()) ' saved as checkout opens, then left unpaid
        Answer(Of frmDayCloseReport)(Sub(f)
                                         f.txtOpeningCash.Text = "100"
                                         f.btnSaveAndClose.PerformClick()
                                     End Sub)
        Smart_Salon_Manager.My.MyProject.Forms.frmMain.DayCloseToolStripMenuItem.PerformClick()
        Answer(Of frmDayCloseReport)(Sub(f)
                                         f.txtClosingCash.Text = "251"
                                         f.btnSaveAndClose.PerformClick()
                                         f.Close()
                                     End Sub)
        Smart_Salon_Manager.My.MyProject.Forms.frmMain.DayCloseToolStripMenuItem.PerformClick()
        Assert.Equal("20 30 100", SalesTests.Text("select ProductSales || ' ' || ServiceSales || ' ' || ServicePackageSales as V from DayClose" & strPublicAppInitials))
    End Sub

    <Fact>
    Public Sub EndOfDayLeavesOutYesterdaysSales()
        Dim main As frmMain = ReportsTests.StartWithData()
        For Each d As Integer In {-1, 0}
            RunSQL("insert into SalesMain (DateOfSale, CustomerID, EmployeeID1, EmployeeID2, PaymentType, CashAmount, CheckAmount, CreditCardAmount, TotalAmount, AppID) values ('" & Date.Today.AddDays(d).ToString("MM/dd/yyyy") & "', 1, 1, 0, 'Cash', " & (50 - d * 10) & ", 0, 0, 50, '5')", "test")
        Next
        ' All employees, then the sales' employee alone.
        For Each pick As Integer In {0, 1}
            Dim rows = ReportsTests.ReportRows(Of frmRptTotalsEndOfDay)(main.EndOfDayToolStripMenuItem, Sub(f)
                                                                                                          f.cmbEmployee.SelectedIndex = pick
                                                                                                          f.btnGenerate.PerformClick()
                                                                                                      End Sub)
            Assert.Equal({50.0}, rows.Rows.Cast(Of DataRow)().Select(Function(r) CDbl(r("Cash"))))
        Next
    End Sub

End Class
