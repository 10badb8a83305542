''' <summary>Gift certificates, tanning beds, tanning services, tanning packages and resources: list, add (one refused), edit and delete.</summary>
Public Class RecordsTests

    Private Shared Function Names(ByVal list As ListBox) As String()
        Return list.Items.Cast(Of Object).Select(Function(i) i.ToString()).ToArray()
    End Function

    ''' <summary>Adds through the list's Add button: the action fills the form for the name given, then Save And Close is clicked (a refused form is closed).</summary>
    Private Shared Sub Add(Of TMod As Form)(ByVal addButton As Button, ByVal fill As Action(Of TMod, String), ByVal save As Func(Of TMod, Button), ByVal name As String)
        Answer(Of TMod)(Sub(f)
                            fill(f, name)
                            save(f).PerformClick()
                            If f.Visible Then f.Close()
                        End Sub)
        addButton.PerformClick()
    End Sub

    Private Shared Sub Edit(Of TMod As Form)(ByVal list As ListBox, ByVal editButton As Button, ByVal index As Integer, ByVal change As Action(Of TMod))
        list.SelectedIndex = index
        Answer(Of TMod)(change)
        editButton.PerformClick()
    End Sub

    Private Shared Sub Delete(ByVal list As ListBox, ByVal deleteButton As Button, ByVal index As Integer)
        MessageAnswer = DialogResult.Yes
        list.SelectedIndex = index
        deleteButton.PerformClick()
        MessageAnswer = DialogResult.OK
    End Sub

    <Fact>
    Public Sub GiftCertificates()
        Dim main As frmMain = ClientsTests.Started()
        main.ToolStripButtonGiftCerts.PerformClick()
        Dim list As frmGiftCertsMain = OpenForm(Of frmGiftCertsMain)()
        Dim fill As Action(Of frmGiftCertsMod, String) = Sub(f, n)
                                                             f.txtGiftCertName.Text = n
                                                             f.txtItemCode.Text = If(n = "", "", "GC-" & n)
                                                             f.txtDollarAmount.Text = "50"
                                                         End Sub
        Add(list.btnAdd, fill, Function(f) f.btnSaveAndClose, "")
        Assert.Contains("Invalid Item Code.", Messages)
        Add(list.btnAdd, fill, Function(f) f.btnSaveAndClose, "Spa Day")
        Add(list.btnAdd, fill, Function(f) f.btnSaveAndClose, "Haircut")
        Assert.Equal({"Haircut", "Spa Day"}, Names(list.ListBox1))
        Edit(Of frmGiftCertsMod)(list.ListBox1, list.btnEdit, 1, Sub(f)
                                                                   Assert.Equal("GC-Spa Day", f.txtItemCode.Text)
                                                                   f.txtDollarAmount.Text = "75"
                                                                   f.btnSaveAndClose.PerformClick()
                                                               End Sub)
        Assert.Equal(1, CInt(New DBGetSet().GetRecordCount("select ID from GiftCertsMain where GiftCertName='Spa Day' and ItemCode='GC-Spa Day'")))
        Delete(list.ListBox1, list.btnDelete, 0)
        Assert.Equal({"Spa Day"}, Names(list.ListBox1))
    End Sub

    <Fact>
    Public Sub Resources()
        Dim main As frmMain = ClientsTests.Started()
        main.ToolStripButton1.PerformClick()
        Dim list As frmResourcesMain = OpenForm(Of frmResourcesMain)()
        Dim fill As Action(Of frmResourcesMod, String) = Sub(f, n) f.txtResourceName.Text = n
        Add(list.btnAdd, fill, Function(f) f.btnSaveAndClose, " ")
        Assert.Contains("Invalid Resource Name.", Messages)
        Add(list.btnAdd, fill, Function(f) f.btnSaveAndClose, "Sauna")
        Add(list.btnAdd, fill, Function(f) f.btnSaveAndClose, "Room 1")
        Assert.Equal({"Room 1", "Sauna"}, Names(list.ListBox1))
        Edit(Of frmResourcesMod)(list.ListBox1, list.btnEdit, 1, Sub(f)
                                                                   Assert.Equal("Sauna", f.txtResourceName.Text)
                                                                   f.txtNotes.Text = "Hot"
                                                                   f.btnSaveAndClose.PerformClick()
                                                               End Sub)
        Assert.Equal(1, CInt(New DBGetSet().GetRecordCount("select ID from ResourcesMain" & strPublicAppInitials & " where ResourceName='Sauna' and Notes='Hot'")))
        Delete(list.ListBox1, list.btnDelete, 0)
        Assert.Equal({"Sauna"}, Names(list.ListBox1))
    End Sub

    <Fact>
    Public Sub TanningBedsServicesAndPackages()
        Dim main As frmMain = ClientsTests.Started()
        Dim db As New DBGetSet()

        Answer(Of frmTanningBedsMain)(Sub(list)
                                          Dim fill As Action(Of frmTanningBedsMod, String) = Sub(f, n) f.txtTanningBedName.Text = n
                                          Add(list.btnAdd, fill, Function(f) f.btnSaveAndClose, "")
                                          Add(list.btnAdd, fill, Function(f) f.btnSaveAndClose, "Bed B")
                                          Add(list.btnAdd, fill, Function(f) f.btnSaveAndClose, "Bed A")
                                          Assert.Equal({"Bed A", "Bed B"}, Names(list.ListBox1))
                                          list.cmbFind.Text = "A"
                                          list.btnFind.PerformClick()
                                          Assert.Equal({"Bed A"}, Names(list.ListBox1))
                                          Delete(list.ListBox1, list.btnDelete, 0)
                                          Assert.Equal({"Bed B"}, Names(list.ListBox1))
                                          list.Close()
                                      End Sub)
        main.ToolStripButtonTanBeds.PerformClick()
        Assert.Contains("Invalid Reminder Name.", Messages)

        Answer(Of frmTanningServicesMain)(Sub(list)
                                              Dim fill As Action(Of frmTanningServicesMod, String) = Sub(f, n)
                                                                                                         f.txtItemName.Text = n
                                                                                                         f.txtItemCode.Text = "T-" & n
                                                                                                         f.txtPrice.Text = "10"
                                                                                                         f.cmbDuration.Text = If(n = "Bad", "", "20")
                                                                                                     End Sub
                                              Add(list.btnAdd, fill, Function(f) f.btnSaveAndClose, "Bad")
                                              Add(list.btnAdd, fill, Function(f) f.btnSaveAndClose, "Tan 20")
                                              Add(list.btnAdd, fill, Function(f) f.btnSaveAndClose, "Tan 10")
                                              Assert.Equal({"Tan 10", "Tan 20"}, Names(list.ListBox1))
                                              list.cmbFind.Text = "20"
                                              list.btnFind.PerformClick()
                                              Assert.Equal({"Tan 20"}, Names(list.ListBox1))
                                              list.Close()
                                          End Sub)
        main.ToolStripButtonTanServices.PerformClick()
        Assert.Contains("Invalid Duration", Messages)

        Answer(Of frmTanningPackagesMain)(Sub(list)
                                              Dim fill As Action(Of frmTanningPackagesMod, String) = Sub(f, n)
                                                                                                         f.txtPackageName.Text = n
                                                                                                         f.txtItemCode.Text = "P-" & n
                                                                                                         f.numNumberOf.Value = If(n = "Bad", 0, 10)
                                                                                                         f.cmbDuration.Text = "20"
                                                                                                         f.cmbTanningService.Text = "Tan 20"
                                                                                                         f.txtPrice.Text = "80"
                                                                                                     End Sub
                                              Add(list.btnAdd, fill, Function(f) f.btnSaveAndClose, "Bad")
                                              Add(list.btnAdd, fill, Function(f) f.btnSaveAndClose, "Ten Tans")
                                              Add(list.btnAdd, fill, Function(f) f.btnSaveAndClose, "Five Tans")
                                              Assert.Equal({"Five Tans", "Ten Tans"}, Names(list.ListBox1))
                                              list.Close()
                                          End Sub)
        main.ToolStripButtonTanPkgs.PerformClick()
        Assert.Contains("Invalid Number of Tans/Months.", Messages)
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from TanningBeds" & strPublicAppInitials)))
    End Sub

End Class
