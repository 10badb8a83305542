''' <summary>Reminders: a due reminder reaches the user through the main window's one-minute timer.</summary>
Public Class RemindersTests

    <Fact>
    Public Sub DuePopupReminderShowsOnTheMinuteTick()
        Dim main As frmMain = SettingsTests.FirstStart()
        Answer(Of frmSettingsMain)(Sub(f)
                                       f.chkEnableReminders.Checked = True
                                       f.btnSaveAndClose.PerformClick()
                                   End Sub)
        main.SettingsToolStripMenuItem.PerformClick()
        MarketingTests.SetEmailSettings(main)
        RunSQL("Insert into EmployeesMain (FullName, Email, AppID) Values ('Siri Berg', 'siri@example.com', '" & strPublicAppID & "')", "test")
        RunSQL("Insert into CustomersMain (FullName, Email, AppID) Values ('Ola Dahl', 'ola@example.com', '" & strPublicAppID & "')", "test")
        main = SettingsTests.Restart()
        Dim found As Integer = -1
        Answer(Of frmRemindersMain)(Sub(f)
                                        Answer(Of frmRemindersMod)(Sub(m) AddReminder(m, True, "Order foils", "Call the supplier."))
                                        f.btnAdd.PerformClick()
                                        Answer(Of frmRemindersMod)(Sub(m)
                                                                       m.radReminderForClient.Checked = True
                                                                       AddReminder(m, False, "Colour follow-up", "Book the next colour.", "Ola Dahl")
                                                                   End Sub)
                                        f.btnAdd.PerformClick()
                                        f.cmbFind.Text = "foils"
                                        f.btnFind.PerformClick()
                                        found = f.ListBox1.Items.Count
                                        f.Close()
                                    End Sub)
        main.ToolStripButtonReminders.PerformClick()
        Assert.Equal(1, found)
        Dim timer As Timer = CType(GetType(frmMain).GetField("_tim1Minute", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(main), Timer)
        GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(timer, {EventArgs.Empty})
        Dim popup As frmToolsReminderPopup = Application.OpenForms.OfType(Of frmToolsReminderPopup)().Single()
        Assert.Equal("Order foils", popup.txtName.Text)
        Assert.Equal("Call the supplier.", popup.txtNotes.Text)
        Dim mail As List(Of String) = ReceivedMail()
        Assert.Equal(1, mail.Count)
        Assert.True(mail(0).Contains("To: ola@example.com") AndAlso mail(0).Contains("Subject: Colour follow-up") AndAlso mail(0).Contains("Book the next colour."))
    End Sub

    <Fact>
    Public Sub EditedReminderFallsDueAtItsNewDate()
        Dim main As frmMain = SettingsTests.FirstStart()
        Answer(Of frmSettingsMain)(Sub(f)
                                       f.chkEnableReminders.Checked = True
                                       f.btnSaveAndClose.PerformClick()
                                   End Sub)
        main.SettingsToolStripMenuItem.PerformClick()
        RunSQL("Insert into EmployeesMain (FullName, Email, AppID) Values ('Siri Berg', 'siri@example.com', '" & strPublicAppID & "')", "test")
        main = SettingsTests.Restart()
        Answer(Of frmRemindersMain)(Sub(f)
                                        Answer(Of frmRemindersMod)(Sub(m) AddReminder(m, True, "Order foils", "Call the supplier."))
                                        f.btnAdd.PerformClick()
                                        f.ListBox1.SelectedIndex = 0
                                        Answer(Of frmRemindersMod)(Sub(m)
                                                                       m.txtReminderName.Text = ""
                                                                       m.btnSaveAndClose.PerformClick()
                                                                       m.txtReminderName.Text = "Order foils and gloves"
                                                                       m.dtStartDate.Value = Today.AddDays(7)
                                                                       m.cmbStartTime.Text = "9:00 AM"
                                                                       m.btnSaveAndClose.PerformClick()
                                                                   End Sub)
                                        f.btnEdit.PerformClick()
                                        f.Close()
                                    End Sub)
        main.ToolStripButtonReminders.PerformClick()
        Dim timer As Timer = CType(GetType(frmMain).GetField("_tim1Minute", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(main), Timer)
        GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(timer, {EventArgs.Empty})
        Assert.Empty(Application.OpenForms.OfType(Of frmToolsReminderPopup)())
        Assert.Equal({"Invalid Reminder Name."}, Messages)
        Dim db As New DBGetSet()
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from " & strPublicAppInitials & "RemindersMain where ReminderName='Order foils and gloves'")))
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from " & strPublicAppInitials & "RemindersItems where StartDate='" & Today.AddDays(7) & "' and StartTime='9:00 AM' and Dismissed=0")))
    End Sub

    <Fact>
    Public Sub ReminderKeepsItsDateUnderADayFirstCulture()
        Dim main As frmMain = SettingsTests.FirstStart()
        Answer(Of frmSettingsMain)(Sub(f)
                                       f.chkEnableReminders.Checked = True
                                       f.btnSaveAndClose.PerformClick()
                                   End Sub)
        main.SettingsToolStripMenuItem.PerformClick()
        main = SettingsTests.Restart()
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("fr-FR")
        Try
            Answer(Of frmRemindersMain)(Sub(f)
                                            Answer(Of frmRemindersMod)(Sub(m)
                                                                           m.dtStartDate.Value = New Date(2031, 3, 5)
                                                                           AddReminder(m, True, "Order foils", "Call the supplier.")
                                                                       End Sub)
                                            f.btnAdd.PerformClick()
                                            f.Close()
                                        End Sub)
            main.ToolStripButtonReminders.PerformClick()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        Dim db As New DBGetSet()
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from " & strPublicAppInitials & "RemindersMain where StartDate='3/5/2031'")))
        Assert.Equal(1, CInt(db.GetRecordCount("select ID from " & strPublicAppInitials & "RemindersItems where StartDate='3/5/2031'")))
    End Sub

    ''' <summary>Fills and saves the reminder form; an employee's reminder unless the client radio is already checked.</summary>
    Private Shared Sub AddReminder(ByVal f As frmRemindersMod, ByVal popup As Boolean, ByVal name As String, ByVal notes As String, Optional ByVal who As String = "Siri Berg")
        If Not f.radReminderForClient.Checked Then f.radReminderForEmployee.Checked = True
        f.cmbClientEmployee.SelectedIndex = f.cmbClientEmployee.FindStringExact(who)
        f.radReminderTypePopup.Checked = popup
        f.radReminderTypeEmail.Checked = Not popup
        f.txtReminderName.Text = name
        f.txtNotes.Text = notes
        f.cmbStartTime.Text = "12:00 AM"
        f.btnSaveAndClose.PerformClick()
    End Sub

End Class
