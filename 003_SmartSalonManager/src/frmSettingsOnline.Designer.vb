<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSettingsOnline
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
        Me.lblCustomerID = New System.Windows.Forms.Label
        Me.txtCustomerID = New System.Windows.Forms.TextBox
        Me.lblCustomerPassword = New System.Windows.Forms.Label
        Me.txtCustomerPassword = New System.Windows.Forms.TextBox
        Me.chkEnableOnlineBooking = New System.Windows.Forms.CheckBox
        Me.chkEnableOnlineReports = New System.Windows.Forms.CheckBox
        Me.chkDisableMultiBooking = New System.Windows.Forms.CheckBox
        Me.chkDisplayUnavailable = New System.Windows.Forms.CheckBox
        Me.lblNumberOfDaysSchedInAdvance = New System.Windows.Forms.Label
        Me.numNumberOfDaysSchedInAdvance = New System.Windows.Forms.NumericUpDown
        Me.lblOnlineFontColor = New System.Windows.Forms.Label
        Me.txtOnlineFontColor = New System.Windows.Forms.TextBox
        Me.lblSalonApptWebMsg = New System.Windows.Forms.Label
        Me.txtSalonApptWebMsg = New System.Windows.Forms.TextBox
        Me.lblCustomerBookingSummaryMessage = New System.Windows.Forms.Label
        Me.txtCustomerBookingSummaryMessageSubject = New System.Windows.Forms.TextBox
        Me.txtCustomerBookingSummaryMessageBody = New System.Windows.Forms.TextBox
        Me.lblCustomerConfirmationMessage = New System.Windows.Forms.Label
        Me.txtCustomerConfirmationMessageSubject = New System.Windows.Forms.TextBox
        Me.txtCustomerConfirmationMessageBody = New System.Windows.Forms.TextBox
        Me.lblCustomerAppointmentsReminderMessage = New System.Windows.Forms.Label
        Me.txtCustomerAppointmentsReminderMessageSubject = New System.Windows.Forms.TextBox
        Me.txtCustomerAppointmentsReminderMessageBody = New System.Windows.Forms.TextBox
        Me.lblSalonBookingSummaryMessage = New System.Windows.Forms.Label
        Me.txtSalonBookingSummaryMessageSubject = New System.Windows.Forms.TextBox
        Me.txtSalonBookingSummaryMessageBody = New System.Windows.Forms.TextBox
        Me.btnSaveAndClose = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblCustomerID
        '
        Me.lblCustomerID.AutoSize = True
        Me.lblCustomerID.BackColor = System.Drawing.Color.Transparent
        Me.lblCustomerID.Location = New System.Drawing.Point(12, 12)
        Me.lblCustomerID.Name = "lblCustomerID"
        Me.lblCustomerID.Size = New System.Drawing.Size(100, 13)
        Me.lblCustomerID.TabIndex = 0
        Me.lblCustomerID.Text = "Online Customer ID"
        '
        'txtCustomerID
        '
        Me.txtCustomerID.Location = New System.Drawing.Point(12, 28)
        Me.txtCustomerID.Name = "txtCustomerID"
        Me.txtCustomerID.Size = New System.Drawing.Size(150, 20)
        Me.txtCustomerID.TabIndex = 1
        '
        'lblCustomerPassword
        '
        Me.lblCustomerPassword.AutoSize = True
        Me.lblCustomerPassword.BackColor = System.Drawing.Color.Transparent
        Me.lblCustomerPassword.Location = New System.Drawing.Point(12, 54)
        Me.lblCustomerPassword.Name = "lblCustomerPassword"
        Me.lblCustomerPassword.Size = New System.Drawing.Size(100, 13)
        Me.lblCustomerPassword.TabIndex = 2
        Me.lblCustomerPassword.Text = "Online Password"
        '
        'txtCustomerPassword
        '
        Me.txtCustomerPassword.Location = New System.Drawing.Point(12, 70)
        Me.txtCustomerPassword.Name = "txtCustomerPassword"
        Me.txtCustomerPassword.Size = New System.Drawing.Size(150, 20)
        Me.txtCustomerPassword.TabIndex = 3
        Me.txtCustomerPassword.MaxLength = 50
        Me.txtCustomerPassword.UseSystemPasswordChar = True
        '
        'chkEnableOnlineBooking
        '
        Me.chkEnableOnlineBooking.AutoSize = True
        Me.chkEnableOnlineBooking.Location = New System.Drawing.Point(12, 100)
        Me.chkEnableOnlineBooking.Name = "chkEnableOnlineBooking"
        Me.chkEnableOnlineBooking.Size = New System.Drawing.Size(150, 17)
        Me.chkEnableOnlineBooking.TabIndex = 4
        Me.chkEnableOnlineBooking.Text = "Enable Online Booking"
        '
        'chkEnableOnlineReports
        '
        Me.chkEnableOnlineReports.AutoSize = True
        Me.chkEnableOnlineReports.Location = New System.Drawing.Point(12, 123)
        Me.chkEnableOnlineReports.Name = "chkEnableOnlineReports"
        Me.chkEnableOnlineReports.Size = New System.Drawing.Size(150, 17)
        Me.chkEnableOnlineReports.TabIndex = 5
        Me.chkEnableOnlineReports.Text = "Enable Online Reports"
        '
        'chkDisableMultiBooking
        '
        Me.chkDisableMultiBooking.AutoSize = True
        Me.chkDisableMultiBooking.Location = New System.Drawing.Point(12, 146)
        Me.chkDisableMultiBooking.Name = "chkDisableMultiBooking"
        Me.chkDisableMultiBooking.Size = New System.Drawing.Size(150, 17)
        Me.chkDisableMultiBooking.TabIndex = 6
        Me.chkDisableMultiBooking.Text = "Disable Multiple Bookings"
        '
        'chkDisplayUnavailable
        '
        Me.chkDisplayUnavailable.AutoSize = True
        Me.chkDisplayUnavailable.Location = New System.Drawing.Point(12, 169)
        Me.chkDisplayUnavailable.Name = "chkDisplayUnavailable"
        Me.chkDisplayUnavailable.Size = New System.Drawing.Size(150, 17)
        Me.chkDisplayUnavailable.TabIndex = 7
        Me.chkDisplayUnavailable.Text = "Display Unavailable Times"
        '
        'lblNumberOfDaysSchedInAdvance
        '
        Me.lblNumberOfDaysSchedInAdvance.AutoSize = True
        Me.lblNumberOfDaysSchedInAdvance.BackColor = System.Drawing.Color.Transparent
        Me.lblNumberOfDaysSchedInAdvance.Location = New System.Drawing.Point(12, 195)
        Me.lblNumberOfDaysSchedInAdvance.Name = "lblNumberOfDaysSchedInAdvance"
        Me.lblNumberOfDaysSchedInAdvance.Size = New System.Drawing.Size(130, 13)
        Me.lblNumberOfDaysSchedInAdvance.TabIndex = 8
        Me.lblNumberOfDaysSchedInAdvance.Text = "Days Bookable in Advance"
        '
        'numNumberOfDaysSchedInAdvance
        '
        Me.numNumberOfDaysSchedInAdvance.Location = New System.Drawing.Point(12, 211)
        Me.numNumberOfDaysSchedInAdvance.Name = "numNumberOfDaysSchedInAdvance"
        Me.numNumberOfDaysSchedInAdvance.Size = New System.Drawing.Size(80, 20)
        Me.numNumberOfDaysSchedInAdvance.TabIndex = 9
        Me.numNumberOfDaysSchedInAdvance.Maximum = New Decimal(New Integer() {365, 0, 0, 0})
        '
        'lblOnlineFontColor
        '
        Me.lblOnlineFontColor.AutoSize = True
        Me.lblOnlineFontColor.BackColor = System.Drawing.Color.Transparent
        Me.lblOnlineFontColor.Location = New System.Drawing.Point(12, 237)
        Me.lblOnlineFontColor.Name = "lblOnlineFontColor"
        Me.lblOnlineFontColor.Size = New System.Drawing.Size(80, 13)
        Me.lblOnlineFontColor.TabIndex = 10
        Me.lblOnlineFontColor.Text = "Web Font Color"
        '
        'txtOnlineFontColor
        '
        Me.txtOnlineFontColor.Location = New System.Drawing.Point(12, 253)
        Me.txtOnlineFontColor.Name = "txtOnlineFontColor"
        Me.txtOnlineFontColor.Size = New System.Drawing.Size(80, 20)
        Me.txtOnlineFontColor.TabIndex = 11
        Me.txtOnlineFontColor.MaxLength = 10
        '
        'lblSalonApptWebMsg
        '
        Me.lblSalonApptWebMsg.AutoSize = True
        Me.lblSalonApptWebMsg.BackColor = System.Drawing.Color.Transparent
        Me.lblSalonApptWebMsg.Location = New System.Drawing.Point(12, 279)
        Me.lblSalonApptWebMsg.Name = "lblSalonApptWebMsg"
        Me.lblSalonApptWebMsg.Size = New System.Drawing.Size(130, 13)
        Me.lblSalonApptWebMsg.TabIndex = 12
        Me.lblSalonApptWebMsg.Text = "Website Welcome Message"
        '
        'txtSalonApptWebMsg
        '
        Me.txtSalonApptWebMsg.Location = New System.Drawing.Point(12, 295)
        Me.txtSalonApptWebMsg.Name = "txtSalonApptWebMsg"
        Me.txtSalonApptWebMsg.Size = New System.Drawing.Size(250, 120)
        Me.txtSalonApptWebMsg.TabIndex = 13
        Me.txtSalonApptWebMsg.Multiline = True
        Me.txtSalonApptWebMsg.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'lblCustomerBookingSummaryMessage
        '
        Me.lblCustomerBookingSummaryMessage.AutoSize = True
        Me.lblCustomerBookingSummaryMessage.BackColor = System.Drawing.Color.Transparent
        Me.lblCustomerBookingSummaryMessage.Location = New System.Drawing.Point(280, 12)
        Me.lblCustomerBookingSummaryMessage.Name = "lblCustomerBookingSummaryMessage"
        Me.lblCustomerBookingSummaryMessage.Size = New System.Drawing.Size(200, 13)
        Me.lblCustomerBookingSummaryMessage.TabIndex = 14
        Me.lblCustomerBookingSummaryMessage.Text = "Customer Booking Summary (Subject, Message)"
        '
        'txtCustomerBookingSummaryMessageSubject
        '
        Me.txtCustomerBookingSummaryMessageSubject.Location = New System.Drawing.Point(280, 28)
        Me.txtCustomerBookingSummaryMessageSubject.Name = "txtCustomerBookingSummaryMessageSubject"
        Me.txtCustomerBookingSummaryMessageSubject.Size = New System.Drawing.Size(400, 20)
        Me.txtCustomerBookingSummaryMessageSubject.TabIndex = 15
        Me.txtCustomerBookingSummaryMessageSubject.MaxLength = 100
        '
        'txtCustomerBookingSummaryMessageBody
        '
        Me.txtCustomerBookingSummaryMessageBody.Location = New System.Drawing.Point(280, 52)
        Me.txtCustomerBookingSummaryMessageBody.Name = "txtCustomerBookingSummaryMessageBody"
        Me.txtCustomerBookingSummaryMessageBody.Size = New System.Drawing.Size(400, 56)
        Me.txtCustomerBookingSummaryMessageBody.TabIndex = 16
        Me.txtCustomerBookingSummaryMessageBody.Multiline = True
        Me.txtCustomerBookingSummaryMessageBody.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'lblCustomerConfirmationMessage
        '
        Me.lblCustomerConfirmationMessage.AutoSize = True
        Me.lblCustomerConfirmationMessage.BackColor = System.Drawing.Color.Transparent
        Me.lblCustomerConfirmationMessage.Location = New System.Drawing.Point(280, 116)
        Me.lblCustomerConfirmationMessage.Name = "lblCustomerConfirmationMessage"
        Me.lblCustomerConfirmationMessage.Size = New System.Drawing.Size(200, 13)
        Me.lblCustomerConfirmationMessage.TabIndex = 17
        Me.lblCustomerConfirmationMessage.Text = "Customer Confirmation (Subject, Message)"
        '
        'txtCustomerConfirmationMessageSubject
        '
        Me.txtCustomerConfirmationMessageSubject.Location = New System.Drawing.Point(280, 132)
        Me.txtCustomerConfirmationMessageSubject.Name = "txtCustomerConfirmationMessageSubject"
        Me.txtCustomerConfirmationMessageSubject.Size = New System.Drawing.Size(400, 20)
        Me.txtCustomerConfirmationMessageSubject.TabIndex = 18
        Me.txtCustomerConfirmationMessageSubject.MaxLength = 100
        '
        'txtCustomerConfirmationMessageBody
        '
        Me.txtCustomerConfirmationMessageBody.Location = New System.Drawing.Point(280, 156)
        Me.txtCustomerConfirmationMessageBody.Name = "txtCustomerConfirmationMessageBody"
        Me.txtCustomerConfirmationMessageBody.Size = New System.Drawing.Size(400, 56)
        Me.txtCustomerConfirmationMessageBody.TabIndex = 19
        Me.txtCustomerConfirmationMessageBody.Multiline = True
        Me.txtCustomerConfirmationMessageBody.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'lblCustomerAppointmentsReminderMessage
        '
        Me.lblCustomerAppointmentsReminderMessage.AutoSize = True
        Me.lblCustomerAppointmentsReminderMessage.BackColor = System.Drawing.Color.Transparent
        Me.lblCustomerAppointmentsReminderMessage.Location = New System.Drawing.Point(280, 220)
        Me.lblCustomerAppointmentsReminderMessage.Name = "lblCustomerAppointmentsReminderMessage"
        Me.lblCustomerAppointmentsReminderMessage.Size = New System.Drawing.Size(200, 13)
        Me.lblCustomerAppointmentsReminderMessage.TabIndex = 20
        Me.lblCustomerAppointmentsReminderMessage.Text = "Customer Appointment Reminder (Subject, Message)"
        '
        'txtCustomerAppointmentsReminderMessageSubject
        '
        Me.txtCustomerAppointmentsReminderMessageSubject.Location = New System.Drawing.Point(280, 236)
        Me.txtCustomerAppointmentsReminderMessageSubject.Name = "txtCustomerAppointmentsReminderMessageSubject"
        Me.txtCustomerAppointmentsReminderMessageSubject.Size = New System.Drawing.Size(400, 20)
        Me.txtCustomerAppointmentsReminderMessageSubject.TabIndex = 21
        Me.txtCustomerAppointmentsReminderMessageSubject.MaxLength = 100
        '
        'txtCustomerAppointmentsReminderMessageBody
        '
        Me.txtCustomerAppointmentsReminderMessageBody.Location = New System.Drawing.Point(280, 260)
        Me.txtCustomerAppointmentsReminderMessageBody.Name = "txtCustomerAppointmentsReminderMessageBody"
        Me.txtCustomerAppointmentsReminderMessageBody.Size = New System.Drawing.Size(400, 56)
        Me.txtCustomerAppointmentsReminderMessageBody.TabIndex = 22
        Me.txtCustomerAppointmentsReminderMessageBody.Multiline = True
        Me.txtCustomerAppointmentsReminderMessageBody.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'lblSalonBookingSummaryMessage
        '
        Me.lblSalonBookingSummaryMessage.AutoSize = True
        Me.lblSalonBookingSummaryMessage.BackColor = System.Drawing.Color.Transparent
        Me.lblSalonBookingSummaryMessage.Location = New System.Drawing.Point(280, 324)
        Me.lblSalonBookingSummaryMessage.Name = "lblSalonBookingSummaryMessage"
        Me.lblSalonBookingSummaryMessage.Size = New System.Drawing.Size(200, 13)
        Me.lblSalonBookingSummaryMessage.TabIndex = 23
        Me.lblSalonBookingSummaryMessage.Text = "Salon Booking Summary (Subject, Message)"
        '
        'txtSalonBookingSummaryMessageSubject
        '
        Me.txtSalonBookingSummaryMessageSubject.Location = New System.Drawing.Point(280, 340)
        Me.txtSalonBookingSummaryMessageSubject.Name = "txtSalonBookingSummaryMessageSubject"
        Me.txtSalonBookingSummaryMessageSubject.Size = New System.Drawing.Size(400, 20)
        Me.txtSalonBookingSummaryMessageSubject.TabIndex = 24
        Me.txtSalonBookingSummaryMessageSubject.MaxLength = 100
        '
        'txtSalonBookingSummaryMessageBody
        '
        Me.txtSalonBookingSummaryMessageBody.Location = New System.Drawing.Point(280, 364)
        Me.txtSalonBookingSummaryMessageBody.Name = "txtSalonBookingSummaryMessageBody"
        Me.txtSalonBookingSummaryMessageBody.Size = New System.Drawing.Size(400, 56)
        Me.txtSalonBookingSummaryMessageBody.TabIndex = 25
        Me.txtSalonBookingSummaryMessageBody.Multiline = True
        Me.txtSalonBookingSummaryMessageBody.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'btnSaveAndClose
        '
        Me.btnSaveAndClose.Location = New System.Drawing.Point(450, 430)
        Me.btnSaveAndClose.Name = "btnSaveAndClose"
        Me.btnSaveAndClose.Size = New System.Drawing.Size(112, 43)
        Me.btnSaveAndClose.TabIndex = 26
        Me.btnSaveAndClose.Text = "Save && Close"
        Me.btnSaveAndClose.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(568, 430)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(112, 43)
        Me.btnClose.TabIndex = 27
        Me.btnClose.Text = "Close"
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmSettingsOnline
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(692, 485)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSaveAndClose)
        Me.Controls.Add(Me.txtSalonBookingSummaryMessageBody)
        Me.Controls.Add(Me.txtSalonBookingSummaryMessageSubject)
        Me.Controls.Add(Me.lblSalonBookingSummaryMessage)
        Me.Controls.Add(Me.txtCustomerAppointmentsReminderMessageBody)
        Me.Controls.Add(Me.txtCustomerAppointmentsReminderMessageSubject)
        Me.Controls.Add(Me.lblCustomerAppointmentsReminderMessage)
        Me.Controls.Add(Me.txtCustomerConfirmationMessageBody)
        Me.Controls.Add(Me.txtCustomerConfirmationMessageSubject)
        Me.Controls.Add(Me.lblCustomerConfirmationMessage)
        Me.Controls.Add(Me.txtCustomerBookingSummaryMessageBody)
        Me.Controls.Add(Me.txtCustomerBookingSummaryMessageSubject)
        Me.Controls.Add(Me.lblCustomerBookingSummaryMessage)
        Me.Controls.Add(Me.txtSalonApptWebMsg)
        Me.Controls.Add(Me.lblSalonApptWebMsg)
        Me.Controls.Add(Me.txtOnlineFontColor)
        Me.Controls.Add(Me.lblOnlineFontColor)
        Me.Controls.Add(Me.numNumberOfDaysSchedInAdvance)
        Me.Controls.Add(Me.lblNumberOfDaysSchedInAdvance)
        Me.Controls.Add(Me.chkDisplayUnavailable)
        Me.Controls.Add(Me.chkDisableMultiBooking)
        Me.Controls.Add(Me.chkEnableOnlineReports)
        Me.Controls.Add(Me.chkEnableOnlineBooking)
        Me.Controls.Add(Me.txtCustomerPassword)
        Me.Controls.Add(Me.lblCustomerPassword)
        Me.Controls.Add(Me.txtCustomerID)
        Me.Controls.Add(Me.lblCustomerID)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSettingsOnline"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Online Settings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCustomerID As System.Windows.Forms.Label
    Friend WithEvents txtCustomerID As System.Windows.Forms.TextBox
    Friend WithEvents lblCustomerPassword As System.Windows.Forms.Label
    Friend WithEvents txtCustomerPassword As System.Windows.Forms.TextBox
    Friend WithEvents chkEnableOnlineBooking As System.Windows.Forms.CheckBox
    Friend WithEvents chkEnableOnlineReports As System.Windows.Forms.CheckBox
    Friend WithEvents chkDisableMultiBooking As System.Windows.Forms.CheckBox
    Friend WithEvents chkDisplayUnavailable As System.Windows.Forms.CheckBox
    Friend WithEvents lblNumberOfDaysSchedInAdvance As System.Windows.Forms.Label
    Friend WithEvents numNumberOfDaysSchedInAdvance As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblOnlineFontColor As System.Windows.Forms.Label
    Friend WithEvents txtOnlineFontColor As System.Windows.Forms.TextBox
    Friend WithEvents lblSalonApptWebMsg As System.Windows.Forms.Label
    Friend WithEvents txtSalonApptWebMsg As System.Windows.Forms.TextBox
    Friend WithEvents lblCustomerBookingSummaryMessage As System.Windows.Forms.Label
    Friend WithEvents txtCustomerBookingSummaryMessageSubject As System.Windows.Forms.TextBox
    Friend WithEvents txtCustomerBookingSummaryMessageBody As System.Windows.Forms.TextBox
    Friend WithEvents lblCustomerConfirmationMessage As System.Windows.Forms.Label
    Friend WithEvents txtCustomerConfirmationMessageSubject As System.Windows.Forms.TextBox
    Friend WithEvents txtCustomerConfirmationMessageBody As System.Windows.Forms.TextBox
    Friend WithEvents lblCustomerAppointmentsReminderMessage As System.Windows.Forms.Label
    Friend WithEvents txtCustomerAppointmentsReminderMessageSubject As System.Windows.Forms.TextBox
    Friend WithEvents txtCustomerAppointmentsReminderMessageBody As System.Windows.Forms.TextBox
    Friend WithEvents lblSalonBookingSummaryMessage As System.Windows.Forms.Label
    Friend WithEvents txtSalonBookingSummaryMessageSubject As System.Windows.Forms.TextBox
    Friend WithEvents txtSalonBookingSummaryMessageBody As System.Windows.Forms.TextBox
    Friend WithEvents btnSaveAndClose As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
