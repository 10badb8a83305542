''' <summary>The resource schedule and its waiting list, the tanning book and the online requests.</summary>
Public Class ResourceApptsTests

    ''' <summary>A started program with one client, one employee in the book and one service.</summary>
    Friend Shared Function Start() As frmMain
        FreshDatabase()
        Answer(Of frmToolsUnregisteredSoftware)(Sub(f) f.btnContinue.PerformClick())
        Answer(Of frmSettingsMain)(Sub(f) f.Close())
        Dim main As frmMain = StartProgram()
        RunSQL("insert into CustomersMain (FirstName, LastName, FullName, ContactPhone, AppID) values ('Ann', 'Lee', 'Ann Lee', '555-0101', '" & strPublicAppID & "')", "test")
        RunSQL("insert into ItemsMainSalon (ItemCode, ItemName, ItemType, Price, Cost, OnlineDuration, AppID) values ('CUT', 'Haircut', 'Services', 25, 0, 30, '" & strPublicAppID & "')", "test")
        RunSQL("insert into EmployeesMain (FirstName, LastName, FullName, IncludeInApptNotebookSs, NotebookSortOrderSs, AppID) values ('Kim', 'Ray', 'Kim Ray', 1, 1, '" & strPublicAppID & "')", "test")
        Return main
    End Function

    ''' <summary>Creates the first resource when asked, books it at 9:00 for a typed length (after a booking without a client is refused; the picked client's appointment message shows on picking and on leaving the name box), edits and deletes the booking.</summary>
    <Fact>
    Public Sub BookEditDeleteResource()
        Dim main As frmMain = Start()
        RunSQL("update CustomersMain set EnableCustomerApptMsg=1, CustomerApptMessage='Bring a towel'", "test")
        MessageAnswer = DialogResult.Yes
        Answer(Of frmResourceApptsQuickAdd)(Sub(f)
                                                f.txtResourceName.Text = "Sauna"
                                                f.btnSaveAndClose.PerformClick()
                                            End Sub)
        main.ToolStripButton2.PerformClick()
        Application.DoEvents()
        MessageAnswer = DialogResult.OK
        Dim book As frmResourceApptsMain = OpenForm(Of frmResourceApptsMain)()
        Assert.Equal("Sauna", book.cmbRoom.Text)
        book.cmbTime.Text = "9:00 AM"
        Answer(Of frmResourceApptsEdit)(Sub(f)
                                            f.btnSaveAndClose.PerformClick()
                                            f.cmbCustomerName.SelectedIndex = 0
                                            ApptsTests.Input(f.cmbCustomerName, "OnLostFocus", EventArgs.Empty)
                                            f.cmbService1.Text = "Haircut"
                                            f.cmbDuration.Text = "50"
                                            f.cmbEmployeeName.SelectedIndex = 0
                                            f.btnSaveAndClose.PerformClick()
                                        End Sub)
        book.btnBook.PerformClick()
        Assert.Contains("Invalid Client.", Messages)
        Assert.Equal(2, Messages.Where(Function(m) m = "Bring a towel").Count())
        Const Booked As String = "select ID from SsResourceAppointmentsMain where Deleted=0 and CustomerName='Ann Lee' and ResourceName='Sauna' and EmployeeName='Kim Ray'"
        Assert.Equal(1, ApptsTests.Count(Booked & " and Length=50 and Service1Name='Haircut'"))

        Dim sched As Gravitybox.Controls.Schedule = book.Schedule1
        Dim rowHeight As Integer = ApptsTests.Slot(sched, 0, 15).Y - ApptsTests.Slot(sched, 0, 0).Y
        Dim at As Drawing.Point = ApptsTests.Slot(sched, 0, 0)
        at.Y += CInt((#9:00:00 AM#.TimeOfDay.TotalMinutes - sched.StartTime.TimeOfDay.TotalMinutes) / 15 * rowHeight)
        ApptsTests.Click(sched, at)
        Assert.Contains("Ann Lee", book.txtServiceDescription.Text)
        Answer(Of frmResourceApptsEdit)(Sub(f)
                                            Assert.Equal("Ann Lee", f.txtCustomerName.Text)
                                            Assert.Equal("Haircut", f.cmbService1.Text)
                                            f.cmbDuration.Text = "45"
                                            f.txtNotes.Text = "bring towel"
                                            f.btnSaveAndClose.PerformClick()
                                        End Sub)
        book.btnEdit.PerformClick()
        Assert.Equal(1, ApptsTests.Count(Booked & " and Length=45 and Notes='bring towel'"))

        ApptsTests.Click(sched, at)
        MessageAnswer = DialogResult.Yes
        book.btnDelete.PerformClick()
        Assert.Equal(0, ApptsTests.Count(Booked))
    End Sub

    ''' <summary>From the resource book's waiting list: adds two clients (after one without a client is refused), starts one's service (an appointment now), takes them off the service list and deletes the other.</summary>
    <Fact>
    Public Sub ResourceWaitingList()
        Dim main As frmMain = Start()
        RunSQL("insert into CustomersMain (FirstName, LastName, FullName, AppID) values ('Bob', 'Fox', 'Bob Fox', '" & strPublicAppID & "')", "test")
        MessageAnswer = DialogResult.Yes
        Answer(Of frmResourceApptsQuickAdd)(Sub(f)
                                                f.txtResourceName.Text = "Sauna"
                                                f.btnSaveAndClose.PerformClick()
                                            End Sub)
        main.ToolStripButton2.PerformClick()
        Application.DoEvents()
        Dim book As frmResourceApptsMain = OpenForm(Of frmResourceApptsMain)()
        Const Waiting As String = "select ID from SsResourceWaitingListMain where ServiceID=1 and EmployeeRequestedID=1 and "
        Const Appt As String = "select ID from SsAppointmentsMain where ApptType='Waiting List' and CustomerName='Ann Lee' and EmployeeName='Kim Ray' and Deleted=0"
        Dim counts As New List(Of Integer)
        Dim failure As Exception = Nothing
        Answer(Of frmResourceWaitingListMain)(Sub(list)
                                                  Try
                                                      For Each client As Integer In {0, 1}
                                                          Dim i As Integer = client
                                                          Answer(Of frmResourceWaitingListAdd)(Sub(f)
                                                                                                   If i = 0 Then f.btnSaveAndClose.PerformClick()
                                                                                                   f.cmbCustomerName.SelectedIndex = i
                                                                                                   f.cmbService.SelectedIndex = 0
                                                                                                   f.cmbRequestedEmployee.SelectedIndex = 0
                                                                                                   f.btnSaveAndClose.PerformClick()
                                                                                               End Sub)
                                                          list.btnAdd.PerformClick()
                                                      Next
                                                      counts.Add(list.dgvWaitingForService.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
                                                      list.dgvWaitingForService.CurrentCell = list.dgvWaitingForService.Item(0, 1)
                                                      ApptsTests.Input(list.dgvWaitingForService, "OnCellClick", New DataGridViewCellEventArgs(0, 1))
                                                      Answer(Of frmResourceWaitingListStartService)(Sub(f)
                                                                                                        f.cmbTime.SelectedIndex = 0
                                                                                                        f.btnStartService.PerformClick()
                                                                                                    End Sub)
                                                      list.btnStartService.PerformClick()
                                                      counts.Add(ApptsTests.Count(Appt))
                                                      counts.Add(ApptsTests.Count(Waiting & "CustomerName='Ann Lee' and Serviced=1"))
                                                      counts.Add(list.dgvInService.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
                                                      list.dgvInService.CurrentCell = list.dgvInService.Item(0, 0)
                                                      ApptsTests.Input(list.dgvInService, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
                                                      list.btnRemoveFromServiceList.PerformClick()
                                                      counts.Add(list.dgvInService.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
                                                      counts.Add(ApptsTests.Count(Appt))
                                                      counts.Add(ApptsTests.Count(Waiting & "CustomerName='Ann Lee' and Serviced=0"))
                                                      list.dgvWaitingForService.CurrentCell = list.dgvWaitingForService.Item(0, 0)
                                                      ApptsTests.Input(list.dgvWaitingForService, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
                                                      list.btnDelete.PerformClick()
                                                  Catch ex As Exception
                                                      failure = ex
                                                  Finally
                                                      list.Close()
                                                  End Try
                                              End Sub)
        book.btnWaitingList.PerformClick()
        Assert.Null(failure)
        Assert.Contains("Invalid Client name.", Messages)
        Assert.Equal({2, 1, 1, 1, 0, 0, 1}, counts.ToArray())
        Assert.Equal(1, ApptsTests.Count("select ID from SsResourceWaitingListMain"))
        Assert.Equal(1, ApptsTests.Count(Waiting & "CustomerName='Ann Lee'"))
    End Sub

    ''' <summary>A client added to the resource waiting list under a day-first culture is entered on today's date.</summary>
    <Fact>
    Public Sub ResourceWaitingListUnderDayFirstCulture()
        Dim main As frmMain = Start()
        MessageAnswer = DialogResult.Yes
        Answer(Of frmResourceApptsQuickAdd)(Sub(f)
                                                f.txtResourceName.Text = "Sauna"
                                                f.btnSaveAndClose.PerformClick()
                                            End Sub)
        main.ToolStripButton2.PerformClick()
        Application.DoEvents()
        Answer(Of frmResourceWaitingListMain)(Sub(list)
                                                  Answer(Of frmResourceWaitingListAdd)(Sub(f)
                                                                                           f.cmbCustomerName.SelectedIndex = 0
                                                                                           f.cmbService.SelectedIndex = 0
                                                                                           f.cmbRequestedEmployee.SelectedIndex = 0
                                                                                           f.btnSaveAndClose.PerformClick()
                                                                                       End Sub)
                                                  list.btnAdd.PerformClick()
                                                  list.Close()
                                              End Sub)
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Try
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
            OpenForm(Of frmResourceApptsMain)().btnWaitingList.PerformClick()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        Assert.Equal(1, ApptsTests.Count("select ID from SsResourceWaitingListMain where DateTimeEntered >= '" & Date.Today.ToString("M/d/yyyy", Globalization.CultureInfo.InvariantCulture) & "'"))
    End Sub

    ''' <summary>Books a bed with a tanning service (after a booking without a client is refused; the client's appointment message shows on picking, on leaving the name box and on picking the service), then with the client's package, and deletes one.</summary>
    <Fact>
    Public Sub TanningBookings()
        Dim main As frmMain = Start()
        RunSQL("insert into TanningBedsSs (BedName, NotebookSortOrder) values ('Bed 1', 1)", "test")
        RunSQL("update CustomersMain set EnableCustomerApptMsg=1, CustomerApptMessage='Bring a towel'", "test")
        RunSQL("insert into ItemsMainSalon (ItemCode, ItemName, ItemType, Price, Duration, AppID) values ('TAN', 'Quick Tan', 'Tanning Services', 10, 20, '" & strPublicAppID & "')", "test")
        RunSQL("insert into TanningPackagesSs (PackageName, Duration, CategoryID) values ('Ten Tans', 15, 0)", "test")
        RunSQL("insert into LiveTanningPackagesSs (CustomerID, PackageID, PackageType, NumberOfTansUsed, MaxNumberOfTans, DateExpires, NumberOfMonths) " & _
               "select ID, 1, 'Number Of Tans', 0, 10, '1/1/2050', 3 from CustomersMain", "test")
        main.ToolStripButton3.PerformClick()
        Application.DoEvents()
        Dim book As frmTanApptsMain = OpenForm(Of frmTanApptsMain)()
        book.cmbTime.Text = "10:00 AM"
        Answer(Of frmTanApptsEdit)(Sub(f)
                                       f.btnSaveAndClose.PerformClick()
                                       f.cmbCustomer.SelectedIndex = 0
                                       ApptsTests.Input(f.cmbCustomer, "OnLostFocus", EventArgs.Empty)
                                       f.radService.Checked = True
                                       f.cmbService.SelectedIndex = 0
                                       f.btnSaveAndClose.PerformClick()
                                   End Sub)
        book.btnBook.PerformClick()
        Assert.Contains("Invalid Client.", Messages)
        Assert.Equal(3, Messages.Where(Function(m) m = "Bring a towel").Count())
        Assert.Equal(1, ApptsTests.Count("select ID from SsTanAppointmentsMain where BedName='Bed 1' and CustomerName='Ann Lee' and TanServiceName='Quick Tan' and Length=20 and ServiceType='Service' and Deleted=0"))
        book.cmbTime.Text = "11:00 AM"
        Answer(Of frmTanApptsEdit)(Sub(f)
                                       f.cmbCustomer.SelectedIndex = 0
                                       f.radPackage.Checked = True
                                       f.cmbService.SelectedIndex = 0
                                       f.btnSaveAndClose.PerformClick()
                                   End Sub)
        book.btnBook.PerformClick()
        Assert.Equal(1, ApptsTests.Count("select ID from SsTanAppointmentsMain where CustomerName='Ann Lee' and TanServiceName='Ten Tans' and Length=15 and ServiceType='Package' and Deleted=0"))
    End Sub

    ''' <summary>Lists the downloaded online requests and books one: an appointment for its client, employee, time and service.</summary>
    <Fact>
    Public Sub BookOnlineRequest()
        Dim main As frmMain = Start()
        Dim day As String = Date.Today.AddDays(1).ToString("MM/dd/yyyy")
        RunSQL("insert into SsAppointmentsDownloaded (CustomerName, StartDate, StartTime, EmployeeID, Service1ID, ContactPhone, Booked) " & _
               "select 'Ann Lee', '" & day & "', '" & day & " 2:00:00 PM', e.ID, i.ID, '555-0101', 0 from EmployeesMain e, ItemsMainSalon i", "test")
        main.ToolStripButtonOnline.PerformClick()
        Application.DoEvents()
        Dim online As frmOnlineApptsMain = OpenForm(Of frmOnlineApptsMain)()
        Assert.Equal(1, online.lvAppts.Items.Count)
        online.lvAppts.Items(0).Selected = True
        online.btnBook.PerformClick()
        Assert.Equal(1, ApptsTests.Count("select ID from SsAppointmentsMain where CustomerName='Ann Lee' and EmployeeName='Kim Ray' and Service1Name='Haircut' and Length=30 and Deleted=0"))
        Assert.Equal(#2:00:00 PM#.TimeOfDay, CDate(ApptsTests.Value("select StartTime from SsAppointmentsMain", "StartTime")).TimeOfDay)
        Assert.Equal(0, online.lvAppts.Items.Count)
    End Sub

    ''' <summary>An online request edited and saved under a day-first culture keeps its date, 5 March not 3 May.</summary>
    <Fact>
    Public Sub OnlineRequestEditedUnderDayFirstCulture()
        Dim main As frmMain = Start()
        Dim day As New Date(Date.Today.Year + 1, 3, 5)
        RunSQL("insert into SsAppointmentsDownloaded (CustomerName, StartDate, StartTime, EmployeeID, Service1ID, Service2ID, Service3ID, Service4ID, Service5ID, ContactPhone, Booked) " & _
               "select 'Ann Lee', '3/5/" & day.Year & "', '2:00 PM', e.ID, i.ID, 0, 0, 0, 0, '555-0101', 0 from EmployeesMain e, ItemsMainSalon i", "test")
        main.ToolStripButtonOnline.PerformClick()
        Application.DoEvents()
        Dim online As frmOnlineApptsMain = OpenForm(Of frmOnlineApptsMain)()
        online.lvAppts.Items(0).Selected = True
        Answer(Of frmOnlineApptsMod)(Sub(f) f.btnSaveAndClose.PerformClick())
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Try
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("fr-FR")
            online.btnEdit.PerformClick()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        Assert.Equal(day, CDate(ApptsTests.Value("select StartDate from SsAppointmentsDownloaded", "StartDate")))
    End Sub

End Class
