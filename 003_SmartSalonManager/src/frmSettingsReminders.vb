''' <summary>
''' Defines a reminders settings form whose one working routine fills the workday start-time combo
''' box with 48 half-hour time labels, covering a full day from midnight.
''' </summary>
Public Class frmSettingsReminders
    Private Sub frmSettingsReminders_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Clears the list before adding, so calling this more than once leaves 48 items rather than
    ''' duplicates. Each item is plain text, not a time value, so anything reading the selection
    ''' must parse the label. Index n stands for n × 30 minutes after midnight; for example, index
    ''' 17 is 510 minutes, which reads "8:30 AM".
    ''' </summary>
    Private Sub PopulateCombos()
        'Populate Workday start time Combobox
        cmbWorkdayStartTime.Items.Clear()
        ' Uses the 12-hour clock, so midnight is written as "12:00 AM" at index 0, not "0:00".
        cmbWorkdayStartTime.Items.Add("12:00 AM")
        cmbWorkdayStartTime.Items.Add("12:30 AM")
        cmbWorkdayStartTime.Items.Add("1:00 AM")
        cmbWorkdayStartTime.Items.Add("1:30 AM")
        cmbWorkdayStartTime.Items.Add("2:00 AM")
        cmbWorkdayStartTime.Items.Add("2:30 AM")
        cmbWorkdayStartTime.Items.Add("3:00 AM")
        cmbWorkdayStartTime.Items.Add("3:30 AM")
        cmbWorkdayStartTime.Items.Add("4:00 AM")
        cmbWorkdayStartTime.Items.Add("4:30 AM")
        cmbWorkdayStartTime.Items.Add("5:00 AM")
        cmbWorkdayStartTime.Items.Add("5:30 AM")
        cmbWorkdayStartTime.Items.Add("6:00 AM")
        cmbWorkdayStartTime.Items.Add("6:30 AM")
        cmbWorkdayStartTime.Items.Add("7:00 AM")
        cmbWorkdayStartTime.Items.Add("7:30 AM")
        cmbWorkdayStartTime.Items.Add("8:00 AM")
        cmbWorkdayStartTime.Items.Add("8:30 AM")
        cmbWorkdayStartTime.Items.Add("9:00 AM")
        cmbWorkdayStartTime.Items.Add("9:30 AM")
        cmbWorkdayStartTime.Items.Add("10:00 AM")
        cmbWorkdayStartTime.Items.Add("10:30 AM")
        cmbWorkdayStartTime.Items.Add("11:00 AM")
        cmbWorkdayStartTime.Items.Add("11:30 AM")
        ' Noon sits at index 24 (24 × 30 = 720 minutes). Here the suffix switches to PM and the
        ' hour restarts at 12.
        cmbWorkdayStartTime.Items.Add("12:00 PM")
        cmbWorkdayStartTime.Items.Add("12:30 PM")
        cmbWorkdayStartTime.Items.Add("1:00 PM")
        cmbWorkdayStartTime.Items.Add("1:30 PM")
        cmbWorkdayStartTime.Items.Add("2:00 PM")
        cmbWorkdayStartTime.Items.Add("2:30 PM")
        cmbWorkdayStartTime.Items.Add("3:00 PM")
        cmbWorkdayStartTime.Items.Add("3:30 PM")
        cmbWorkdayStartTime.Items.Add("4:00 PM")
        cmbWorkdayStartTime.Items.Add("4:30 PM")
        cmbWorkdayStartTime.Items.Add("5:00 PM")
        cmbWorkdayStartTime.Items.Add("5:30 PM")
        cmbWorkdayStartTime.Items.Add("6:00 PM")
        cmbWorkdayStartTime.Items.Add("6:30 PM")
        cmbWorkdayStartTime.Items.Add("7:00 PM")
        cmbWorkdayStartTime.Items.Add("7:30 PM")
        cmbWorkdayStartTime.Items.Add("8:00 PM")
        cmbWorkdayStartTime.Items.Add("8:30 PM")
        cmbWorkdayStartTime.Items.Add("9:00 PM")
        cmbWorkdayStartTime.Items.Add("9:30 PM")
        cmbWorkdayStartTime.Items.Add("10:00 PM")
        cmbWorkdayStartTime.Items.Add("10:30 PM")
        cmbWorkdayStartTime.Items.Add("11:00 PM")
        ' The last entry is index 47 (1410 minutes). The list stops before midnight and does not
        ' wrap back to "12:00 AM".
        cmbWorkdayStartTime.Items.Add("11:30 PM")

    End Sub

End Class
