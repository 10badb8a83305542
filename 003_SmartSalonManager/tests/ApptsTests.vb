Imports System.Reflection

''' <summary>The appointment book: opening it, booking, editing, moving, resizing and deleting appointments, and the rules they rest on.</summary>
Public Class ApptsTests

    ''' <summary>Mouse and keyboard input on the schedule control, as the user gives it.</summary>
    Friend Shared Sub Input(ByVal target As Control, ByVal method As String, ByVal args As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, New Object() {args})
        Application.DoEvents()
    End Sub

    ''' <summary>The point of a schedule slot: column (0-based) and minutes after the schedule's start time.</summary>
    Friend Shared Function Slot(ByVal sched As Gravitybox.Controls.Schedule, ByVal column As Integer, ByVal minutes As Integer) As Drawing.Point
        Dim width As Integer = If(sched.ColumnHeader.AutoFit, Math.Max(20, (sched.ClientSize.Width - 64) \ 1), Math.Max(20, sched.ColumnHeader.Size))
        Return New Drawing.Point(64 + column * width + width \ 2 + sched.AutoScrollPosition.X, 24 + CInt(minutes / CInt(sched.TimeIncrement) * Math.Max(10, sched.RowHeader.Size)) + 3 + sched.AutoScrollPosition.Y)
    End Function

    Friend Shared Sub DoubleClick(ByVal sched As Gravitybox.Controls.Schedule, ByVal pt As Drawing.Point)
        Input(sched, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, pt.X, pt.Y, 0))
    End Sub

    Friend Shared Sub Click(ByVal sched As Gravitybox.Controls.Schedule, ByVal pt As Drawing.Point)
        Input(sched, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, pt.X, pt.Y, 0))
        Input(sched, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, pt.X, pt.Y, 0))
    End Sub

    Friend Shared Sub Drag(ByVal sched As Gravitybox.Controls.Schedule, ByVal fromPt As Drawing.Point, ByVal toPt As Drawing.Point)
        Input(sched, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, fromPt.X, fromPt.Y, 0))
        Input(sched, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, toPt.X, toPt.Y, 0))
    End Sub

    ''' <summary>A started program with one client, one 30-minute service and the appointment book open with one employee.</summary>
    Friend Shared Function OpenBook() As frmApptsMain
        FreshDatabase()
        Answer(Of frmToolsUnregisteredSoftware)(Sub(f) f.btnContinue.PerformClick())
        Answer(Of frmSettingsMain)(Sub(f) f.Close())
        Dim main As frmMain = StartProgram()
        RunSQL("insert into CustomersMain (FirstName, LastName, FullName, ContactPhone, AppID) values ('Ann', 'Lee', 'Ann Lee', '555-0101', '" & strPublicAppID & "')", "test")
        RunSQL("insert into ItemsMainSalon (ItemCode, ItemName, ItemType, Price, Cost, OnlineDuration, AppID) values ('CUT', 'Haircut', 'Services', 25, 0, 30, '" & strPublicAppID & "')", "test")
        MessageAnswer = DialogResult.Yes
        Answer(Of frmApptsEmployeeQuickAdd)(Sub(f)
                                                f.txtFirstName.Text = "Kim"
                                                f.txtLastName.Text = "Ray"
                                                f.btnSaveAndClose.PerformClick()
                                            End Sub)
        main.ToolStripButtonAppts.PerformClick()
        Application.DoEvents()
        MessageAnswer = DialogResult.OK
        Return OpenForm(Of frmApptsMain)()
    End Function

    ''' <summary>The first column of the first row a query gives, or Nothing.</summary>
    Friend Shared Function Value(ByVal sql As String, ByVal column As String) As Object
        Dim cn As New System.Data.SqlServerCe.SqlCeConnection(strPublicConnectionString)
        cn.Open()
        Dim dr As System.Data.SqlServerCe.SqlCeDataReader = New System.Data.SqlServerCe.SqlCeCommand(sql, cn).ExecuteReader()
        Value = If(dr.Read(), dr(column), Nothing)
        dr.Close()
        cn.Close()
    End Function

    Friend Shared Function Count(ByVal sql As String) As Integer
        Return CInt(New DBGetSet().GetRecordCount(sql))
    End Function

    ''' <summary>Books an appointment by double-clicking 9:00 (after a save without a client is refused), edits it, lengthens it, moves it to 10:00 and deletes it.</summary>
    <Fact>
    Public Sub BookEditMoveResizeDelete()
        Dim book As frmApptsMain = OpenBook()
        Dim sched As Gravitybox.Controls.Schedule = book.Schedule1
        Answer(Of frmApptsEdit)(Sub(f)
                                    f.cmbService1.Text = "Haircut"
                                    f.btnSaveAndClose.PerformClick()
                                    f.cmbCustomerName.SelectedIndex = 0
                                    f.btnSaveAndClose.PerformClick()
                                End Sub)
        DoubleClick(sched, Slot(sched, 0, 60))
        Assert.Contains("Invalid Client.", Messages)
        Const Booked As String = "select ID from SsAppointmentsMain where CustomerName='Ann Lee' and EmployeeName='Kim Ray' and Deleted=0"
        Assert.Equal(1, Count(Booked & " and Length=30 and Service1Name='Haircut'"))
        Assert.Equal(#9:00:00 AM#.TimeOfDay, CDate(Value("select StartTime from SsAppointmentsMain", "StartTime")).TimeOfDay)

        RunSQL("update CustomersMain set ImageNameMain=''", "test")
        Click(sched, Slot(sched, 0, 60))
        Assert.DoesNotContain(Messages, Function(m) m.Contains("PopulateImage"))
        Dim photo As String = IO.Path.Combine(IO.Path.GetTempPath(), "ann-lee.png")
        Using b As New Drawing.Bitmap(4, 4)
            b.Save(photo)
        End Using
        RunSQL("update CustomersMain set ImageNameMain='" & photo & "'", "test")
        Click(sched, Slot(sched, 0, 60))
        Assert.Contains("Ann Lee", book.txtServiceDescription.Text)
        Assert.True(book.PictureBox1.Visible AndAlso book.PictureBox1.Image IsNot Nothing)
        Answer(Of frmApptsEdit)(Sub(f)
                                    Assert.Equal("Ann Lee", f.cmbCustomerName.Text)
                                    f.cmbDuration.Text = "45"
                                    f.btnSaveAndClose.PerformClick()
                                End Sub)
        book.EditToolStripMenuItem.PerformClick()
        Assert.Equal(1, Count(Booked & " and Length=45"))

        Dim edge As Drawing.Point = Slot(sched, 0, 60 + 45)
        edge.Y -= 5
        Drag(sched, edge, New Drawing.Point(edge.X, edge.Y + Slot(sched, 0, 15).Y - Slot(sched, 0, 0).Y))
        Assert.Equal(1, Count(Booked & " and Length=60"))

        Click(sched, Slot(sched, 0, 65))
        Drag(sched, Slot(sched, 0, 65), Slot(sched, 0, 125))
        Assert.Equal(#10:00:00 AM#.TimeOfDay, CDate(Value(Replace(Booked, "ID", "StartTime") & " and Length=60", "StartTime")).TimeOfDay)
        Assert.Equal(1, Count(Booked & " and Phone='555-0101'"))

        Click(sched, Slot(sched, 0, 125))
        Input(sched, "OnKeyDown", New KeyEventArgs(Keys.Delete))
        Assert.Equal(0, Count(Booked))
        Dim report As New frmRptCustomerDeletedAppointments
        report.Show()
        report.btnGenerate.PerformClick()
        Assert.Equal(2, Count("select * from rptDeletedAppointments where CustomerName='Ann Lee'"))
    End Sub

    ''' <summary>A length typed into the duration box, not picked from its list, is the length booked.</summary>
    <Fact>
    Public Sub TypedLengthIsBooked()
        Dim book As frmApptsMain = OpenBook()
        Answer(Of frmApptsEdit)(Sub(f)
                                    f.cmbCustomerName.SelectedIndex = 0
                                    f.cmbService1.Text = "Haircut"
                                    f.cmbDuration.Text = "50"
                                    f.btnSaveAndClose.PerformClick()
                                End Sub)
        DoubleClick(book.Schedule1, Slot(book.Schedule1, 0, 60))
        Assert.Equal(1, Count("select ID from SsAppointmentsMain where CustomerName='Ann Lee' and Service1Name='Haircut' and Length=50"))
    End Sub

    ''' <summary>Picking a client shows that client's appointment message, and leaving the name box (here by closing the form) shows it again; picking another client (its flag never set, as a client added at the ticket window, or a client added on the client form after her) shows none.</summary>
    <Fact>
    Public Sub PickedClientsAppointmentMessage()
        Dim book As frmApptsMain = OpenBook()
        RunSQL("update CustomersMain set PreferredEmployeeID=0, Birthday='1/1/1990', Anniversary='1/1/2010'", "test")
        RunSQL("insert into CustomersMain (FirstName, LastName, FullName, AppID) values ('Zoe', 'Ray', 'Zoe Ray', '" & strPublicAppID & "')", "test")
        Messages.Clear()
        Smart_Salon_Manager.My.MyProject.Forms.frmMain.ToolStripButtonClients.PerformClick()
        Dim list As frmCustomersMain = OpenForm(Of frmCustomersMain)()
        list.ListBox1.SelectedIndex = list.ListBox1.FindStringExact("Ann Lee")
        Answer(Of frmCustomersMod)(Sub(f)
                                       f.TabControl1.SelectedTab = f.TabPage2
                                       f.chkEnableCustomerApptMsg.Checked = True
                                       Answer(Of frmCustomersApptMsg)(Sub(m)
                                                                          m.txtMessage.Text = "Allergic to ammonia dyes"
                                                                          m.btnSaveAndClose.PerformClick()
                                                                      End Sub)
                                       f.btnApptMsg.PerformClick()
                                       f.btnSaveAndClose.PerformClick()
                                   End Sub)
        list.btnEdit.PerformClick()
        ClientsTests.AddClient(list, "Cora", "Dunn")
        Answer(Of frmApptsEdit)(Sub(f)
                                    f.cmbCustomerName.SelectedIndex = f.cmbCustomerName.FindStringExact("Zoe Ray")
                                    f.cmbCustomerName.SelectedIndex = f.cmbCustomerName.FindStringExact("Cora Dunn")
                                    f.cmbCustomerName.SelectedIndex = f.cmbCustomerName.FindStringExact("Ann Lee")
                                    f.Close()
                                End Sub)
        DoubleClick(book.Schedule1, Slot(book.Schedule1, 0, 60))
        Assert.Equal({"Allergic to ammonia dyes", "Allergic to ammonia dyes"}, Messages.ToArray())
    End Sub

    ''' <summary>Books a weekly series of four (the first and three more a week apart), a series on the 1st of the next twelve months (one of them in December), and blocks time off.</summary>
    <Fact>
    Public Sub RecurringSeriesAndTimeOff()
        Dim book As frmApptsMain = OpenBook()
        Dim sched As Gravitybox.Controls.Schedule = book.Schedule1
        ' Books Ann's Haircut as a series: weekly, or monthly on the 1st, ending after the occurrences given.
        Dim bookSeries = Sub(monthly As Boolean, occurrences As String, minute As Integer)
                             Answer(Of frmApptsEdit)(Sub(f)
                                                         f.cmbCustomerName.SelectedIndex = 0
                                                         f.cmbService1.Text = "Haircut"
                                                         f.chkRecurringAppointment.Checked = True
                                                         f.btnSaveAndClose.PerformClick()
                                                     End Sub)
                             Answer(Of frmApptsRecurring)(Sub(f)
                                                              If monthly Then f.radRecurMonthly.Checked = True : f.cmbWhichDate.Text = "1st"
                                                              f.cmbDuration.Text = "30"
                                                              f.radEndAfter.Checked = True
                                                              f.txtNumOfOccurances.Text = occurrences
                                                              f.btnSaveAndClose.PerformClick()
                                                          End Sub)
                             DoubleClick(sched, Slot(sched, 0, minute))
                         End Sub
        bookSeries(False, "3", 60)
        Dim series As Integer = CInt(Value("select ID from SsRecurringAppointments", "ID"))
        Assert.True(series > 0)
        Assert.Equal(4, Count("select ID from SsAppointmentsMain where Deleted=0 and CustomerName='Ann Lee' and RecurringID=" & series))
        Dim last As Date = CDate(Value("select StartDate from SsAppointmentsMain order by StartDate desc", "StartDate"))
        Assert.Equal(Date.Today.AddDays(21), last.Date)

        bookSeries(True, "12", 120)
        last = CDate(Value("select StartDate from SsAppointmentsMain order by StartDate desc", "StartDate"))
        Assert.Equal(New Date(Date.Today.AddMonths(12).Year, Date.Today.AddMonths(12).Month, 1), last.Date)

        Answer(Of frmApptsEdit)(Sub(f)
                                    f.cmbDuration.Text = "60"
                                    f.btnSetTimeOff.PerformClick()
                                End Sub)
        DoubleClick(sched, Slot(sched, 0, 180))
        Assert.Equal(1, Count("select ID from SsAppointmentsMain where CustomerName='Time Off' and Length=60 and EmployeeName='Kim Ray'"))
    End Sub

    ''' <summary>Marks the client arrived (which makes the sales ticket), in service, and hands the appointment to check-out, which shows the ticket's total.</summary>
    <Fact>
    Public Sub ArrivedInServiceTicketCheckOut()
        Dim book As frmApptsMain = OpenBook()
        Dim sched As Gravitybox.Controls.Schedule = book.Schedule1
        Answer(Of frmApptsEdit)(Sub(f)
                                    f.cmbCustomerName.SelectedIndex = 0
                                    f.cmbService1.Text = "Haircut"
                                    f.btnSaveAndClose.PerformClick()
                                End Sub)
        DoubleClick(sched, Slot(sched, 0, 0))
        Click(sched, Slot(sched, 0, 0))
        book.btnCheckOut.PerformClick()
        Assert.Contains("Sales Ticket has not been created", Messages.Last())
        MessageAnswer = DialogResult.Yes
        book.btnCreateSalesTicket.PerformClick()
        book.btnCustomerInService.PerformClick()
        Assert.Equal(1, Count("select ID from SsAppointmentsMain where CustomerArrived=1 and CustomerInService=1 and Ticketed=1"))
        Dim ticket As Integer = CInt(Value("select SalesTicketsMainID from SsAppointmentsMain", "SalesTicketsMainID"))
        Assert.Equal(1, Count("select ID from SalesTicketsMainSalon where CustomerName='Ann Lee' and TotalServices=25 and ID=" & ticket))
        Dim total As String = Nothing
        Answer(Of frmSalesTicketsCheckOut)(Sub(f)
                                               total = f.txtDispSalesTotal.Text
                                               f.Close()
                                           End Sub)
        book.btnCheckOut.PerformClick()
        Assert.Equal(25, Val(total))
    End Sub

    ''' <summary>Adds a client to the waiting list, starts their service (an appointment now), takes them off the service list and deletes them.</summary>
    <Fact>
    Public Sub WaitingList()
        Dim book As frmApptsMain = OpenBook()
        book.btnWaitingList.PerformClick()
        Dim list As frmApptsWaitingListMain = OpenForm(Of frmApptsWaitingListMain)()
        Answer(Of frmApptsWaitingListAdd)(Sub(f)
                                              f.btnSaveAndClose.PerformClick()
                                              f.cmbCustomerName.SelectedIndex = 0
                                              f.cmbService.SelectedIndex = 0
                                              f.cmbRequestedEmployee.SelectedIndex = 0
                                              f.btnSaveAndClose.PerformClick()
                                          End Sub)
        list.btnAdd.PerformClick()
        Assert.Contains("Invalid Client name.", Messages)
        Assert.Equal(1, Count("select ID from WaitingListMain where Serviced=0"))
        list.dgvWaitingForService.CurrentCell = list.dgvWaitingForService.Item(0, 0)
        Input(list.dgvWaitingForService, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
        Answer(Of frmApptsWaitingListStartService)(Sub(f)
                                                       f.cmbTime.SelectedIndex = 0
                                                       f.btnStartService.PerformClick()
                                                   End Sub)
        list.btnStartService.PerformClick()
        Assert.Equal(1, Count("select ID from SsAppointmentsMain where ApptType='Waiting List' and CustomerName='Ann Lee' and Deleted=0"))
        Assert.Equal(1, Count("select ID from WaitingListMain where Serviced=1"))
        list.dgvInService.CurrentCell = list.dgvInService.Item(0, 0)
        Input(list.dgvInService, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
        list.btnRemoveFromServiceList.PerformClick()
        Assert.Equal(0, Count("select ID from SsAppointmentsMain where Deleted=0"))
        Assert.Equal(1, Count("select ID from WaitingListMain where Serviced=0"))
        MessageAnswer = DialogResult.Yes
        list.dgvWaitingForService.CurrentCell = list.dgvWaitingForService.Item(0, 0)
        Input(list.dgvWaitingForService, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
        list.btnDelete.PerformClick()
        Assert.Equal(0, Count("select ID from WaitingListMain"))
    End Sub

    ''' <summary>From the book: the reminder e-mail reaches the mail server, the schedule is exported to a vCalendar file and previewed for printing, the employee's printed schedule leaves out a deleted appointment, the client's formulas open, and the appointments are reindexed.</summary>
    <Fact>
    Public Sub ReminderExportPrintFormulasReindex()
        StartMailServer()
        Dim book As frmApptsMain = OpenBook()
        Dim sched As Gravitybox.Controls.Schedule = book.Schedule1
        RunSQL("Update SettingsMain SET EmailAddress='salon@example.com', SMTPHost='127.0.0.1'", "test")
        RunSQL("Update CustomersMain SET Email='ann@example.com'", "test")
        Answer(Of frmApptsEdit)(Sub(f)
                                    f.cmbCustomerName.SelectedIndex = 0
                                    f.cmbService1.Text = "Haircut"
                                    f.btnSaveAndClose.PerformClick()
                                End Sub)
        DoubleClick(sched, Slot(sched, 0, 90))
        Click(sched, Slot(sched, 0, 90))
        Answer(Of frmToolsSendEmail)(Sub(f)
                                         f.txtSubject.Text = "Your visit"
                                         f.btnSendEmail.PerformClick()
                                     End Sub)
        book.SendReminderEmailToolStripMenuItem1.PerformClick()
        Assert.Contains("Message sent.", Messages)
        Dim mail As String = ReceivedMail().Single()
        Assert.Contains("ann@example.com", mail)
        Assert.Contains("Your visit", mail)

        book.ExportToVirtualCalendarToolStripMenuItem.PerformClick()
        Dim vcs As String = IO.File.ReadAllText(IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Ss.vcs"))
        Assert.Contains("DTSTART:" & Date.Today.ToString("yyyyMMdd") & "T093000", vcs)
        Assert.Contains("LOCATION:Kim Ray", vcs)

        InsertApptRecord(False, Date.Today, #11:00:00 AM#, 1, "Ann Lee", "Kim Ray", 1, "", 0, 30, 0, "Normal", 1, 0, CreateUniqueID(), 0, Date.Now, _
                         0, "Haircut", 0, "", 0, "", 0, "", 0, "", 0, 0, 0, 0, 0, "cancelled", "", 0)
        Dim opened As New List(Of String)
        Answer(Of frmApptsPrintSchedule)(Sub(f)
                                             Answer(Of frmRptApptSingleEmployeeSchedule)(Sub(r)
                                                                                             opened.Add(r.Name)
                                                                                             r.ComboBox1.SelectedIndex = 0
                                                                                             r.btnGenerate.PerformClick()
                                                                                             r.Close()
                                                                                         End Sub)
                                             f.btnPrintSingleEmployee.PerformClick()
                                             f.Close()
                                         End Sub)
        book.btnPrint.PerformClick()
        Answer(Of frmCustomersNotes)(Sub(f)
                                                         opened.Add(f.Name)
                                                         f.Close()
                                                     End Sub)
        book.btnFormulas.PerformClick()
        Assert.Equal(2, opened.Count)
        Assert.Equal(1, Count("select ID from rptApptSingleEmployeeSchedule where CustomerName='Ann Lee'"))

        MessageAnswer = DialogResult.Yes
        OpenForm(Of frmMain)().ReindexAppointmentsToolStripMenuItem.PerformClick()
        Assert.Contains("Reindexing is Complete.", Messages)
        Assert.Equal("0", CStr(Value("select RefID from SsAppointmentsMain", "RefID")))
    End Sub

    ''' <summary>Day, week and month views load the appointments of their range; the interval setting picks the grid's step; an employee's hours show white on their grey column.</summary>
    <Fact>
    Public Sub ViewRangesIntervalsAndWorkHours()
        Dim main As frmMain = ResourceApptsTests.Start()
        Dim day As String = Date.Today.DayOfWeek.ToString()
        RunSQL("Update EmployeesMain SET " & day & "Work=1, " & day & "StartTime='9:00 AM', " & day & "EndTime='12:00 PM'", "test")
        RunSQL("Update SettingsSs SET UseEmployeeSchedule=1, DefaultApptInterval='30 minutes'", "test")
        Dim dates As Date() = {Date.Today, Date.Today.AddDays(-1), Date.Today.AddDays(7), Date.Today.AddDays(40)}
        For Each d As Date In dates
            InsertApptRecord(False, d, #9:00:00 AM#, 1, "Ann Lee", "Kim Ray", 1, "", 0, 30, 0, "Normal", 0, 0, CreateUniqueID(), 0, Date.Now, _
                             0, "Haircut", 0, "", 0, "", 0, "", 0, "", 0, 0, 0, 0, 0, d.ToShortDateString, "", 0)
        Next
        main.ToolStripButtonAppts.PerformClick()
        Application.DoEvents()
        Dim book As frmApptsMain = OpenForm(Of frmApptsMain)()
        Dim sched As Gravitybox.Controls.Schedule = book.Schedule1
        Assert.Equal(30, CInt(sched.TimeIncrement))
        book.rad5MinuteInterval.Checked = True
        Assert.Equal(5, CInt(sched.AppointmentTimeIncrement))
        book.rad15MinuteInterval.Checked = True

        Dim picture As New Drawing.Bitmap(sched.Width, sched.Height)
        sched.DrawToBitmap(picture, New Drawing.Rectangle(0, 0, sched.Width, sched.Height))
        Dim early As Drawing.Point = Slot(sched, 0, 15)
        Dim working As Drawing.Point = Slot(sched, 0, 150)
        Assert.Equal(Drawing.Color.LightGray.ToArgb(), picture.GetPixel(early.X, early.Y).ToArgb())
        Assert.Equal(Drawing.Color.White.ToArgb(), picture.GetPixel(working.X, working.Y).ToArgb())

        Dim weekStart As Date = Date.Today.AddDays(-CInt(Date.Today.DayOfWeek))
        Dim expected As New Dictionary(Of Button, Integer) From {
            {book.btnDayView, 1},
            {book.btnWeekView, dates.Count(Function(d) d >= weekStart AndAlso d < weekStart.AddDays(7))},
            {book.btnMonthView, dates.Count(Function(d) d.Month = Date.Today.Month AndAlso d.Year = Date.Today.Year)}}
        For Each view As KeyValuePair(Of Button, Integer) In expected
            view.Key.PerformClick()
            book.ExportToVirtualCalendarToolStripMenuItem.PerformClick()
            Dim vcs As String = IO.File.ReadAllText(IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Ss.vcs"))
            Assert.Equal(view.Value, (vcs.Length - vcs.Replace("BEGIN:VEVENT", "").Length) \ "BEGIN:VEVENT".Length)
        Next
    End Sub

End Class
