''' <summary>Purchase orders with their line items, as the products list's Stock In button opens them; service category colours.</summary>
Public Class PurchaseOrdersTests

    Private Shared Function Names(ByVal list As ListBox) As String()
        Return list.Items.Cast(Of Object).Select(Function(i) i.ToString()).ToArray()
    End Function

    Private Shared Sub AddLine(ByVal f As frmPurchaseOrdersLineItems, ByVal item As String, ByVal cost As String, ByVal qty As String)
        f.cmbItemName.SelectedIndex = f.cmbItemName.FindStringExact(item)
        If cost IsNot Nothing Then f.txtCost.Text = cost
        f.txtQty.Text = qty
        f.btnAddItem.PerformClick()
    End Sub

    ''' <summary>Opens the purchase orders list from the products list and runs the action on it.</summary>
    Private Shared Sub WithOrders(ByVal main As frmMain, ByVal action As Action(Of frmPurchaseOrdersMain))
        main.ToolStripButtonProducts.PerformClick()
        Answer(Of frmPurchaseOrdersMain)(Sub(f)
                                             action(f)
                                             f.btnClose.PerformClick()
                                         End Sub)
        OpenForm(Of frmItemsProductsMain)().btnStockIn.PerformClick()
    End Sub

    <Fact>
    Public Sub OrdersWithLineItems()
        Dim main As frmMain = ClientsTests.Started()
        Dim db As New DBGetSet()
        ' What the forms showed, checked once they are closed (a failed check inside a dialog would leave it open).
        Dim seen As New List(Of String)
        RunSQL("insert into SuppliersMain (CompanyName, AppID) values ('Alpha Beauty', '" & strPublicAppID & "')", "test")
        RunSQL("insert into ItemsMainSalon (ItemName, ItemCode, ItemType, Cost, Quantity, AppID) values ('Shampoo', 'SH1', 'Products', 12.5, 4, '" & strPublicAppID & "')", "test")
        RunSQL("insert into ItemsMainSalon (ItemName, ItemCode, ItemType, Cost, Quantity, AppID) values ('Gel', 'GE1', 'Products', 3, 0, '" & strPublicAppID & "')", "test")
        WithOrders(main, Sub(list)
                             Answer(Of frmPurchaseOrdersMod)(Sub(m)
                                                                 m.btnSave.PerformClick()
                                                                 m.txtInvoiceNumber.Text = "INV-1"
                                                                 m.cmbSupplier.SelectedIndex = 0
                                                                 Answer(Of frmPurchaseOrdersLineItems)(Sub(f)
                                                                                                           f.btnAddItem.PerformClick()
                                                                                                           AddLine(f, "Shampoo", Nothing, "3")
                                                                                                           AddLine(f, "Gel", "4.00", "0")
                                                                                                           seen.Add(f.txtSubTotal.Text & " " & f.txtGrandTotal.Text & " " & f.DataGridView1.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
                                                                                                           f.btnClose.PerformClick()
                                                                                                       End Sub)
                                                                 m.btnLineItems.PerformClick()
                                                                 m.btnClose.PerformClick()
                                                             End Sub)
                             list.btnAdd.PerformClick()
                             Answer(Of frmPurchaseOrdersMod)(Sub(m)
                                                                 m.txtInvoiceNumber.Text = "INV-2"
                                                                 m.cmbSupplier.SelectedIndex = 0
                                                                 m.btnSave.PerformClick()
                                                                 m.btnClose.PerformClick()
                                                             End Sub)
                             list.btnAdd.PerformClick()
                         End Sub)
        Assert.Equal({"Invalid Invoice Number.", "Invalid Item Name."}, Messages.ToArray())
        Assert.Equal({FormatNumber2(41.5) & " " & FormatNumber2(41.5) & " 2"}, seen.ToArray())
        seen.Clear()
        Assert.Equal(2, CInt(db.GetRecordCount("select ID from PurchaseOrdersItems where PurchaseOrderID=(select ID from PurchaseOrdersMain where InvoiceNumber='INV-1' and SupplierName='Alpha Beauty')")))
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from PurchaseOrdersItems where ItemCode='SH1' and Qty=3 and SinglePrice=12.5 and TotalPrice=37.5")))
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from PurchaseOrdersItems where ItemCode='GE1' and Qty=1 and SinglePrice=4 and TotalPrice=4")))

        WithOrders(main, Sub(list)
                             seen.Add(String.Join(",", Names(list.ListBox1)))
                             list.cmbFind.Text = "2"
                             list.btnFind.PerformClick()
                             seen.Add(String.Join(",", Names(list.ListBox1)))
                             list.ListBox1.SelectedIndex = 0
                             Answer(Of frmPurchaseOrdersMod)(Sub(m)
                                                                 seen.Add(m.txtInvoiceNumber.Text & " " & m.cmbSupplier.Text)
                                                                 m.dtInvoiceDate.Value = New Date(2026, 3, 2)
                                                                 m.btnSave.PerformClick()
                                                                 m.btnClose.PerformClick()
                                                             End Sub)
                             list.btnEdit.PerformClick()
                             seen.Add(CStr(db.GetRecordCount("select ID from PurchaseOrdersMain where InvoiceNumber='INV-2' and InvoiceDate>'3/1/2026' and InvoiceDate<'3/3/2026'")))
                             MessageAnswer = DialogResult.Yes
                             list.btnDelete.PerformClick()
                             seen.Add(String.Join(",", Names(list.ListBox1)))
                         End Sub)
        Assert.Equal({"INV-1,INV-2", "INV-2", "INV-2 Alpha Beauty", "1", ""}, seen.ToArray())
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from PurchaseOrdersMain")))
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from PurchaseOrdersMain where InvoiceNumber='INV-1'")))
    End Sub

    ''' <summary>Opens a category form from Services > Service Categories and picks the colour in the colour dialog the job shows.</summary>
    Private Shared Sub SaveCategory(ByVal name As String, ByVal colour As Drawing.Color, ByVal index As Integer)
        Answer(Of frmServiceCategoriesMod)(Sub(f)
                                               f.txtCategoryName.Text = name
                                               f.ColorDialog1.Color = colour
                                               f.btnChooseNewColor.PerformClick()
                                               f.btnSaveAndCLose.PerformClick()
                                               If f.Visible Then f.Close()
                                           End Sub)
        Answer(Of frmServiceCategoriesMain)(Sub(f)
                                                If index < 0 Then
                                                    f.btnAdd.PerformClick()
                                                Else
                                                    f.ListBox1.SelectedIndex = index
                                                    f.btnEdit.PerformClick()
                                                End If
                                                f.Close()
                                            End Sub)
        OpenForm(Of frmItemsMain)().btnServiceCategories.PerformClick()
    End Sub

    <Fact>
    Public Sub ServiceCategoryColours()
        Dim main As frmMain = ClientsTests.Started()
        Dim db As New DBGetSet()
        ' Accepts the colour dialog (Mono's CommonDialog form) as a user would.
        Dim pick As DialogResult = DialogResult.OK
        Dim picker As New Timer With {.Interval = 50}
        AddHandler picker.Tick, Sub()
                                    For Each open As Form In Application.OpenForms.Cast(Of Form)().Where(Function(o) o.Visible AndAlso o.GetType().Name = "DialogForm").ToList()
                                        open.DialogResult = pick
                                    Next
                                End Sub
        picker.Start()
        main.ToolStripButtonServices.PerformClick()
        SaveCategory("Hair", Drawing.Color.Teal, -1)
        SaveCategory("Nails", Drawing.Color.Plum, -1)
        SaveCategory("Hair", Drawing.Color.Red, -1)
        Assert.Equal({"Invalid category."}, Messages.ToArray())
        RunSQL("insert into ItemsMainSalon (ItemName, ItemType, CategoryID, AppID) select 'Cut', 'Services', ID, AppID from ServiceCategoriesMain where CategoryName='Hair'", "test")
        SaveCategory("Hair", Drawing.Color.Gold, 0)
        ' Cancelling the colour dialog keeps the saved colour.
        pick = DialogResult.Cancel
        SaveCategory("Nails", Drawing.Color.Red, 1)
        picker.Dispose()
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from ServiceCategoriesMain where CategoryName='Hair' and Color=" & Drawing.Color.Gold.ToArgb())))
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from ServiceCategoriesMain where CategoryName='Nails' and Color=" & Drawing.Color.Plum.ToArgb())))
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from ItemsMainSalon where ItemName='Cut' and AppointmentsSsColor=" & Drawing.Color.Gold.ToArgb())))
    End Sub

End Class
