''' <summary>Tools menu jobs: import, time clock, messaging, reminders, exit.</summary>
Public Class ToolsTests

    Private Shared Function DataFile(ByVal name As String) As String
        Return IO.Path.GetFullPath(IO.Path.Combine(IO.Path.GetDirectoryName(New Uri(GetType(SalonTestKit).Assembly.CodeBase).LocalPath), "..", "..", "..", "ImportData", name))
    End Function

    Private Shared Sub Import(ByVal main As frmMain, ByVal kind As String, ByVal file As String)
        Answer(Of frmToolsImport)(Sub(f)
                                      CType(f.GroupBox1.Controls("rad" & kind), RadioButton).Checked = True
                                      f.txtImportFile.Text = DataFile(file)
                                      f.btnImport.PerformClick()
                                      f.Close()
                                  End Sub)
        main.ImportToolStripMenuItem.PerformClick()
    End Sub

    <Fact>
    Public Sub ImportPutsCsvRowsInTheirTables()
        Dim main As frmMain = SettingsTests.FirstStart()
        Dim db As New DBGetSet()
        Import(main, "Customers", "clients.csv")
        Import(main, "Employees", "employees.csv")
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE") ' prices with a decimal comma
        Try
            Import(main, "Services", "services.csv")
            Import(main, "Products", "products.csv")
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        Assert.Equal(2, CInt(db.GetRecordCount("select ID from CustomersMain where FullName in ('Ingrid Dahl', 'Ola Nilsen') and City <> ''")))
        Assert.Equal(0, CInt(db.GetRecordCount("select ID from CustomersMain where FirstName like 'bad%'")))
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from EmployeesMain where FullName='Kari Holm' and City='Molde'")))
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from ItemsMainSalon where ItemType='Services' and ItemName='Ladies Cut' and Price=45.5 and OnlineDuration=45")))
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from ItemsMainSalon where ItemType='Services' and ItemName='Full Colour' and OnlineDuration=15")))
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from ItemsMainSalon where ItemType='Products' and ItemName='Argan Shampoo' and Quantity=12 and Price=18.75")))
    End Sub

    <Fact>
    Public Sub TimeClockInAndOutRoundsAsSet()
        Dim main As frmMain = SettingsTests.FirstStart()
        RunSQL("Insert into EmployeesMain (FirstName, LastName, FullName, PIN, AppID) Values ('Lise', 'Moe', 'Lise Moe', '4321', '" & strPublicAppID & "')", "test")
        Answer(Of frmSettingsTimeClock)(Sub(f)
                                            f.chkRequireEmployeeLogin.Checked = True
                                            f.radUsePIN.Checked = True
                                            f.radRound30Minutes.Checked = True
                                            f.radDailyOvertime.Checked = True
                                            f.txtDailyWeeklyOvertimeHours.Text = "8"
                                            f.btnSaveAndClose.PerformClick()
                                        End Sub)
        Answer(Of frmSettingsMain)(Sub(f)
                                       f.btnTimeClockSettings.PerformClick()
                                       f.btnSaveAndClose.PerformClick()
                                   End Sub)
        main.SettingsToolStripMenuItem.PerformClick()
        Dim openClock As Func(Of frmTimeClockMain) = Function()
                                                         main.ClockInOutToolStripMenuItem.PerformClick()
                                                         Dim form As frmTimeClockMain = OpenForm(Of frmTimeClockMain)()
                                                         Dim until As Date = Date.Now.AddSeconds(5)
                                                         Do Until IsDate(form.lblCurrentDate.Text) OrElse Date.Now > until
                                                             Application.DoEvents()
                                                         Loop
                                                         Return form
                                                     End Function
        Dim clock As frmTimeClockMain = openClock()
        Dim pin As Action(Of frmTimeClockLoginEmployee) = Sub(f)
                                                               f.txtPIN.Text = "1111"
                                                               f.btnOK.PerformClick()
                                                               f.txtPIN.Text = "4321"
                                                               f.btnOK.PerformClick()
                                                           End Sub
        Answer(pin)
        clock.ListBox1.SelectedItem = "Lise Moe"
        clock.btnClockIn.PerformClick()
        Assert.Contains("Invalid PIN.", Messages)
        RunSQL("Update " & strPublicAppInitials & "TimeTransactions SET TimeIn='" & Date.Now.AddMinutes(-160) & "'", "test")
        clock.Close()
        clock = openClock()
        Answer(pin)
        clock.ListBox1.SelectedItem = "Lise Moe"
        clock.btnClockOut.PerformClick()
        Dim db As New DBGetSet()
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from " & strPublicAppInitials & "TimeTransactions where Hours=2 and Minutes=30 and TimeOut is not null")))
        Assert.Contains("Employee Clocked Out.", Messages)
        ' A clock-out forgotten overnight: 25 h 30 counts in full.
        RunSQL("Insert into " & strPublicAppInitials & "TimeTransactions (TransactionDate, EmployeeID, TimeIn) Values ('" & Date.Today.ToShortDateString & "', " & GetEmployeeID("Lise Moe") & ", '" & Date.Now.AddMinutes(-1530) & "')", "test")
        clock.Close()
        clock = openClock()
        Answer(pin)
        clock.ListBox1.SelectedItem = "Lise Moe"
        clock.btnClockOut.PerformClick()
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from " & strPublicAppInitials & "TimeTransactions where Hours=25 and Minutes=30")))
        ' Add/Edit Employee Time: an entry picked for editing is not deleted when Delete is pressed without picking one.
        Answer(Of frmTimeClockAdminTimeEdit)(Sub(f)
                                                 f.radEditTimeEntries.Checked = True
                                                 f.cmbSearch.SelectedIndex = f.cmbSearch.FindStringExact("Lise Moe")
                                                 f.btnGetInfo.PerformClick()
                                                 f.ListBox1.SelectedIndex = 0
                                                 f.radDeleteTimeEntries.Checked = True
                                                 f.cmbTimeIn.Text = "9:00 AM"
                                                 f.cmbTimeOut.Text = "5:00 PM"
                                                 f.btnSave.PerformClick()
                                                 f.Close()
                                             End Sub)
        main.AddEditEmployeeTimeToolStripMenuItem.PerformClick()
        Assert.Equal(2, CInt(db.GetRecordCount("select ID from " & strPublicAppInitials & "TimeTransactions where TimeOut is not null")))
        Assert.Contains("Please select a Time Entry.", Messages)
    End Sub

End Class
