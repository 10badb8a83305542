<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSettingsTextMessage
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSettingsTextMessage))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmbSMSDayCloseReportTime = New System.Windows.Forms.ComboBox
        Me.chkEnableSMSDayCloseReports = New System.Windows.Forms.CheckBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.cmbMgr1CellPhoneCarrier = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnWildCards = New System.Windows.Forms.Button
        Me.txtSMSAppointmentReminderTime = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.chkEnableSMAppointmentReminder = New System.Windows.Forms.CheckBox
        Me.txtSMSAppointmentReminderMessage = New System.Windows.Forms.TextBox
        Me.txtInstructions = New System.Windows.Forms.Label
        Me.txtCellPhoneNumber1 = New System.Windows.Forms.Label
        Me.txtMgr1CellPhoneNumber = New System.Windows.Forms.TextBox
        Me.btnSendTestMessage = New System.Windows.Forms.Button
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.btnSaveAndClose = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmbSMSDayCloseReportTime)
        Me.GroupBox1.Controls.Add(Me.chkEnableSMSDayCloseReports)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 156)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(313, 68)
        Me.GroupBox1.TabIndex = 82
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Day Close Report"
        '
        'cmbSMSDayCloseReportTime
        '
        Me.cmbSMSDayCloseReportTime.FormattingEnabled = True
        Me.cmbSMSDayCloseReportTime.Location = New System.Drawing.Point(84, 34)
        Me.cmbSMSDayCloseReportTime.Name = "cmbSMSDayCloseReportTime"
        Me.cmbSMSDayCloseReportTime.Size = New System.Drawing.Size(121, 21)
        Me.cmbSMSDayCloseReportTime.TabIndex = 4
        '
        'chkEnableSMSDayCloseReports
        '
        Me.chkEnableSMSDayCloseReports.AutoSize = True
        Me.chkEnableSMSDayCloseReports.Location = New System.Drawing.Point(16, 25)
        Me.chkEnableSMSDayCloseReports.Name = "chkEnableSMSDayCloseReports"
        Me.chkEnableSMSDayCloseReports.Size = New System.Drawing.Size(59, 17)
        Me.chkEnableSMSDayCloseReports.TabIndex = 3
        Me.chkEnableSMSDayCloseReports.Text = "Enable"
        Me.chkEnableSMSDayCloseReports.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(81, 18)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(76, 13)
        Me.Label36.TabIndex = 79
        Me.Label36.Text = "Message Time"
        '
        'cmbMgr1CellPhoneCarrier
        '
        Me.cmbMgr1CellPhoneCarrier.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbMgr1CellPhoneCarrier.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbMgr1CellPhoneCarrier.FormattingEnabled = True
        Me.cmbMgr1CellPhoneCarrier.Location = New System.Drawing.Point(181, 82)
        Me.cmbMgr1CellPhoneCarrier.Name = "cmbMgr1CellPhoneCarrier"
        Me.cmbMgr1CellPhoneCarrier.Size = New System.Drawing.Size(144, 21)
        Me.cmbMgr1CellPhoneCarrier.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(178, 65)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 13)
        Me.Label1.TabIndex = 81
        Me.Label1.Text = "Cell Phone Carrier"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.btnWildCards)
        Me.GroupBox2.Controls.Add(Me.txtSMSAppointmentReminderTime)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.chkEnableSMAppointmentReminder)
        Me.GroupBox2.Controls.Add(Me.txtSMSAppointmentReminderMessage)
        Me.GroupBox2.Enabled = False
        Me.GroupBox2.Location = New System.Drawing.Point(13, 230)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(313, 237)
        Me.GroupBox2.TabIndex = 154
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Appointment Reminder"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 93)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 13)
        Me.Label3.TabIndex = 154
        Me.Label3.Text = "Message"
        '
        'btnWildCards
        '
        Me.btnWildCards.Image = My.Resources.Resources.ok
        Me.btnWildCards.Location = New System.Drawing.Point(187, 34)
        Me.btnWildCards.Name = "btnWildCards"
        Me.btnWildCards.Size = New System.Drawing.Size(108, 41)
        Me.btnWildCards.TabIndex = 7
        Me.btnWildCards.Text = "WildCards"
        Me.btnWildCards.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnWildCards.UseVisualStyleBackColor = True
        '
        'txtSMSAppointmentReminderTime
        '
        Me.txtSMSAppointmentReminderTime.FormattingEnabled = True
        Me.txtSMSAppointmentReminderTime.Location = New System.Drawing.Point(15, 54)
        Me.txtSMSAppointmentReminderTime.Name = "txtSMSAppointmentReminderTime"
        Me.txtSMSAppointmentReminderTime.Size = New System.Drawing.Size(121, 21)
        Me.txtSMSAppointmentReminderTime.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 13)
        Me.Label2.TabIndex = 81
        Me.Label2.Text = "Time"
        '
        'chkEnableSMAppointmentReminder
        '
        Me.chkEnableSMAppointmentReminder.AutoSize = True
        Me.chkEnableSMAppointmentReminder.Location = New System.Drawing.Point(15, 16)
        Me.chkEnableSMAppointmentReminder.Name = "chkEnableSMAppointmentReminder"
        Me.chkEnableSMAppointmentReminder.Size = New System.Drawing.Size(59, 17)
        Me.chkEnableSMAppointmentReminder.TabIndex = 5
        Me.chkEnableSMAppointmentReminder.Text = "Enable"
        Me.chkEnableSMAppointmentReminder.UseVisualStyleBackColor = True
        '
        'txtSMSAppointmentReminderMessage
        '
        Me.txtSMSAppointmentReminderMessage.Location = New System.Drawing.Point(15, 109)
        Me.txtSMSAppointmentReminderMessage.MaxLength = 120
        Me.txtSMSAppointmentReminderMessage.Multiline = True
        Me.txtSMSAppointmentReminderMessage.Name = "txtSMSAppointmentReminderMessage"
        Me.txtSMSAppointmentReminderMessage.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSMSAppointmentReminderMessage.Size = New System.Drawing.Size(280, 107)
        Me.txtSMSAppointmentReminderMessage.TabIndex = 8
        '
        'txtInstructions
        '
        Me.txtInstructions.Location = New System.Drawing.Point(4, 9)
        Me.txtInstructions.Name = "txtInstructions"
        Me.txtInstructions.Size = New System.Drawing.Size(333, 49)
        Me.txtInstructions.TabIndex = 155
        Me.txtInstructions.Text = "Cell Phone Carrier"
        '
        'txtCellPhoneNumber1
        '
        Me.txtCellPhoneNumber1.AutoSize = True
        Me.txtCellPhoneNumber1.Location = New System.Drawing.Point(9, 65)
        Me.txtCellPhoneNumber1.Name = "txtCellPhoneNumber1"
        Me.txtCellPhoneNumber1.Size = New System.Drawing.Size(98, 13)
        Me.txtCellPhoneNumber1.TabIndex = 156
        Me.txtCellPhoneNumber1.Text = "Cell Phone Number"
        '
        'txtMgr1CellPhoneNumber
        '
        Me.txtMgr1CellPhoneNumber.Location = New System.Drawing.Point(12, 82)
        Me.txtMgr1CellPhoneNumber.Name = "txtMgr1CellPhoneNumber"
        Me.txtMgr1CellPhoneNumber.Size = New System.Drawing.Size(160, 20)
        Me.txtMgr1CellPhoneNumber.TabIndex = 0
        '
        'btnSendTestMessage
        '
        Me.btnSendTestMessage.Image = My.Resources.Resources._0157_mobile_phone
        Me.btnSendTestMessage.Location = New System.Drawing.Point(11, 109)
        Me.btnSendTestMessage.Name = "btnSendTestMessage"
        Me.btnSendTestMessage.Size = New System.Drawing.Size(314, 41)
        Me.btnSendTestMessage.TabIndex = 2
        Me.btnSendTestMessage.Text = "Send Test Message"
        Me.btnSendTestMessage.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSendTestMessage.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources._0157_mobile_phone1
        Me.PictureBox2.Location = New System.Drawing.Point(13, 473)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(60, 50)
        Me.PictureBox2.TabIndex = 153
        Me.PictureBox2.TabStop = False
        '
        'btnSaveAndClose
        '
        Me.btnSaveAndClose.Image = My.Resources.Resources.ok
        Me.btnSaveAndClose.Location = New System.Drawing.Point(126, 473)
        Me.btnSaveAndClose.Name = "btnSaveAndClose"
        Me.btnSaveAndClose.Size = New System.Drawing.Size(97, 41)
        Me.btnSaveAndClose.TabIndex = 9
        Me.btnSaveAndClose.Text = "Save and Close"
        Me.btnSaveAndClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSaveAndClose.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(229, 473)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(97, 41)
        Me.btnClose.TabIndex = 10
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmSettingsTextMessage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(338, 526)
        Me.Controls.Add(Me.btnSendTestMessage)
        Me.Controls.Add(Me.txtMgr1CellPhoneNumber)
        Me.Controls.Add(Me.txtCellPhoneNumber1)
        Me.Controls.Add(Me.txtInstructions)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.cmbMgr1CellPhoneCarrier)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.btnSaveAndClose)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSettingsTextMessage"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Text Messaging Options"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbMgr1CellPhoneCarrier As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbSMSDayCloseReportTime As System.Windows.Forms.ComboBox
    Friend WithEvents chkEnableSMSDayCloseReports As System.Windows.Forms.CheckBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents btnSaveAndClose As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtSMSAppointmentReminderMessage As System.Windows.Forms.TextBox
    Friend WithEvents chkEnableSMAppointmentReminder As System.Windows.Forms.CheckBox
    Friend WithEvents txtSMSAppointmentReminderTime As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnWildCards As System.Windows.Forms.Button
    Friend WithEvents txtInstructions As System.Windows.Forms.Label
    Friend WithEvents txtCellPhoneNumber1 As System.Windows.Forms.Label
    Friend WithEvents txtMgr1CellPhoneNumber As System.Windows.Forms.TextBox
    Friend WithEvents btnSendTestMessage As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
