''' <summary>Client records: the clients list and its client form, as the main window's Clients button opens them.</summary>
Public Class ClientsTests

    ''' <summary>A fresh database and the program started past its first-run screens.</summary>
    Friend Shared Function Started() As frmMain
        FreshDatabase()
        Answer(Of frmToolsUnregisteredSoftware)(Sub(f) f.btnContinue.PerformClick())
        Answer(Of frmSettingsMain)(Sub(f) f.Close())
        Return StartProgram()
    End Function

    Friend Shared Sub AddClient(ByVal list As frmCustomersMain, ByVal first As String, ByVal last As String)
        Answer(Of frmCustomersMod)(Sub(f)
                                       f.txtFirstName.Text = first
                                       f.txtLastName.Text = last
                                       f.txtEmail.Text = first & "@Example.org"
                                       f.btnSaveAndClose.PerformClick()
                                   End Sub)
        list.btnAdd.PerformClick()
    End Sub

    <Fact>
    Public Sub AddFindEditDeleteClients()
        Dim main As frmMain = Started()
        main.ToolStripButtonClients.PerformClick()
        Dim list As frmCustomersMain = OpenForm(Of frmCustomersMain)()
        AddClient(list, "Zoe", "Adams")
        AddClient(list, "Ann", "Brown")
        Assert.Equal({"Ann Brown", "Zoe Adams"}, list.ListBox1.Items.Cast(Of Object).Select(Function(i) i.ToString()).ToArray())
        Dim db As New DBGetSet()
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from CustomersMain where Email='zoe@example.org'")))

        list.cmbFind.Text = "zoe"
        list.btnFind.PerformClick()
        Assert.Equal(1, list.ListBox1.Items.Count)
        list.ListBox1.SelectedIndex = 0
        Answer(Of frmCustomersMod)(Sub(f)
                                       Assert.Equal("Adams", f.txtLastName.Text)
                                       f.txtCity.Text = "Oslo"
                                       f.btnSaveAndClose.PerformClick()
                                   End Sub)
        list.btnEdit.PerformClick()
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from CustomersMain where City='Oslo' and FullName='Zoe Adams'")))

        MessageAnswer = DialogResult.Yes
        list.ListBox1.SelectedIndex = 1
        list.btnDelete.PerformClick()
        Assert.Equal({"Ann Brown"}, list.ListBox1.Items.Cast(Of Object).Select(Function(i) i.ToString()).ToArray())
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from CustomersMain")))
    End Sub

    <Fact>
    Public Sub ClientNotesAndClientIDLookup()
        Dim main As frmMain = Started()
        main.ToolStripButtonClients.PerformClick()
        Dim list As frmCustomersMain = OpenForm(Of frmCustomersMain)()
        AddClient(list, "Zoe", "Adams")
        list.ListBox1.SelectedIndex = 0
        Answer(Of frmCustomersNotes)(Sub(f)
                                         f.txtSubject.Text = "Allergy"
                                         f.btnAdd.PerformClick()
                                         f.txtDetails.Text = "Latex"
                                         f.btnAdd.PerformClick()
                                         f.txtSubject.Text = "Colour"
                                         f.txtDetails.Text = "Ash"
                                         f.btnAdd.PerformClick()
                                         Assert.Equal({"Allergy", "Colour"}, f.ListBox1.Items.Cast(Of Object).Select(Function(i) i.ToString()).ToArray())
                                         f.ListBox1.SelectedIndex = 0
                                         f.txtDetails.Text = "Latex gloves"
                                         f.btnUpdate.PerformClick()
                                         f.ListBox1.SelectedIndex = 1
                                         f.btnDelete.PerformClick()
                                         f.Close()
                                     End Sub)
        Answer(Of frmCustomersMod)(Sub(f)
                                       f.TabControl1.SelectedTab = f.TabPage4
                                       f.btnNotes.PerformClick()
                                       f.Close()
                                   End Sub)
        list.btnEdit.PerformClick()
        Assert.Contains("Invalid details.", Messages)
        Dim db As New DBGetSet()
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from CustomersNotes where Subject='Allergy' and Details='Latex gloves'")))
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from CustomersNotes where NoteType='Notes'")))
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from CustomersNotes"))) ' no placeholder rows left by Add

        main.ToolStripButtonCustomerID.PerformClick()
        Dim lookup As frmToolsCustomerID = OpenForm(Of frmToolsCustomerID)()
        lookup.cmbCustomerName.Text = "Ann Nobody"
        lookup.btnLookupCustomer.PerformClick()
        Assert.Contains("Client Name 'Ann Nobody' not found.", Messages)
        lookup.cmbCustomerName.SelectedIndex = 0
        lookup.btnLookupCustomer.PerformClick()
        Assert.Contains("Zoe Adams has no Live Tanning Packages.", Messages)
        ' Zoe gets a photo, a last visit and a package; Bea, added while the lookup is open, a package only.
        Dim photo As String = IO.Path.Combine(Environment.GetEnvironmentVariable("SQLCE_DRIVE_C"), "zoe.jpg")
        Using b As New Drawing.Bitmap(40, 30)
            b.Save(photo, Drawing.Imaging.ImageFormat.Jpeg)
        End Using
        RunSQL("update CustomersMain set LastVisit='3/4/2011', ImageNameMain='" & photo & "'", "test")
        RunSQL("insert into CustomersMain (FirstName, LastName, FullName, AppID) values ('Bea', 'Cole', 'Bea Cole', '" & strPublicAppID & "')", "test")
        RunSQL("insert into LiveTanningPackagesSs (CustomerID, PackageID, PackageType) select ID, 0, '' from CustomersMain", "test")
        lookup.btnLookupCustomer.PerformClick()
        Assert.NotNull(lookup.picMain.Image)
        lookup.cmbCustomerName.Text = "Bea Cole"
        lookup.btnLookupCustomer.PerformClick()
        Assert.Equal("Client Identification Bea Cole", lookup.Text)
        Assert.Contains("Last Visit: " & vbCrLf, lookup.txtServiceDescription.Text)
        Assert.Null(lookup.picMain.Image)
    End Sub

End Class
