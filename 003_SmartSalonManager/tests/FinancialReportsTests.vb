''' <summary>
''' The Financial reports menu, on the data of ReportsTests plus three sales (10 and 12 Nov 2026 inside the
''' range, 13 Nov, the day after it, outside), each with a service and a product, and a tip each.
''' </summary>
Public Class FinancialReportsTests

    Private Shared Function StartWithSales() As frmMain
        Dim main As frmMain = ReportsTests.StartWithData()
        Dim days() As String = {"11/10/2026", "11/12/2026", "11/13/2026"}
        For i As Integer = 0 To 2
            ' Sale i: client i+1 served by Emp Able, with Emp Baker as second employee on the first sale.
            RunSQL("insert into SalesMain (DateOfSale, CustomerID, EmployeeID1, EmployeeID2, PaymentType, TotalTax1, TotalTax2, TotalAmount, TotalAmountWithTax, GrossProfit, NetProfit, AppID, Employee1Commission, Employee2Commission) values ('" & days(i) & "', " & (i + 1) & ", 1, " & If(i = 0, 2, 0) & ", 'Cash', " & (i + 1) & ", 0.5, " & (100 * (i + 1)) & ", " & (100 * (i + 1) + i + 1.5) & ", 60, 50, '5', " & (10 * (i + 1)) & ", " & If(i = 0, 4, 0) & ")", "test")
            RunSQL("insert into SalesItems (SalesID, ItemType, ItemCode, ItemName, Qty, SingleCost, SinglePrice, TotalCost, TotalPrice, Tax1, Tax2, LaborHours) values (" & (i + 1) & ", 'Services', 'S" & i & "', '" & {"Service Able", "Service Baker", "Service Cole"}(i) & "', 1, 0, 80, 0, 80, 0, 0, 0)", "test")
            RunSQL("insert into SalesItems (SalesID, ItemType, ItemCode, ItemName, Qty, SingleCost, SinglePrice, TotalCost, TotalPrice, Tax1, Tax2, LaborHours) values (" & (i + 1) & ", 'Products', 'P0', 'Product Able', 2, 4, 10, 8, 20, 0, 0, 0)", "test")
            RunSQL("insert into TipsMainSs (DatePurchased, TicketsMainID, EmployeeID, CustomerID, Amount) values ('" & days(i) & "', " & (i + 1) & ", 1, " & (i + 1) & ", " & (5 * (i + 1)) & ")", "test")
        Next
        Return main
    End Function

    Private Shared Sub Range(ByVal f As Form)
        CType(f.Controls.Find("dtStartDate", True)(0), DateTimePicker).Value = New Date(2026, 11, 10)
        CType(f.Controls.Find("dtEndDate", True)(0), DateTimePicker).Value = New Date(2026, 11, 12)
    End Sub

    Private Shared Function Numbers(ByVal rows As DataTable, ByVal name As String) As Double()
        Return rows.Rows.Cast(Of DataRow)().Select(Function(r) CDbl(r(name))).ToArray()
    End Function

    <Fact>
    Public Sub SalesTaxAndTipsTotals()
        Dim main As frmMain = StartWithSales()
        Dim sales = ReportsTests.ReportRows(Of frmRptTotalSales)(main.MonthlySalesToolStripMenuItem, Sub(f)
                                                                                                         Range(f)
                                                                                                         f.btnGenerate.PerformClick()
                                                                                                     End Sub)
        Assert.Equal({100.0, 200.0}, Numbers(sales, "SubTotal"))
        Assert.Equal({101.5, 202.5}, Numbers(sales, "TotalWithTax"))
        Dim tax = ReportsTests.ReportRows(Of frmRptTotalTax)(main.AllTaxToolStripMenuItem, Sub(f)
                                                                                               Range(f)
                                                                                               f.btnGenerate.PerformClick()
                                                                                           End Sub)
        Assert.Equal({1.0, 2.0}, Numbers(tax, "TotalTax1"))
        Dim tax2 = ReportsTests.ReportRows(Of frmRptTotalTax)(main.Tax2ToolStripMenuItem, Sub(f)
                                                                                              Range(f)
                                                                                              f.btnGenerate.PerformClick()
                                                                                          End Sub)
        Assert.Equal({0.0, 0.0}, Numbers(tax2, "TotalTax1"))
        Assert.Equal({0.5, 0.5}, Numbers(tax2, "TotalTax2"))
        ' Last calendar month runs from its first to its last day.
        Dim first As Date = New Date(Date.Today.Year, Date.Today.Month, 1).AddMonths(-1)
        Dim shown As String = ""
        ReportsTests.ReportRows(Of frmRptTotalSales)(main.LastCalendarMonthToolStripMenuItem, Sub(f) shown = f.dtStartDate.Value.Date & "-" & f.dtEndDate.Value.Date)
        Assert.Equal(first & "-" & first.AddMonths(1).AddDays(-1), shown)
        ' The same under a culture that reads dates day first.
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        Try
            ReportsTests.ReportRows(Of frmRptTotalSales)(main.LastCalendarMonthToolStripMenuItem, Sub(f) shown = f.dtStartDate.Value.Date & "-" & f.dtEndDate.Value.Date)
            Assert.Equal(first & "-" & first.AddMonths(1).AddDays(-1), shown)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        Dim tips = ReportsTests.ReportRows(Of frmRptTotalTips)(main.TotalTipsToolStripMenuItem, Sub(f)
                                                                                                    Range(f)
                                                                                                    f.btnGenerate.PerformClick()
                                                                                                End Sub)
        Assert.Equal({5.0, 10.0}, Numbers(tips, "Amount"))
        Assert.Equal({"Ann Able", "Bob Baker"}, ReportsTests.Column(tips, "CustomerName"))
        Assert.Equal({"Emp Able", "Emp Able"}, ReportsTests.Column(tips, "EmployeeName"))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub EndDateBeforeStartDateFindsNothing()
        Dim main As frmMain = StartWithSales()
        Dim sales = ReportsTests.ReportRows(Of frmRptTotalSales)(main.DailySalesToolStripMenuItem, Sub(f)
                                                                                                       f.dtStartDate.Value = New Date(2026, 11, 12)
                                                                                                       f.dtEndDate.Value = New Date(2026, 11, 10)
                                                                                                       f.btnGenerate.PerformClick()
                                                                                                   End Sub)
        Assert.Equal(0, sales.Rows.Count)
        Assert.Contains(Messages, Function(m) m.StartsWith("No records found."))
    End Sub

    <Fact>
    Public Sub ProductAndItemSales()
        Dim main As frmMain = StartWithSales()
        Dim products = ReportsTests.ReportRows(Of frmRptProductSales)(main.ProductSalesToolStripMenuItem, Sub(f)
                                                                                                              Range(f)
                                                                                                              f.btnGenerate.PerformClick()
                                                                                                          End Sub)
        Assert.Equal({"Product Able", "Product Able"}, ReportsTests.Column(products, "ItemName"))
        Assert.Equal({20.0, 20.0}, Numbers(products, "TTLPrice"))
        ' The line's TotalCost (2 x 4) is the cost; gross profit is the price less that cost.
        Assert.Equal({8.0, 8.0}, Numbers(products, "TTLCost"))
        Assert.Equal({12.0, 12.0}, Numbers(products, "GrossProfit"))
        Dim tickets = ReportsTests.ReportRows(Of frmRptSalesTicketsContaining)(main.SalesTicketsContainingASpecificServiceToolStripMenuItem, Sub(f)
                                                                                                                                               f.ComboBox1.Text = "Service Baker"
                                                                                                                                               Range(f)
                                                                                                                                               f.btnGenerate.PerformClick()
                                                                                                                                           End Sub)
        Assert.Equal({"Bob Baker"}, ReportsTests.Column(tickets, "Customer"))
        ' Every sale holds Product Able; the one of 13 Nov is outside the range.
        Dim withProduct = ReportsTests.ReportRows(Of frmRptSalesTicketsContaining)(main.SalesTicketsContainingASpecificProductToolStripMenuItem, Sub(f)
                                                                                                                                                  f.ComboBox1.SelectedIndex = 0
                                                                                                                                                  Range(f)
                                                                                                                                                  f.btnGenerate.PerformClick()
                                                                                                                                              End Sub)
        Assert.Equal({"Ann Able", "Bob Baker"}, ReportsTests.Column(withProduct, "Customer"))
        Assert.Equal({"Product Able", "Product Able"}, ReportsTests.Column(withProduct, "ItemName"))
        Dim byCategory = ReportsTests.ReportRows(Of frmRptTotalSalesByCategory)(main.SalesByCategoryToolStripMenuItem, Sub(f)
                                                                                                                           f.cmbCategory.Text = "Retail"
                                                                                                                           Range(f)
                                                                                                                           f.btnGenerate.PerformClick()
                                                                                                                       End Sub)
        ' One row for each sold item of the category, with that item's price, not the whole sale's.
        Assert.Equal({"Product Able", "Product Able"}, ReportsTests.Column(byCategory, "ItemName"))
        Assert.Equal({20.0, 20.0}, Numbers(byCategory, "AmtPaid"))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub SalesByEmployee()
        Dim main As frmMain = StartWithSales()
        ' Emp Able made all three sales; two fall in the range.
        Dim able = ReportsTests.ReportRows(Of frmRptTotalSalesByEmployee)(main.SalesToolStripMenuItem1, Sub(f)
                                                                                                            f.cmbEmployee.SelectedIndex = 0
                                                                                                            Range(f)
                                                                                                            f.btnGenerate.PerformClick()
                                                                                                        End Sub)
        Assert.Equal({100.0, 200.0}, Numbers(able, "SubTotal"))
        Assert.Equal({101.5, 202.5}, Numbers(able, "TotalWithTax"))
        Assert.Equal({"Cash", "Cash"}, ReportsTests.Column(able, "PaymentType"))
        ' Emp Baker made none of them, and with no employee chosen no sale is listed.
        Dim baker = ReportsTests.ReportRows(Of frmRptTotalSalesByEmployee)(main.SalesToolStripMenuItem1, Sub(f)
                                                                                                             f.cmbEmployee.SelectedIndex = 1
                                                                                                             Range(f)
                                                                                                             f.btnGenerate.PerformClick()
                                                                                                         End Sub)
        Assert.Equal(0, baker.Rows.Count)
        Dim nobody = ReportsTests.ReportRows(Of frmRptTotalSalesByEmployee)(main.SalesToolStripMenuItem1, Sub(f)
                                                                                                              Range(f)
                                                                                                              f.btnGenerate.PerformClick()
                                                                                                          End Sub)
        Assert.Equal(0, nobody.Rows.Count)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub CommissionsOfFirstAndSecondEmployee()
        Dim main As frmMain = StartWithSales()
        Dim first = ReportsTests.ReportRows(Of frmRptEmployeeCommissions)(main.CommissionsToolStripMenuItem, Sub(f)
                                                                                                                 f.ComboBox1.SelectedIndex = 0
                                                                                                                 Range(f)
                                                                                                                 f.btnGenerate.PerformClick()
                                                                                                             End Sub)
        Assert.Equal({10.0, 20.0}, Numbers(first, "CommissionAmt"))
        ' Emp Baker was the second employee of the first sale: his own commission, not the first employee's.
        Dim second = ReportsTests.ReportRows(Of frmRptEmployeeCommissions)(main.CommissionsToolStripMenuItem, Sub(f)
                                                                                                                  f.ComboBox1.SelectedIndex = 1
                                                                                                                  Range(f)
                                                                                                                  f.btnGenerate.PerformClick()
                                                                                                              End Sub)
        Assert.Equal({4.0}, Numbers(second, "CommissionAmt"))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub CommissionWithCentsUnderADecimalCommaCulture()
        Dim main As frmMain = StartWithSales()
        RunSQL("update SalesMain set Employee1Commission = 12.5 where ID = 1", "test")
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-ZA")
        Try
            Dim rows = ReportsTests.ReportRows(Of frmRptEmployeeCommissions)(main.CommissionsToolStripMenuItem, Sub(f)
                                                                                                                    f.ComboBox1.SelectedIndex = 0
                                                                                                                    Range(f)
                                                                                                                    f.btnGenerate.PerformClick()
                                                                                                                End Sub)
            Assert.Equal({12.5, 20.0}, Numbers(rows, "CommissionAmt"))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        Assert.Empty(Messages)
    End Sub

    ''' <summary>Two cash sales and a tip today (as checkout writes them: the date alone), and one sale and tip three days ago.</summary>
    Private Shared Sub TodaysSales()
        For Each d As Object() In {New Object() {0, 60.0, 5.0}, New Object() {0, 90.0, 7.0}, New Object() {-3, 500.0, 50.0}}
            Dim day As String = Date.Today.AddDays(CInt(d(0))).ToString("MM/dd/yyyy")
            RunSQL("insert into SalesMain (DateOfSale, CustomerID, EmployeeID1, EmployeeID2, PaymentType, CashAmount, CheckAmount, CreditCardAmount, TotalAmount, AppID) values ('" & day & "', 1, 1, 0, 'Cash', " & d(1) & ", 0, 0, " & d(1) & ", '5')", "test")
            RunSQL("insert into TipsMainSs (DatePurchased, TicketsMainID, EmployeeID, CustomerID, Amount) values ('" & day & "', 1, 1, 1, " & d(2) & ")", "test")
        Next
    End Sub

    <Fact>
    Public Sub EndOfDayTotals()
        Dim main As frmMain = ReportsTests.StartWithData()
        TodaysSales()
        Dim rows = ReportsTests.ReportRows(Of frmRptTotalsEndOfDay)(main.EndOfDayToolStripMenuItem, Sub(f) f.btnGenerate.PerformClick())
        Assert.Equal({150.0}, Numbers(rows, "Cash"))
        Assert.Equal({12.0}, Numbers(rows, "Tips"))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub DayCloseCountsTodaysCash()
        Dim main As frmMain = ReportsTests.StartWithData()
        TodaysSales()
        MessageAnswer = DialogResult.Yes
        Answer(Of frmDayCloseReport)(Sub(f)
                                         f.txtOpeningCash.Text = "100"
                                         f.btnSaveAndClose.PerformClick()
                                     End Sub)
        main.DayCloseToolStripMenuItem.PerformClick()
        ' An earlier day's close stays out of today's printout.
        RunSQL("insert into DayCloseSs (OpeningCashDateTime, ClosingCashDateTime, OpeningCash, ClosingCash, CashSales) values ('" & Date.Today.AddDays(-3).ToString("MM/dd/yyyy") & "', '" & Date.Today.AddDays(-3).ToString("MM/dd/yyyy") & " 6:00:00 PM', 50, 550, 500)", "test")
        Dim printout As DataTable = Nothing
        Answer(Of frmRptTotalsDayClose)(Sub(f)
                                            printout = ReportsTests.ViewerRows(f)
                                            f.Close()
                                        End Sub)
        Answer(Of frmDayCloseReport)(Sub(f)
                                         f.txtClosingCash.Text = "240"
                                         f.btnSaveAndClose.PerformClick()
                                         f.btnRunReport.PerformClick()
                                         f.Close()
                                     End Sub)
        main.DayCloseToolStripMenuItem.PerformClick()
        ' Cash sales today are 150; the drawer grew by 140, so 10 is missing.
        Assert.Equal(150.0, CDbl(GetNumberValue("DayCloseSs", "CashSales", 1)))
        Assert.Equal(10.0, CDbl(GetNumberValue("DayCloseSs", "Variance", 1)))
        Assert.Equal({100.0}, Numbers(printout, "OpeningCash"))
        Assert.Equal({240.0}, Numbers(printout, "ClosingCash"))
        Assert.Equal({150.0}, Numbers(printout, "CashSales"))
        Assert.Equal({10.0}, Numbers(printout, "Variance"))
        Assert.Equal({150.0}, Numbers(printout, "TotalSales"))

        ' An opening cash of a thousand, shown with its group separator, counts in full at close.
        RunSQL("update DayCloseSs set OpeningCash=1000, ClosingCash=0 where ID=1", "test")
        Answer(Of frmDayCloseReport)(Sub(f)
                                         f.txtClosingCash.Text = "1140"
                                         f.btnSaveAndClose.PerformClick()
                                         f.Close()
                                     End Sub)
        main.DayCloseToolStripMenuItem.PerformClick()
        Assert.Equal(10.0, CDbl(GetNumberValue("DayCloseSs", "Variance", 1)))
    End Sub

    ''' <summary>Sets the overtime rule in Time Clock Settings, then runs Payroll for 10-12 Nov 2026 and returns its rows.</summary>
    Private Shared Function Payroll(ByVal main As frmMain, ByVal daily As Boolean, ByVal hours As String) As DataTable
        Answer(Of frmSettingsTimeClock)(Sub(f)
                                            If daily Then f.radDailyOvertime.Checked = True Else f.radWeeklyOvertime.Checked = True
                                            f.txtDailyWeeklyOvertimeHours.Text = hours
                                            f.btnSaveAndClose.PerformClick()
                                        End Sub)
        Answer(Of frmSettingsMain)(Sub(f)
                                       f.btnTimeClockSettings.PerformClick()
                                       f.Close()
                                   End Sub)
        main.SettingsToolStripMenuItem.PerformClick()
        Dim rows As DataTable = Nothing
        Answer(Of frmRptMultipleEmployeePayrollDisplay)(Sub(f)
                                                            rows = ReportsTests.ViewerRows(f)
                                                            f.Close()
                                                        End Sub)
        Answer(Of frmRptMultipleEmployeePayroll)(Sub(f)
                                                     f.dtFrom.Value = New Date(2026, 11, 10)
                                                     f.dtTo.Value = New Date(2026, 11, 12)
                                                     f.btnGenerateReport.PerformClick()
                                                     f.Close()
                                                 End Sub)
        main.PayrollToolStripMenuItem.PerformClick()
        Return rows
    End Function

    <Fact>
    Public Sub PayrollSplitsOvertimeOverThePayPeriodOrPerDay()
        Dim main As frmMain = ReportsTests.StartWithData()
        ' Emp Able (10.00 an hour, 15.00 overtime) worked 9 and 12.5 hours inside the range, 8 outside.
        For Each d As Object() In {New Object() {"11/10/2026", 9, 0}, New Object() {"11/12/2026", 12, 30}, New Object() {"11/20/2026", 8, 0}}
            RunSQL("insert into SsTimeTransactions (TransactionDate, EmployeeID, TimeIn, TimeOut, Hours, Minutes) values ('" & d(0) & "', 1, '" & d(0) & " 8:00:00 AM', '" & d(0) & " 5:00:00 PM', " & d(1) & ", " & d(2) & ")", "test")
        Next
        ' Over 20 hours in the pay period, as set right after the start.
        Dim rows As DataTable = Payroll(main, False, "20")
        Assert.Equal({"Emp Able"}, ReportsTests.Column(rows, "Employee"))
        Assert.Equal({20.0}, Numbers(rows, "RegularTime"))
        Assert.Equal({200.0}, Numbers(rows, "RegularPay"))
        Assert.Equal({1.5}, Numbers(rows, "OverTime"))
        Assert.Equal({22.5}, Numbers(rows, "OTPay"))
        ' Over 8 hours a day: 1 hour on the 10th and 4.5 on the 12th.
        rows = Payroll(main, True, "8")
        Assert.Equal({16.0}, Numbers(rows, "RegularTime"))
        Assert.Equal({5.5}, Numbers(rows, "OverTime"))
        Assert.Equal({82.5}, Numbers(rows, "OTPay"))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub QuarterlySalesCoverTheLastThreeMonths()
        Dim main As frmMain = SettingsTests.FirstStart()
        Dim shown As String = ""
        ReportsTests.ReportRows(Of frmRptTotalSales)(main.QuarterlySalesToolStripMenuItem, Sub(f) shown = f.dtStartDate.Value.Date & "-" & f.dtEndDate.Value.Date)
        Assert.Equal(Date.Today.AddMonths(-3) & "-" & Date.Today, shown)
    End Sub

End Class
