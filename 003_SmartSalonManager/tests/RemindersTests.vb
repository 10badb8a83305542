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
        main = SettingsTests.Restart()
        Answer(Of frmRemindersMain)(Sub(f)
                                        Answer(Of frmRemindersMod)(Sub(m) AddReminder(m, True, "Order foils", "Call the supplier."))
                                        f.btnAdd.PerformClick()
                                        Answer(Of frmRemindersMod)(Sub(m) AddReminder(m, False, "Staff meeting", "Bring the rota."))
                                        f.btnAdd.PerformClick()
                                        f.Close()
                                    End Sub)
        main.ToolStripButtonReminders.PerformClick()
        Dim timer As Timer = CType(GetType(frmMain).GetField("_tim1Minute", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(main), Timer)
        GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(timer, {EventArgs.Empty})
        Dim popup As frmToolsReminderPopup = Application.OpenForms.OfType(Of frmToolsReminderPopup)().Single()
        Assert.Equal("Order foils", popup.txtName.Text)
        Assert.Equal("Call the supplier.", popup.txtNotes.Text)
        Dim mail As List(Of String) = ReceivedMail()
        Assert.Equal(1, mail.Count)
        Assert.True(mail(0).Contains("To: siri@example.com") AndAlso mail(0).Contains("Subject: Staff meeting") AndAlso mail(0).Contains("Bring the rota."))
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

    Private Shared Sub AddReminder(ByVal f As frmRemindersMod, ByVal popup As Boolean, ByVal name As String, ByVal notes As String)
        f.radReminderForEmployee.Checked = True
        f.cmbClientEmployee.SelectedIndex = f.cmbClientEmployee.FindStringExact("Siri Berg")
        f.radReminderTypePopup.Checked = popup
        f.radReminderTypeEmail.Checked = Not popup
        f.txtReminderName.Text = name
        f.txtNotes.Text = notes
        f.cmbStartTime.Text = "12:00 AM"
        f.btnSaveAndClose.PerformClick()
    End Sub

End Class
