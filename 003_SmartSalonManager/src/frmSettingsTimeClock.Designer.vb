<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSettingsTimeClock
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSettingsTimeClock))
		Me.GroupBox5 = New System.Windows.Forms.GroupBox
		Me.Label20 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.txtDailyWeeklyOvertimeHours = New System.Windows.Forms.TextBox
		Me.radDailyOvertime = New System.Windows.Forms.RadioButton
		Me.radWeeklyOvertime = New System.Windows.Forms.RadioButton
		Me.cmbPayPeriodType = New System.Windows.Forms.ComboBox
		Me.radNoOvertime = New System.Windows.Forms.RadioButton
		Me.GroupBox3 = New System.Windows.Forms.GroupBox
		Me.radUsePIN = New System.Windows.Forms.RadioButton
		Me.radUseSSN = New System.Windows.Forms.RadioButton
		Me.chkRequireEmployeeLogin = New System.Windows.Forms.CheckBox
		Me.GroupBox6 = New System.Windows.Forms.GroupBox
		Me.radRound30Minutes = New System.Windows.Forms.RadioButton
		Me.radRound15Minutes = New System.Windows.Forms.RadioButton
		Me.radNoRounding = New System.Windows.Forms.RadioButton
		Me.chkAllowViewPrintHours = New System.Windows.Forms.CheckBox
		Me.PictureBox2 = New System.Windows.Forms.PictureBox
		Me.btnSaveAndClose = New System.Windows.Forms.Button
		Me.btnClose = New System.Windows.Forms.Button
		Me.GroupBox5.SuspendLayout()
		Me.GroupBox3.SuspendLayout()
		Me.GroupBox6.SuspendLayout()
		CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'GroupBox5
		'
		Me.GroupBox5.Controls.Add(Me.Label20)
		Me.GroupBox5.Controls.Add(Me.Label16)
		Me.GroupBox5.Controls.Add(Me.Label8)
		Me.GroupBox5.Controls.Add(Me.txtDailyWeeklyOvertimeHours)
		Me.GroupBox5.Controls.Add(Me.radDailyOvertime)
		Me.GroupBox5.Controls.Add(Me.radWeeklyOvertime)
		Me.GroupBox5.Controls.Add(Me.cmbPayPeriodType)
		Me.GroupBox5.Controls.Add(Me.radNoOvertime)
		Me.GroupBox5.Location = New System.Drawing.Point(12, 12)
		Me.GroupBox5.Name = "GroupBox5"
		Me.GroupBox5.Size = New System.Drawing.Size(294, 95)
		Me.GroupBox5.TabIndex = 50
		Me.GroupBox5.TabStop = False
		Me.GroupBox5.Text = "Overtime"
		'
		'Label20
		'
		Me.Label20.AutoSize = True
		Me.Label20.Location = New System.Drawing.Point(6, 58)
		Me.Label20.Name = "Label20"
		Me.Label20.Size = New System.Drawing.Size(157, 13)
		Me.Label20.TabIndex = 52
		Me.Label20.Text = "Count overtime when more than"
		'
		'Label16
		'
		Me.Label16.AutoSize = True
		Me.Label16.Location = New System.Drawing.Point(-3, 58)
		Me.Label16.Name = "Label16"
		Me.Label16.Size = New System.Drawing.Size(58, 13)
		Me.Label16.TabIndex = 50
		Me.Label16.Text = "Pay Period"
		Me.Label16.Visible = False
		'
		'Label8
		'
		Me.Label8.AutoSize = True
		Me.Label8.Location = New System.Drawing.Point(218, 58)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(35, 13)
		Me.Label8.TabIndex = 49
		Me.Label8.Text = "Hours"
		'
		'txtDailyWeeklyOvertimeHours
		'
		Me.txtDailyWeeklyOvertimeHours.Location = New System.Drawing.Point(162, 55)
		Me.txtDailyWeeklyOvertimeHours.Name = "txtDailyWeeklyOvertimeHours"
		Me.txtDailyWeeklyOvertimeHours.Size = New System.Drawing.Size(50, 20)
		Me.txtDailyWeeklyOvertimeHours.TabIndex = 11
		Me.txtDailyWeeklyOvertimeHours.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'radDailyOvertime
		'
		Me.radDailyOvertime.AutoSize = True
		Me.radDailyOvertime.Checked = True
		Me.radDailyOvertime.Location = New System.Drawing.Point(7, 28)
		Me.radDailyOvertime.Name = "radDailyOvertime"
		Me.radDailyOvertime.Size = New System.Drawing.Size(48, 17)
		Me.radDailyOvertime.TabIndex = 10
		Me.radDailyOvertime.TabStop = True
		Me.radDailyOvertime.Text = "Daily"
		Me.radDailyOvertime.UseVisualStyleBackColor = True
		'
		'radWeeklyOvertime
		'
		Me.radWeeklyOvertime.AutoSize = True
		Me.radWeeklyOvertime.Location = New System.Drawing.Point(65, 28)
		Me.radWeeklyOvertime.Name = "radWeeklyOvertime"
		Me.radWeeklyOvertime.Size = New System.Drawing.Size(76, 17)
		Me.radWeeklyOvertime.TabIndex = 9
		Me.radWeeklyOvertime.Text = "Pay Period"
		Me.radWeeklyOvertime.UseVisualStyleBackColor = True
		'
		'cmbPayPeriodType
		'
		Me.cmbPayPeriodType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
		Me.cmbPayPeriodType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
		Me.cmbPayPeriodType.Location = New System.Drawing.Point(0, 74)
		Me.cmbPayPeriodType.Name = "cmbPayPeriodType"
		Me.cmbPayPeriodType.Size = New System.Drawing.Size(104, 21)
		Me.cmbPayPeriodType.TabIndex = 12
		Me.cmbPayPeriodType.Visible = False
		'
		'radNoOvertime
		'
		Me.radNoOvertime.AutoSize = True
		Me.radNoOvertime.Location = New System.Drawing.Point(162, 28)
		Me.radNoOvertime.Name = "radNoOvertime"
		Me.radNoOvertime.Size = New System.Drawing.Size(84, 17)
		Me.radNoOvertime.TabIndex = 51
		Me.radNoOvertime.Text = "No Overtime"
		Me.radNoOvertime.UseVisualStyleBackColor = True
		'
		'GroupBox3
		'
		Me.GroupBox3.Controls.Add(Me.radUsePIN)
		Me.GroupBox3.Controls.Add(Me.radUseSSN)
		Me.GroupBox3.Controls.Add(Me.chkRequireEmployeeLogin)
		Me.GroupBox3.Location = New System.Drawing.Point(12, 113)
		Me.GroupBox3.Name = "GroupBox3"
		Me.GroupBox3.Size = New System.Drawing.Size(294, 62)
		Me.GroupBox3.TabIndex = 47
		Me.GroupBox3.TabStop = False
		Me.GroupBox3.Text = "Employee Login"
		'
		'radUsePIN
		'
		Me.radUsePIN.AutoSize = True
		Me.radUsePIN.Location = New System.Drawing.Point(131, 42)
		Me.radUsePIN.Name = "radUsePIN"
		Me.radUsePIN.Size = New System.Drawing.Size(65, 17)
		Me.radUsePIN.TabIndex = 16
		Me.radUsePIN.Text = "Use PIN"
		Me.radUsePIN.UseVisualStyleBackColor = True
		'
		'radUseSSN
		'
		Me.radUseSSN.AutoSize = True
		Me.radUseSSN.Checked = True
		Me.radUseSSN.Location = New System.Drawing.Point(131, 19)
		Me.radUseSSN.Name = "radUseSSN"
		Me.radUseSSN.Size = New System.Drawing.Size(69, 17)
		Me.radUseSSN.TabIndex = 15
		Me.radUseSSN.TabStop = True
		Me.radUseSSN.Text = "Use SSN"
		Me.radUseSSN.UseVisualStyleBackColor = True
		'
		'chkRequireEmployeeLogin
		'
		Me.chkRequireEmployeeLogin.Location = New System.Drawing.Point(6, 19)
		Me.chkRequireEmployeeLogin.Name = "chkRequireEmployeeLogin"
		Me.chkRequireEmployeeLogin.Size = New System.Drawing.Size(124, 37)
		Me.chkRequireEmployeeLogin.TabIndex = 14
		Me.chkRequireEmployeeLogin.Text = "Require Employee Login"
		Me.chkRequireEmployeeLogin.UseVisualStyleBackColor = True
		'
		'GroupBox6
		'
		Me.GroupBox6.Controls.Add(Me.radRound30Minutes)
		Me.GroupBox6.Controls.Add(Me.radRound15Minutes)
		Me.GroupBox6.Controls.Add(Me.radNoRounding)
		Me.GroupBox6.Controls.Add(Me.chkAllowViewPrintHours)
		Me.GroupBox6.Location = New System.Drawing.Point(12, 181)
		Me.GroupBox6.Name = "GroupBox6"
		Me.GroupBox6.Size = New System.Drawing.Size(294, 121)
		Me.GroupBox6.TabIndex = 41
		Me.GroupBox6.TabStop = False
		'
		'radRound30Minutes
		'
		Me.radRound30Minutes.AutoSize = True
		Me.radRound30Minutes.Location = New System.Drawing.Point(16, 67)
		Me.radRound30Minutes.Name = "radRound30Minutes"
		Me.radRound30Minutes.Size = New System.Drawing.Size(124, 17)
		Me.radRound30Minutes.TabIndex = 25
		Me.radRound30Minutes.Text = "Round to 30 Minutes"
		Me.radRound30Minutes.UseVisualStyleBackColor = True
		'
		'radRound15Minutes
		'
		Me.radRound15Minutes.AutoSize = True
		Me.radRound15Minutes.Checked = True
		Me.radRound15Minutes.Location = New System.Drawing.Point(16, 44)
		Me.radRound15Minutes.Name = "radRound15Minutes"
		Me.radRound15Minutes.Size = New System.Drawing.Size(124, 17)
		Me.radRound15Minutes.TabIndex = 24
		Me.radRound15Minutes.TabStop = True
		Me.radRound15Minutes.Text = "Round to 15 Minutes"
		Me.radRound15Minutes.UseVisualStyleBackColor = True
		'
		'radNoRounding
		'
		Me.radNoRounding.AutoSize = True
		Me.radNoRounding.Location = New System.Drawing.Point(17, 90)
		Me.radNoRounding.Name = "radNoRounding"
		Me.radNoRounding.Size = New System.Drawing.Size(88, 17)
		Me.radNoRounding.TabIndex = 23
		Me.radNoRounding.Text = "No Rounding"
		Me.radNoRounding.UseVisualStyleBackColor = True
		Me.radNoRounding.Visible = False
		'
		'chkAllowViewPrintHours
		'
		Me.chkAllowViewPrintHours.AutoSize = True
		Me.chkAllowViewPrintHours.Location = New System.Drawing.Point(13, 17)
		Me.chkAllowViewPrintHours.Name = "chkAllowViewPrintHours"
		Me.chkAllowViewPrintHours.Size = New System.Drawing.Size(221, 17)
		Me.chkAllowViewPrintHours.TabIndex = 22
		Me.chkAllowViewPrintHours.Text = "Allow Employees to View/Print their hours"
		Me.chkAllowViewPrintHours.UseVisualStyleBackColor = True
		'
		'PictureBox2
		'
		Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
		Me.PictureBox2.Image = My.Resources.Resources.process
		Me.PictureBox2.Location = New System.Drawing.Point(12, 308)
		Me.PictureBox2.Name = "PictureBox2"
		Me.PictureBox2.Size = New System.Drawing.Size(44, 35)
		Me.PictureBox2.TabIndex = 154
		Me.PictureBox2.TabStop = False
		'
		'btnSaveAndClose
		'
		Me.btnSaveAndClose.Image = My.Resources.Resources.ok
		Me.btnSaveAndClose.Location = New System.Drawing.Point(106, 308)
		Me.btnSaveAndClose.Name = "btnSaveAndClose"
		Me.btnSaveAndClose.Size = New System.Drawing.Size(97, 41)
		Me.btnSaveAndClose.TabIndex = 153
		Me.btnSaveAndClose.Text = "Save and Close"
		Me.btnSaveAndClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
		Me.btnSaveAndClose.UseVisualStyleBackColor = True
		'
		'btnClose
		'
		Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
		Me.btnClose.Location = New System.Drawing.Point(209, 308)
		Me.btnClose.Name = "btnClose"
		Me.btnClose.Size = New System.Drawing.Size(97, 41)
		Me.btnClose.TabIndex = 152
		Me.btnClose.Text = "Close"
		Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
		Me.btnClose.UseVisualStyleBackColor = True
		'
		'frmSettingsTimeClock
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(320, 357)
		Me.Controls.Add(Me.PictureBox2)
		Me.Controls.Add(Me.btnSaveAndClose)
		Me.Controls.Add(Me.btnClose)
		Me.Controls.Add(Me.GroupBox3)
		Me.Controls.Add(Me.GroupBox5)
		Me.Controls.Add(Me.GroupBox6)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmSettingsTimeClock"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Time Clock Settings"
		Me.GroupBox5.ResumeLayout(False)
		Me.GroupBox5.PerformLayout()
		Me.GroupBox3.ResumeLayout(False)
		Me.GroupBox3.PerformLayout()
		Me.GroupBox6.ResumeLayout(False)
		Me.GroupBox6.PerformLayout()
		CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
	Friend WithEvents Label20 As System.Windows.Forms.Label
	Friend WithEvents Label16 As System.Windows.Forms.Label
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents txtDailyWeeklyOvertimeHours As System.Windows.Forms.TextBox
	Friend WithEvents radDailyOvertime As System.Windows.Forms.RadioButton
	Friend WithEvents radWeeklyOvertime As System.Windows.Forms.RadioButton
	Friend WithEvents cmbPayPeriodType As System.Windows.Forms.ComboBox
	Friend WithEvents radNoOvertime As System.Windows.Forms.RadioButton
	Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
	Friend WithEvents radUsePIN As System.Windows.Forms.RadioButton
	Friend WithEvents radUseSSN As System.Windows.Forms.RadioButton
	Friend WithEvents chkRequireEmployeeLogin As System.Windows.Forms.CheckBox
	Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
	Friend WithEvents radRound30Minutes As System.Windows.Forms.RadioButton
	Friend WithEvents radRound15Minutes As System.Windows.Forms.RadioButton
	Friend WithEvents radNoRounding As System.Windows.Forms.RadioButton
	Friend WithEvents chkAllowViewPrintHours As System.Windows.Forms.CheckBox
	Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnSaveAndClose As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
