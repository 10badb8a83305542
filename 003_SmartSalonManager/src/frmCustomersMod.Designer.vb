<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomersMod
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomersMod))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtStreet2 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.radGenderMale = New System.Windows.Forms.RadioButton
        Me.radGenderFemale = New System.Windows.Forms.RadioButton
        Me.cmbPreferredEmployee = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.radContactCellPhone = New System.Windows.Forms.RadioButton
        Me.radContactWorkPhone = New System.Windows.Forms.RadioButton
        Me.radContactHomePhone = New System.Windows.Forms.RadioButton
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtCellPhone = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtWorkPhone = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtHomePhone = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtPostalCode = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtState = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtCity = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtStreet = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmbCategory = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtLastName = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtFirstName = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.radSkinTypeDark = New System.Windows.Forms.RadioButton
        Me.radSkinTypeMedium = New System.Windows.Forms.RadioButton
        Me.radSkinTypeLight = New System.Windows.Forms.RadioButton
        Me.radSkinTypeFair = New System.Windows.Forms.RadioButton
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.radAgeGroupSenior = New System.Windows.Forms.RadioButton
        Me.radAgeGroupAdult = New System.Windows.Forms.RadioButton
        Me.radAgeGroupChild = New System.Windows.Forms.RadioButton
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.btnRererralInfo = New System.Windows.Forms.Button
        Me.dtChangeFirstVisitDate = New System.Windows.Forms.DateTimePicker
        Me.btnChangeFirstVisitDate = New System.Windows.Forms.Button
        Me.txtLastVisit = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtFirstVisit = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtServiceDiscount = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtProductDiscount = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.btnApptMsg = New System.Windows.Forms.Button
        Me.chkEnableCustomerApptMsg = New System.Windows.Forms.CheckBox
        Me.lblSpecialDay = New System.Windows.Forms.Label
        Me.dtSpecialDay = New System.Windows.Forms.DateTimePicker
        Me.lblAnniversary = New System.Windows.Forms.Label
        Me.dtAnniversary = New System.Windows.Forms.DateTimePicker
        Me.lblBirthday = New System.Windows.Forms.Label
        Me.dtBirthDay = New System.Windows.Forms.DateTimePicker
        Me.txtLoyaltyPoints = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.btnSendEmail = New System.Windows.Forms.Button
        Me.txtLastLogin = New System.Windows.Forms.TextBox
        Me.lblLastOnlineLogin = New System.Windows.Forms.Label
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.lblOnlinePassword = New System.Windows.Forms.Label
        Me.txtLID = New System.Windows.Forms.TextBox
        Me.lblOnlineLoginID = New System.Windows.Forms.Label
        Me.chkEnableOnline = New System.Windows.Forms.CheckBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.picMain = New System.Windows.Forms.PictureBox
        Me.btnTakePicture = New System.Windows.Forms.Button
        Me.radPictureAfter = New System.Windows.Forms.RadioButton
        Me.radPictureBefore = New System.Windows.Forms.RadioButton
        Me.radPictureMain = New System.Windows.Forms.RadioButton
        Me.lblPicAfter = New System.Windows.Forms.Label
        Me.lblPicBefore = New System.Windows.Forms.Label
        Me.lblPicMain = New System.Windows.Forms.Label
        Me.picAfter = New System.Windows.Forms.PictureBox
        Me.picBefore = New System.Windows.Forms.PictureBox
        Me.btnFindPicture = New System.Windows.Forms.Button
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnTanPackages = New System.Windows.Forms.Button
        Me.btnFormulas = New System.Windows.Forms.Button
        Me.btnPurchases = New System.Windows.Forms.Button
        Me.btnNotes = New System.Windows.Forms.Button
        Me.btnVisits = New System.Windows.Forms.Button
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.btnSaveAndClose = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnHelp = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.picMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAfter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBefore, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(433, 371)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(425, 345)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Personal"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtEmail)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.txtStreet2)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.cmbPreferredEmployee)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.radContactCellPhone)
        Me.GroupBox1.Controls.Add(Me.radContactWorkPhone)
        Me.GroupBox1.Controls.Add(Me.radContactHomePhone)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.txtCellPhone)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.txtWorkPhone)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.txtHomePhone)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtPostalCode)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtState)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtCity)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtStreet)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.cmbCategory)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtLastName)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtFirstName)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(403, 327)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(244, 291)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(143, 20)
        Me.txtEmail.TabIndex = 32
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(241, 274)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(73, 13)
        Me.Label14.TabIndex = 31
        Me.Label14.Text = "Email Address"
        '
        'txtStreet2
        '
        Me.txtStreet2.Location = New System.Drawing.Point(244, 88)
        Me.txtStreet2.Name = "txtStreet2"
        Me.txtStreet2.Size = New System.Drawing.Size(143, 20)
        Me.txtStreet2.TabIndex = 30
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(241, 71)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(44, 13)
        Me.Label12.TabIndex = 29
        Me.Label12.Text = "Street 2"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.radGenderMale)
        Me.GroupBox3.Controls.Add(Me.radGenderFemale)
        Me.GroupBox3.Location = New System.Drawing.Point(244, 173)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(143, 45)
        Me.GroupBox3.TabIndex = 28
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Gender"
        '
        'radGenderMale
        '
        Me.radGenderMale.AutoSize = True
        Me.radGenderMale.Location = New System.Drawing.Point(81, 17)
        Me.radGenderMale.Name = "radGenderMale"
        Me.radGenderMale.Size = New System.Drawing.Size(48, 17)
        Me.radGenderMale.TabIndex = 1
        Me.radGenderMale.TabStop = True
        Me.radGenderMale.Text = "Male"
        Me.radGenderMale.UseVisualStyleBackColor = True
        '
        'radGenderFemale
        '
        Me.radGenderFemale.AutoSize = True
        Me.radGenderFemale.Checked = True
        Me.radGenderFemale.Location = New System.Drawing.Point(7, 19)
        Me.radGenderFemale.Name = "radGenderFemale"
        Me.radGenderFemale.Size = New System.Drawing.Size(59, 17)
        Me.radGenderFemale.TabIndex = 0
        Me.radGenderFemale.TabStop = True
        Me.radGenderFemale.Text = "Female"
        Me.radGenderFemale.UseVisualStyleBackColor = True
        '
        'cmbPreferredEmployee
        '
        Me.cmbPreferredEmployee.FormattingEnabled = True
        Me.cmbPreferredEmployee.Location = New System.Drawing.Point(244, 238)
        Me.cmbPreferredEmployee.Name = "cmbPreferredEmployee"
        Me.cmbPreferredEmployee.Size = New System.Drawing.Size(143, 21)
        Me.cmbPreferredEmployee.TabIndex = 27
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(241, 221)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(99, 13)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "Preferred Employee"
        '
        'radContactCellPhone
        '
        Me.radContactCellPhone.AutoSize = True
        Me.radContactCellPhone.Location = New System.Drawing.Point(126, 298)
        Me.radContactCellPhone.Name = "radContactCellPhone"
        Me.radContactCellPhone.Size = New System.Drawing.Size(14, 13)
        Me.radContactCellPhone.TabIndex = 23
        Me.radContactCellPhone.TabStop = True
        Me.radContactCellPhone.UseVisualStyleBackColor = True
        '
        'radContactWorkPhone
        '
        Me.radContactWorkPhone.AutoSize = True
        Me.radContactWorkPhone.Location = New System.Drawing.Point(126, 246)
        Me.radContactWorkPhone.Name = "radContactWorkPhone"
        Me.radContactWorkPhone.Size = New System.Drawing.Size(14, 13)
        Me.radContactWorkPhone.TabIndex = 22
        Me.radContactWorkPhone.TabStop = True
        Me.radContactWorkPhone.UseVisualStyleBackColor = True
        '
        'radContactHomePhone
        '
        Me.radContactHomePhone.AutoSize = True
        Me.radContactHomePhone.Location = New System.Drawing.Point(127, 192)
        Me.radContactHomePhone.Name = "radContactHomePhone"
        Me.radContactHomePhone.Size = New System.Drawing.Size(14, 13)
        Me.radContactHomePhone.TabIndex = 21
        Me.radContactHomePhone.TabStop = True
        Me.radContactHomePhone.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(124, 173)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(78, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Contact Phone"
        '
        'txtCellPhone
        '
        Me.txtCellPhone.Location = New System.Drawing.Point(10, 291)
        Me.txtCellPhone.Name = "txtCellPhone"
        Me.txtCellPhone.Size = New System.Drawing.Size(100, 20)
        Me.txtCellPhone.TabIndex = 19
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(7, 274)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 13)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Cell Phone"
        '
        'txtWorkPhone
        '
        Me.txtWorkPhone.Location = New System.Drawing.Point(10, 243)
        Me.txtWorkPhone.Name = "txtWorkPhone"
        Me.txtWorkPhone.Size = New System.Drawing.Size(100, 20)
        Me.txtWorkPhone.TabIndex = 17
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(7, 226)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Work Phone"
        '
        'txtHomePhone
        '
        Me.txtHomePhone.Location = New System.Drawing.Point(10, 190)
        Me.txtHomePhone.Name = "txtHomePhone"
        Me.txtHomePhone.Size = New System.Drawing.Size(100, 20)
        Me.txtHomePhone.TabIndex = 15
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(7, 173)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(69, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Home Phone"
        '
        'txtPostalCode
        '
        Me.txtPostalCode.Location = New System.Drawing.Point(244, 139)
        Me.txtPostalCode.Name = "txtPostalCode"
        Me.txtPostalCode.Size = New System.Drawing.Size(143, 20)
        Me.txtPostalCode.TabIndex = 13
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(241, 122)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Postal Code"
        '
        'txtState
        '
        Me.txtState.Location = New System.Drawing.Point(126, 139)
        Me.txtState.Name = "txtState"
        Me.txtState.Size = New System.Drawing.Size(100, 20)
        Me.txtState.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(123, 122)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "State"
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(10, 139)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(100, 20)
        Me.txtCity.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(7, 122)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "City"
        '
        'txtStreet
        '
        Me.txtStreet.Location = New System.Drawing.Point(10, 88)
        Me.txtStreet.Name = "txtStreet"
        Me.txtStreet.Size = New System.Drawing.Size(216, 20)
        Me.txtStreet.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Street"
        '
        'cmbCategory
        '
        Me.cmbCategory.FormattingEnabled = True
        Me.cmbCategory.Location = New System.Drawing.Point(244, 37)
        Me.cmbCategory.Name = "cmbCategory"
        Me.cmbCategory.Size = New System.Drawing.Size(143, 21)
        Me.cmbCategory.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(241, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Category"
        '
        'txtLastName
        '
        Me.txtLastName.Location = New System.Drawing.Point(126, 37)
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.Size = New System.Drawing.Size(100, 20)
        Me.txtLastName.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(123, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Last Name"
        '
        'txtFirstName
        '
        Me.txtFirstName.Location = New System.Drawing.Point(10, 37)
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Size = New System.Drawing.Size(100, 20)
        Me.txtFirstName.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "First Name"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Controls.Add(Me.GroupBox7)
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(425, 345)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Miscellaneous"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.radSkinTypeDark)
        Me.GroupBox8.Controls.Add(Me.radSkinTypeMedium)
        Me.GroupBox8.Controls.Add(Me.radSkinTypeLight)
        Me.GroupBox8.Controls.Add(Me.radSkinTypeFair)
        Me.GroupBox8.Location = New System.Drawing.Point(201, 266)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(218, 73)
        Me.GroupBox8.TabIndex = 3
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Skin Type"
        '
        'radSkinTypeDark
        '
        Me.radSkinTypeDark.AutoSize = True
        Me.radSkinTypeDark.Location = New System.Drawing.Point(119, 42)
        Me.radSkinTypeDark.Name = "radSkinTypeDark"
        Me.radSkinTypeDark.Size = New System.Drawing.Size(48, 17)
        Me.radSkinTypeDark.TabIndex = 26
        Me.radSkinTypeDark.TabStop = True
        Me.radSkinTypeDark.Text = "Dark"
        Me.radSkinTypeDark.UseVisualStyleBackColor = True
        '
        'radSkinTypeMedium
        '
        Me.radSkinTypeMedium.AutoSize = True
        Me.radSkinTypeMedium.Location = New System.Drawing.Point(119, 19)
        Me.radSkinTypeMedium.Name = "radSkinTypeMedium"
        Me.radSkinTypeMedium.Size = New System.Drawing.Size(62, 17)
        Me.radSkinTypeMedium.TabIndex = 25
        Me.radSkinTypeMedium.TabStop = True
        Me.radSkinTypeMedium.Text = "Medium"
        Me.radSkinTypeMedium.UseVisualStyleBackColor = True
        '
        'radSkinTypeLight
        '
        Me.radSkinTypeLight.AutoSize = True
        Me.radSkinTypeLight.Location = New System.Drawing.Point(13, 42)
        Me.radSkinTypeLight.Name = "radSkinTypeLight"
        Me.radSkinTypeLight.Size = New System.Drawing.Size(48, 17)
        Me.radSkinTypeLight.TabIndex = 24
        Me.radSkinTypeLight.TabStop = True
        Me.radSkinTypeLight.Text = "Light"
        Me.radSkinTypeLight.UseVisualStyleBackColor = True
        '
        'radSkinTypeFair
        '
        Me.radSkinTypeFair.AutoSize = True
        Me.radSkinTypeFair.Location = New System.Drawing.Point(13, 19)
        Me.radSkinTypeFair.Name = "radSkinTypeFair"
        Me.radSkinTypeFair.Size = New System.Drawing.Size(42, 17)
        Me.radSkinTypeFair.TabIndex = 23
        Me.radSkinTypeFair.TabStop = True
        Me.radSkinTypeFair.Text = "Fair"
        Me.radSkinTypeFair.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.radAgeGroupSenior)
        Me.GroupBox7.Controls.Add(Me.radAgeGroupAdult)
        Me.GroupBox7.Controls.Add(Me.radAgeGroupChild)
        Me.GroupBox7.Location = New System.Drawing.Point(3, 266)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(149, 73)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Age Group"
        '
        'radAgeGroupSenior
        '
        Me.radAgeGroupSenior.AutoSize = True
        Me.radAgeGroupSenior.Location = New System.Drawing.Point(74, 19)
        Me.radAgeGroupSenior.Name = "radAgeGroupSenior"
        Me.radAgeGroupSenior.Size = New System.Drawing.Size(55, 17)
        Me.radAgeGroupSenior.TabIndex = 24
        Me.radAgeGroupSenior.TabStop = True
        Me.radAgeGroupSenior.Text = "Senior"
        Me.radAgeGroupSenior.UseVisualStyleBackColor = True
        '
        'radAgeGroupAdult
        '
        Me.radAgeGroupAdult.AutoSize = True
        Me.radAgeGroupAdult.Location = New System.Drawing.Point(6, 42)
        Me.radAgeGroupAdult.Name = "radAgeGroupAdult"
        Me.radAgeGroupAdult.Size = New System.Drawing.Size(49, 17)
        Me.radAgeGroupAdult.TabIndex = 23
        Me.radAgeGroupAdult.TabStop = True
        Me.radAgeGroupAdult.Text = "Adult"
        Me.radAgeGroupAdult.UseVisualStyleBackColor = True
        '
        'radAgeGroupChild
        '
        Me.radAgeGroupChild.AutoSize = True
        Me.radAgeGroupChild.Location = New System.Drawing.Point(6, 19)
        Me.radAgeGroupChild.Name = "radAgeGroupChild"
        Me.radAgeGroupChild.Size = New System.Drawing.Size(48, 17)
        Me.radAgeGroupChild.TabIndex = 22
        Me.radAgeGroupChild.TabStop = True
        Me.radAgeGroupChild.Text = "Child"
        Me.radAgeGroupChild.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.btnRererralInfo)
        Me.GroupBox5.Controls.Add(Me.dtChangeFirstVisitDate)
        Me.GroupBox5.Controls.Add(Me.btnChangeFirstVisitDate)
        Me.GroupBox5.Controls.Add(Me.txtLastVisit)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.txtFirstVisit)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.txtServiceDiscount)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.txtProductDiscount)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.btnApptMsg)
        Me.GroupBox5.Controls.Add(Me.chkEnableCustomerApptMsg)
        Me.GroupBox5.Controls.Add(Me.lblSpecialDay)
        Me.GroupBox5.Controls.Add(Me.dtSpecialDay)
        Me.GroupBox5.Controls.Add(Me.lblAnniversary)
        Me.GroupBox5.Controls.Add(Me.dtAnniversary)
        Me.GroupBox5.Controls.Add(Me.lblBirthday)
        Me.GroupBox5.Controls.Add(Me.dtBirthDay)
        Me.GroupBox5.Controls.Add(Me.txtLoyaltyPoints)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(413, 257)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        '
        'btnRererralInfo
        '
        Me.btnRererralInfo.Location = New System.Drawing.Point(285, 121)
        Me.btnRererralInfo.Name = "btnRererralInfo"
        Me.btnRererralInfo.Size = New System.Drawing.Size(122, 28)
        Me.btnRererralInfo.TabIndex = 190
        Me.btnRererralInfo.Text = "Referral Info"
        Me.btnRererralInfo.UseVisualStyleBackColor = True
        '
        'dtChangeFirstVisitDate
        '
        Me.dtChangeFirstVisitDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtChangeFirstVisitDate.Location = New System.Drawing.Point(270, 221)
        Me.dtChangeFirstVisitDate.Name = "dtChangeFirstVisitDate"
        Me.dtChangeFirstVisitDate.Size = New System.Drawing.Size(137, 20)
        Me.dtChangeFirstVisitDate.TabIndex = 189
        Me.dtChangeFirstVisitDate.Visible = False
        '
        'btnChangeFirstVisitDate
        '
        Me.btnChangeFirstVisitDate.Location = New System.Drawing.Point(266, 182)
        Me.btnChangeFirstVisitDate.Name = "btnChangeFirstVisitDate"
        Me.btnChangeFirstVisitDate.Size = New System.Drawing.Size(141, 28)
        Me.btnChangeFirstVisitDate.TabIndex = 188
        Me.btnChangeFirstVisitDate.Text = "Change First Visit Date"
        Me.btnChangeFirstVisitDate.UseVisualStyleBackColor = True
        Me.btnChangeFirstVisitDate.Visible = False
        '
        'txtLastVisit
        '
        Me.txtLastVisit.Location = New System.Drawing.Point(148, 224)
        Me.txtLastVisit.Name = "txtLastVisit"
        Me.txtLastVisit.ReadOnly = True
        Me.txtLastVisit.Size = New System.Drawing.Size(106, 20)
        Me.txtLastVisit.TabIndex = 187
        Me.txtLastVisit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(145, 208)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(49, 13)
        Me.Label20.TabIndex = 186
        Me.Label20.Text = "Last Visit"
        '
        'txtFirstVisit
        '
        Me.txtFirstVisit.Location = New System.Drawing.Point(11, 224)
        Me.txtFirstVisit.Name = "txtFirstVisit"
        Me.txtFirstVisit.ReadOnly = True
        Me.txtFirstVisit.Size = New System.Drawing.Size(106, 20)
        Me.txtFirstVisit.TabIndex = 185
        Me.txtFirstVisit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(8, 208)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(48, 13)
        Me.Label19.TabIndex = 184
        Me.Label19.Text = "First Visit"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(145, 182)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(15, 13)
        Me.Label17.TabIndex = 177
        Me.Label17.Text = "%"
        '
        'txtServiceDiscount
        '
        Me.txtServiceDiscount.Location = New System.Drawing.Point(104, 179)
        Me.txtServiceDiscount.Name = "txtServiceDiscount"
        Me.txtServiceDiscount.Size = New System.Drawing.Size(43, 20)
        Me.txtServiceDiscount.TabIndex = 176
        Me.txtServiceDiscount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(102, 163)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(93, 13)
        Me.Label18.TabIndex = 175
        Me.Label18.Text = "Services Discount"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(51, 182)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(15, 13)
        Me.Label16.TabIndex = 174
        Me.Label16.Text = "%"
        '
        'txtProductDiscount
        '
        Me.txtProductDiscount.Location = New System.Drawing.Point(10, 179)
        Me.txtProductDiscount.Name = "txtProductDiscount"
        Me.txtProductDiscount.Size = New System.Drawing.Size(43, 20)
        Me.txtProductDiscount.TabIndex = 173
        Me.txtProductDiscount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(8, 163)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(94, 13)
        Me.Label15.TabIndex = 172
        Me.Label15.Text = "Products Discount"
        '
        'btnApptMsg
        '
        Me.btnApptMsg.Location = New System.Drawing.Point(169, 121)
        Me.btnApptMsg.Name = "btnApptMsg"
        Me.btnApptMsg.Size = New System.Drawing.Size(110, 28)
        Me.btnApptMsg.TabIndex = 171
        Me.btnApptMsg.Text = "Appt Message"
        Me.btnApptMsg.UseVisualStyleBackColor = True
        Me.btnApptMsg.Visible = False
        '
        'chkEnableCustomerApptMsg
        '
        Me.chkEnableCustomerApptMsg.AutoSize = True
        Me.chkEnableCustomerApptMsg.Location = New System.Drawing.Point(11, 132)
        Me.chkEnableCustomerApptMsg.Name = "chkEnableCustomerApptMsg"
        Me.chkEnableCustomerApptMsg.Size = New System.Drawing.Size(159, 17)
        Me.chkEnableCustomerApptMsg.TabIndex = 170
        Me.chkEnableCustomerApptMsg.Text = "Enable Client Appt Message"
        Me.chkEnableCustomerApptMsg.UseVisualStyleBackColor = True
        '
        'lblSpecialDay
        '
        Me.lblSpecialDay.AutoSize = True
        Me.lblSpecialDay.Location = New System.Drawing.Point(8, 69)
        Me.lblSpecialDay.Name = "lblSpecialDay"
        Me.lblSpecialDay.Size = New System.Drawing.Size(64, 13)
        Me.lblSpecialDay.TabIndex = 169
        Me.lblSpecialDay.Text = "Special Day"
        '
        'dtSpecialDay
        '
        Me.dtSpecialDay.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtSpecialDay.Location = New System.Drawing.Point(10, 85)
        Me.dtSpecialDay.Name = "dtSpecialDay"
        Me.dtSpecialDay.Size = New System.Drawing.Size(137, 20)
        Me.dtSpecialDay.TabIndex = 168
        '
        'lblAnniversary
        '
        Me.lblAnniversary.AutoSize = True
        Me.lblAnniversary.Location = New System.Drawing.Point(166, 14)
        Me.lblAnniversary.Name = "lblAnniversary"
        Me.lblAnniversary.Size = New System.Drawing.Size(62, 13)
        Me.lblAnniversary.TabIndex = 167
        Me.lblAnniversary.Text = "Anniversary"
        '
        'dtAnniversary
        '
        Me.dtAnniversary.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtAnniversary.Location = New System.Drawing.Point(168, 30)
        Me.dtAnniversary.Name = "dtAnniversary"
        Me.dtAnniversary.Size = New System.Drawing.Size(137, 20)
        Me.dtAnniversary.TabIndex = 166
        '
        'lblBirthday
        '
        Me.lblBirthday.AutoSize = True
        Me.lblBirthday.Location = New System.Drawing.Point(7, 14)
        Me.lblBirthday.Name = "lblBirthday"
        Me.lblBirthday.Size = New System.Drawing.Size(45, 13)
        Me.lblBirthday.TabIndex = 165
        Me.lblBirthday.Text = "Birthday"
        '
        'dtBirthDay
        '
        Me.dtBirthDay.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtBirthDay.Location = New System.Drawing.Point(9, 30)
        Me.dtBirthDay.Name = "dtBirthDay"
        Me.dtBirthDay.Size = New System.Drawing.Size(137, 20)
        Me.dtBirthDay.TabIndex = 164
        '
        'txtLoyaltyPoints
        '
        Me.txtLoyaltyPoints.Location = New System.Drawing.Point(168, 88)
        Me.txtLoyaltyPoints.Name = "txtLoyaltyPoints"
        Me.txtLoyaltyPoints.ReadOnly = True
        Me.txtLoyaltyPoints.Size = New System.Drawing.Size(106, 20)
        Me.txtLoyaltyPoints.TabIndex = 160
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(165, 72)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(109, 13)
        Me.Label22.TabIndex = 159
        Me.Label22.Text = "Current Loyalty Points"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(425, 345)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Pictures/Online"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.btnSendEmail)
        Me.GroupBox6.Controls.Add(Me.txtLastLogin)
        Me.GroupBox6.Controls.Add(Me.lblLastOnlineLogin)
        Me.GroupBox6.Controls.Add(Me.txtPassword)
        Me.GroupBox6.Controls.Add(Me.lblOnlinePassword)
        Me.GroupBox6.Controls.Add(Me.txtLID)
        Me.GroupBox6.Controls.Add(Me.lblOnlineLoginID)
        Me.GroupBox6.Controls.Add(Me.chkEnableOnline)
        Me.GroupBox6.Location = New System.Drawing.Point(3, 191)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(413, 151)
        Me.GroupBox6.TabIndex = 17
        Me.GroupBox6.TabStop = False
        '
        'btnSendEmail
        '
        Me.btnSendEmail.Image = My.Resources.Resources.email
        Me.btnSendEmail.Location = New System.Drawing.Point(168, 96)
        Me.btnSendEmail.Name = "btnSendEmail"
        Me.btnSendEmail.Size = New System.Drawing.Size(122, 39)
        Me.btnSendEmail.TabIndex = 114
        Me.btnSendEmail.Text = "Send Email"
        Me.btnSendEmail.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSendEmail.UseVisualStyleBackColor = True
        '
        'txtLastLogin
        '
        Me.txtLastLogin.Location = New System.Drawing.Point(9, 112)
        Me.txtLastLogin.Name = "txtLastLogin"
        Me.txtLastLogin.ReadOnly = True
        Me.txtLastLogin.Size = New System.Drawing.Size(137, 20)
        Me.txtLastLogin.TabIndex = 113
        Me.txtLastLogin.Visible = False
        '
        'lblLastOnlineLogin
        '
        Me.lblLastOnlineLogin.AutoSize = True
        Me.lblLastOnlineLogin.Location = New System.Drawing.Point(6, 96)
        Me.lblLastOnlineLogin.Name = "lblLastOnlineLogin"
        Me.lblLastOnlineLogin.Size = New System.Drawing.Size(89, 13)
        Me.lblLastOnlineLogin.TabIndex = 112
        Me.lblLastOnlineLogin.Text = "Last Online Login"
        Me.lblLastOnlineLogin.Visible = False
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(169, 63)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(137, 20)
        Me.txtPassword.TabIndex = 111
        Me.txtPassword.Visible = False
        '
        'lblOnlinePassword
        '
        Me.lblOnlinePassword.AutoSize = True
        Me.lblOnlinePassword.Location = New System.Drawing.Point(166, 47)
        Me.lblOnlinePassword.Name = "lblOnlinePassword"
        Me.lblOnlinePassword.Size = New System.Drawing.Size(86, 13)
        Me.lblOnlinePassword.TabIndex = 110
        Me.lblOnlinePassword.Text = "Online Password"
        Me.lblOnlinePassword.Visible = False
        '
        'txtLID
        '
        Me.txtLID.Location = New System.Drawing.Point(9, 63)
        Me.txtLID.Name = "txtLID"
        Me.txtLID.Size = New System.Drawing.Size(137, 20)
        Me.txtLID.TabIndex = 109
        Me.txtLID.Visible = False
        '
        'lblOnlineLoginID
        '
        Me.lblOnlineLoginID.AutoSize = True
        Me.lblOnlineLoginID.Location = New System.Drawing.Point(6, 47)
        Me.lblOnlineLoginID.Name = "lblOnlineLoginID"
        Me.lblOnlineLoginID.Size = New System.Drawing.Size(77, 13)
        Me.lblOnlineLoginID.TabIndex = 108
        Me.lblOnlineLoginID.Text = "Online LoginID"
        Me.lblOnlineLoginID.Visible = False
        '
        'chkEnableOnline
        '
        Me.chkEnableOnline.AutoSize = True
        Me.chkEnableOnline.Location = New System.Drawing.Point(7, 20)
        Me.chkEnableOnline.Name = "chkEnableOnline"
        Me.chkEnableOnline.Size = New System.Drawing.Size(121, 17)
        Me.chkEnableOnline.TabIndex = 0
        Me.chkEnableOnline.Text = "Enable Online Login"
        Me.chkEnableOnline.UseVisualStyleBackColor = True
        Me.chkEnableOnline.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.picMain)
        Me.GroupBox4.Controls.Add(Me.btnTakePicture)
        Me.GroupBox4.Controls.Add(Me.radPictureAfter)
        Me.GroupBox4.Controls.Add(Me.radPictureBefore)
        Me.GroupBox4.Controls.Add(Me.radPictureMain)
        Me.GroupBox4.Controls.Add(Me.lblPicAfter)
        Me.GroupBox4.Controls.Add(Me.lblPicBefore)
        Me.GroupBox4.Controls.Add(Me.lblPicMain)
        Me.GroupBox4.Controls.Add(Me.picAfter)
        Me.GroupBox4.Controls.Add(Me.picBefore)
        Me.GroupBox4.Controls.Add(Me.btnFindPicture)
        Me.GroupBox4.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(419, 182)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        '
        'picMain
        '
        Me.picMain.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picMain.Location = New System.Drawing.Point(92, 31)
        Me.picMain.Name = "picMain"
        Me.picMain.Size = New System.Drawing.Size(100, 80)
        Me.picMain.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMain.TabIndex = 174
        Me.picMain.TabStop = False
        '
        'btnTakePicture
        '
        Me.btnTakePicture.Image = My.Resources.Resources.web_camera
        Me.btnTakePicture.Location = New System.Drawing.Point(256, 117)
        Me.btnTakePicture.Name = "btnTakePicture"
        Me.btnTakePicture.Size = New System.Drawing.Size(148, 41)
        Me.btnTakePicture.TabIndex = 172
        Me.btnTakePicture.Text = "Take Picture"
        Me.btnTakePicture.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnTakePicture.UseVisualStyleBackColor = True
        '
        'radPictureAfter
        '
        Me.radPictureAfter.AutoSize = True
        Me.radPictureAfter.Location = New System.Drawing.Point(9, 77)
        Me.radPictureAfter.Name = "radPictureAfter"
        Me.radPictureAfter.Size = New System.Drawing.Size(47, 17)
        Me.radPictureAfter.TabIndex = 171
        Me.radPictureAfter.Text = "After"
        Me.radPictureAfter.UseVisualStyleBackColor = True
        '
        'radPictureBefore
        '
        Me.radPictureBefore.AutoSize = True
        Me.radPictureBefore.Location = New System.Drawing.Point(9, 54)
        Me.radPictureBefore.Name = "radPictureBefore"
        Me.radPictureBefore.Size = New System.Drawing.Size(56, 17)
        Me.radPictureBefore.TabIndex = 170
        Me.radPictureBefore.Text = "Before"
        Me.radPictureBefore.UseVisualStyleBackColor = True
        '
        'radPictureMain
        '
        Me.radPictureMain.AutoSize = True
        Me.radPictureMain.Checked = True
        Me.radPictureMain.Location = New System.Drawing.Point(9, 31)
        Me.radPictureMain.Name = "radPictureMain"
        Me.radPictureMain.Size = New System.Drawing.Size(48, 17)
        Me.radPictureMain.TabIndex = 169
        Me.radPictureMain.TabStop = True
        Me.radPictureMain.Text = "Main"
        Me.radPictureMain.UseVisualStyleBackColor = True
        '
        'lblPicAfter
        '
        Me.lblPicAfter.AutoSize = True
        Me.lblPicAfter.Location = New System.Drawing.Point(301, 15)
        Me.lblPicAfter.Name = "lblPicAfter"
        Me.lblPicAfter.Size = New System.Drawing.Size(29, 13)
        Me.lblPicAfter.TabIndex = 159
        Me.lblPicAfter.Text = "After"
        '
        'lblPicBefore
        '
        Me.lblPicBefore.AutoSize = True
        Me.lblPicBefore.Location = New System.Drawing.Point(89, 16)
        Me.lblPicBefore.Name = "lblPicBefore"
        Me.lblPicBefore.Size = New System.Drawing.Size(30, 13)
        Me.lblPicBefore.TabIndex = 158
        Me.lblPicBefore.Text = "Main"
        '
        'lblPicMain
        '
        Me.lblPicMain.AutoSize = True
        Me.lblPicMain.Location = New System.Drawing.Point(198, 16)
        Me.lblPicMain.Name = "lblPicMain"
        Me.lblPicMain.Size = New System.Drawing.Size(38, 13)
        Me.lblPicMain.TabIndex = 157
        Me.lblPicMain.Text = "Before"
        '
        'picAfter
        '
        Me.picAfter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picAfter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picAfter.Location = New System.Drawing.Point(304, 31)
        Me.picAfter.Name = "picAfter"
        Me.picAfter.Size = New System.Drawing.Size(100, 80)
        Me.picAfter.TabIndex = 154
        Me.picAfter.TabStop = False
        '
        'picBefore
        '
        Me.picBefore.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picBefore.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picBefore.Location = New System.Drawing.Point(198, 31)
        Me.picBefore.Name = "picBefore"
        Me.picBefore.Size = New System.Drawing.Size(100, 80)
        Me.picBefore.TabIndex = 153
        Me.picBefore.TabStop = False
        '
        'btnFindPicture
        '
        Me.btnFindPicture.Image = My.Resources.Resources.find
        Me.btnFindPicture.Location = New System.Drawing.Point(92, 117)
        Me.btnFindPicture.Name = "btnFindPicture"
        Me.btnFindPicture.Size = New System.Drawing.Size(156, 41)
        Me.btnFindPicture.TabIndex = 151
        Me.btnFindPicture.Text = "Find Picture"
        Me.btnFindPicture.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindPicture.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(425, 345)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Formulas/Visits/Purchases/Notes"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnTanPackages)
        Me.GroupBox2.Controls.Add(Me.btnFormulas)
        Me.GroupBox2.Controls.Add(Me.btnPurchases)
        Me.GroupBox2.Controls.Add(Me.btnNotes)
        Me.GroupBox2.Controls.Add(Me.btnVisits)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(418, 338)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'btnTanPackages
        '
        Me.btnTanPackages.Image = My.Resources.Resources._0182_cabinet_open
        Me.btnTanPackages.Location = New System.Drawing.Point(6, 278)
        Me.btnTanPackages.Name = "btnTanPackages"
        Me.btnTanPackages.Size = New System.Drawing.Size(406, 60)
        Me.btnTanPackages.TabIndex = 160
        Me.btnTanPackages.Text = "Tan Packages"
        Me.btnTanPackages.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnTanPackages.UseVisualStyleBackColor = True
        '
        'btnFormulas
        '
        Me.btnFormulas.Image = My.Resources.Resources._0141_task_search
        Me.btnFormulas.Location = New System.Drawing.Point(6, 17)
        Me.btnFormulas.Name = "btnFormulas"
        Me.btnFormulas.Size = New System.Drawing.Size(406, 60)
        Me.btnFormulas.TabIndex = 158
        Me.btnFormulas.Text = "Formulas"
        Me.btnFormulas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFormulas.UseVisualStyleBackColor = True
        '
        'btnPurchases
        '
        Me.btnPurchases.Image = My.Resources.Resources._0141_task_search
        Me.btnPurchases.Location = New System.Drawing.Point(6, 149)
        Me.btnPurchases.Name = "btnPurchases"
        Me.btnPurchases.Size = New System.Drawing.Size(406, 60)
        Me.btnPurchases.TabIndex = 156
        Me.btnPurchases.Text = "Purchases"
        Me.btnPurchases.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPurchases.UseVisualStyleBackColor = True
        '
        'btnNotes
        '
        Me.btnNotes.Image = My.Resources.Resources.document2
        Me.btnNotes.Location = New System.Drawing.Point(6, 215)
        Me.btnNotes.Name = "btnNotes"
        Me.btnNotes.Size = New System.Drawing.Size(406, 60)
        Me.btnNotes.TabIndex = 157
        Me.btnNotes.Text = "Notes"
        Me.btnNotes.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnNotes.UseVisualStyleBackColor = True
        '
        'btnVisits
        '
        Me.btnVisits.Image = My.Resources.Resources._0141_task_search
        Me.btnVisits.Location = New System.Drawing.Point(6, 83)
        Me.btnVisits.Name = "btnVisits"
        Me.btnVisits.Size = New System.Drawing.Size(406, 60)
        Me.btnVisits.TabIndex = 155
        Me.btnVisits.Text = "Visits"
        Me.btnVisits.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnVisits.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.clients
        Me.PictureBox2.Location = New System.Drawing.Point(12, 389)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(60, 50)
        Me.PictureBox2.TabIndex = 151
        Me.PictureBox2.TabStop = False
        '
        'btnSaveAndClose
        '
        Me.btnSaveAndClose.Image = My.Resources.Resources.ok
        Me.btnSaveAndClose.Location = New System.Drawing.Point(245, 389)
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
        Me.btnClose.Location = New System.Drawing.Point(348, 389)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(97, 41)
        Me.btnClose.TabIndex = 149
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnHelp
        '
        Me.btnHelp.Image = My.Resources.Resources._1008_help
        Me.btnHelp.Location = New System.Drawing.Point(78, 389)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(162, 41)
        Me.btnHelp.TabIndex = 158
        Me.btnHelp.Text = "Help"
        Me.btnHelp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnHelp.UseVisualStyleBackColor = True
        '
        'frmCustomersMod
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(451, 443)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.btnSaveAndClose)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCustomersMod"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmCustomersMod2"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.picMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAfter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBefore, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtLastName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtFirstName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbCategory As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbPreferredEmployee As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents radContactCellPhone As System.Windows.Forms.RadioButton
    Friend WithEvents radContactWorkPhone As System.Windows.Forms.RadioButton
    Friend WithEvents radContactHomePhone As System.Windows.Forms.RadioButton
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtCellPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtWorkPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtHomePhone As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtPostalCode As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtState As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtStreet As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents radGenderMale As System.Windows.Forms.RadioButton
    Friend WithEvents radGenderFemale As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents txtLoyaltyPoints As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents btnFormulas As System.Windows.Forms.Button
    Friend WithEvents btnNotes As System.Windows.Forms.Button
    Friend WithEvents btnPurchases As System.Windows.Forms.Button
    Friend WithEvents btnVisits As System.Windows.Forms.Button
    Friend WithEvents lblSpecialDay As System.Windows.Forms.Label
    Friend WithEvents dtSpecialDay As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblAnniversary As System.Windows.Forms.Label
    Friend WithEvents dtAnniversary As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblBirthday As System.Windows.Forms.Label
    Friend WithEvents dtBirthDay As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnSaveAndClose As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents txtStreet2 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents btnFindPicture As System.Windows.Forms.Button
    Friend WithEvents picAfter As System.Windows.Forms.PictureBox
    Friend WithEvents picBefore As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents btnSendEmail As System.Windows.Forms.Button
    Friend WithEvents txtLastLogin As System.Windows.Forms.TextBox
    Friend WithEvents lblLastOnlineLogin As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents lblOnlinePassword As System.Windows.Forms.Label
    Friend WithEvents txtLID As System.Windows.Forms.TextBox
    Friend WithEvents lblOnlineLoginID As System.Windows.Forms.Label
    Friend WithEvents chkEnableOnline As System.Windows.Forms.CheckBox
    Friend WithEvents lblPicAfter As System.Windows.Forms.Label
    Friend WithEvents lblPicBefore As System.Windows.Forms.Label
    Friend WithEvents lblPicMain As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents chkEnableCustomerApptMsg As System.Windows.Forms.CheckBox
    Friend WithEvents btnApptMsg As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtServiceDiscount As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtProductDiscount As System.Windows.Forms.TextBox
    Friend WithEvents btnTakePicture As System.Windows.Forms.Button
    Friend WithEvents radPictureAfter As System.Windows.Forms.RadioButton
    Friend WithEvents radPictureBefore As System.Windows.Forms.RadioButton
    Friend WithEvents radPictureMain As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents dtChangeFirstVisitDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnChangeFirstVisitDate As System.Windows.Forms.Button
    Friend WithEvents txtLastVisit As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtFirstVisit As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents radAgeGroupSenior As System.Windows.Forms.RadioButton
    Friend WithEvents radAgeGroupAdult As System.Windows.Forms.RadioButton
    Friend WithEvents radAgeGroupChild As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents radSkinTypeDark As System.Windows.Forms.RadioButton
    Friend WithEvents radSkinTypeMedium As System.Windows.Forms.RadioButton
    Friend WithEvents radSkinTypeLight As System.Windows.Forms.RadioButton
    Friend WithEvents radSkinTypeFair As System.Windows.Forms.RadioButton
    Friend WithEvents picMain As System.Windows.Forms.PictureBox
    Friend WithEvents btnRererralInfo As System.Windows.Forms.Button
    Friend WithEvents btnTanPackages As System.Windows.Forms.Button
    Friend WithEvents btnHelp As System.Windows.Forms.Button
End Class
