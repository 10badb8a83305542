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
        main = SettingsTests.Restart()
        Answer(Of frmRemindersMod)(Sub(f)
                                       f.radReminderForEmployee.Checked = True
                                       f.radReminderTypePopup.Checked = True
                                       f.txtReminderName.Text = "Order foils"
                                       f.txtNotes.Text = "Call the supplier."
                                       f.cmbStartTime.Text = "12:00 AM"
                                       f.btnSaveAndClose.PerformClick()
                                   End Sub)
        Answer(Of frmRemindersMain)(Sub(f)
                                        f.btnAdd.PerformClick()
                                        f.Close()
                                    End Sub)
        main.ToolStripButtonReminders.PerformClick()
        Dim timer As Timer = CType(GetType(frmMain).GetField("_tim1Minute", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(main), Timer)
        GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(timer, {EventArgs.Empty})
        Dim popup As frmToolsReminderPopup = Application.OpenForms.OfType(Of frmToolsReminderPopup)().Single()
        Assert.Equal("Order foils", popup.txtName.Text)
        Assert.Equal("Call the supplier.", popup.txtNotes.Text)
    End Sub

End Class
