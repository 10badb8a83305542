''' <summary>
''' What the client form shows of a client's records: visits, purchases and their detail by type,
''' tan packages, printed formulas, a picture from a file and the webcam, each reached from the
''' main window's Clients list (tan packages also from an appointment).
''' </summary>
Public Class ClientRecordsTests

    ''' <summary>From the main window: Clients, the client named, Edit; the action runs on the client form.</summary>
    Private Shared Sub OpenClient(ByVal name As String, ByVal action As Action(Of frmCustomersMod))
        Smart_Salon_Manager.My.MyProject.Forms.frmMain.ToolStripButtonClients.PerformClick()
        Dim list As frmCustomersMain = OpenForm(Of frmCustomersMain)()
        list.ListBox1.SelectedIndex = list.ListBox1.FindStringExact(name)
        Answer(Of frmCustomersMod)(Sub(f)
                                       action(f)
                                       If f.Visible Then f.Close()
                                   End Sub)
        list.btnEdit.PerformClick()
    End Sub

    ''' <summary>The salon of SalesTests with Ann Lee's row as the client form saves it, and a second client, Zoe Ray.</summary>
    Private Shared Sub Salon()
        SalesTests.SalonWithProduct()
        RunSQL("update CustomersMain set PreferredEmployeeID=0, Birthday='1/1/1990', Anniversary='1/1/2010'", "test")
        RunSQL("insert into CustomersMain (FirstName, LastName, FullName, PreferredEmployeeID, Birthday, Anniversary, AppID) values ('Zoe', 'Ray', 'Zoe Ray', 0, '1/1/1990', '1/1/2010', '" & strPublicAppID & "')", "test")
    End Sub

    ''' <summary>The texts of one column of a grid's rows.</summary>
    Private Shared Function Rows(ByVal grid As DataGridView, ByVal column As Integer) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) "" & r.Cells(column).Value.ToString()).ToArray()
    End Function

    ''' <summary>A click on a grid row, as the form's CellClick handler receives it.</summary>
    Private Shared Sub Click(ByVal form As Form, ByVal grid As DataGridView, ByVal row As Integer)
        grid.CurrentCell = grid.Rows(row).Cells(1)
        form.GetType().GetMethod("DataGridView1_CellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form, {grid, New DataGridViewCellEventArgs(1, row)})
    End Sub

    ''' <summary>An appointment row of Ann Lee's, days from today, as the appointment book stores it.</summary>
    Private Shared Sub Visit(ByVal days As Integer, ByVal service As String, ByVal deleted As Integer, ByVal noShow As Integer)
        Dim d As Date = Date.Today.AddDays(days)
        RunSQL("insert into SsAppointmentsMain (StartDate, StartTime, CustomerID, CustomerName, Service1Name, Service2Name, Deleted, NoShow) values ('" &
               d.ToString("M/d/yyyy", Globalization.CultureInfo.InvariantCulture) & "', '" & d.ToString("M/d/yyyy", Globalization.CultureInfo.InvariantCulture) & " 10:30:00 AM', (select ID from CustomersMain where FullName='Ann Lee'), 'Ann Lee', '" & service & "', 'Blow dry', " & deleted & ", " & noShow & ")", "test")
    End Sub

    <Fact>
    Public Sub VisitsPastFutureAndNoShows()
        Salon()
        Visit(-10, "Cut", 0, 0)
        Visit(-3, "Colour", 0, 1)
        Visit(-2, "Perm", 1, 0)
        Visit(5, "Trim", 0, 0)
        Visit(6, "Moved", 1, 0) ' the row a move leaves behind
        Dim past(), future(), noShows() As String
        Dim detail As String = ""
        OpenClient("Ann Lee", Sub(f)
                                  Answer(Of frmCustomersVisits)(Sub(v)
                                                                    past = Rows(v.DataGridView1, 3)
                                                                    Click(v, v.DataGridView1, 0)
                                                                    detail = v.txtDetail.Text
                                                                    v.radFutureVisits.Checked = True
                                                                    future = Rows(v.DataGridView1, 3)
                                                                    v.radNoShows.Checked = True
                                                                    noShows = Rows(v.DataGridView1, 3)
                                                                    v.btnClose.PerformClick()
                                                                End Sub)
                                  f.TabControl1.SelectedTab = f.TabPage4
                                  f.btnVisits.PerformClick()
                              End Sub)
        Assert.Equal({"Colour", "Cut"}, past)
        Assert.Equal({"Trim"}, future)
        Assert.Equal({"Colour"}, noShows)
        Assert.Contains("Colour", detail)
        Assert.Contains("Blow dry", detail)
    End Sub

    <Fact>
    Public Sub VisitsUnderAGermanDateFormat()
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            VisitsPastFutureAndNoShows()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    ''' <summary>Two tickets checked out for Ann Lee: a shampoo and a cut, then two tan packages.</summary>
    Private Shared Sub TwoSales()
        RunSQL("insert into ItemsMainSalon (ItemType, ItemCode, ItemName, Price, Tax1, Tax2, Cost, AppID) values ('Services', 'S1', 'Cut', 30, 0, 0, 0, '" & strPublicAppID & "')", "test")
        RunSQL("insert into TanningPackagesSs (ItemCode, PackageName, PackageType, NumberOfTans, Price, Tax1, Tax2, Cost) values ('T1', 'Ten Tans', 'Number Of Tans', 10, 50, 0, 0, 0)", "test")
        RunSQL("insert into TanningPackagesSs (ItemCode, PackageName, PackageType, NumberOfMonths, Price, Tax1, Tax2, Cost) values ('T2', 'Three Months', 'Number Of Months', 3, 90, 0, 0, 0)", "test")
        SalesTests.NewTicket(1, Sub(li)
                                    SalesTests.AddShampoo(li, "1")
                                    li.radServices.Checked = True
                                    li.cmbDescription.SelectedIndex = 0
                                    li.txtQty.Text = "1"
                                    li.btnAddItem.PerformClick()
                                End Sub, Sub(c)
                                             c.txtCash.Text = "6000"
                                             c.btnProcessPayment.PerformClick()
                                         End Sub)
        SalesTests.NewTicket(1, Sub(li)
                                    li.radTanPkgs.Checked = True
                                    For i As Integer = 0 To 1
                                        li.cmbDescription.SelectedIndex = i
                                        li.txtQty.Text = "1"
                                        li.btnAddItem.PerformClick()
                                    Next
                                End Sub, Sub(c)
                                             c.txtCash.Text = "14000"
                                             c.btnProcessPayment.PerformClick()
                                         End Sub)
    End Sub

    <Fact>
    Public Sub PurchasesAndTheirDetailByType()
        Salon()
        TwoSales()
        Dim sales(), all(), products(), services(), tans() As String
        Dim total, servicesTotal, giftTotal As String
        Dim opened As Boolean
        OpenClient("Ann Lee", Sub(f)
                                  Answer(Of frmCustomersPurchases)(Sub(p)
                                                                       sales = Rows(p.DataGridView1, 2)
                                                                       p.btnViewPurchaseDetail.PerformClick() ' no sale chosen yet
                                                                       opened = OpenForm(Of frmCustomersPurchasesDetail)() IsNot Nothing
                                                                       Click(p, p.DataGridView1, Array.IndexOf(sales, "51"))
                                                                       Answer(Of frmCustomersPurchasesDetail)(Sub(d)
                                                                                                                  all = Rows(d.DataGridView1, 2)
                                                                                                                  total = d.lblTotal.Text
                                                                                                                  d.radProducts.Checked = True
                                                                                                                  products = Rows(d.DataGridView1, 2)
                                                                                                                  d.radServices.Checked = True
                                                                                                                  services = Rows(d.DataGridView1, 2)
                                                                                                                  servicesTotal = d.lblTotal.Text
                                                                                                                  d.radTanPkgs.Checked = True
                                                                                                                  tans = Rows(d.DataGridView1, 2)
                                                                                                                  d.radGiftCertificates.Checked = True
                                                                                                                  giftTotal = d.lblTotal.Text
                                                                                                                  d.btnClose.PerformClick()
                                                                                                              End Sub)
                                                                       p.btnViewPurchaseDetail.PerformClick()
                                                                       p.btnClose.PerformClick()
                                                                   End Sub)
                                  f.TabControl1.SelectedTab = f.TabPage4
                                  f.btnPurchases.PerformClick()
                              End Sub)
        Dim zoeSales As Integer = -1
        OpenClient("Zoe Ray", Sub(f)
                                  Answer(Of frmCustomersPurchases)(Sub(p)
                                                                       zoeSales = Rows(p.DataGridView1, 2).Length
                                                                       Answer(Of frmCustomersPurchasesDetail)(Sub(d)
                                                                                                                  opened = True
                                                                                                                  d.Close()
                                                                                                              End Sub)
                                                                       p.btnViewPurchaseDetail.PerformClick() ' Ann's sale chosen in the last opening
                                                                       p.Close()
                                                                   End Sub)
                                  f.TabControl1.SelectedTab = f.TabPage4
                                  f.btnPurchases.PerformClick()
                              End Sub)
        Assert.Empty(Messages)
        Assert.Equal(0, zoeSales)
        Assert.Equal({"140", "51"}, sales.OrderBy(Function(t) t).ToArray())
        Assert.False(opened)
        Assert.Equal({"Shampoo", "Cut"}, all)
        Assert.Equal({"Shampoo"}, products)
        Assert.Equal({"Cut"}, services)
        Assert.Empty(tans)
        Assert.Equal("Total: 50.00", total)
        Assert.Equal("Total: 30.00", servicesTotal)
        Assert.Equal("Total: 0.00", giftTotal)
    End Sub

    <Fact>
    Public Sub TanPackagesOfAClient()
        Salon()
        TwoSales()
        Dim info As String = ""
        OpenClient("Ann Lee", Sub(f)
                                  Answer(Of frmCustomersTanPackagesInfo)(Sub(t)
                                                                             info = t.txtServiceDescription.Text
                                                                             t.btnClose.PerformClick()
                                                                         End Sub)
                                  f.TabControl1.SelectedTab = f.TabPage4
                                  f.btnTanPackages.PerformClick()
                              End Sub)
        Assert.Empty(Messages)
        Assert.Contains("Ten Tans", info)
        Assert.Contains("Max # of Tans: 10", info)
        Assert.Contains("Number Of Tans Used: 0", info)
        Assert.Contains("Three Months", info)
        Assert.Matches("Date Expires: 0?1/0?1/2050", info)
        OpenClient("Zoe Ray", Sub(f)
                                  Answer(Of frmCustomersTanPackagesInfo)(Sub(t) t.Close())
                                  f.TabControl1.SelectedTab = f.TabPage4
                                  f.btnTanPackages.PerformClick()
                              End Sub)
        Assert.Equal({"Zoe Ray has no Live Tanning Packages."}, Messages)
    End Sub

    ''' <summary>The client form opened from an appointment shows that client's packages, not the clients list's choice.</summary>
    <Fact>
    Public Sub TanPackagesOfAClientOpenedFromAnAppointment()
        Dim book As frmApptsMain = ApptsTests.OpenBook()
        RunSQL("update CustomersMain set PreferredEmployeeID=0, Birthday='1/1/1990', Anniversary='1/1/2010'", "test")
        RunSQL("insert into TanningPackagesSs (ItemCode, PackageName, PackageType, NumberOfTans) values ('T1', 'Ten Tans', 'Number Of Tans', 10)", "test")
        RunSQL("insert into LiveTanningPackagesSs (CustomerID, PackageID, PackageType, MaxNumberOfTans, NumberOfTansUsed) select ID, 1, 'Number Of Tans', 10, 4 from CustomersMain", "test")
        Dim info As String = ""
        Answer(Of frmApptsEdit)(Sub(a)
                                    a.cmbCustomerName.SelectedIndex = 0
                                    Answer(Of frmCustomersMod)(Sub(f)
                                                                   Answer(Of frmCustomersTanPackagesInfo)(Sub(t)
                                                                                                              info = t.txtServiceDescription.Text
                                                                                                              t.Close()
                                                                                                          End Sub)
                                                                   f.TabControl1.SelectedTab = f.TabPage4
                                                                   f.btnTanPackages.PerformClick()
                                                                   f.Close()
                                                               End Sub)
                                    a.btnEditClient.PerformClick()
                                    a.Close()
                                End Sub)
        ApptsTests.DoubleClick(book.Schedule1, ApptsTests.Slot(book.Schedule1, 0, 60))
        Assert.DoesNotContain("Ann Lee has no Live Tanning Packages.", Messages)
        Assert.Contains("Number Of Tans Used: 4", info)
    End Sub

    <Fact>
    Public Sub FormulasPrint()
        Salon()
        RunSQL("insert into CustomersNotes (CustomerID, Subject, Details, NoteType, AppID) select ID, 'Allergy', 'Latex', 'Notes', AppID from CustomersMain", "test")
        Dim printed() As String
        OpenClient("Ann Lee", Sub(f)
                                  Answer(Of frmCustomersNotes)(Sub(n)
                                                                   n.txtDetails.Text = "6N + 20 vol"
                                                                   n.btnAdd.PerformClick() ' no formula name
                                                                   n.txtSubject.Text = "Base"
                                                                   n.btnAdd.PerformClick()
                                                                   n.txtSubject.Text = "Toner"
                                                                   n.txtDetails.Text = "9V, 10 min"
                                                                   n.btnAdd.PerformClick()
                                                                   Answer(Of frmRptCustomersNotes)(Sub(r)
                                                                                                       Dim t As DataTable = r.ReportViewerSqlCE.Tables("rptCustomersNotes")
                                                                                                       printed = (From row As DataRow In t.Rows Select row("Subject").ToString() & ": " & row("Details").ToString()).ToArray()
                                                                                                       r.btnClose.PerformClick()
                                                                                                   End Sub)
                                                                   n.btnPrint.PerformClick()
                                                                   n.btnClose.PerformClick()
                                                               End Sub)
                                  f.TabControl1.SelectedTab = f.TabPage4
                                  f.btnFormulas.PerformClick()
                              End Sub)
        Assert.Equal({"Invalid subject."}, Messages)
        Assert.Equal({"Base: 6N + 20 vol", "Toner: 9V, 10 min"}, printed) ' formulas only, not the client's notes
    End Sub

    ''' <summary>Answers the next file dialogs with these paths in turn, typed as a user types them.</summary>
    Private Shared Sub ChooseFiles(ByVal ParamArray paths() As String)
        Dim left As New Queue(Of String)(paths)
        Dim poll As New Timer With {.Interval = 100}
        AddHandler poll.Tick, Sub()
                                  Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso f.GetType().Name = "DialogForm")
                                  If dialog Is Nothing OrElse Application.OpenForms.Cast(Of Form)().Any(Function(f) f.Visible AndAlso f.GetType().Name = "MessageBoxForm") Then Exit Sub
                                  Dim owner As Object = dialog.GetType().GetField("owner", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(dialog)
                                  Dim field = Function(name As String) GetType(FileDialog).GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(owner)
                                  CType(field("fileNameComboBox"), ComboBox).Text = left.Dequeue()
                                  If left.Count = 0 Then poll.Dispose()
                                  CType(field("openSaveButton"), Button).PerformClick()
                              End Sub
        poll.Start()
    End Sub

    <Fact>
    Public Sub PicturesFromFilesShowAgainWhenTheClientIsReopened()
        Salon()
        Dim folder As String = Environment.GetEnvironmentVariable("SQLCE_DRIVE_C")
        Dim main As String = IO.Path.Combine(folder, "ann.jpg")
        Dim before As String = IO.Path.Combine(folder, "ann-before.bmp")
        Using b As New Drawing.Bitmap(40, 30)
            b.Save(main, Drawing.Imaging.ImageFormat.Jpeg)
        End Using
        Using b As New Drawing.Bitmap(20, 10)
            b.Save(before, Drawing.Imaging.ImageFormat.Bmp)
        End Using
        Dim shown As Drawing.Size
        Dim beforeAtOnce As Drawing.Image = Nothing
        OpenClient("Ann Lee", Sub(f)
                                  f.TabControl1.SelectedTab = f.TabPage3
                                  f.radPictureBefore.Checked = True
                                  Answer(Of frmToolsPictureAddEdit)(Sub(p)
                                                                        ChooseFiles(IO.Path.Combine(folder, "nobody.jpg"), before)
                                                                        p.btnFindPicture.PerformClick()
                                                                        p.btnSaveAndClose.PerformClick()
                                                                    End Sub)
                                  f.btnFindPicture.PerformClick()
                                  beforeAtOnce = f.picBefore.Image
                                  f.radPictureMain.Checked = True
                                  Answer(Of frmToolsPictureAddEdit)(Sub(p)
                                                                        ChooseFiles(main)
                                                                        p.btnFindPicture.PerformClick()
                                                                        shown = p.PictureBox1.Image.Size
                                                                        p.btnSaveAndClose.PerformClick()
                                                                    End Sub)
                                  f.btnFindPicture.PerformClick()
                                  f.btnSaveAndClose.PerformClick()
                              End Sub)
        Assert.NotNull(beforeAtOnce) ' shown before the client has a main picture
        Assert.Equal(New Drawing.Size(40, 30), shown)
        Assert.Single(Messages)
        Assert.Contains("nobody.jpg", Messages(0))
        Assert.Equal(main, SalesTests.Text("select ImageNameMain as V from CustomersMain where FullName='Ann Lee'"))
        Assert.Equal(before, SalesTests.Text("select ImageNameBefore as V from CustomersMain where FullName='Ann Lee'"))
        Dim mainSize, beforeSize As Drawing.Size
        OpenClient("Ann Lee", Sub(f)
                                  mainSize = f.picMain.Image.Size
                                  beforeSize = f.picBefore.Image.Size
                              End Sub)
        Assert.Equal(New Drawing.Size(40, 30), mainSize)
        Assert.Equal(New Drawing.Size(20, 10), beforeSize)
    End Sub

    <Fact>
    Public Sub NewClientIsSavedWithoutTheLastOpenedClientsPictures()
        Salon()
        RunSQL("update CustomersMain set ImageNameMain='C:\ann.jpg', ImageNameBefore='C:\ann-before.bmp'", "test")
        OpenClient("Ann Lee", Sub(f) f.Close())
        Answer(Of frmCustomersMod)(Sub(f)
                                       f.txtFirstName.Text = "Cora"
                                       f.txtLastName.Text = "Dunn"
                                       f.btnSaveAndClose.PerformClick()
                                   End Sub)
        OpenForm(Of frmCustomersMain)().btnAdd.PerformClick()
        Assert.Equal(1, CInt(New DBGetSet().GetRecordCount("select ID from CustomersMain where FullName='Cora Dunn' and ImageNameMain='' and ImageNameBefore=''")))
    End Sub

    <Fact>
    Public Sub WebcamWithoutACaptureDeviceOpensAndCloses()
        Salon()
        Dim devices() As String
        Dim canStart As Boolean = True
        OpenClient("Ann Lee", Sub(f)
                                  f.TabControl1.SelectedTab = f.TabPage3
                                  Answer(Of frmToolsWebcam)(Sub(w)
                                                                devices = w.lstDevices.Items.Cast(Of Object)().Select(Function(i) i.ToString()).ToArray()
                                                                canStart = w.btnStartPreview.Enabled
                                                                w.btnClose.PerformClick()
                                                            End Sub)
                                  f.btnTakePicture.PerformClick()
                              End Sub)
        Assert.Equal({"No Capture Device"}, devices)
        Assert.False(canStart)
        Assert.Empty(Messages)
        Assert.Null(OpenForm(Of frmToolsWebcam)())
    End Sub

    <Fact>
    Public Sub ReferralIsSavedAndOfferedForTheNextClient()
        Salon()
        Dim offered() As String
        OpenClient("Ann Lee", Sub(f)
                                  f.TabControl1.SelectedTab = f.TabPage2
                                  Answer(Of frmCustomersReferralInfo)(Sub(r)
                                                                          r.btnSaveAndClose.PerformClick()
                                                                          r.cmbReferredBy.Text = "Zoe Ray"
                                                                          r.btnSaveAndClose.PerformClick()
                                                                      End Sub)
                                  f.btnRererralInfo.PerformClick()
                              End Sub)
        OpenClient("Zoe Ray", Sub(f)
                                  f.TabControl1.SelectedTab = f.TabPage2
                                  Answer(Of frmCustomersReferralInfo)(Sub(r)
                                                                          offered = r.cmbReferredBy.Items.Cast(Of Object)().Select(Function(i) "" & i.ToString()).Where(Function(i) i <> "").ToArray()
                                                                          r.btnClose.PerformClick()
                                                                      End Sub)
                                  f.btnRererralInfo.PerformClick()
                              End Sub)
        Assert.Equal({"Please choose or enter a referral name."}, Messages.ToArray())
        Assert.Equal(1, CInt(New DBGetSet().GetRecordCount("select ID from CustomersMain where FullName='Ann Lee' and ReferredBy='Zoe Ray'")))
        Assert.Equal(0, CInt(New DBGetSet().GetRecordCount("select ID from CustomersMain where FullName='Zoe Ray' and ReferredBy='Zoe Ray'")))
        Assert.Equal({"Zoe Ray"}, offered)
    End Sub

End Class
