<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSettingsMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSettingsMain))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnTimeClockSettings = New System.Windows.Forms.Button()
        Me.chkPrePopulateCustomerLists = New System.Windows.Forms.CheckBox()
        Me.btnEmailSettings = New System.Windows.Forms.Button()
        Me.cmbWorkdayLength = New System.Windows.Forms.ComboBox()
        Me.cmbWorkdayStartTime = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.chkUpdateInventory = New System.Windows.Forms.CheckBox()
        Me.txtCurrentPayReceiptNumber = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtFax = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtPostalCode = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtPhone = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtState = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtCity = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtStreet = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtBusinessName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnApptOptions = New System.Windows.Forms.Button()
        Me.txtCurrentReturnNumber = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.chkColorDayOff2 = New System.Windows.Forms.CheckBox()
        Me.chkColorDayOff = New System.Windows.Forms.CheckBox()
        Me.chkColorTimeOff = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnTimeOffColor = New System.Windows.Forms.Button()
        Me.btnTextMessageSettings = New System.Windows.Forms.Button()
        Me.chkUseEmployeeSchedule = New System.Windows.Forms.CheckBox()
        Me.chkPrintSalesTickets = New System.Windows.Forms.CheckBox()
        Me.txtCurrentSalesTicketNumber = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.chkAutoCreateSalesTickets = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.chkAutoSizeColumns = New System.Windows.Forms.CheckBox()
        Me.chkGradientBackground = New System.Windows.Forms.CheckBox()
        Me.chkRoundedCorners = New System.Windows.Forms.CheckBox()
        Me.btnFindPicture = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cmbFirstDayOfWeek = New System.Windows.Forms.ComboBox()
        Me.btnOnlineSettings = New System.Windows.Forms.Button()
        Me.btnSetupTaxation = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.btnAdditionalPayReceiptFields = New System.Windows.Forms.Button()
        Me.btnLogos = New System.Windows.Forms.Button()
        Me.btnReceiptPrinterFooterSettings = New System.Windows.Forms.Button()
        Me.btnFindAutoBackupLocation = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtAutoBackupLocation = New System.Windows.Forms.TextBox()
        Me.btnReturnFooter = New System.Windows.Forms.Button()
        Me.chkEnableReminders = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cmbReceiptPrinter = New System.Windows.Forms.ComboBox()
        Me.chkPrintReceipts = New System.Windows.Forms.CheckBox()
        Me.btnReminders = New System.Windows.Forms.Button()
        Me.chkEnableLoyaltyPoints = New System.Windows.Forms.CheckBox()
        Me.chkUSBCashDrawer = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cmbScreenResolution = New System.Windows.Forms.ComboBox()
        Me.btnPaymentProcessSettings = New System.Windows.Forms.Button()
        Me.chkProcessCreditCards = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.btnFooterPayReceipt = New System.Windows.Forms.Button()
        Me.radDatePrintDMY = New System.Windows.Forms.RadioButton()
        Me.numRoundingDecimalPlaces = New System.Windows.Forms.NumericUpDown()
        Me.radDatePrintMDY = New System.Windows.Forms.RadioButton()
        Me.btnSaveAndClose = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.numRoundingDecimalPlaces, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(2, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(320, 476)
        Me.TabControl1.TabIndex = 145
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(312, 450)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Page 1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnTimeClockSettings)
        Me.GroupBox1.Controls.Add(Me.chkPrePopulateCustomerLists)
        Me.GroupBox1.Controls.Add(Me.btnEmailSettings)
        Me.GroupBox1.Controls.Add(Me.cmbWorkdayLength)
        Me.GroupBox1.Controls.Add(Me.cmbWorkdayStartTime)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.chkUpdateInventory)
        Me.GroupBox1.Controls.Add(Me.txtCurrentPayReceiptNumber)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.txtFax)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.txtPostalCode)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.txtPhone)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtState)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtCity)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtStreet)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtBusinessName)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(298, 438)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        '
        'btnTimeClockSettings
        '
        Me.btnTimeClockSettings.Image = My.Resources.Resources._0005_time_edit2
        Me.btnTimeClockSettings.Location = New System.Drawing.Point(6, 283)
        Me.btnTimeClockSettings.Name = "btnTimeClockSettings"
        Me.btnTimeClockSettings.Size = New System.Drawing.Size(282, 41)
        Me.btnTimeClockSettings.TabIndex = 8
        Me.btnTimeClockSettings.Text = "Time Clock Settings"
        Me.btnTimeClockSettings.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnTimeClockSettings.UseVisualStyleBackColor = True
        '
        'chkPrePopulateCustomerLists
        '
        Me.chkPrePopulateCustomerLists.AutoSize = True
        Me.chkPrePopulateCustomerLists.Location = New System.Drawing.Point(90, 333)
        Me.chkPrePopulateCustomerLists.Name = "chkPrePopulateCustomerLists"
        Me.chkPrePopulateCustomerLists.Size = New System.Drawing.Size(136, 17)
        Me.chkPrePopulateCustomerLists.TabIndex = 10
        Me.chkPrePopulateCustomerLists.Text = "Prepopulate Client Lists"
        Me.chkPrePopulateCustomerLists.UseVisualStyleBackColor = True
        Me.chkPrePopulateCustomerLists.Visible = False
        '
        'btnEmailSettings
        '
        Me.btnEmailSettings.Image = My.Resources.Resources.email
        Me.btnEmailSettings.Location = New System.Drawing.Point(6, 236)
        Me.btnEmailSettings.Name = "btnEmailSettings"
        Me.btnEmailSettings.Size = New System.Drawing.Size(282, 41)
        Me.btnEmailSettings.TabIndex = 7
        Me.btnEmailSettings.Text = "Email Settings"
        Me.btnEmailSettings.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnEmailSettings.UseVisualStyleBackColor = True
        '
        'cmbWorkdayLength
        '
        Me.cmbWorkdayLength.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbWorkdayLength.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbWorkdayLength.FormattingEnabled = True
        Me.cmbWorkdayLength.Location = New System.Drawing.Point(156, 400)
        Me.cmbWorkdayLength.Name = "cmbWorkdayLength"
        Me.cmbWorkdayLength.Size = New System.Drawing.Size(61, 21)
        Me.cmbWorkdayLength.TabIndex = 13
        '
        'cmbWorkdayStartTime
        '
        Me.cmbWorkdayStartTime.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbWorkdayStartTime.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbWorkdayStartTime.FormattingEnabled = True
        Me.cmbWorkdayStartTime.Location = New System.Drawing.Point(6, 400)
        Me.cmbWorkdayStartTime.Name = "cmbWorkdayStartTime"
        Me.cmbWorkdayStartTime.Size = New System.Drawing.Size(112, 21)
        Me.cmbWorkdayStartTime.TabIndex = 12
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(153, 384)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(111, 13)
        Me.Label8.TabIndex = 154
        Me.Label8.Text = "Workday Length (Hrs)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 384)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(101, 13)
        Me.Label9.TabIndex = 153
        Me.Label9.Text = "Workday Start Time"
        '
        'chkUpdateInventory
        '
        Me.chkUpdateInventory.AutoSize = True
        Me.chkUpdateInventory.Location = New System.Drawing.Point(90, 356)
        Me.chkUpdateInventory.Name = "chkUpdateInventory"
        Me.chkUpdateInventory.Size = New System.Drawing.Size(108, 17)
        Me.chkUpdateInventory.TabIndex = 11
        Me.chkUpdateInventory.Text = "Update Inventory"
        Me.chkUpdateInventory.UseVisualStyleBackColor = True
        '
        'txtCurrentPayReceiptNumber
        '
        Me.txtCurrentPayReceiptNumber.Location = New System.Drawing.Point(6, 353)
        Me.txtCurrentPayReceiptNumber.Name = "txtCurrentPayReceiptNumber"
        Me.txtCurrentPayReceiptNumber.Size = New System.Drawing.Size(78, 20)
        Me.txtCurrentPayReceiptNumber.TabIndex = 9
        Me.txtCurrentPayReceiptNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(3, 337)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(75, 13)
        Me.Label16.TabIndex = 118
        Me.Label16.Text = "Pay Receipt #"
        '
        'txtFax
        '
        Me.txtFax.Location = New System.Drawing.Point(156, 210)
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New System.Drawing.Size(121, 20)
        Me.txtFax.TabIndex = 6
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(153, 194)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(24, 13)
        Me.Label12.TabIndex = 114
        Me.Label12.Text = "Fax"
        '
        'txtPostalCode
        '
        Me.txtPostalCode.Location = New System.Drawing.Point(156, 164)
        Me.txtPostalCode.Name = "txtPostalCode"
        Me.txtPostalCode.Size = New System.Drawing.Size(121, 20)
        Me.txtPostalCode.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(153, 148)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 13)
        Me.Label10.TabIndex = 112
        Me.Label10.Text = "Postal Code"
        '
        'txtPhone
        '
        Me.txtPhone.Location = New System.Drawing.Point(6, 210)
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Size = New System.Drawing.Size(121, 20)
        Me.txtPhone.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(3, 194)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 13)
        Me.Label6.TabIndex = 104
        Me.Label6.Text = "Phone"
        '
        'txtState
        '
        Me.txtState.Location = New System.Drawing.Point(6, 164)
        Me.txtState.Name = "txtState"
        Me.txtState.Size = New System.Drawing.Size(121, 20)
        Me.txtState.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 13)
        Me.Label5.TabIndex = 102
        Me.Label5.Text = "State"
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(6, 120)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(159, 20)
        Me.txtCity.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 13)
        Me.Label4.TabIndex = 100
        Me.Label4.Text = "City"
        '
        'txtStreet
        '
        Me.txtStreet.Location = New System.Drawing.Point(6, 75)
        Me.txtStreet.Name = "txtStreet"
        Me.txtStreet.Size = New System.Drawing.Size(282, 20)
        Me.txtStreet.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 13)
        Me.Label3.TabIndex = 98
        Me.Label3.Text = "Street"
        '
        'txtBusinessName
        '
        Me.txtBusinessName.Location = New System.Drawing.Point(6, 30)
        Me.txtBusinessName.Name = "txtBusinessName"
        Me.txtBusinessName.Size = New System.Drawing.Size(282, 20)
        Me.txtBusinessName.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 13)
        Me.Label2.TabIndex = 96
        Me.Label2.Text = "Business Name"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(312, 450)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Page 2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnApptOptions)
        Me.GroupBox3.Controls.Add(Me.txtCurrentReturnNumber)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.chkColorDayOff2)
        Me.GroupBox3.Controls.Add(Me.chkColorDayOff)
        Me.GroupBox3.Controls.Add(Me.chkColorTimeOff)
        Me.GroupBox3.Controls.Add(Me.PictureBox1)
        Me.GroupBox3.Controls.Add(Me.btnTimeOffColor)
        Me.GroupBox3.Controls.Add(Me.btnTextMessageSettings)
        Me.GroupBox3.Controls.Add(Me.chkUseEmployeeSchedule)
        Me.GroupBox3.Controls.Add(Me.chkPrintSalesTickets)
        Me.GroupBox3.Controls.Add(Me.txtCurrentSalesTicketNumber)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.chkAutoCreateSalesTickets)
        Me.GroupBox3.Controls.Add(Me.GroupBox4)
        Me.GroupBox3.Controls.Add(Me.btnFindPicture)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.cmbFirstDayOfWeek)
        Me.GroupBox3.Controls.Add(Me.btnOnlineSettings)
        Me.GroupBox3.Controls.Add(Me.btnSetupTaxation)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(298, 438)
        Me.GroupBox3.TabIndex = 23
        Me.GroupBox3.TabStop = False
        '
        'btnApptOptions
        '
        Me.btnApptOptions.Location = New System.Drawing.Point(153, 399)
        Me.btnApptOptions.Name = "btnApptOptions"
        Me.btnApptOptions.Size = New System.Drawing.Size(119, 28)
        Me.btnApptOptions.TabIndex = 172
        Me.btnApptOptions.Text = "Appt Options"
        Me.btnApptOptions.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnApptOptions.UseVisualStyleBackColor = True
        '
        'txtCurrentReturnNumber
        '
        Me.txtCurrentReturnNumber.Location = New System.Drawing.Point(211, 37)
        Me.txtCurrentReturnNumber.Name = "txtCurrentReturnNumber"
        Me.txtCurrentReturnNumber.Size = New System.Drawing.Size(78, 20)
        Me.txtCurrentReturnNumber.TabIndex = 147
        Me.txtCurrentReturnNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(208, 21)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(49, 13)
        Me.Label15.TabIndex = 171
        Me.Label15.Text = "Return #"
        '
        'chkColorDayOff2
        '
        Me.chkColorDayOff2.AutoSize = True
        Me.chkColorDayOff2.Location = New System.Drawing.Point(124, 349)
        Me.chkColorDayOff2.Name = "chkColorDayOff2"
        Me.chkColorDayOff2.Size = New System.Drawing.Size(95, 17)
        Me.chkColorDayOff2.TabIndex = 169
        Me.chkColorDayOff2.Text = "Color Day Off2"
        Me.chkColorDayOff2.UseVisualStyleBackColor = True
        Me.chkColorDayOff2.Visible = False
        '
        'chkColorDayOff
        '
        Me.chkColorDayOff.AutoSize = True
        Me.chkColorDayOff.Location = New System.Drawing.Point(154, 363)
        Me.chkColorDayOff.Name = "chkColorDayOff"
        Me.chkColorDayOff.Size = New System.Drawing.Size(89, 17)
        Me.chkColorDayOff.TabIndex = 168
        Me.chkColorDayOff.Text = "Color Day Off"
        Me.chkColorDayOff.UseVisualStyleBackColor = True
        Me.chkColorDayOff.Visible = False
        '
        'chkColorTimeOff
        '
        Me.chkColorTimeOff.AutoSize = True
        Me.chkColorTimeOff.Location = New System.Drawing.Point(154, 384)
        Me.chkColorTimeOff.Name = "chkColorTimeOff"
        Me.chkColorTimeOff.Size = New System.Drawing.Size(93, 17)
        Me.chkColorTimeOff.TabIndex = 167
        Me.chkColorTimeOff.Text = "Color Time Off"
        Me.chkColorTimeOff.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(155, 130)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(134, 38)
        Me.PictureBox1.TabIndex = 164
        Me.PictureBox1.TabStop = False
        '
        'btnTimeOffColor
        '
        Me.btnTimeOffColor.Image = My.Resources.Resources._0177_calendar__2_
        Me.btnTimeOffColor.Location = New System.Drawing.Point(155, 69)
        Me.btnTimeOffColor.Name = "btnTimeOffColor"
        Me.btnTimeOffColor.Size = New System.Drawing.Size(136, 48)
        Me.btnTimeOffColor.TabIndex = 163
        Me.btnTimeOffColor.Text = "Time Off Color"
        Me.btnTimeOffColor.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnTimeOffColor.UseVisualStyleBackColor = True
        '
        'btnTextMessageSettings
        '
        Me.btnTextMessageSettings.Image = My.Resources.Resources._0157_mobile_phone
        Me.btnTextMessageSettings.Location = New System.Drawing.Point(6, 241)
        Me.btnTextMessageSettings.Name = "btnTextMessageSettings"
        Me.btnTextMessageSettings.Size = New System.Drawing.Size(285, 48)
        Me.btnTextMessageSettings.TabIndex = 143
        Me.btnTextMessageSettings.Text = "Text Message Settings"
        Me.btnTextMessageSettings.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnTextMessageSettings.UseVisualStyleBackColor = True
        '
        'chkUseEmployeeSchedule
        '
        Me.chkUseEmployeeSchedule.AutoSize = True
        Me.chkUseEmployeeSchedule.Location = New System.Drawing.Point(5, 384)
        Me.chkUseEmployeeSchedule.Name = "chkUseEmployeeSchedule"
        Me.chkUseEmployeeSchedule.Size = New System.Drawing.Size(142, 17)
        Me.chkUseEmployeeSchedule.TabIndex = 162
        Me.chkUseEmployeeSchedule.Text = "Use Employee Schedule"
        Me.chkUseEmployeeSchedule.UseVisualStyleBackColor = True
        '
        'chkPrintSalesTickets
        '
        Me.chkPrintSalesTickets.AutoSize = True
        Me.chkPrintSalesTickets.Location = New System.Drawing.Point(5, 363)
        Me.chkPrintSalesTickets.Name = "chkPrintSalesTickets"
        Me.chkPrintSalesTickets.Size = New System.Drawing.Size(114, 17)
        Me.chkPrintSalesTickets.TabIndex = 159
        Me.chkPrintSalesTickets.Text = "Print Sales Tickets"
        Me.chkPrintSalesTickets.UseVisualStyleBackColor = True
        '
        'txtCurrentSalesTicketNumber
        '
        Me.txtCurrentSalesTicketNumber.Location = New System.Drawing.Point(128, 37)
        Me.txtCurrentSalesTicketNumber.Name = "txtCurrentSalesTicketNumber"
        Me.txtCurrentSalesTicketNumber.Size = New System.Drawing.Size(78, 20)
        Me.txtCurrentSalesTicketNumber.TabIndex = 146
        Me.txtCurrentSalesTicketNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(125, 21)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(76, 13)
        Me.Label14.TabIndex = 158
        Me.Label14.Text = "Sales Ticket #"
        '
        'chkAutoCreateSalesTickets
        '
        Me.chkAutoCreateSalesTickets.AutoSize = True
        Me.chkAutoCreateSalesTickets.Location = New System.Drawing.Point(5, 410)
        Me.chkAutoCreateSalesTickets.Name = "chkAutoCreateSalesTickets"
        Me.chkAutoCreateSalesTickets.Size = New System.Drawing.Size(149, 17)
        Me.chkAutoCreateSalesTickets.TabIndex = 156
        Me.chkAutoCreateSalesTickets.Text = "Auto Create Sales Tickets"
        Me.chkAutoCreateSalesTickets.UseVisualStyleBackColor = True
        Me.chkAutoCreateSalesTickets.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.chkAutoSizeColumns)
        Me.GroupBox4.Controls.Add(Me.chkGradientBackground)
        Me.GroupBox4.Controls.Add(Me.chkRoundedCorners)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 67)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(143, 101)
        Me.GroupBox4.TabIndex = 155
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Appointments Appearance"
        '
        'chkAutoSizeColumns
        '
        Me.chkAutoSizeColumns.AutoSize = True
        Me.chkAutoSizeColumns.Location = New System.Drawing.Point(10, 78)
        Me.chkAutoSizeColumns.Name = "chkAutoSizeColumns"
        Me.chkAutoSizeColumns.Size = New System.Drawing.Size(114, 17)
        Me.chkAutoSizeColumns.TabIndex = 106
        Me.chkAutoSizeColumns.Text = "Auto Size Columns"
        Me.chkAutoSizeColumns.UseVisualStyleBackColor = True
        '
        'chkGradientBackground
        '
        Me.chkGradientBackground.AutoSize = True
        Me.chkGradientBackground.Location = New System.Drawing.Point(10, 56)
        Me.chkGradientBackground.Name = "chkGradientBackground"
        Me.chkGradientBackground.Size = New System.Drawing.Size(127, 17)
        Me.chkGradientBackground.TabIndex = 105
        Me.chkGradientBackground.Text = "Gradient Background"
        Me.chkGradientBackground.UseVisualStyleBackColor = True
        '
        'chkRoundedCorners
        '
        Me.chkRoundedCorners.AutoSize = True
        Me.chkRoundedCorners.Location = New System.Drawing.Point(10, 33)
        Me.chkRoundedCorners.Name = "chkRoundedCorners"
        Me.chkRoundedCorners.Size = New System.Drawing.Size(109, 17)
        Me.chkRoundedCorners.TabIndex = 104
        Me.chkRoundedCorners.Text = "Rounded Corners"
        Me.chkRoundedCorners.UseVisualStyleBackColor = True
        '
        'btnFindPicture
        '
        Me.btnFindPicture.Location = New System.Drawing.Point(258, 338)
        Me.btnFindPicture.Name = "btnFindPicture"
        Me.btnFindPicture.Size = New System.Drawing.Size(119, 28)
        Me.btnFindPicture.TabIndex = 154
        Me.btnFindPicture.Text = "Find Main Picture"
        Me.btnFindPicture.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindPicture.UseVisualStyleBackColor = True
        Me.btnFindPicture.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(3, 21)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(94, 13)
        Me.Label7.TabIndex = 146
        Me.Label7.Text = "First Day Of Week"
        '
        'cmbFirstDayOfWeek
        '
        Me.cmbFirstDayOfWeek.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbFirstDayOfWeek.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbFirstDayOfWeek.FormattingEnabled = True
        Me.cmbFirstDayOfWeek.Location = New System.Drawing.Point(6, 37)
        Me.cmbFirstDayOfWeek.Name = "cmbFirstDayOfWeek"
        Me.cmbFirstDayOfWeek.Size = New System.Drawing.Size(112, 21)
        Me.cmbFirstDayOfWeek.TabIndex = 145
        '
        'btnOnlineSettings
        '
        Me.btnOnlineSettings.Image = My.Resources.Resources._5000_web
        Me.btnOnlineSettings.Location = New System.Drawing.Point(5, 295)
        Me.btnOnlineSettings.Name = "btnOnlineSettings"
        Me.btnOnlineSettings.Size = New System.Drawing.Size(286, 48)
        Me.btnOnlineSettings.TabIndex = 144
        Me.btnOnlineSettings.Text = "Online Settings"
        Me.btnOnlineSettings.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOnlineSettings.UseVisualStyleBackColor = True
        '
        'btnSetupTaxation
        '
        Me.btnSetupTaxation.Image = My.Resources.Resources._0203_scroll_edit
        Me.btnSetupTaxation.Location = New System.Drawing.Point(5, 189)
        Me.btnSetupTaxation.Name = "btnSetupTaxation"
        Me.btnSetupTaxation.Size = New System.Drawing.Size(287, 46)
        Me.btnSetupTaxation.TabIndex = 142
        Me.btnSetupTaxation.Text = "Setup Taxation"
        Me.btnSetupTaxation.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSetupTaxation.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(312, 450)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Page 3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.btnAdditionalPayReceiptFields)
        Me.GroupBox6.Controls.Add(Me.btnLogos)
        Me.GroupBox6.Controls.Add(Me.btnReceiptPrinterFooterSettings)
        Me.GroupBox6.Controls.Add(Me.btnFindAutoBackupLocation)
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Controls.Add(Me.txtAutoBackupLocation)
        Me.GroupBox6.Controls.Add(Me.btnReturnFooter)
        Me.GroupBox6.Controls.Add(Me.chkEnableReminders)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.cmbReceiptPrinter)
        Me.GroupBox6.Controls.Add(Me.chkPrintReceipts)
        Me.GroupBox6.Controls.Add(Me.btnReminders)
        Me.GroupBox6.Controls.Add(Me.chkEnableLoyaltyPoints)
        Me.GroupBox6.Controls.Add(Me.chkUSBCashDrawer)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Controls.Add(Me.cmbScreenResolution)
        Me.GroupBox6.Controls.Add(Me.btnPaymentProcessSettings)
        Me.GroupBox6.Controls.Add(Me.chkProcessCreditCards)
        Me.GroupBox6.Controls.Add(Me.Label1)
        Me.GroupBox6.Controls.Add(Me.Label48)
        Me.GroupBox6.Controls.Add(Me.btnFooterPayReceipt)
        Me.GroupBox6.Controls.Add(Me.radDatePrintDMY)
        Me.GroupBox6.Controls.Add(Me.numRoundingDecimalPlaces)
        Me.GroupBox6.Controls.Add(Me.radDatePrintMDY)
        Me.GroupBox6.Location = New System.Drawing.Point(7, 3)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(291, 432)
        Me.GroupBox6.TabIndex = 27
        Me.GroupBox6.TabStop = False
        '
        'btnAdditionalPayReceiptFields
        '
        Me.btnAdditionalPayReceiptFields.Location = New System.Drawing.Point(6, 141)
        Me.btnAdditionalPayReceiptFields.Name = "btnAdditionalPayReceiptFields"
        Me.btnAdditionalPayReceiptFields.Size = New System.Drawing.Size(276, 31)
        Me.btnAdditionalPayReceiptFields.TabIndex = 182
        Me.btnAdditionalPayReceiptFields.Text = "Additional Pay Receipt Fields"
        Me.btnAdditionalPayReceiptFields.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAdditionalPayReceiptFields.UseVisualStyleBackColor = True
        '
        'btnLogos
        '
        Me.btnLogos.Location = New System.Drawing.Point(6, 215)
        Me.btnLogos.Name = "btnLogos"
        Me.btnLogos.Size = New System.Drawing.Size(279, 31)
        Me.btnLogos.TabIndex = 181
        Me.btnLogos.Text = "Logos"
        Me.btnLogos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLogos.UseVisualStyleBackColor = True
        '
        'btnReceiptPrinterFooterSettings
        '
        Me.btnReceiptPrinterFooterSettings.Location = New System.Drawing.Point(100, 356)
        Me.btnReceiptPrinterFooterSettings.Name = "btnReceiptPrinterFooterSettings"
        Me.btnReceiptPrinterFooterSettings.Size = New System.Drawing.Size(75, 25)
        Me.btnReceiptPrinterFooterSettings.TabIndex = 180
        Me.btnReceiptPrinterFooterSettings.Text = "Footer"
        Me.btnReceiptPrinterFooterSettings.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnReceiptPrinterFooterSettings.UseVisualStyleBackColor = True
        '
        'btnFindAutoBackupLocation
        '
        Me.btnFindAutoBackupLocation.Location = New System.Drawing.Point(181, 272)
        Me.btnFindAutoBackupLocation.Name = "btnFindAutoBackupLocation"
        Me.btnFindAutoBackupLocation.Size = New System.Drawing.Size(101, 37)
        Me.btnFindAutoBackupLocation.TabIndex = 179
        Me.btnFindAutoBackupLocation.Text = "Get Backup Location"
        Me.btnFindAutoBackupLocation.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindAutoBackupLocation.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(4, 273)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(113, 13)
        Me.Label17.TabIndex = 178
        Me.Label17.Text = "Auto Backup Location"
        '
        'txtAutoBackupLocation
        '
        Me.txtAutoBackupLocation.Location = New System.Drawing.Point(9, 289)
        Me.txtAutoBackupLocation.Name = "txtAutoBackupLocation"
        Me.txtAutoBackupLocation.ReadOnly = True
        Me.txtAutoBackupLocation.Size = New System.Drawing.Size(166, 20)
        Me.txtAutoBackupLocation.TabIndex = 177
        '
        'btnReturnFooter
        '
        Me.btnReturnFooter.Location = New System.Drawing.Point(148, 178)
        Me.btnReturnFooter.Name = "btnReturnFooter"
        Me.btnReturnFooter.Size = New System.Drawing.Size(134, 31)
        Me.btnReturnFooter.TabIndex = 152
        Me.btnReturnFooter.Text = "Return Footer"
        Me.btnReturnFooter.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnReturnFooter.UseVisualStyleBackColor = True
        '
        'chkEnableReminders
        '
        Me.chkEnableReminders.AutoSize = True
        Me.chkEnableReminders.Location = New System.Drawing.Point(136, 76)
        Me.chkEnableReminders.Name = "chkEnableReminders"
        Me.chkEnableReminders.Size = New System.Drawing.Size(112, 17)
        Me.chkEnableReminders.TabIndex = 165
        Me.chkEnableReminders.Text = "Enable Reminders"
        Me.chkEnableReminders.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 387)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(77, 13)
        Me.Label11.TabIndex = 176
        Me.Label11.Text = "Receipt Printer"
        '
        'cmbReceiptPrinter
        '
        Me.cmbReceiptPrinter.FormattingEnabled = True
        Me.cmbReceiptPrinter.Location = New System.Drawing.Point(9, 403)
        Me.cmbReceiptPrinter.Name = "cmbReceiptPrinter"
        Me.cmbReceiptPrinter.Size = New System.Drawing.Size(153, 21)
        Me.cmbReceiptPrinter.TabIndex = 175
        '
        'chkPrintReceipts
        '
        Me.chkPrintReceipts.AutoSize = True
        Me.chkPrintReceipts.Location = New System.Drawing.Point(6, 361)
        Me.chkPrintReceipts.Name = "chkPrintReceipts"
        Me.chkPrintReceipts.Size = New System.Drawing.Size(92, 17)
        Me.chkPrintReceipts.TabIndex = 174
        Me.chkPrintReceipts.Text = "Print Receipts"
        Me.chkPrintReceipts.UseVisualStyleBackColor = True
        '
        'btnReminders
        '
        Me.btnReminders.Enabled = False
        Me.btnReminders.Image = My.Resources.Resources._1050_flag_red__2_
        Me.btnReminders.Location = New System.Drawing.Point(157, 387)
        Me.btnReminders.Name = "btnReminders"
        Me.btnReminders.Size = New System.Drawing.Size(279, 48)
        Me.btnReminders.TabIndex = 170
        Me.btnReminders.Text = "Reminders"
        Me.btnReminders.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnReminders.UseVisualStyleBackColor = True
        Me.btnReminders.Visible = False
        '
        'chkEnableLoyaltyPoints
        '
        Me.chkEnableLoyaltyPoints.AutoSize = True
        Me.chkEnableLoyaltyPoints.Location = New System.Drawing.Point(136, 113)
        Me.chkEnableLoyaltyPoints.Name = "chkEnableLoyaltyPoints"
        Me.chkEnableLoyaltyPoints.Size = New System.Drawing.Size(127, 17)
        Me.chkEnableLoyaltyPoints.TabIndex = 169
        Me.chkEnableLoyaltyPoints.Text = "Enable Loyalty Points"
        Me.chkEnableLoyaltyPoints.UseVisualStyleBackColor = True
        '
        'chkUSBCashDrawer
        '
        Me.chkUSBCashDrawer.AutoSize = True
        Me.chkUSBCashDrawer.Location = New System.Drawing.Point(3, 113)
        Me.chkUSBCashDrawer.Name = "chkUSBCashDrawer"
        Me.chkUSBCashDrawer.Size = New System.Drawing.Size(112, 17)
        Me.chkUSBCashDrawer.TabIndex = 166
        Me.chkUSBCashDrawer.Text = "USB Cash Drawer"
        Me.chkUSBCashDrawer.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(0, 60)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(94, 13)
        Me.Label13.TabIndex = 165
        Me.Label13.Text = "Screen Resolution"
        '
        'cmbScreenResolution
        '
        Me.cmbScreenResolution.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbScreenResolution.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbScreenResolution.FormattingEnabled = True
        Me.cmbScreenResolution.Location = New System.Drawing.Point(3, 76)
        Me.cmbScreenResolution.Name = "cmbScreenResolution"
        Me.cmbScreenResolution.Size = New System.Drawing.Size(112, 21)
        Me.cmbScreenResolution.TabIndex = 164
        '
        'btnPaymentProcessSettings
        '
        Me.btnPaymentProcessSettings.Enabled = False
        Me.btnPaymentProcessSettings.Image = My.Resources.Resources.Credit_Card
        Me.btnPaymentProcessSettings.Location = New System.Drawing.Point(136, 14)
        Me.btnPaymentProcessSettings.Name = "btnPaymentProcessSettings"
        Me.btnPaymentProcessSettings.Size = New System.Drawing.Size(149, 37)
        Me.btnPaymentProcessSettings.TabIndex = 162
        Me.btnPaymentProcessSettings.Text = "Payment Processing Settings"
        Me.btnPaymentProcessSettings.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPaymentProcessSettings.UseVisualStyleBackColor = True
        '
        'chkProcessCreditCards
        '
        Me.chkProcessCreditCards.AutoSize = True
        Me.chkProcessCreditCards.Location = New System.Drawing.Point(9, 25)
        Me.chkProcessCreditCards.Name = "chkProcessCreditCards"
        Me.chkProcessCreditCards.Size = New System.Drawing.Size(124, 17)
        Me.chkProcessCreditCards.TabIndex = 161
        Me.chkProcessCreditCards.Text = "Process Credit Cards"
        Me.chkProcessCreditCards.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(0, 322)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(133, 12)
        Me.Label1.TabIndex = 158
        Me.Label1.Text = "Rounding Decimal Places"
        '
        'Label48
        '
        Me.Label48.Enabled = False
        Me.Label48.Location = New System.Drawing.Point(219, 345)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(133, 12)
        Me.Label48.TabIndex = 155
        Me.Label48.Text = "Est/Inv Date Format"
        Me.Label48.Visible = False
        '
        'btnFooterPayReceipt
        '
        Me.btnFooterPayReceipt.Location = New System.Drawing.Point(7, 178)
        Me.btnFooterPayReceipt.Name = "btnFooterPayReceipt"
        Me.btnFooterPayReceipt.Size = New System.Drawing.Size(135, 31)
        Me.btnFooterPayReceipt.TabIndex = 151
        Me.btnFooterPayReceipt.Text = "Pay Receipt Footer"
        Me.btnFooterPayReceipt.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFooterPayReceipt.UseVisualStyleBackColor = True
        '
        'radDatePrintDMY
        '
        Me.radDatePrintDMY.AutoSize = True
        Me.radDatePrintDMY.Location = New System.Drawing.Point(222, 383)
        Me.radDatePrintDMY.Name = "radDatePrintDMY"
        Me.radDatePrintDMY.Size = New System.Drawing.Size(69, 17)
        Me.radDatePrintDMY.TabIndex = 154
        Me.radDatePrintDMY.TabStop = True
        Me.radDatePrintDMY.Text = "d/m/yyyy"
        Me.radDatePrintDMY.UseVisualStyleBackColor = True
        Me.radDatePrintDMY.Visible = False
        '
        'numRoundingDecimalPlaces
        '
        Me.numRoundingDecimalPlaces.Location = New System.Drawing.Point(3, 337)
        Me.numRoundingDecimalPlaces.Name = "numRoundingDecimalPlaces"
        Me.numRoundingDecimalPlaces.Size = New System.Drawing.Size(44, 20)
        Me.numRoundingDecimalPlaces.TabIndex = 157
        Me.numRoundingDecimalPlaces.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'radDatePrintMDY
        '
        Me.radDatePrintMDY.AutoSize = True
        Me.radDatePrintMDY.Checked = True
        Me.radDatePrintMDY.Location = New System.Drawing.Point(222, 360)
        Me.radDatePrintMDY.Name = "radDatePrintMDY"
        Me.radDatePrintMDY.Size = New System.Drawing.Size(69, 17)
        Me.radDatePrintMDY.TabIndex = 153
        Me.radDatePrintMDY.TabStop = True
        Me.radDatePrintMDY.Text = "m/d/yyyy"
        Me.radDatePrintMDY.UseVisualStyleBackColor = True
        Me.radDatePrintMDY.Visible = False
        '
        'btnSaveAndClose
        '
        Me.btnSaveAndClose.Image = My.Resources.Resources.ok
        Me.btnSaveAndClose.Location = New System.Drawing.Point(122, 490)
        Me.btnSaveAndClose.Name = "btnSaveAndClose"
        Me.btnSaveAndClose.Size = New System.Drawing.Size(97, 41)
        Me.btnSaveAndClose.TabIndex = 150
        Me.btnSaveAndClose.Text = "Save and Close"
        Me.btnSaveAndClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSaveAndClose.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(225, 490)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(97, 41)
        Me.btnClose.TabIndex = 149
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = My.Resources.Resources.process
        Me.PictureBox2.Location = New System.Drawing.Point(2, 490)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(44, 35)
        Me.PictureBox2.TabIndex = 151
        Me.PictureBox2.TabStop = False
        '
        'btnHelp
        '
        Me.btnHelp.Image = My.Resources.Resources._1008_help
        Me.btnHelp.Location = New System.Drawing.Point(37, 490)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(79, 41)
        Me.btnHelp.TabIndex = 157
        Me.btnHelp.Text = "Help"
        Me.btnHelp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnHelp.UseVisualStyleBackColor = True
        '
        'frmSettingsMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.background4
        Me.ClientSize = New System.Drawing.Size(323, 536)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.btnSaveAndClose)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSettingsMain"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Settings"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.numRoundingDecimalPlaces, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkUpdateInventory As System.Windows.Forms.CheckBox
    Friend WithEvents txtCurrentPayReceiptNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtFax As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtPostalCode As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtState As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtStreet As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtBusinessName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnOnlineSettings As System.Windows.Forms.Button
    Friend WithEvents btnTextMessageSettings As System.Windows.Forms.Button
    Friend WithEvents btnSetupTaxation As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents btnFooterPayReceipt As System.Windows.Forms.Button
    Friend WithEvents radDatePrintDMY As System.Windows.Forms.RadioButton
    Friend WithEvents numRoundingDecimalPlaces As System.Windows.Forms.NumericUpDown
    Friend WithEvents radDatePrintMDY As System.Windows.Forms.RadioButton
    Friend WithEvents btnSaveAndClose As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbFirstDayOfWeek As System.Windows.Forms.ComboBox
    Friend WithEvents btnFindPicture As System.Windows.Forms.Button
    Friend WithEvents cmbWorkdayLength As System.Windows.Forms.ComboBox
    Friend WithEvents cmbWorkdayStartTime As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents chkGradientBackground As System.Windows.Forms.CheckBox
    Friend WithEvents chkRoundedCorners As System.Windows.Forms.CheckBox
    Friend WithEvents chkAutoCreateSalesTickets As System.Windows.Forms.CheckBox
    Friend WithEvents txtCurrentSalesTicketNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents chkPrintSalesTickets As System.Windows.Forms.CheckBox
    Friend WithEvents chkUseEmployeeSchedule As System.Windows.Forms.CheckBox
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnTimeOffColor As System.Windows.Forms.Button
    Friend WithEvents btnPaymentProcessSettings As System.Windows.Forms.Button
    Friend WithEvents chkProcessCreditCards As System.Windows.Forms.CheckBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cmbScreenResolution As System.Windows.Forms.ComboBox
    Friend WithEvents chkUSBCashDrawer As System.Windows.Forms.CheckBox
    Friend WithEvents chkEnableLoyaltyPoints As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnEmailSettings As System.Windows.Forms.Button
    Friend WithEvents btnReminders As System.Windows.Forms.Button
    Friend WithEvents chkPrePopulateCustomerLists As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmbReceiptPrinter As System.Windows.Forms.ComboBox
    Friend WithEvents chkPrintReceipts As System.Windows.Forms.CheckBox
    Friend WithEvents btnTimeClockSettings As System.Windows.Forms.Button
    Friend WithEvents chkAutoSizeColumns As System.Windows.Forms.CheckBox
    Friend WithEvents chkColorTimeOff As System.Windows.Forms.CheckBox
    Friend WithEvents chkEnableReminders As System.Windows.Forms.CheckBox
    Friend WithEvents chkColorDayOff As System.Windows.Forms.CheckBox
    Friend WithEvents chkColorDayOff2 As System.Windows.Forms.CheckBox
    Friend WithEvents txtCurrentReturnNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents btnReturnFooter As System.Windows.Forms.Button
    Friend WithEvents btnApptOptions As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtAutoBackupLocation As System.Windows.Forms.TextBox
    Friend WithEvents btnFindAutoBackupLocation As System.Windows.Forms.Button
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents btnReceiptPrinterFooterSettings As System.Windows.Forms.Button
    Friend WithEvents btnLogos As System.Windows.Forms.Button
    Friend WithEvents btnAdditionalPayReceiptFields As System.Windows.Forms.Button
End Class
