''' <summary>Suppliers, and products with their supplier (picked or added from the product form) and stock.</summary>
Public Class StockTests

    Private Shared Function Names(ByVal list As ListBox) As String()
        Return list.Items.Cast(Of Object).Select(Function(i) i.ToString()).ToArray()
    End Function

    Private Shared Sub AddSupplier(ByVal list As frmSuppliersMain, ByVal name As String)
        Answer(Of frmSuppliersMod)(Sub(f)
                                       f.txtCompanyName.Text = name
                                       f.btnSaveAndClose.PerformClick()
                                       If f.Visible Then f.Close()
                                   End Sub)
        list.btnAdd.PerformClick()
    End Sub

    <Fact>
    Public Sub SuppliersAddEditDelete()
        Dim main As frmMain = ClientsTests.Started()
        main.ToolStripButtonSuppliers.PerformClick()
        Dim list As frmSuppliersMain = OpenForm(Of frmSuppliersMain)()
        AddSupplier(list, "")
        Assert.Contains("Invalid Company Name.", Messages)
        AddSupplier(list, "Zeta Supply")
        AddSupplier(list, "Alpha Beauty")
        Assert.Equal({"Alpha Beauty", "Zeta Supply"}, Names(list.ListBox1))

        list.ListBox1.SelectedIndex = 1
        Answer(Of frmSuppliersMod)(Sub(f)
                                       Assert.Equal("Zeta Supply", f.txtCompanyName.Text)
                                       f.txtCity.Text = "Oslo"
                                       f.btnSaveAndClose.PerformClick()
                                   End Sub)
        list.btnEdit.PerformClick()
        Assert.Equal(1, CInt(New DBGetSet().GetRecordCount("select ID from SuppliersMain where CompanyName='Zeta Supply' and City='Oslo'")))

        MessageAnswer = DialogResult.Yes
        list.ListBox1.SelectedIndex = 0
        list.btnDelete.PerformClick()
        Assert.Equal({"Zeta Supply"}, Names(list.ListBox1))
        Assert.Equal(1, CInt(New DBGetSet().GetRecordCount("select ID from SuppliersMain")))

        ' Find lists the matches only, and the selection its refill cleared deletes nothing.
        AddSupplier(list, "O'Brien Salon")
        list.ListBox1.SelectedIndex = 1
        list.cmbFind.Text = "O'B"
        list.btnFind.PerformClick()
        Assert.Equal({"O'Brien Salon"}, Names(list.ListBox1))
        list.btnDelete.PerformClick()
        Assert.Equal(2, CInt(New DBGetSet().GetRecordCount("select ID from SuppliersMain")))
    End Sub

    <Fact>
    Public Sub ProductWithSupplierFromProducts()
        Dim main As frmMain = ClientsTests.Started()
        Dim db As New DBGetSet()
        main.ToolStripButtonProducts.PerformClick()
        Dim products As frmItemsProductsMain = OpenForm(Of frmItemsProductsMain)()
        Answer(Of frmSuppliersMainFromProducts)(Sub(f)
                                                    Answer(Of frmSuppliersMod)(Sub(m)
                                                                                   m.txtCompanyName.Text = "Alpha Beauty"
                                                                                   m.btnSaveAndClose.PerformClick()
                                                                               End Sub)
                                                    f.btnAdd.PerformClick()
                                                    f.Close()
                                                End Sub)
        Answer(Of frmItemsProductsMod)(Sub(f)
                                           f.btnSuppliers.PerformClick()
                                           f.txtItemName.Text = "Shampoo"
                                           f.txtItemCode.Text = "SH1"
                                           f.txtQty.Text = "2"
                                           f.cmbSupplier.Text = "Alpha Beauty"
                                           f.btnSaveAndClose.PerformClick()
                                       End Sub)
        products.btnAdd.PerformClick()
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from ItemsMainSalon where ItemName='Shampoo' and ItemType='Products' and Quantity=2 and SupplierID>0")))
    End Sub

End Class
