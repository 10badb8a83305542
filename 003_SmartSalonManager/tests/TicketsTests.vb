''' <summary>
''' The sales tickets list from the main window (new, find, edit, delete, check out, print),
''' checkout by check and gift certificate, tan packages and gift certificates sold, loyalty
''' points earned and redeemed, receipts and the cash drawer through the device stand-ins, the
''' checkout touch pad, and the rules they rest on.
''' </summary>
Public Class TicketsTests

    ''' <summary>SalesTests' salon plus a second client, a tan package, a gift certificate; no receipt printing.</summary>
    Private Shared Sub Salon()
        SalesTests.SalonWithProduct()
        RunSQL("insert into CustomersMain (FirstName, LastName, FullName, AppID) values ('Bob', 'Ray', 'Bob Ray', '" & strPublicAppID & "')", "test")
        RunSQL("insert into TanningPackages" & strPublicAppInitials & " (ItemCode, PackageName, PackageType, NumberOfTans, NumberOfMonths, Price, Tax1, Tax2, Cost, Duration) values ('T10', '10 Tans', 'Tans', 10, 0, 50, 0, 0, 0, 20)", "test")
        RunSQL("insert into GiftCertsMain (ItemCode, GiftCertName, ExpirationAmount, ExpirationType, Price, DollarAmount, AppID) values ('G25', 'Gift 25', 1, 'Years', 25, 25, '" & strPublicAppID & "')", "test")
        RunSQL("update Settings" & strPublicAppInitials & " set CurrentGiftCertNumber=1000", "test")
        Smart_Salon_Manager.My.MySettings.Default.USBCashDrawer = False
        Smart_Salon_Manager.My.MySettings.Default.PrintReceipts = False
        Smart_Salon_Manager.My.MySettings.Default.ReceiptPrinterName = ""
    End Sub

    Private Shared Function SalesList() As frmSalesTicketsMain
        Smart_Salon_Manager.My.MyProject.Forms.frmMain.ToolStripButtonSalesTickets.PerformClick()
        Return Smart_Salon_Manager.My.MyProject.Forms.frmSalesTicketsMain
    End Function

    ''' <summary>Sales, Add, the client, employee 1 (unless left empty), then the work on the ticket window (closed after); no work where no ticket window may open.</summary>
    Private Shared Sub Ticket(ByVal client As String, ByVal work As Action(Of frmSalesTicketsMod), Optional ByVal employee1 As Boolean = True)
        Answer(Of frmSalesTicketsFindCustomer)(Sub(f)
                                                   f.cmbFind.Text = client
                                                   f.btnSelectCustomer.PerformClick()
                                                   If f.Visible Then f.Close()
                                               End Sub)
        If work IsNot Nothing Then
            Answer(Of frmSalesTicketsMod)(Sub(m)
                                              If employee1 Then m.cmbEmployee1.SelectedIndex = 0
                                              work(m)
                                              If m.Visible Then m.Close()
                                          End Sub)
        End If
        SalesList().btnAdd.PerformClick()
    End Sub

    Private Shared Sub Items(ByVal m As frmSalesTicketsMod, ByVal work As Action(Of frmSalesTicketsLineItems))
        Answer(Of frmSalesTicketsLineItems)(Sub(li)
                                                work(li)
                                                li.Close()
                                            End Sub)
        m.btnLineItems.PerformClick()
    End Sub

    Private Shared Sub Add(ByVal li As frmSalesTicketsLineItems, ByVal kind As RadioButton)
        kind.Checked = True
        li.cmbDescription.SelectedIndex = 0
        li.btnAddItem.PerformClick()
    End Sub

    Private Shared Sub CheckOut(ByVal m As frmSalesTicketsMod, ByVal work As Action(Of frmSalesTicketsCheckOut))
        Answer(Of frmSalesTicketsCheckOut)(Sub(c)
                                               work(c)
                                               If c.Visible Then c.Close()
                                           End Sub)
        m.btnTicketCheckOut.PerformClick()
    End Sub

    ''' <summary>Clicks the grid row of the client as a user does.</summary>
    Private Shared Sub ClickRow(ByVal grid As DataGridView, ByVal client As String)
        Dim row As DataGridViewRow = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) "" & r.Cells(3).Value = client)
        grid.CurrentCell = row.Cells(1)
        GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(1, row.Index)})
    End Sub

    Private Shared Sub Raise(ByVal control As Control, ByVal method As String)
        GetType(Control).GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    Private Shared Function Names(ByVal grid As DataGridView) As String
        Return String.Join(",", grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) "" & r.Cells(3).Value))
    End Function

    Private Shared Function DeviceFile(ByVal name As String) As String
        Dim file As String = IO.Path.Combine(Environment.GetEnvironmentVariable("SQLCE_DRIVE_C"), "Devices", name)
        Return If(IO.File.Exists(file), IO.File.ReadAllText(file), "")
    End Function

    Private Shared Function Closed(ByVal client As String) As String
        Return SalesTests.Text("select Closed as V from SalesTicketsMainSalon where CustomerName='" & client & "'")
    End Function

    <Fact>
    Public Sub TicketsListNewFindEditDeleteCheckOutAndPrint()
        Salon()
        Ticket("Zed Nobody", Nothing)
        Assert.Contains("Invalid Customer.", Messages)
        MessageAnswer = DialogResult.Yes
        Answer(Of frmSalesTicketsFindCustomer)(Sub(f)
                                                   f.cmbFind.Text = "Cal New"
                                                   Raise(f.cmbFind, "OnLostFocus") ' not a client yet: added
                                                   f.btnSelectCustomer.PerformClick()
                                               End Sub)
        Dim newClient As String = ""
        Answer(Of frmSalesTicketsMod)(Sub(m)
                                          newClient = m.txtCustomerInfo.Text
                                          m.Close()
                                      End Sub)
        SalesList().btnAdd.PerformClick()
        MessageAnswer = DialogResult.OK
        Assert.Contains("Cal New does not exist.  Add as a new customer?", Messages)
        Assert.StartsWith("Cal New" & vbNewLine, newClient)
        For Each client As String In {"Ann Lee", "Bob Ray"}
            Ticket(client, Sub(m)
                               Items(m, Sub(li) SalesTests.AddShampoo(li, "1"))
                               m.btnSave.PerformClick()
                           End Sub)
        Next
        Ticket("Ann Lee", Nothing) ' a second ticket today only when confirmed
        Assert.Contains("A Sales Ticket for this customer on this date already exists." & vbCrLf & "Continue?", Messages)
        Assert.Equal(2, SalesTests.Number("select count(*) as V from SalesTicketsMainSalon"))
        Dim list As frmSalesTicketsMain = SalesList()
        Assert.Equal("Ann Lee,Bob Ray", Names(list.DataGridView1))

        list.txtFindOrderID.Text = SalesTests.Text("select OrderNumber as V from SalesTicketsMainSalon where CustomerName='Bob Ray'")
        list.btnFind.PerformClick()
        Assert.Equal("Bob Ray", Names(list.DataGridView1))

        list.radClosedInvoices.Checked = True
        list.radOpenInvoices.Checked = True
        ClickRow(list.DataGridView1, "Ann Lee")
        Answer(Of frmSalesTicketsMod)(Sub(m)
                                          m.cmbEmployee2.SelectedIndex = 1
                                          m.btnSave.PerformClick()
                                          m.Close()
                                      End Sub)
        list.btnEdit.PerformClick()
        Assert.Contains("Order Saved.", Messages)
        Assert.Equal(SalesTests.Text("select ID as V from EmployeesMain where FullName='Cy Tech'"), SalesTests.Text("select Employee2ID as V from SalesTicketsMainSalon where CustomerName='Ann Lee'"))

        MessageAnswer = DialogResult.Yes
        ClickRow(list.DataGridView1, "Bob Ray")
        list.btnDelete.PerformClick()
        Assert.Equal("Ann Lee", Names(list.DataGridView1))
        Assert.Equal(1, SalesTests.Number("select count(*) as V from SalesTicketsItemsSalon"))
        ClickRow(list.DataGridView1, "Ann Lee")
        list.radClosedInvoices.Checked = True
        list.btnDelete.PerformClick() ' the open ticket picked before is not in this view
        list.radOpenInvoices.Checked = True
        Assert.Equal("Ann Lee", Names(list.DataGridView1))

        ClickRow(list.DataGridView1, "Ann Lee")
        Answer(Of frmSalesTicketsCheckOut)(Sub(c)
                                               c.chkPrintSalesTicket.Checked = False
                                               c.txtCash.Text = "2100"
                                               c.btnProcessPayment.PerformClick()
                                           End Sub)
        list.btnCheckOut.PerformClick()
        Assert.Equal("True", Closed("Ann Lee"))

        list.radClosedInvoices.Checked = True
        Assert.Equal("Ann Lee", Names(list.DataGridView1))
        ClickRow(list.DataGridView1, "Ann Lee")
        Dim printed As Boolean = False
        Answer(Of frmRptPaymentReceipt)(Sub(r)
                                            printed = True
                                            r.Close()
                                        End Sub)
        list.btnPrint.PerformClick()
        Assert.True(printed)
        list.btnDelete.PerformClick() ' a closed ticket takes its sale with it
        Assert.Equal(0, SalesTests.Number("select count(*) as V from SalesMain where OrderID>0"))
    End Sub
    <Fact>
    Public Sub CheckoutByCheckMakesTanPackageAndGiftCertificateLiveThenTheCertificatePays()
        Salon()
        Dim certificateShown As Boolean = False
        Answer(Of frmRptGiftCertificate)(Sub(r)
                                             certificateShown = True
                                             r.Close()
                                         End Sub)
        Ticket("Ann Lee", Sub(m)
                              Items(m, Sub(li)
                                           Add(li, li.radTanPkgs)
                                           Add(li, li.radGiftCertificates)
                                       End Sub)
                              CheckOut(m, Sub(c)
                                              c.chkPrintSalesTicket.Checked = False
                                              c.txtCheck.Text = "7500"
                                              c.btnProcessPayment.PerformClick()
                                          End Sub)
                          End Sub)
        Assert.Equal("True", Closed("Ann Lee"))
        Assert.Equal("Check", SalesTests.Text("select PaymentType as V from SalesMain"))
        Assert.Equal(75, SalesTests.Number("select CheckAmount as V from SalesMain"))
        Assert.Equal(10, SalesTests.Number("select MaxNumberOfTans as V from LiveTanningPackages" & strPublicAppInitials & " where CustomerID=(select ID from CustomersMain where FullName='Ann Lee')"))
        Assert.Equal("1000 25 Not Used", SalesTests.Text("select GiftCertNumber || ' ' || Amount || ' ' || Status as V from LiveGiftCerts"))
        Assert.True(certificateShown)

        Ticket("Ann Lee", Sub(m) Items(m, Sub(li) Add(li, li.radTanPkgs))) ' the same package again
        Assert.Contains("This Tanning Package is already live for this customer.", Messages)

        Ticket("Bob Ray", Sub(m)
                              Items(m, Sub(li) SalesTests.AddShampoo(li, "1"))
                              CheckOut(m, Sub(c)
                                              c.chkPrintSalesTicket.Checked = False
                                              c.txtGiftCertNumber.Text = "1000"
                                              Raise(c.txtGiftCertNumber, "OnLostFocus")
                                              c.btnProcessPayment.PerformClick()
                                          End Sub)
                          End Sub)
        Assert.Equal("True", Closed("Bob Ray"))
        Assert.Equal("Yes Used", SalesTests.Text("select Status as V from LiveGiftCerts where GiftCertNumber=1000"))
    End Sub

    <Fact>
    Public Sub PackageAndGiftCertificateKeepTheirCentsInTheTicketTotals()
        Salon()
        RunSQL("insert into ItemsMainSalon (ItemType, ItemCode, ItemName, Price, Tax1, Tax2, Cost, AppID) values ('Service Packages', 'PK1', 'Spa Day', 19.5, 0, 0, 0, '" & strPublicAppID & "')", "test")
        RunSQL("update GiftCertsMain set Price=24.75", "test")
        Dim shown As String = ""
        Ticket("Ann Lee", Sub(m)
                              Items(m, Sub(li)
                                           Add(li, li.radServicePackages)
                                           Add(li, li.radGiftCertificates)
                                       End Sub)
                              shown = m.txtServices.Text & " " & m.txtProducts.Text & " " & m.txtTotal.Text
                              m.btnSave.PerformClick()
                          End Sub)
        Assert.Equal("19.50 24.75 44.25", shown) ' not 20.00 25.00 45.00
        Assert.Equal("19.5 24.75 44.25", SalesTests.Text("select TotalServices || ' ' || TotalProducts || ' ' || TotalTotal as V from SalesTicketsMainSalon"))
    End Sub

    <Fact>
    Public Sub LoyaltySettingsPointsEarnedAtCheckoutAndRedeemed()
        Salon()
        RunSQL("update Settings" & strPublicAppInitials & " set EnableLoyaltyPoints=1, AwardPoint=2, RedemptionPoint=5", "test")
        booPublicEnableLoyaltyPoints = True ' as the main window reads it at start
        Dim shown As String = ""
        Answer(Of frmToolsLoyaltyPoints)(Sub(f)
                                             shown = f.txtAward.Text & "/" & f.txtRedemption.Text
                                             f.txtAward.Text = "1"
                                             f.txtRedemption.Text = "10"
                                             f.btnSaveAndClose.PerformClick()
                                         End Sub)
        Smart_Salon_Manager.My.MyProject.Forms.frmMain.LoyaltyPointSettingsToolStripMenuItem.PerformClick()
        Assert.Equal("2/5", shown)

        Ticket("Ann Lee", Sub(m)
                              Items(m, Sub(li) SalesTests.AddShampoo(li, "2"))
                              CheckOut(m, Sub(c)
                                              c.chkPrintSalesTicket.Checked = False
                                              c.txtCash.Text = "4200"
                                              c.btnProcessPayment.PerformClick()
                                          End Sub)
                          End Sub)
        Assert.Equal(40, SalesTests.Number("select PointsAwarded as V from LoyaltyPointsMain" & strPublicAppInitials)) ' 40.00 before tax at 1 point a dollar

        Dim pointsShown As String = ""
        Dim due As String = ""
        Ticket("Ann Lee", Sub(m)
                              Items(m, Sub(li) SalesTests.AddShampoo(li, "1"))
                              pointsShown = m.txtLoyaltyPoints.Text
                              Answer(Of frmSalesTicketsRedeemLoyaltyPoints)(Sub(r)
                                                                                r.txtPointsToBeRedeemed.Text = "50"
                                                                                r.btnSave.PerformClick() ' more than the 40 she has
                                                                                r.txtPointsToBeRedeemed.Text = "30"
                                                                                r.btnSave.PerformClick()
                                                                            End Sub)
                              m.btnRedeemLoyaltyPoints.PerformClick()
                              pointsShown &= " " & m.txtLoyaltyPointsRedemption.Text
                              CheckOut(m, Sub(c)
                                              c.chkPrintSalesTicket.Checked = False
                                              due = c.txtDispSalesTotal.Text
                                              c.txtCash.Text = "1800"
                                              c.btnProcessPayment.PerformClick()
                                          End Sub)
                          End Sub)
        Assert.Equal("40 3.00", pointsShown)
        Assert.Contains("Points to be redeemed is greater than total points available.", Messages)
        Assert.Equal("18.00", due) ' 21.00 less the 3.00 that 30 points are worth at 10 a dollar
        Assert.Equal("True", SalesTests.Text("select Closed as V from SalesTicketsMainSalon where ID=(select max(ID) from SalesTicketsMainSalon)"))
        Dim info As String = ""
        Ticket("Ann Lee", Sub(m) info = m.txtCustomerInfo.Text)
        Assert.EndsWith("Loyalty Points 30", info) ' 40 + 20 - 30
    End Sub
    <Fact>
    Public Sub SaveAfterCheckoutKeepsTheTicketPaid()
        Salon()
        Ticket("Ann Lee", Sub(m)
                              Items(m, Sub(li) SalesTests.AddShampoo(li, "1"))
                              CheckOut(m, Sub(c)
                                              c.chkPrintSalesTicket.Checked = False
                                              c.txtCash.Text = "2100"
                                              c.btnProcessPayment.PerformClick()
                                          End Sub)
                              m.btnSave.PerformClick()
                          End Sub)
        Assert.Equal("True", Closed("Ann Lee"))
        Assert.Contains("Ticket is closed.", Messages)
        Messages.Clear() ' found by its number from the Open list, then Edit, Save and Check Out by a login with the Sales modify right
        RunSQL("insert into SecuritySettings" & strPublicAppInitials & " (LoginID, SalesModify) values ('ada', 1)", "test")
        Dim list As frmSalesTicketsMain = SalesList()
        strPublicLoginID = "ada" ' as the login window sets them
        booPublicValidateLogin = True
        list.txtFindOrderID.Text = SalesTests.Text("select OrderNumber as V from SalesTicketsMainSalon")
        list.btnFind.PerformClick()
        ClickRow(list.DataGridView1, "Ann Lee")
        Dim paidAgain As Boolean = False, unlocked As String = ""
        Answer(Of frmSalesTicketsCheckOut)(Sub(c)
                                               paidAgain = True
                                               c.Close()
                                           End Sub)
        Answer(Of frmSalesTicketsMod)(Sub(m)
                                          unlocked = m.btnTicketCheckOut.Enabled & " " & m.btnLineItems.Enabled
                                          m.btnSave.PerformClick()
                                          m.btnTicketCheckOut.PerformClick()
                                          m.Close()
                                      End Sub)
        list.btnEdit.PerformClick()
        booPublicValidateLogin = False
        Assert.Equal("True", Closed("Ann Lee"))
        Assert.Equal("False False", unlocked)
        Assert.Equal({"Ticket is closed."}, Messages)
        Assert.False(paidAgain)
    End Sub
    ''' <summary>Ann's ticket with two employees, then Bob's with no employee, both saved unpaid (Bob's tip refused); Ann's checked out from the list with a tip.</summary>
    <Fact>
    Public Sub CheckOutFromTheListPaysTheTicketsClientAndEmployees()
        Salon()
        Ticket("Ann Lee", Sub(m)
                              m.cmbEmployee2.SelectedIndex = 1
                              Items(m, Sub(li) SalesTests.AddShampoo(li, "1"))
                              m.btnSave.PerformClick()
                          End Sub)
        Ticket("Bob Ray", Sub(m)
                              Items(m, Sub(li) SalesTests.AddShampoo(li, "1"))
                              m.btnSave.PerformClick()
                              CheckOut(m, Sub(c)
                                              c.chkPrintSalesTicket.Checked = False
                                              c.txtTipAmt.Text = "300"
                                              c.txtCash.Text = "2400"
                                              c.btnProcessPayment.PerformClick()
                                          End Sub)
                          End Sub, False)
        Assert.Equal("0 0", SalesTests.Text("select Employee1ID || ' ' || Employee2ID as V from SalesTicketsMainSalon where CustomerName='Bob Ray'"))
        Assert.Contains("A tip needs an employee on the sales ticket.", Messages)
        Dim list As frmSalesTicketsMain = SalesList()
        ClickRow(list.DataGridView1, "Ann Lee")
        Answer(Of frmSalesTicketsCheckOut)(Sub(c)
                                               c.chkPrintSalesTicket.Checked = False
                                               c.txtTipAmt.Text = "600"
                                               c.txtCash.Text = "2700"
                                               c.btnProcessPayment.PerformClick()
                                           End Sub)
        list.btnCheckOut.PerformClick()
        Assert.Equal("Bea Stylist 3, Cy Tech 3", SalesTests.Text("select group_concat(e.FullName || ' ' || t.Amount, ', ') as V from TipsMain" & strPublicAppInitials & " t join EmployeesMain e on e.ID=t.EmployeeID join CustomersMain c on c.ID=t.CustomerID where c.FullName='Ann Lee'"))
    End Sub
    <Fact>
    Public Sub CheckoutPrintsTheReceiptAndOpensTheDrawer()
        Salon()
        Smart_Salon_Manager.My.MySettings.Default.USBCashDrawer = True
        Smart_Salon_Manager.My.MySettings.Default.PrintReceipts = True
        Ticket("Ann Lee", Sub(m)
                              Items(m, Sub(li) SalesTests.AddShampoo(li, "1"))
                              m.btnTicketCheckOut.PerformClick() ' no receipt printer chosen yet
                          End Sub)
        Assert.Contains("No Receipt Printer Selected." & vbNewLine & "Select a receipt printer in Settings.", Messages)
        Assert.Equal("False", Closed("Ann Lee"))

        Smart_Salon_Manager.My.MySettings.Default.ReceiptPrinterName = "Receipts"
        Ticket("Bob Ray", Sub(m)
                              Items(m, Sub(li) SalesTests.AddShampoo(li, "1"))
                              CheckOut(m, Sub(c)
                                              c.chkPrintSalesTicket.Checked = True
                                              c.txtCash.Text = "2100"
                                              c.btnProcessPayment.PerformClick()
                                          End Sub)
                          End Sub)
        Assert.Equal("True", Closed("Bob Ray"))
        Dim receipt As String = DeviceFile("receipt-printer.txt")
        Assert.Contains("printer ""Receipts""", receipt)
        Assert.Contains("P1" & vbTab & "Shampoo" & vbTab & "         20.00", receipt)
        Assert.Contains("Subtotal " & vbTab & vbTab & "         20.00", receipt)
        Assert.Equal(1, DeviceFile("cash-drawer.log").Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Length)
        SalesList().btnOpenCashDrawer.PerformClick()
        Assert.Equal(2, DeviceFile("cash-drawer.log").Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Length)
    End Sub

    Private Shared Sub TouchPad(ByVal c As frmSalesTicketsCheckOut, ByVal keys As String, ByVal tender As Func(Of frmSalesTicketsTouchPad, Button))
        Answer(Of frmSalesTicketsTouchPad)(Sub(t)
                                               For Each key As Char In keys
                                                   CType(t.Controls.Find("btnKey" & key, True)(0), Button).PerformClick()
                                               Next
                                               tender(t).PerformClick()
                                           End Sub)
        c.btnTouchPad.PerformClick()
    End Sub

    <Fact>
    Public Sub TouchPadKeysCashAndTipIntoCheckout()
        Salon()
        Dim keyed As String = ""
        Ticket("Ann Lee", Sub(m)
                              Items(m, Sub(li) SalesTests.AddShampoo(li, "1"))
                              CheckOut(m, Sub(c)
                                              c.chkPrintSalesTicket.Checked = False
                                              TouchPad(c, "2100", Function(t) t.btnCash)
                                              TouchPad(c, "50", Function(t) t.btnTip)
                                              keyed = c.txtCash2.Text & " " & c.txtTipAmt2.Text
                                              c.btnProcessPayment.PerformClick()
                                          End Sub)
                          End Sub)
        Assert.Equal("21.00 0.50", keyed)
        Assert.Equal("True", Closed("Ann Lee"))
        Assert.Equal(0.5, SalesTests.Number("select Amount as V from TipsMain" & strPublicAppInitials), 2)

        Ticket("Bob Ray", Sub(m)
                              Items(m, Sub(li) SalesTests.AddShampoo(li, "1"))
                              CheckOut(m, Sub(c)
                                              c.chkPrintSalesTicket.Checked = False
                                              TouchPad(c, "1000", Function(t) t.btnCheck) ' 10.00 of 21.00
                                              c.btnProcessPayment.PerformClick()
                                          End Sub)
                          End Sub)
        Assert.Contains("Amount tendered must be greater than or equal to Amt Due.", Messages)
        Assert.Equal("False", Closed("Bob Ray"))
    End Sub

    <Fact>
    Public Sub LoyaltyRedemptionRules()
        Salon()
        RunSQL("update Settings" & strPublicAppInitials & " set EnableLoyaltyPoints=1, AwardPoint=10, RedemptionPoint=10", "test")
        RunSQL("insert into LoyaltyPointsMain" & strPublicAppInitials & " (CustomerID, PointsAwarded, PointsRedeemed, ExpireDate) select ID, 300, 0, '" & Date.Today.AddYears(1).ToString("MM/dd/yyyy") & "' from CustomersMain where FullName='Ann Lee'", "test")
        booPublicEnableLoyaltyPoints = True
        Dim awarded As String = ""
        Ticket("Ann Lee", Sub(m)
                              Items(m, Sub(li) SalesTests.AddShampoo(li, "1"))
                              Answer(Of frmSalesTicketsRedeemLoyaltyPoints)(Sub(r)
                                                                                r.txtPointsToBeRedeemed.Text = "250" ' 25.00 on a 20.00 ticket
                                                                                r.btnSave.PerformClick()
                                                                                r.txtPointsToBeRedeemed.Text = "5" ' less than a dollar
                                                                                r.btnSave.PerformClick()
                                                                                r.txtPointsToBeRedeemed.Text = "30" ' 3.00
                                                                                r.btnSave.PerformClick()
                                                                            End Sub)
                              m.btnRedeemLoyaltyPoints.PerformClick()
                              CheckOut(m, Sub(c)
                                              c.chkPrintSalesTicket.Checked = False
                                              awarded = c.txtLoyaltyPointsAwarded.Text
                                              c.txtCash.Text = "1500" ' with the 3.00 redeemed, 3.00 short of 21.00
                                              c.btnProcessPayment.PerformClick()
                                              c.txtCash.Text = "1800"
                                              c.btnProcessPayment.PerformClick()
                                          End Sub)
                          End Sub)
        Assert.Contains("Points to be redeemed is greater than Sales ticket amount." & vbCrLf & "Reduce points to be redeemed.", Messages)
        Assert.Contains("Points to be redeemed must equal or be greater than $1.)", Messages)
        Assert.Contains("Amount tendered must be greater than or equal to Amt Due.", Messages)
        Assert.Equal("2", awarded) ' 20.00 at 10 dollars a point
        Assert.Equal(18, SalesTests.Number("select CashAmount as V from SalesMain"))
        Assert.Equal(272, GetNumberOfLoyaltyPointsForThisCustomer(CInt(SalesTests.Number("select ID as V from CustomersMain where FullName='Ann Lee'")))) ' 300 + 2 - 30
    End Sub

    <Fact>
    Public Sub GiftCertificatesSoldByTheTwoAndPartPayment()
        Salon()
        Answer(Of frmRptGiftCertificate)(Sub(r) r.Close())
        Answer(Of frmRptGiftCertificate)(Sub(r) r.Close())
        Ticket("Ann Lee", Sub(m)
                              Items(m, Sub(li)
                                           li.radGiftCertificates.Checked = True
                                           li.cmbDescription.SelectedIndex = 0
                                           li.txtQty.Text = "2"
                                           li.btnAddItem.PerformClick()
                                       End Sub)
                              CheckOut(m, Sub(c)
                                              c.chkPrintSalesTicket.Checked = False
                                              c.txtCash.Text = "5000"
                                              c.btnProcessPayment.PerformClick()
                                          End Sub)
                          End Sub)
        Assert.Equal("1000 25,1001 25", SalesTests.Text("select group_concat(GiftCertNumber || ' ' || Amount) as V from LiveGiftCerts"))
        Assert.Equal(2, SalesTests.Number("select count(*) as V from GiftCerting"))

        Dim applied As String = ""
        Ticket("Bob Ray", Sub(m)
                              Items(m, Sub(li) SalesTests.AddShampoo(li, "2"))
                              CheckOut(m, Sub(c)
                                              c.chkPrintSalesTicket.Checked = False
                                              c.txtGiftCertNumber.Text = "1001"
                                              Raise(c.txtGiftCertNumber, "OnLostFocus")
                                              applied = c.txtGiftCert2.Text
                                              c.txtCash.Text = "1700" ' 25.00 + 17.00 = 42.00
                                              c.btnProcessPayment.PerformClick()
                                          End Sub)
                          End Sub)
        Assert.Equal("25.00", applied)
        Assert.Equal("True", Closed("Bob Ray"))
        Assert.Equal("Yes Used", SalesTests.Text("select Status as V from LiveGiftCerts where GiftCertNumber=1001"))

        Ticket("Bob Ray", Sub(m)
                              Items(m, Sub(li) SalesTests.AddShampoo(li, "1"))
                              CheckOut(m, Sub(c)
                                              c.txtGiftCertNumber.Text = "1001" ' used up
                                              Raise(c.txtGiftCertNumber, "OnLostFocus")
                                          End Sub)
                          End Sub)
        Assert.Contains("Gift Certificate Number 1001 not found." & vbCrLf & "Please re-enter.", Messages)
    End Sub
End Class
