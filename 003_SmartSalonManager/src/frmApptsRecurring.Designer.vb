<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmApptsRecurring
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmApptsRecurring))
        Me.btnSaveAndClose = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.grpMonthlyRecurrencePattern = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbMonthlyNumOfMonths2 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmbMonthlyWhichDay = New System.Windows.Forms.ComboBox()
        Me.cmbWhichWeek = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.radDayEveryMonth = New System.Windows.Forms.RadioButton()
        Me.radDateEveryMonth = New System.Windows.Forms.RadioButton()
        Me.cmbMonthlyNumOfMonths = New System.Windows.Forms.ComboBox()
        Me.cmbWhichDate = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.grpRecurrenceDurationAndRange = New System.Windows.Forms.GroupBox()
        Me.dtEndBy = New System.Windows.Forms.DateTimePicker()
        Me.radEndBy = New System.Windows.Forms.RadioButton()
        Me.radEndAfter = New System.Windows.Forms.RadioButton()
        Me.txtNumOfOccurances = New System.Windows.Forms.TextBox()
        Me.lblMinutes = New System.Windows.Forms.Label()
        Me.lblOccurances = New System.Windows.Forms.Label()
        Me.cmbDuration = New System.Windows.Forms.ComboBox()
        Me.lblTotalDuration = New System.Windows.Forms.Label()
        Me.lblDisplayTime = New System.Windows.Forms.Label()
        Me.grpRecurrenceType = New System.Windows.Forms.GroupBox()
        Me.radRecurWeekly = New System.Windows.Forms.RadioButton()
        Me.radRecurMonthly = New System.Windows.Forms.RadioButton()
        Me.grpWeeklyRecurrencePattern = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbDayEveryWeek = New System.Windows.Forms.ComboBox()
        Me.cmbEveryNumOfMonths = New System.Windows.Forms.ComboBox()
        Me.lblMonthsOnThe = New System.Windows.Forms.Label()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.grpMonthlyRecurrencePattern.SuspendLayout()
        Me.grpRecurrenceDurationAndRange.SuspendLayout()
        Me.grpRecurrenceType.SuspendLayout()
        Me.grpWeeklyRecurrencePattern.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSaveAndClose
        '
        Me.btnSaveAndClose.Image = Global.Smart_Salon_Manager.My.Resources.Resources.ok
        Me.btnSaveAndClose.Location = New System.Drawing.Point(219, 315)
        Me.btnSaveAndClose.Name = "btnSaveAndClose"
        Me.btnSaveAndClose.Size = New System.Drawing.Size(122, 41)
        Me.btnSaveAndClose.TabIndex = 152
        Me.btnSaveAndClose.Text = "Save and Close"
        Me.btnSaveAndClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSaveAndClose.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(347, 315)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(97, 41)
        Me.btnClose.TabIndex = 151
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'grpMonthlyRecurrencePattern
        '
        Me.grpMonthlyRecurrencePattern.Controls.Add(Me.Label6)
        Me.grpMonthlyRecurrencePattern.Controls.Add(Me.Label4)
        Me.grpMonthlyRecurrencePattern.Controls.Add(Me.cmbMonthlyNumOfMonths2)
        Me.grpMonthlyRecurrencePattern.Controls.Add(Me.Label5)
        Me.grpMonthlyRecurrencePattern.Controls.Add(Me.cmbMonthlyWhichDay)
        Me.grpMonthlyRecurrencePattern.Controls.Add(Me.cmbWhichWeek)
        Me.grpMonthlyRecurrencePattern.Controls.Add(Me.Label1)
        Me.grpMonthlyRecurrencePattern.Controls.Add(Me.radDayEveryMonth)
        Me.grpMonthlyRecurrencePattern.Controls.Add(Me.radDateEveryMonth)
        Me.grpMonthlyRecurrencePattern.Controls.Add(Me.cmbMonthlyNumOfMonths)
        Me.grpMonthlyRecurrencePattern.Controls.Add(Me.cmbWhichDate)
        Me.grpMonthlyRecurrencePattern.Controls.Add(Me.Label3)
        Me.grpMonthlyRecurrencePattern.Location = New System.Drawing.Point(12, 74)
        Me.grpMonthlyRecurrencePattern.Name = "grpMonthlyRecurrencePattern"
        Me.grpMonthlyRecurrencePattern.Size = New System.Drawing.Size(432, 84)
        Me.grpMonthlyRecurrencePattern.TabIndex = 197
        Me.grpMonthlyRecurrencePattern.TabStop = False
        Me.grpMonthlyRecurrencePattern.Text = "Monthly Recurrence Pattern"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(22, 27)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(26, 13)
        Me.Label6.TabIndex = 192
        Me.Label6.Text = "The"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(405, 58)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 13)
        Me.Label4.TabIndex = 191
        Me.Label4.Text = "month"
        Me.Label4.Visible = False
        '
        'cmbMonthlyNumOfMonths2
        '
        Me.cmbMonthlyNumOfMonths2.FormattingEnabled = True
        Me.cmbMonthlyNumOfMonths2.Location = New System.Drawing.Point(340, 52)
        Me.cmbMonthlyNumOfMonths2.Name = "cmbMonthlyNumOfMonths2"
        Me.cmbMonthlyNumOfMonths2.Size = New System.Drawing.Size(45, 21)
        Me.cmbMonthlyNumOfMonths2.TabIndex = 189
        Me.cmbMonthlyNumOfMonths2.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(249, 60)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 13)
        Me.Label5.TabIndex = 190
        Me.Label5.Text = "of every month"
        Me.Label5.Visible = False
        '
        'cmbMonthlyWhichDay
        '
        Me.cmbMonthlyWhichDay.FormattingEnabled = True
        Me.cmbMonthlyWhichDay.Location = New System.Drawing.Point(124, 52)
        Me.cmbMonthlyWhichDay.Name = "cmbMonthlyWhichDay"
        Me.cmbMonthlyWhichDay.Size = New System.Drawing.Size(118, 21)
        Me.cmbMonthlyWhichDay.TabIndex = 188
        Me.cmbMonthlyWhichDay.Visible = False
        '
        'cmbWhichWeek
        '
        Me.cmbWhichWeek.FormattingEnabled = True
        Me.cmbWhichWeek.Location = New System.Drawing.Point(69, 52)
        Me.cmbWhichWeek.Name = "cmbWhichWeek"
        Me.cmbWhichWeek.Size = New System.Drawing.Size(49, 21)
        Me.cmbWhichWeek.TabIndex = 187
        Me.cmbWhichWeek.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(337, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 13)
        Me.Label1.TabIndex = 186
        Me.Label1.Text = "month"
        Me.Label1.Visible = False
        '
        'radDayEveryMonth
        '
        Me.radDayEveryMonth.AutoSize = True
        Me.radDayEveryMonth.Location = New System.Drawing.Point(4, 56)
        Me.radDayEveryMonth.Name = "radDayEveryMonth"
        Me.radDayEveryMonth.Size = New System.Drawing.Size(44, 17)
        Me.radDayEveryMonth.TabIndex = 185
        Me.radDayEveryMonth.Text = "The"
        Me.radDayEveryMonth.UseVisualStyleBackColor = True
        Me.radDayEveryMonth.Visible = False
        '
        'radDateEveryMonth
        '
        Me.radDateEveryMonth.AutoSize = True
        Me.radDateEveryMonth.Checked = True
        Me.radDateEveryMonth.Location = New System.Drawing.Point(4, 23)
        Me.radDateEveryMonth.Name = "radDateEveryMonth"
        Me.radDateEveryMonth.Size = New System.Drawing.Size(48, 17)
        Me.radDateEveryMonth.TabIndex = 184
        Me.radDateEveryMonth.TabStop = True
        Me.radDateEveryMonth.Text = "Date"
        Me.radDateEveryMonth.UseVisualStyleBackColor = True
        Me.radDateEveryMonth.Visible = False
        '
        'cmbMonthlyNumOfMonths
        '
        Me.cmbMonthlyNumOfMonths.FormattingEnabled = True
        Me.cmbMonthlyNumOfMonths.Location = New System.Drawing.Point(278, 19)
        Me.cmbMonthlyNumOfMonths.Name = "cmbMonthlyNumOfMonths"
        Me.cmbMonthlyNumOfMonths.Size = New System.Drawing.Size(45, 21)
        Me.cmbMonthlyNumOfMonths.TabIndex = 173
        Me.cmbMonthlyNumOfMonths.Visible = False
        '
        'cmbWhichDate
        '
        Me.cmbWhichDate.FormattingEnabled = True
        Me.cmbWhichDate.Location = New System.Drawing.Point(69, 19)
        Me.cmbWhichDate.Name = "cmbWhichDate"
        Me.cmbWhichDate.Size = New System.Drawing.Size(66, 21)
        Me.cmbWhichDate.TabIndex = 179
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(146, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 13)
        Me.Label3.TabIndex = 183
        Me.Label3.Text = "of every month"
        '
        'grpRecurrenceDurationAndRange
        '
        Me.grpRecurrenceDurationAndRange.Controls.Add(Me.dtEndBy)
        Me.grpRecurrenceDurationAndRange.Controls.Add(Me.radEndBy)
        Me.grpRecurrenceDurationAndRange.Controls.Add(Me.radEndAfter)
        Me.grpRecurrenceDurationAndRange.Controls.Add(Me.txtNumOfOccurances)
        Me.grpRecurrenceDurationAndRange.Controls.Add(Me.lblMinutes)
        Me.grpRecurrenceDurationAndRange.Controls.Add(Me.lblOccurances)
        Me.grpRecurrenceDurationAndRange.Controls.Add(Me.cmbDuration)
        Me.grpRecurrenceDurationAndRange.Controls.Add(Me.lblTotalDuration)
        Me.grpRecurrenceDurationAndRange.Controls.Add(Me.lblDisplayTime)
        Me.grpRecurrenceDurationAndRange.Location = New System.Drawing.Point(12, 164)
        Me.grpRecurrenceDurationAndRange.Name = "grpRecurrenceDurationAndRange"
        Me.grpRecurrenceDurationAndRange.Size = New System.Drawing.Size(432, 77)
        Me.grpRecurrenceDurationAndRange.TabIndex = 196
        Me.grpRecurrenceDurationAndRange.TabStop = False
        Me.grpRecurrenceDurationAndRange.Text = "Recurrence Duration and Range"
        '
        'dtEndBy
        '
        Me.dtEndBy.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtEndBy.Location = New System.Drawing.Point(307, 42)
        Me.dtEndBy.Name = "dtEndBy"
        Me.dtEndBy.Size = New System.Drawing.Size(95, 20)
        Me.dtEndBy.TabIndex = 200
        '
        'radEndBy
        '
        Me.radEndBy.AutoSize = True
        Me.radEndBy.Location = New System.Drawing.Point(232, 43)
        Me.radEndBy.Name = "radEndBy"
        Me.radEndBy.Size = New System.Drawing.Size(59, 17)
        Me.radEndBy.TabIndex = 199
        Me.radEndBy.Text = "End By"
        Me.radEndBy.UseVisualStyleBackColor = True
        '
        'radEndAfter
        '
        Me.radEndAfter.AutoSize = True
        Me.radEndAfter.Checked = True
        Me.radEndAfter.Location = New System.Drawing.Point(232, 14)
        Me.radEndAfter.Name = "radEndAfter"
        Me.radEndAfter.Size = New System.Drawing.Size(69, 17)
        Me.radEndAfter.TabIndex = 198
        Me.radEndAfter.TabStop = True
        Me.radEndAfter.Text = "End After"
        Me.radEndAfter.UseVisualStyleBackColor = True
        '
        'txtNumOfOccurances
        '
        Me.txtNumOfOccurances.Location = New System.Drawing.Point(307, 13)
        Me.txtNumOfOccurances.Name = "txtNumOfOccurances"
        Me.txtNumOfOccurances.Size = New System.Drawing.Size(43, 20)
        Me.txtNumOfOccurances.TabIndex = 197
        Me.txtNumOfOccurances.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMinutes
        '
        Me.lblMinutes.AutoSize = True
        Me.lblMinutes.Location = New System.Drawing.Point(64, 45)
        Me.lblMinutes.Name = "lblMinutes"
        Me.lblMinutes.Size = New System.Drawing.Size(44, 13)
        Me.lblMinutes.TabIndex = 196
        Me.lblMinutes.Text = "Minutes"
        '
        'lblOccurances
        '
        Me.lblOccurances.AutoSize = True
        Me.lblOccurances.Location = New System.Drawing.Point(356, 21)
        Me.lblOccurances.Name = "lblOccurances"
        Me.lblOccurances.Size = New System.Drawing.Size(65, 13)
        Me.lblOccurances.TabIndex = 193
        Me.lblOccurances.Text = "Occurences"
        '
        'cmbDuration
        '
        Me.cmbDuration.FormattingEnabled = True
        Me.cmbDuration.Location = New System.Drawing.Point(9, 37)
        Me.cmbDuration.Name = "cmbDuration"
        Me.cmbDuration.Size = New System.Drawing.Size(45, 21)
        Me.cmbDuration.TabIndex = 190
        '
        'lblTotalDuration
        '
        Me.lblTotalDuration.AutoSize = True
        Me.lblTotalDuration.Location = New System.Drawing.Point(6, 21)
        Me.lblTotalDuration.Name = "lblTotalDuration"
        Me.lblTotalDuration.Size = New System.Drawing.Size(47, 13)
        Me.lblTotalDuration.TabIndex = 191
        Me.lblTotalDuration.Text = "Duration"
        '
        'lblDisplayTime
        '
        Me.lblDisplayTime.AutoSize = True
        Me.lblDisplayTime.ForeColor = System.Drawing.Color.Blue
        Me.lblDisplayTime.Location = New System.Drawing.Point(114, 45)
        Me.lblDisplayTime.Name = "lblDisplayTime"
        Me.lblDisplayTime.Size = New System.Drawing.Size(71, 13)
        Me.lblDisplayTime.TabIndex = 182
        Me.lblDisplayTime.Text = "For Employee"
        '
        'grpRecurrenceType
        '
        Me.grpRecurrenceType.Controls.Add(Me.radRecurWeekly)
        Me.grpRecurrenceType.Controls.Add(Me.radRecurMonthly)
        Me.grpRecurrenceType.Location = New System.Drawing.Point(12, 12)
        Me.grpRecurrenceType.Name = "grpRecurrenceType"
        Me.grpRecurrenceType.Size = New System.Drawing.Size(432, 56)
        Me.grpRecurrenceType.TabIndex = 195
        Me.grpRecurrenceType.TabStop = False
        Me.grpRecurrenceType.Text = "Recurrence Type"
        '
        'radRecurWeekly
        '
        Me.radRecurWeekly.AutoSize = True
        Me.radRecurWeekly.Checked = True
        Me.radRecurWeekly.Location = New System.Drawing.Point(7, 19)
        Me.radRecurWeekly.Name = "radRecurWeekly"
        Me.radRecurWeekly.Size = New System.Drawing.Size(61, 17)
        Me.radRecurWeekly.TabIndex = 154
        Me.radRecurWeekly.TabStop = True
        Me.radRecurWeekly.Text = "Weekly"
        Me.radRecurWeekly.UseVisualStyleBackColor = True
        '
        'radRecurMonthly
        '
        Me.radRecurMonthly.AutoSize = True
        Me.radRecurMonthly.Location = New System.Drawing.Point(83, 18)
        Me.radRecurMonthly.Name = "radRecurMonthly"
        Me.radRecurMonthly.Size = New System.Drawing.Size(62, 17)
        Me.radRecurMonthly.TabIndex = 153
        Me.radRecurMonthly.Text = "Monthly"
        Me.radRecurMonthly.UseVisualStyleBackColor = True
        '
        'grpWeeklyRecurrencePattern
        '
        Me.grpWeeklyRecurrencePattern.Controls.Add(Me.Label2)
        Me.grpWeeklyRecurrencePattern.Controls.Add(Me.cmbDayEveryWeek)
        Me.grpWeeklyRecurrencePattern.Controls.Add(Me.cmbEveryNumOfMonths)
        Me.grpWeeklyRecurrencePattern.Controls.Add(Me.lblMonthsOnThe)
        Me.grpWeeklyRecurrencePattern.Location = New System.Drawing.Point(12, 247)
        Me.grpWeeklyRecurrencePattern.Name = "grpWeeklyRecurrencePattern"
        Me.grpWeeklyRecurrencePattern.Size = New System.Drawing.Size(432, 62)
        Me.grpWeeklyRecurrencePattern.TabIndex = 198
        Me.grpWeeklyRecurrencePattern.TabStop = False
        Me.grpWeeklyRecurrencePattern.Text = "Weekly Recurrence Pattern"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 13)
        Me.Label2.TabIndex = 172
        Me.Label2.Text = "Scheule every"
        '
        'cmbDayEveryWeek
        '
        Me.cmbDayEveryWeek.Enabled = False
        Me.cmbDayEveryWeek.FormattingEnabled = True
        Me.cmbDayEveryWeek.Location = New System.Drawing.Point(241, 19)
        Me.cmbDayEveryWeek.Name = "cmbDayEveryWeek"
        Me.cmbDayEveryWeek.Size = New System.Drawing.Size(101, 21)
        Me.cmbDayEveryWeek.TabIndex = 173
        Me.cmbDayEveryWeek.Visible = False
        '
        'cmbEveryNumOfMonths
        '
        Me.cmbEveryNumOfMonths.FormattingEnabled = True
        Me.cmbEveryNumOfMonths.Location = New System.Drawing.Point(97, 18)
        Me.cmbEveryNumOfMonths.Name = "cmbEveryNumOfMonths"
        Me.cmbEveryNumOfMonths.Size = New System.Drawing.Size(66, 21)
        Me.cmbEveryNumOfMonths.TabIndex = 179
        '
        'lblMonthsOnThe
        '
        Me.lblMonthsOnThe.AutoSize = True
        Me.lblMonthsOnThe.Location = New System.Drawing.Point(176, 26)
        Me.lblMonthsOnThe.Name = "lblMonthsOnThe"
        Me.lblMonthsOnThe.Size = New System.Drawing.Size(44, 13)
        Me.lblMonthsOnThe.TabIndex = 183
        Me.lblMonthsOnThe.Text = "week(s)"
        Me.lblMonthsOnThe.Visible = False
        '
        'btnHelp
        '
        Me.btnHelp.Image = Global.Smart_Salon_Manager.My.Resources.Resources._1008_help
        Me.btnHelp.Location = New System.Drawing.Point(109, 315)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(104, 41)
        Me.btnHelp.TabIndex = 199
        Me.btnHelp.Text = "Help"
        Me.btnHelp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnHelp.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.Smart_Salon_Manager.My.Resources.Resources.appts
        Me.PictureBox2.Location = New System.Drawing.Point(12, 315)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(60, 50)
        Me.PictureBox2.TabIndex = 200
        Me.PictureBox2.TabStop = False
        '
        'frmApptsRecurring
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(452, 365)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.grpWeeklyRecurrencePattern)
        Me.Controls.Add(Me.grpMonthlyRecurrencePattern)
        Me.Controls.Add(Me.grpRecurrenceDurationAndRange)
        Me.Controls.Add(Me.grpRecurrenceType)
        Me.Controls.Add(Me.btnSaveAndClose)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmApptsRecurring"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup Recurring Appointmet"
        Me.grpMonthlyRecurrencePattern.ResumeLayout(False)
        Me.grpMonthlyRecurrencePattern.PerformLayout()
        Me.grpRecurrenceDurationAndRange.ResumeLayout(False)
        Me.grpRecurrenceDurationAndRange.PerformLayout()
        Me.grpRecurrenceType.ResumeLayout(False)
        Me.grpRecurrenceType.PerformLayout()
        Me.grpWeeklyRecurrencePattern.ResumeLayout(False)
        Me.grpWeeklyRecurrencePattern.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSaveAndClose As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents grpMonthlyRecurrencePattern As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbMonthlyNumOfMonths2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbMonthlyWhichDay As System.Windows.Forms.ComboBox
    Friend WithEvents cmbWhichWeek As System.Windows.Forms.ComboBox
    Friend WithEvents radDayEveryMonth As System.Windows.Forms.RadioButton
    Friend WithEvents radDateEveryMonth As System.Windows.Forms.RadioButton
    Friend WithEvents cmbWhichDate As System.Windows.Forms.ComboBox
    Friend WithEvents grpRecurrenceDurationAndRange As System.Windows.Forms.GroupBox
    Friend WithEvents txtNumOfOccurances As System.Windows.Forms.TextBox
    Friend WithEvents lblMinutes As System.Windows.Forms.Label
    Friend WithEvents lblOccurances As System.Windows.Forms.Label
    Friend WithEvents cmbDuration As System.Windows.Forms.ComboBox
    Friend WithEvents lblTotalDuration As System.Windows.Forms.Label
    Friend WithEvents lblDisplayTime As System.Windows.Forms.Label
    Friend WithEvents grpRecurrenceType As System.Windows.Forms.GroupBox
    Friend WithEvents radRecurWeekly As System.Windows.Forms.RadioButton
    Friend WithEvents radRecurMonthly As System.Windows.Forms.RadioButton
    Friend WithEvents grpWeeklyRecurrencePattern As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbDayEveryWeek As System.Windows.Forms.ComboBox
    Friend WithEvents cmbEveryNumOfMonths As System.Windows.Forms.ComboBox
    Friend WithEvents lblMonthsOnThe As System.Windows.Forms.Label
    Friend WithEvents radEndBy As System.Windows.Forms.RadioButton
    Friend WithEvents radEndAfter As System.Windows.Forms.RadioButton
    Friend WithEvents dtEndBy As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbMonthlyNumOfMonths As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
End Class
