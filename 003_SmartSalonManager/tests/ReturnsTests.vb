''' <summary>
''' Returns from the main window (Sales, Returns): a client's return, its returned products, its
''' checkout by cash or card, the return receipt and the payment receipt, and the rules they rest
''' on (the return's taxes follow the settings, returned products go back in stock).
''' </summary>
Public Class ReturnsTests

    Private Shared Sub Salon()
        SalesTests.SalonWithProduct()
        SecondTax()
    End Sub

    ''' <summary>The shampoo also under a 10% second tax (two-level taxation off).</summary>
    Private Shared Sub SecondTax()
        RunSQL("update ItemsMainSalon set Tax2=1", "test")
        RunSQL("update SettingsMain set Tax2Rate=0.1", "test")
        dblPublicTax2Rate = 0.1
    End Sub

    ''' <summary>
    ''' From the main window: Sales, Returns, client Ann Lee, the returned products as given, then
    ''' the return window as given (it is closed after).
    ''' </summary>
    Private Shared Sub NewReturn(ByVal items As Action(Of frmSalesTicketsReturnLineItems), ByVal ret As Action(Of frmSalesTicketsReturnsMod))
        Answer(Of frmSalesTicketsFindCustomer)(Sub(f)
                                                   f.cmbFind.Text = "Ann Lee"
                                                   f.btnSelectCustomer.PerformClick()
                                               End Sub)
        Answer(Of frmSalesTicketsReturnsMod)(Sub(m)
                                                 Answer(Of frmSalesTicketsReturnLineItems)(Sub(li)
                                                                                               items(li)
                                                                                               li.Close()
                                                                                           End Sub)
                                                 m.btnLineItems.PerformClick()
                                                 ret(m)
                                                 m.Close()
                                             End Sub)
        Smart_Salon_Manager.My.MyProject.Forms.frmMain.ToolStripButtonSalesTickets.PerformClick()
        Smart_Salon_Manager.My.MyProject.Forms.frmSalesTicketsMain.btnReturns.PerformClick()
    End Sub

    Private Shared Sub ReturnShampoo(ByVal li As frmSalesTicketsReturnLineItems, ByVal qty As String)
        li.cmbDescription.SelectedIndex = 0
        li.txtQty.Text = qty
        li.btnAddItem.PerformClick()
    End Sub

    ''' <summary>Process Return, then the checkout as given.</summary>
    Private Shared Sub OpenCheckOut(ByVal m As frmSalesTicketsReturnsMod, ByVal checkout As Action(Of frmSalesTicketsReturnCheckOut))
        Answer(Of frmSalesTicketsReturnCheckOut)(Sub(c)
                                                     checkout(c)
                                                     If c.Visible Then c.Close()
                                                 End Sub)
        m.btnProcessReturn.PerformClick()
    End Sub

    ''' <summary>Process Return, the checkout as given, and the return receipt it shows; returns the receipt's rows.</summary>
    Private Shared Function ProcessReturn(ByVal m As frmSalesTicketsReturnsMod, ByVal checkout As Action(Of frmSalesTicketsReturnCheckOut)) As DataTable
        Dim rows As DataTable = Nothing
        Answer(Of frmRptReturn)(Sub(r)
                                    rows = ReportsTests.ViewerRows(r)
                                    r.Close()
                                End Sub)
        OpenCheckOut(m, checkout)
        Return rows
    End Function

    Private Shared Sub PayCash(ByVal c As frmSalesTicketsReturnCheckOut)
        c.radCash.Checked = True
        c.btnProcessPayment.PerformClick()
    End Sub

    Private Shared Function ReturnSale(ByVal column As String) As Double
        Return SalesTests.Number("select " & column & " as V from SalesMain where OrderType='Return'")
    End Function

    <Fact>
    Public Sub CashReturnAfterASalePutsTheShampooBackAndShowsTheReceipts()
        SalesTests.SalonWithProduct()
        Dim payment As DataTable = Nothing, total As String = "", receipt As DataTable = Nothing
        Answer(Of frmRptPaymentReceipt)(Sub(r)
                                            payment = ReportsTests.ViewerRows(r)
                                            r.Close()
                                        End Sub)
        SalesTests.NewTicket(1, Sub(li) SalesTests.AddShampoo(li, "2"),
                             Sub(c)
                                 c.txtCash.Text = "4200"
                                 c.chkPrintSalesTicket.Checked = True
                                 c.btnProcessPayment.PerformClick()
                             End Sub)
        SecondTax()
        ' A logo chosen in the settings is the return receipt's first logo.
        Dim logo As String = IO.Path.Combine(IO.Path.GetTempPath(), "ReturnsTestsLogo.bmp")
        Using image As New Drawing.Bitmap(4, 4)
            image.Save(logo)
        End Using
        RunSQL("update SettingsMain set Logo1='" & logo & "'", "test")
        NewReturn(Sub(li) ReturnShampoo(li, "1"),
                  Sub(m)
                      total = m.txtTotal.Text
                      receipt = ProcessReturn(m, AddressOf PayCash)
                  End Sub)
        Assert.Empty(Messages)
        Assert.Equal({"Shampoo"}, ReportsTests.Column(payment, "ItemName")) ' the sale's payment receipt
        Assert.Equal("21.00", total) ' 20.00 + 5% tax, no second tax without two-level taxation
        Assert.Equal({"Shampoo"}, ReportsTests.Column(receipt, "ItemName"))
        Assert.Equal({logo}, ReportsTests.Column(receipt, "Logo1"))
        Assert.Equal("True", SalesTests.Text("select Closed as V from ReturnsMain" & strPublicAppInitials & " where CustomerName='Ann Lee'"))
        Assert.Equal("Cash", SalesTests.Text("select PaymentType as V from SalesMain where OrderType='Return'"))
        Assert.Equal(-21.0, ReturnSale("TotalAmountWithTax"))
        Assert.Equal(-21.0, ReturnSale("CashAmount"))
        Assert.Equal(9.0, SalesTests.Number("select Quantity as V from ItemsMainSalon where ItemCode='P1'")) ' 10 - 2 sold + 1 back
    End Sub

    <Fact>
    Public Sub CardReturnIsCreditedAndPrintedDeclinedCardKeepsTheReturnOpen()
        Salon()
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim port As String = CType(probe.LocalEndpoint, Net.IPEndPoint).Port.ToString
        probe.Stop()
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "xcharge-" & Guid.NewGuid().ToString("N"))
        Dim server As Process = Process.Start(New ProcessStartInfo("mono", """" & IO.Path.Combine(IO.Path.GetDirectoryName(GetType(ReturnsTests).Assembly.Location), "XChargeServer.exe") & """ --port " & port & " --folder """ & folder & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim settings As Smart_Salon_Manager.My.MySettings = Smart_Salon_Manager.My.MySettings.Default
        Try
            Assert.StartsWith("XChargeServer ready", server.StandardOutput.ReadLine())
            RunSQL("update SettingsMain set ProcessCreditCards=1, XChargeServerIPAddress='127.0.0.1:" & port & "'", "test")
            settings.PrintReceipts = True
            settings.ReceiptPrinterName = "Receipt"
            settings.USBCashDrawer = True
            Dim closedAfterDecline As String = ""
            NewReturn(Sub(li) ReturnShampoo(li, "1"),
                      Sub(m) OpenCheckOut(m, Sub(c)
                                             c.radCreditCard.Checked = True
                                             For Each card As String In {"4111111111111112", "4111111111111111"} ' the first fails the Luhn check
                                                 Answer(Of frmSalesTicketsCreditCard)(Sub(f)
                                                                                          f.txtCardNumber.Text = card
                                                                                          f.txtExpiration.Text = "12" & (Date.Today.Year + 2 - 2000).ToString
                                                                                          f.btnProcess.PerformClick()
                                                                                      End Sub)
                                                 c.btnProcessCreditCard.PerformClick()
                                                 If closedAfterDecline = "" Then closedAfterDecline = SalesTests.Text("select Closed as V from ReturnsMain" & strPublicAppInitials & " where CustomerName='Ann Lee'")
                                             Next
                                         End Sub))
            Assert.Equal("False", closedAfterDecline)
            Assert.Equal("True", SalesTests.Text("select Closed as V from ReturnsMain" & strPublicAppInitials & " where CustomerName='Ann Lee'"))
            Assert.Equal("CreditCard", SalesTests.Text("select PaymentType as V from SalesMain where OrderType='Return'"))
            Assert.Equal(-21.0, ReturnSale("CreditCardAmount"))
            Assert.Equal(0.0, ReturnSale("CashAmount"))
            Dim devices As String = IO.Path.Combine(Environment.GetEnvironmentVariable("SQLCE_DRIVE_C"), "Devices")
            Dim printed As String = IO.File.ReadAllText(IO.Path.Combine(devices, "receipt-printer.txt"))
            Assert.Contains("P1" & vbTab & "Shampoo" & vbTab & "         20.00", printed)
            Assert.Matches("Subtotal\s+20\.00", printed)
            Assert.Matches("Tax\s+1\.00", printed)
            Assert.DoesNotContain("22.00", printed)
            Assert.Single(IO.File.ReadAllLines(IO.Path.Combine(devices, "cash-drawer.log")))
        Finally
            settings.PrintReceipts = False
            settings.USBCashDrawer = False
            If Not server.HasExited Then server.Kill()
            server.WaitForExit()
        End Try
    End Sub

    <Fact>
    Public Sub ReturnWhoseSalesRecordCannotBeWrittenStaysOpenWithoutAReceipt()
        Salon()
        Dim receipt As Boolean = False
        Answer(Of frmRptReturn)(Sub(r)
                                    receipt = True
                                    r.Close()
                                End Sub)
        NewReturn(Sub(li) ReturnShampoo(li, "1"),
                  Sub(m) OpenCheckOut(m, Sub(c)
                                             RunSQL("update ReturnsMain" & strPublicAppInitials & " set Tax2Amount=NULL", "test")
                                             PayCash(c)
                                         End Sub))
        Assert.Contains(Messages, Function(t) t.StartsWith("frmSalesTicketsReturnCheckOut: WriteSalesAndInvoiceData: "))
        Assert.Equal("False", SalesTests.Text("select Closed as V from ReturnsMain" & strPublicAppInitials & " where CustomerName='Ann Lee'"))
        Assert.False(receipt)
        Assert.Equal(0.0, SalesTests.Number("select count(*) as V from SalesMain where OrderType='Return'"))
    End Sub

    <Fact>
    Public Sub TaxWithCentsUnderADecimalCommaCulture()
        Salon()
        RunSQL("update ItemsMainSalon set Price=15", "test") ' 5% tax: 0.75
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            NewReturn(Sub(li) ReturnShampoo(li, "1"),
                      Sub(m) ProcessReturn(m, AddressOf PayCash))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        Assert.Empty(Messages)
        Assert.Equal(-15.0, SalesTests.Number("select TotalPrice as V from SalesItems"))
        Assert.Equal(-0.75, SalesTests.Number("select Tax1 as V from SalesItems"))
    End Sub

    <Fact>
    Public Sub QuantityZeroAndAReturnWithoutItemsAreRefused()
        Salon()
        Dim openForms As Integer = -1
        NewReturn(Sub(li) ReturnShampoo(li, "0"),
                  Sub(m)
                      m.btnProcessReturn.PerformClick()
                      openForms = Application.OpenForms.OfType(Of frmSalesTicketsReturnCheckOut)().Count()
                  End Sub)
        Assert.Equal({"Invalid Qty.", "There are no line items for this ticket."}, Messages)
        Assert.Equal(0, openForms)
        Assert.Equal(0.0, SalesTests.Number("select count(*) as V from ReturnsItems" & strPublicAppInitials))
        Assert.Equal(0.0, SalesTests.Number("select count(*) as V from ReturnsMain" & strPublicAppInitials)) ' the unsaved return is dropped on close
        Assert.Equal(0.0, SalesTests.Number("select count(*) as V from SalesMain"))
    End Sub

    <Fact>
    Public Sub SecondTaxWithTwoLevelTaxationAndNoStockBackWithoutUpdateInventory()
        Salon()
        RunSQL("update SettingsMain set TwoLevelsTaxation=1", "test")
        RunSQL("update Settings" & strPublicAppInitials & " set UpdateInventory=0", "test")
        Dim taxes As String = ""
        NewReturn(Sub(li) ReturnShampoo(li, "2"),
                  Sub(m)
                      taxes = m.txtProducts.Text & " " & m.txtTax1.Text & " " & m.txtTax2.Text & " " & m.txtTotal.Text & " " & m.txtTax2.Visible
                      ProcessReturn(m, AddressOf PayCash)
                  End Sub)
        Assert.Equal("40.00 2.00 4.00 46.00 True", taxes)
        Assert.Equal(4.0, SalesTests.Number("select Tax2Amount as V from ReturnsMain" & strPublicAppInitials))
        Assert.Equal(-46.0, ReturnSale("TotalAmountWithTax"))
        Assert.Equal(-4.0, ReturnSale("TotalTax2"))
        Assert.Equal(10.0, SalesTests.Number("select Quantity as V from ItemsMainSalon where ItemCode='P1'"))
    End Sub

End Class
