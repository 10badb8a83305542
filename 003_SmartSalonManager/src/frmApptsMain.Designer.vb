Partial Class frmApptsMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmApptsMain))
        Me.rad30MinuteInterval = New System.Windows.Forms.RadioButton()
        Me.rad15MinuteInterval = New System.Windows.Forms.RadioButton()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnCreateSalesTicket = New System.Windows.Forms.Button()
        Me.txtServiceDescription = New System.Windows.Forms.TextBox()
        Me.Schedule1 = New Gravitybox.Controls.Schedule()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToVirtualCalendarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SendReminderEmailToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddAppointmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteAppointmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar()
        Me.btnDayView = New System.Windows.Forms.Button()
        Me.btnWeekView = New System.Windows.Forms.Button()
        Me.btnMonthView = New System.Windows.Forms.Button()
        Me.btnCustomerInService = New System.Windows.Forms.Button()
        Me.btnWaitingList = New System.Windows.Forms.Button()
        Me.btnCheckOut = New System.Windows.Forms.Button()
        Me.btnFormulas = New System.Windows.Forms.Button()
        Me.rad5MinuteInterval = New System.Windows.Forms.RadioButton()
        Me.txtOnlineAppt = New System.Windows.Forms.TextBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'rad30MinuteInterval
        '
        Me.rad30MinuteInterval.AutoSize = True
        Me.rad30MinuteInterval.BackColor = System.Drawing.Color.Transparent
        Me.rad30MinuteInterval.Location = New System.Drawing.Point(175, 574)
        Me.rad30MinuteInterval.Name = "rad30MinuteInterval"
        Me.rad30MinuteInterval.Size = New System.Drawing.Size(72, 17)
        Me.rad30MinuteInterval.TabIndex = 11
        Me.rad30MinuteInterval.Text = "30 Minute"
        Me.rad30MinuteInterval.UseVisualStyleBackColor = False
        '
        'rad15MinuteInterval
        '
        Me.rad15MinuteInterval.AutoSize = True
        Me.rad15MinuteInterval.BackColor = System.Drawing.Color.Transparent
        Me.rad15MinuteInterval.Checked = True
        Me.rad15MinuteInterval.Location = New System.Drawing.Point(97, 573)
        Me.rad15MinuteInterval.Name = "rad15MinuteInterval"
        Me.rad15MinuteInterval.Size = New System.Drawing.Size(72, 17)
        Me.rad15MinuteInterval.TabIndex = 10
        Me.rad15MinuteInterval.TabStop = True
        Me.rad15MinuteInterval.Text = "15 Minute"
        Me.rad15MinuteInterval.UseVisualStyleBackColor = False
        '
        'btnPrint
        '
        Me.btnPrint.Image = My.Resources.Resources.printer
        Me.btnPrint.Location = New System.Drawing.Point(18, 527)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(114, 40)
        Me.btnPrint.TabIndex = 7
        Me.btnPrint.Text = "Print"
        Me.btnPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnCreateSalesTicket
        '
        Me.btnCreateSalesTicket.Image = My.Resources.Resources.dollar
        Me.btnCreateSalesTicket.Location = New System.Drawing.Point(131, 435)
        Me.btnCreateSalesTicket.Name = "btnCreateSalesTicket"
        Me.btnCreateSalesTicket.Size = New System.Drawing.Size(114, 40)
        Me.btnCreateSalesTicket.TabIndex = 4
        Me.btnCreateSalesTicket.Text = "Create Sales Ticket"
        Me.btnCreateSalesTicket.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCreateSalesTicket.UseVisualStyleBackColor = True
        '
        'txtServiceDescription
        '
        Me.txtServiceDescription.Location = New System.Drawing.Point(18, 248)
        Me.txtServiceDescription.Multiline = True
        Me.txtServiceDescription.Name = "txtServiceDescription"
        Me.txtServiceDescription.ReadOnly = True
        Me.txtServiceDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtServiceDescription.Size = New System.Drawing.Size(227, 148)
        Me.txtServiceDescription.TabIndex = 102
        '
        'Schedule1
        '
        Me.Schedule1.AllowCopy = False
        Me.Schedule1.AllowDrop = True
        Me.Schedule1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Schedule1.Appearance.FontSize = 10.0!
        Me.Schedule1.Appearance.ForeColor = System.Drawing.Color.DarkGray
        Me.Schedule1.Appearance.ItemLineColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.Schedule1.Appearance.ItemLineWidth = 2
        Me.Schedule1.Appearance.Key = "9dba5bb1-43d7-4df0-ae6f-3443a8f5c79f"
        Me.Schedule1.Appearance.MajorLineColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Schedule1.Appearance.MajorLineWidth = 1
        Me.Schedule1.Appearance.MinorLineColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.Schedule1.Appearance.MinorLineWidth = 1
        Me.Schedule1.Appearance.NoFill = False
        Me.Schedule1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Schedule1.BackColor = System.Drawing.Color.White
        Me.Schedule1.ColumnHeader.Appearance.Alignment = System.Drawing.StringAlignment.Center
        Me.Schedule1.ColumnHeader.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.Schedule1.ColumnHeader.Appearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.Schedule1.ColumnHeader.Appearance.FontSize = 10.0!
        Me.Schedule1.ColumnHeader.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Schedule1.ColumnHeader.Appearance.Key = "59db8a01-6f38-499c-9602-5b30def34a60"
        Me.Schedule1.ColumnHeader.Appearance.NoFill = False
        Me.Schedule1.ColumnHeader.Size = 100
        Me.Schedule1.DayLength = 16
        Me.Schedule1.DefaultAppointmentAppearance.FontSize = 10.0!
        Me.Schedule1.DefaultAppointmentAppearance.Key = "2f828c5a-83cd-423c-aa90-737047aef3c2"
        Me.Schedule1.DefaultAppointmentAppearance.NoFill = False
        Me.Schedule1.DefaultAppointmentHeaderAppearance.FontSize = 10.0!
        Me.Schedule1.DefaultAppointmentHeaderAppearance.Key = "d211dc56-f730-48e6-a04b-6e4d5d0008a2"
        Me.Schedule1.DefaultAppointmentHeaderAppearance.NoFill = False
        Me.Schedule1.EndTime = New Date(1, 1, 2, 0, 0, 0, 0)
        Me.Schedule1.ErrorHanding = Gravitybox.Controls.Schedule.ErrorHandlingConstants.gSchedule_RaiseEventOnError
        Me.Schedule1.EventHeader.AllowExpand = True
        Me.Schedule1.EventHeader.Appearance.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Schedule1.EventHeader.Appearance.FontSize = 10.0!
        Me.Schedule1.EventHeader.Appearance.Key = "d8244534-9b14-4155-a143-2073ba8c103b"
        Me.Schedule1.EventHeader.Appearance.NoFill = False
        Me.Schedule1.EventHeader.ExpandAppearance.BackColor = System.Drawing.Color.LightYellow
        Me.Schedule1.EventHeader.ExpandAppearance.FontSize = 10.0!
        Me.Schedule1.EventHeader.ExpandAppearance.Key = "fd1e6f8b-90bd-4640-882f-46cd7dc65344"
        Me.Schedule1.EventHeader.ExpandAppearance.NoFill = False
        Me.Schedule1.FirstDayOfWeek = System.DayOfWeek.Tuesday
        Me.Schedule1.Location = New System.Drawing.Point(257, 35)
        Me.Schedule1.MaxDate = New Date(2050, 1, 10, 0, 0, 0, 0)
        Me.Schedule1.MinDate = New Date(2004, 1, 1, 0, 0, 0, 0)
        Me.Schedule1.Name = "Schedule1"
        Me.Schedule1.RowHeader.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.Schedule1.RowHeader.Appearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.Schedule1.RowHeader.Appearance.FontSize = 10.0!
        Me.Schedule1.RowHeader.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Schedule1.RowHeader.Appearance.Key = "efe5d1ad-b58c-4617-b61f-5cb49f446fa1"
        Me.Schedule1.RowHeader.Appearance.NoFill = False
        Me.Schedule1.RowHeader.Size = 20
        Me.Schedule1.SelectedAppointmentAppearance.BorderWidth = 3
        Me.Schedule1.SelectedAppointmentAppearance.FontSize = 10.0!
        Me.Schedule1.SelectedAppointmentAppearance.Key = "98df2638-811f-4a62-85e1-06fd42ac633b"
        Me.Schedule1.SelectedAppointmentAppearance.NoFill = False
        Me.Schedule1.SelectedAppointmentHeaderAppearance.BorderWidth = 3
        Me.Schedule1.SelectedAppointmentHeaderAppearance.FontSize = 10.0!
        Me.Schedule1.SelectedAppointmentHeaderAppearance.Key = "eb5966ae-3eb2-4688-8982-ec92969f7cc1"
        Me.Schedule1.SelectedAppointmentHeaderAppearance.NoFill = False
        Me.Schedule1.Selector.Appearance.BackColor = System.Drawing.SystemColors.Highlight
        Me.Schedule1.Selector.Appearance.FontSize = 10.0!
        Me.Schedule1.Selector.Appearance.Key = "0baa2934-8d33-4a38-847a-5156ef45b222"
        Me.Schedule1.Selector.Appearance.NoFill = False
        Me.Schedule1.Size = New System.Drawing.Size(3409, 2307)
        Me.Schedule1.StartTime = New Date(1, 1, 1, 8, 0, 0, 0)
        Me.Schedule1.TabIndex = 99
        Me.Schedule1.TimeMarker.Appearance.FontSize = 10.0!
        Me.Schedule1.TimeMarker.Appearance.Key = "b1473ae5-1c18-4d96-a413-51027e12b28f"
        Me.Schedule1.TimeMarker.Appearance.NoFill = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(18, 596)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(227, 165)
        Me.PictureBox1.TabIndex = 106
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolsToolStripMenuItem, Me.EditToolStripMenuItem, Me.AddAppointmentToolStripMenuItem, Me.DeleteAppointmentToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1932, 24)
        Me.MenuStrip1.TabIndex = 112
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportToVirtualCalendarToolStripMenuItem, Me.SendReminderEmailToolStripMenuItem1})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.ToolsToolStripMenuItem.Text = "&Tools"
        '
        'ExportToVirtualCalendarToolStripMenuItem
        '
        Me.ExportToVirtualCalendarToolStripMenuItem.Name = "ExportToVirtualCalendarToolStripMenuItem"
        Me.ExportToVirtualCalendarToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.ExportToVirtualCalendarToolStripMenuItem.Text = "&Export to VCalendar"
        '
        'SendReminderEmailToolStripMenuItem1
        '
        Me.SendReminderEmailToolStripMenuItem1.Name = "SendReminderEmailToolStripMenuItem1"
        Me.SendReminderEmailToolStripMenuItem1.Size = New System.Drawing.Size(186, 22)
        Me.SendReminderEmailToolStripMenuItem1.Text = "&Send Reminder Email"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(113, 20)
        Me.EditToolStripMenuItem.Text = "&Edit Appointment"
        '
        'AddAppointmentToolStripMenuItem
        '
        Me.AddAppointmentToolStripMenuItem.Name = "AddAppointmentToolStripMenuItem"
        Me.AddAppointmentToolStripMenuItem.Size = New System.Drawing.Size(148, 20)
        Me.AddAppointmentToolStripMenuItem.Text = "To &Add an Appointment"
        '
        'DeleteAppointmentToolStripMenuItem
        '
        Me.DeleteAppointmentToolStripMenuItem.Name = "DeleteAppointmentToolStripMenuItem"
        Me.DeleteAppointmentToolStripMenuItem.Size = New System.Drawing.Size(159, 20)
        Me.DeleteAppointmentToolStripMenuItem.Text = "To &Delete an Appointment"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.Location = New System.Drawing.Point(18, 82)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 100
        '
        'btnDayView
        '
        Me.btnDayView.BackColor = System.Drawing.Color.Transparent
        Me.btnDayView.FlatAppearance.BorderSize = 0
        Me.btnDayView.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDayView.Image = My.Resources.Resources._0177_calendar
        Me.btnDayView.Location = New System.Drawing.Point(18, 35)
        Me.btnDayView.Name = "btnDayView"
        Me.btnDayView.Size = New System.Drawing.Size(75, 44)
        Me.btnDayView.TabIndex = 0
        Me.btnDayView.Text = "Day View"
        Me.btnDayView.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnDayView.UseVisualStyleBackColor = False
        '
        'btnWeekView
        '
        Me.btnWeekView.BackColor = System.Drawing.Color.Transparent
        Me.btnWeekView.FlatAppearance.BorderSize = 0
        Me.btnWeekView.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnWeekView.Image = My.Resources.Resources._0177_calendar
        Me.btnWeekView.Location = New System.Drawing.Point(94, 35)
        Me.btnWeekView.Name = "btnWeekView"
        Me.btnWeekView.Size = New System.Drawing.Size(75, 44)
        Me.btnWeekView.TabIndex = 1
        Me.btnWeekView.Text = "Week View"
        Me.btnWeekView.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnWeekView.UseVisualStyleBackColor = False
        '
        'btnMonthView
        '
        Me.btnMonthView.BackColor = System.Drawing.Color.Transparent
        Me.btnMonthView.FlatAppearance.BorderSize = 0
        Me.btnMonthView.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMonthView.Image = My.Resources.Resources._0177_calendar
        Me.btnMonthView.Location = New System.Drawing.Point(170, 35)
        Me.btnMonthView.Name = "btnMonthView"
        Me.btnMonthView.Size = New System.Drawing.Size(75, 44)
        Me.btnMonthView.TabIndex = 2
        Me.btnMonthView.Text = "Month View"
        Me.btnMonthView.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnMonthView.UseVisualStyleBackColor = False
        '
        'btnCustomerInService
        '
        Me.btnCustomerInService.Image = My.Resources.Resources.ok
        Me.btnCustomerInService.Location = New System.Drawing.Point(18, 435)
        Me.btnCustomerInService.Name = "btnCustomerInService"
        Me.btnCustomerInService.Size = New System.Drawing.Size(114, 40)
        Me.btnCustomerInService.TabIndex = 3
        Me.btnCustomerInService.Text = "Mark Client as In-Service"
        Me.btnCustomerInService.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCustomerInService.UseVisualStyleBackColor = True
        '
        'btnWaitingList
        '
        Me.btnWaitingList.Image = My.Resources.Resources.waiting_list
        Me.btnWaitingList.Location = New System.Drawing.Point(18, 481)
        Me.btnWaitingList.Name = "btnWaitingList"
        Me.btnWaitingList.Size = New System.Drawing.Size(114, 40)
        Me.btnWaitingList.TabIndex = 5
        Me.btnWaitingList.Text = "Waiting List"
        Me.btnWaitingList.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnWaitingList.UseVisualStyleBackColor = True
        '
        'btnCheckOut
        '
        Me.btnCheckOut.Image = My.Resources.Resources._3005_dollar1
        Me.btnCheckOut.Location = New System.Drawing.Point(131, 481)
        Me.btnCheckOut.Name = "btnCheckOut"
        Me.btnCheckOut.Size = New System.Drawing.Size(114, 40)
        Me.btnCheckOut.TabIndex = 6
        Me.btnCheckOut.Text = "CheckOut"
        Me.btnCheckOut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCheckOut.UseVisualStyleBackColor = True
        '
        'btnFormulas
        '
        Me.btnFormulas.Image = My.Resources.Resources._0141_task_search
        Me.btnFormulas.Location = New System.Drawing.Point(131, 526)
        Me.btnFormulas.Name = "btnFormulas"
        Me.btnFormulas.Size = New System.Drawing.Size(114, 40)
        Me.btnFormulas.TabIndex = 8
        Me.btnFormulas.Text = "View Formulas"
        Me.btnFormulas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFormulas.UseVisualStyleBackColor = True
        '
        'rad5MinuteInterval
        '
        Me.rad5MinuteInterval.AutoSize = True
        Me.rad5MinuteInterval.BackColor = System.Drawing.Color.Transparent
        Me.rad5MinuteInterval.Location = New System.Drawing.Point(18, 573)
        Me.rad5MinuteInterval.Name = "rad5MinuteInterval"
        Me.rad5MinuteInterval.Size = New System.Drawing.Size(66, 17)
        Me.rad5MinuteInterval.TabIndex = 9
        Me.rad5MinuteInterval.Text = "5 Minute"
        Me.rad5MinuteInterval.UseVisualStyleBackColor = False
        '
        'txtOnlineAppt
        '
        Me.txtOnlineAppt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOnlineAppt.Location = New System.Drawing.Point(18, 403)
        Me.txtOnlineAppt.Name = "txtOnlineAppt"
        Me.txtOnlineAppt.ReadOnly = True
        Me.txtOnlineAppt.Size = New System.Drawing.Size(227, 26)
        Me.txtOnlineAppt.TabIndex = 103
        '
        'frmApptsMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = False
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.background4
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1932, 1212)
        Me.Controls.Add(Me.rad5MinuteInterval)
        Me.Controls.Add(Me.btnFormulas)
        Me.Controls.Add(Me.btnCheckOut)
        Me.Controls.Add(Me.btnWaitingList)
        Me.Controls.Add(Me.btnCustomerInService)
        Me.Controls.Add(Me.btnMonthView)
        Me.Controls.Add(Me.rad30MinuteInterval)
        Me.Controls.Add(Me.btnWeekView)
        Me.Controls.Add(Me.rad15MinuteInterval)
        Me.Controls.Add(Me.btnDayView)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnCreateSalesTicket)
        Me.Controls.Add(Me.txtOnlineAppt)
        Me.Controls.Add(Me.txtServiceDescription)
        Me.Controls.Add(Me.MonthCalendar1)
        Me.Controls.Add(Me.Schedule1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "frmApptsMain"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "eldador"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rad30MinuteInterval As System.Windows.Forms.RadioButton
    Friend WithEvents rad15MinuteInterval As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnCreateSalesTicket As System.Windows.Forms.Button
    Friend WithEvents txtServiceDescription As System.Windows.Forms.TextBox
End Class
