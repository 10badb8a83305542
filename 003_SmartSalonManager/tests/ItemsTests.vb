''' <summary>Services, service categories, products and service packages, as the main window's toolbar opens them.</summary>
Public Class ItemsTests

    Private Shared Function Names(ByVal list As ListBox) As String()
        Return list.Items.Cast(Of Object).Select(Function(i) i.ToString()).ToArray()
    End Function

    Private Shared Sub AddCategory(ByVal name As String)
        Answer(Of frmServiceCategoriesMod)(Sub(f)
                                               f.txtCategoryName.Text = name
                                               f.btnSaveAndCLose.PerformClick()
                                               If f.Visible Then f.Close()
                                           End Sub)
        Answer(Of frmServiceCategoriesMain)(Sub(f)
                                                f.btnAdd.PerformClick()
                                                f.Close()
                                            End Sub)
        OpenForm(Of frmItemsMain)().btnServiceCategories.PerformClick()
    End Sub

    Private Shared Sub AddService(ByVal name As String, ByVal duration As String)
        Answer(Of frmItemsServicesMod)(Sub(f)
                                           f.txtItemName.Text = name
                                           f.cmbCategory.Text = "Hair"
                                           f.txtPrice.Text = "25"
                                           f.cmbOnlineDuration.Text = duration
                                           f.btnSaveAndClose.PerformClick()
                                           If f.Visible Then f.Close()
                                       End Sub)
        OpenForm(Of frmItemsMain)().btnAdd.PerformClick()
    End Sub

    <Fact>
    Public Sub ServicesAndCategories()
        Dim main As frmMain = ClientsTests.Started()
        Dim db As New DBGetSet()
        main.ToolStripButtonServices.PerformClick()
        Dim list As frmItemsMain = OpenForm(Of frmItemsMain)()
        AddCategory("Hair")
        AddCategory("Nails")
        AddCategory("Hair")
        Assert.Contains("Invalid category.", Messages)
        Assert.Equal(2, CInt(db.GetRecordCount("select ID from ServiceCategoriesMain")))
        Dim found As String() = Nothing
        Answer(Of frmServiceCategoriesMain)(Sub(f)
                                                f.cmbFind.Text = "Na"
                                                f.btnFind.PerformClick()
                                                found = Names(f.ListBox1)
                                                f.Close()
                                            End Sub)
        list.btnServiceCategories.PerformClick()
        Assert.Equal({"Nails"}, found)

        AddService("Perm", "")
        Assert.Contains("Invalid service duration.", Messages)
        AddService("Cut", "30")
        AddService("Color", "60")
        Assert.Equal({"Color", "Cut"}, Names(list.ListBox1))
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from ItemsMainSalon where ItemName='Cut' and ItemType='Services' and Price=25 and OnlineDuration=30 and Category='Hair'")))

        list.ListBox1.SelectedIndex = 1
        Answer(Of frmItemsServicesMod)(Sub(f)
                                           Assert.Equal("Cut", f.txtItemName.Text)
                                           f.txtPrice.Text = "30"
                                           f.btnSaveAndClose.PerformClick()
                                       End Sub)
        list.btnEdit.PerformClick()
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from ItemsMainSalon where ItemName='Cut' and Price=30")))

        MessageAnswer = DialogResult.Yes
        list.ListBox1.SelectedIndex = 0
        list.btnDelete.PerformClick()
        Assert.Equal({"Cut"}, Names(list.ListBox1))
    End Sub

    <Fact>
    Public Sub ServicePackageWithContents()
        Dim main As frmMain = ClientsTests.Started()
        Dim db As New DBGetSet()
        RunSQL("insert into ItemsMainSalon (ItemName, ItemType, AppID) values ('Cut', 'Services', '" & strPublicAppID & "')", "test")
        RunSQL("insert into ServiceCategoriesMain (CategoryName, AppID) values ('Hair', '" & strPublicAppID & "')", "test")
        main.ToolStripButtonServicePackages.PerformClick()
        Dim categories As Integer
        Dim list As frmServicePackagesMain = OpenForm(Of frmServicePackagesMain)()
        Answer(Of frmItemsServicePackagesContents)(Sub(f)
                                                       f.cmbService.Text = "Cut"
                                                       f.btnAdd.PerformClick()
                                                       Assert.Equal({"Cut"}, Names(f.ListBox1))
                                                       f.btnClose.PerformClick()
                                                   End Sub)
        Answer(Of frmItemsServicePackagesMod)(Sub(f)
                                                  f.txtItemName.Text = "Bridal"
                                                  f.txtItemCode.Text = "BR1"
                                                  f.cmbCategory.Text = "Hair"
                                                  f.txtPrice.Text = "abc"
                                                  f.btnSave.PerformClick()
                                                  categories = f.cmbCategory.Items.Count
                                                  f.txtPrice.Text = "120"
                                                  f.btnSave.PerformClick()
                                                  f.btnAddEditItems.PerformClick()
                                                  f.btnClose.PerformClick()
                                              End Sub)
        list.btnAdd.PerformClick()
        Assert.Contains("Invalid Price.", Messages)
        Assert.Equal(1, categories)
        Assert.Equal({"Bridal"}, Names(list.ListBox1))
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from ServicePackagesContents where ServicePackageID=(select ID from ItemsMainSalon where ItemName='Bridal' and Price=120)")))
    End Sub

    <Fact>
    Public Sub PackageTakesSeveralServicesAndOneAnotherPackageHolds()
        Dim main As frmMain = ClientsTests.Started()
        RunSQL("insert into ItemsMainSalon (ItemName, ItemType, AppID) values ('Cut', 'Services', '" & strPublicAppID & "')", "test")
        RunSQL("insert into ItemsMainSalon (ItemName, ItemType, AppID) values ('Color', 'Services', '" & strPublicAppID & "')", "test")
        ' Cut is in another package already.
        RunSQL("insert into ServicePackagesContents (ServicePackageID, ServiceID) select 99, ID from ItemsMainSalon where ItemName='Cut'", "test")
        Dim shown As String() = Nothing
        PackageContents(main, Sub(f)
                                  For Each service As String In {"Cut", "Color", "Cut"}
                                      f.cmbService.SelectedIndex = f.cmbService.FindStringExact(service)
                                      ' A line of the contents is clicked between choosing the service and Add.
                                      If f.ListBox1.Items.Count > 0 Then f.ListBox1.SelectedIndex = 0
                                      f.btnAdd.PerformClick()
                                  Next
                                  shown = Names(f.ListBox1)
                              End Sub)
        Assert.Equal({"Color", "Cut"}, shown)
        Assert.Equal({"Duplicate Service."}, Messages)
    End Sub

    <Fact>
    Public Sub PackageDeleteTakesOnlyTheLineSelected()
        Dim main As frmMain = ClientsTests.Started()
        RunSQL("insert into ItemsMainSalon (ItemName, ItemType, AppID) values ('Cut', 'Services', '" & strPublicAppID & "')", "test")
        RunSQL("insert into ItemsMainSalon (ItemName, ItemType, AppID) values ('Color', 'Services', '" & strPublicAppID & "')", "test")
        Dim shown As New List(Of String())
        MessageAnswer = DialogResult.Yes
        PackageContents(main, Sub(f)
                                  For Each service As String In {"Cut", "Color"}
                                      f.cmbService.SelectedIndex = f.cmbService.FindStringExact(service)
                                      f.btnAdd.PerformClick()
                                  Next
                                  ' Another service is chosen in the box, and nothing is selected in the list.
                                  f.cmbService.SelectedIndex = f.cmbService.FindStringExact("Cut")
                                  f.btnDelete.PerformClick()
                                  shown.Add(Names(f.ListBox1))
                                  ' Cut is selected in the list, then Color chosen in the box.
                                  f.ListBox1.SelectedIndex = f.ListBox1.FindStringExact("Cut")
                                  f.cmbService.SelectedIndex = f.cmbService.FindStringExact("Color")
                                  f.btnDelete.PerformClick()
                                  shown.Add(Names(f.ListBox1))
                              End Sub)
        Assert.Equal({"Color", "Cut"}, shown(0))
        Assert.Equal({"Color"}, shown(1))
    End Sub

    ''' <summary>Adds a package from the package list, opens its contents, does body there, closes.</summary>
    Private Shared Sub PackageContents(ByVal main As frmMain, ByVal body As Action(Of frmItemsServicePackagesContents))
        main.ToolStripButtonServicePackages.PerformClick()
        Answer(Of frmItemsServicePackagesContents)(Sub(f)
                                                       body(f)
                                                       f.btnClose.PerformClick()
                                                   End Sub)
        Answer(Of frmItemsServicePackagesMod)(Sub(f)
                                                  f.btnAddEditItems.PerformClick()
                                                  f.btnClose.PerformClick()
                                              End Sub)
        OpenForm(Of frmServicePackagesMain)().btnAdd.PerformClick()
    End Sub

End Class
