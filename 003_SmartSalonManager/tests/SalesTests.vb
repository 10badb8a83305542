''' <summary>
''' Sales tickets from the main window: a client's ticket, its line items and its checkout, and the
''' rules they rest on (tax, stock, quantity, unknown codes, paying less than due, tip split).
''' </summary>
Public Class SalesTests

    ''' <summary>Fresh database, program started, one client, two employees, a taxed product (10 in stock) and a 5% tax.</summary>
    Friend Shared Sub SalonWithProduct()
        FreshDatabase()
        Answer(Of frmToolsUnregisteredSoftware)(Sub(f) f.btnContinue.PerformClick())
        Answer(Of frmSettingsMain)(Sub(f) f.Close())
        StartProgram()
        RunSQL("insert into CustomersMain (FirstName, LastName, FullName, AppID) values ('Ann', 'Lee', 'Ann Lee', '" & strPublicAppID & "')", "test")
        RunSQL("insert into EmployeesMain (FullName, LastName, AppID) values ('Bea Stylist', 'Stylist', '" & strPublicAppID & "')", "test")
        RunSQL("insert into EmployeesMain (FullName, LastName, AppID) values ('Cy Tech', 'Tech', '" & strPublicAppID & "')", "test")
        RunSQL("insert into ItemsMainSalon (ItemType, ItemCode, ItemName, Price, Tax1, Tax2, Cost, Quantity, AppID) values ('Products', 'P1', 'Shampoo', 20, 1, 0, 5, 10, '" & strPublicAppID & "')", "test")
        RunSQL("update Settings" & strPublicAppInitials & " set UpdateInventory=1", "test")
        RunSQL("insert into SecuritySettings" & strPublicAppInitials & " (LoginID, SalesModify) values ('" & strPublicLoginID & "', 1)", "test")
        RunSQL("update SettingsMain set Tax1Rate=0.05, RoundingDecimalPlaces=2", "test")
        dblPublicTax1Rate = 0.05 ' as the main window reads them at start
        intPublicRoundingDecimalPlaces = 2
    End Sub

    ''' <summary>
    ''' From the main window: Sales, Add, client Ann Lee, employees, the line items as given, then
    ''' the checkout as given (the ticket window closes after).
    ''' </summary>
    Friend Shared Sub NewTicket(ByVal employees As Integer, ByVal items As Action(Of frmSalesTicketsLineItems), ByVal checkout As Action(Of frmSalesTicketsCheckOut))
        Answer(Of frmSalesTicketsFindCustomer)(Sub(f)
                                                   f.cmbFind.Text = "Ann Lee"
                                                   f.btnSelectCustomer.PerformClick()
                                               End Sub)
        Answer(Of frmSalesTicketsMod)(Sub(m)
                                          m.cmbEmployee1.SelectedIndex = 0
                                          If employees > 1 Then m.cmbEmployee2.SelectedIndex = 1
                                          Answer(Of frmSalesTicketsLineItems)(Sub(li)
                                                                                  items(li)
                                                                                  li.Close()
                                                                              End Sub)
                                          m.btnLineItems.PerformClick()
                                          If checkout IsNot Nothing Then
                                              Answer(Of frmRptPaymentReceipt)(Sub(r) r.Close())
                                              Answer(Of frmSalesTicketsCheckOut)(Sub(c)
                                                                                     checkout(c)
                                                                                     If c.Visible Then c.Close()
                                                                                 End Sub)
                                              m.btnTicketCheckOut.PerformClick()
                                          End If
                                          m.Close()
                                      End Sub)
        Smart_Salon_Manager.My.MyProject.Forms.frmMain.ToolStripButtonSalesTickets.PerformClick()
        Smart_Salon_Manager.My.MyProject.Forms.frmSalesTicketsMain.btnAdd.PerformClick()
    End Sub

    Friend Shared Sub AddShampoo(ByVal li As frmSalesTicketsLineItems, ByVal qty As String)
        li.radProducts.Checked = True
        li.cmbDescription.SelectedIndex = 0
        li.txtQty.Text = qty
        li.btnAddItem.PerformClick()
    End Sub

    ''' <summary>The first row's column V of the query.</summary>
    Friend Shared Function Text(ByVal sql As String) As String
        Dim cn As New System.Data.SqlServerCe.SqlCeConnection(strPublicConnectionString)
        cn.Open()
        Dim dr As System.Data.SqlServerCe.SqlCeDataReader = New System.Data.SqlServerCe.SqlCeCommand(sql, cn).ExecuteReader()
        Dim v As String = If(dr.Read(), "" & dr("V"), "")
        dr.Close()
        cn.Close()
        Return v
    End Function

    Friend Shared Function Number(ByVal sql As String) As Double
        Return Val(Text(sql))
    End Function

    <Fact>
    Public Sub TwoShampoosPaidCashWithTipCloseTheTicket()
        SalonWithProduct()
        Dim grandTotal As String = ""
        NewTicket(1, Sub(li)
                         AddShampoo(li, "2")
                         grandTotal = li.txtGrandTotal.Text
                     End Sub,
                  Sub(c)
                      c.txtCash.Text = "5000"
                      c.txtTipAmt.Text = "500"
                      Assert.Equal("8.00", c.txtDispChangeDue.Text) ' 50.00 - 42.00 due
                      c.btnProcessPayment.PerformClick()
                  End Sub)
        Assert.Equal("42.00", grandTotal) ' 2 x 20.00 + 5% tax on 40.00
        Assert.Equal(8, Number("select Quantity as V from ItemsMainSalon where ItemCode='P1'"))
        Assert.Equal("True", Text("select Closed as V from SalesTicketsMainSalon where CustomerName='Ann Lee'"))
        Assert.Equal(50, Number("select CashAmount as V from SalesMain"))
        Assert.Equal(10, Number("select TotalCost as V from SalesItems")) ' 2 x the 5.00 cost
        Assert.Equal(5, Number("select Amount as V from TipsMain" & strPublicAppInitials))
    End Sub

    <Fact>
    Public Sub LineItemRulesQuantityZeroUnknownCodeAndDelete()
        SalonWithProduct()
        Dim stockAfterAdd As Double
        NewTicket(1, Sub(li)
                         AddShampoo(li, "0") ' a quantity of 0 is sold as 1
                         stockAfterAdd = Number("select Quantity as V from ItemsMainSalon where ItemCode='P1'")
                         li.cmbDescription.Text = "Conditioner"
                         li.txtItemCode.Text = "NOPE"
                         li.btnAddItem.PerformClick() ' unknown item code
                         li.DataGridView1.Rows(0).Cells(4).Selected = True
                         li.GetType().GetMethod("DataGridView1_CellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(li, {li.DataGridView1, New DataGridViewCellEventArgs(4, 0)})
                         li.btnDelete.PerformClick()
                     End Sub, Nothing)
        Assert.Equal(9, stockAfterAdd)
        Assert.Contains("Item not found.", Messages)
        Assert.Equal(0, Number("select count(*) as V from SalesTicketsItemsSalon"))
        Assert.Equal(10, Number("select Quantity as V from ItemsMainSalon where ItemCode='P1'"))
    End Sub

    <Fact>
    Public Sub PayingLessThanDueKeepsTheTicketOpen()
        SalonWithProduct()
        NewTicket(1, Sub(li) AddShampoo(li, "1"),
                  Sub(c)
                      c.txtCash.Text = "1000"
                      c.btnProcessPayment.PerformClick()
                  End Sub)
        Assert.Contains("Amount tendered must be greater than or equal to Amt Due.", Messages)
        Assert.Equal("False", Text("select Closed as V from SalesTicketsMainSalon where CustomerName='Ann Lee'"))
    End Sub

    <Fact>
    Public Sub SplitPaymentAndTipSplitBetweenTwoEmployees()
        SalonWithProduct()
        RunSQL("update EmployeesMain set ProductCommission=0.2, ServiceCommission=0.1", "test")
        RunSQL("insert into ItemsMainSalon (ItemType, ItemCode, ItemName, Price, Tax1, Tax2, Cost, AppID) values ('Services', 'S1', 'Cut', 30, 0, 0, 0, '" & strPublicAppID & "')", "test")
        NewTicket(2, Sub(li)
                         AddShampoo(li, "1")
                         li.radServices.Checked = True
                         li.cmbDescription.SelectedIndex = 0
                         li.btnAddItem.PerformClick()
                     End Sub,
                  Sub(c)
                      c.txtCash.Text = "1000"
                      c.txtCreditCard.Text = "4100"
                      c.txtTipAmt.Text = "301"
                      c.btnProcessPayment.PerformClick()
                  End Sub)
        Assert.Equal(10, Number("select CashAmount as V from SalesMain"))
        Assert.Equal(41, Number("select CreditCardAmount as V from SalesMain"))
        Assert.Equal("CreditCard", Text("select PaymentType as V from SalesMain"))
        Assert.Equal(2, Number("select count(*) as V from TipsMain" & strPublicAppInitials))
        Assert.Equal(3.01, Number("select sum(Amount) as V from TipsMain" & strPublicAppInitials), 2)
        Assert.Equal(1.5, Number("select min(Amount) as V from TipsMain" & strPublicAppInitials), 2)
        Assert.Equal("3.5 3.5", Text("select Employee1Commission || ' ' || Employee2Commission as V from SalesMain")) ' half of 20% of 20.00 and 10% of 30.00 each
        NewTicket(1, Sub(li) AddShampoo(li, "1"), Sub(c)
                                                      c.txtCash.Text = "2100"
                                                      c.btnProcessPayment.PerformClick()
                                                  End Sub)
        Assert.Equal(0, Number("select Employee2ID as V from SalesTicketsMainSalon where ID=(select max(ID) from SalesTicketsMainSalon)")) ' the next ticket has employee 1 only
    End Sub
End Class
