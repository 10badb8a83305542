<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmployeesMod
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

        Me.lblFirstName = New System.Windows.Forms.Label
        Me.txtFirstName = New System.Windows.Forms.TextBox
        Me.lblMiddleInitial = New System.Windows.Forms.Label
        Me.txtMiddleInitial = New System.Windows.Forms.TextBox
        Me.lblLastName = New System.Windows.Forms.Label
        Me.txtLastName = New System.Windows.Forms.TextBox
        Me.lblAddress = New System.Windows.Forms.Label
        Me.txtAddress = New System.Windows.Forms.TextBox
        Me.lblCity = New System.Windows.Forms.Label
        Me.txtCity = New System.Windows.Forms.TextBox
        Me.lblState = New System.Windows.Forms.Label
        Me.txtState = New System.Windows.Forms.TextBox
        Me.lblPostalCode = New System.Windows.Forms.Label
        Me.txtPostalCode = New System.Windows.Forms.TextBox
        Me.lblHomePhone = New System.Windows.Forms.Label
        Me.txtHomePhone = New System.Windows.Forms.TextBox
        Me.lblCellPhone = New System.Windows.Forms.Label
        Me.txtCellPhone = New System.Windows.Forms.TextBox
        Me.lblEmail = New System.Windows.Forms.Label
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.lblJobTitle = New System.Windows.Forms.Label
        Me.txtJobTitle = New System.Windows.Forms.TextBox
        Me.lblServiceCommission = New System.Windows.Forms.Label
        Me.txtServiceCommission = New System.Windows.Forms.TextBox
        Me.lblProductCommission = New System.Windows.Forms.Label
        Me.txtProductCommission = New System.Windows.Forms.TextBox
        Me.lblLoginID = New System.Windows.Forms.Label
        Me.txtLoginID = New System.Windows.Forms.TextBox
        Me.lblPassword = New System.Windows.Forms.Label
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.chkIncludeInApptNotebook = New System.Windows.Forms.CheckBox
        Me.chkEnableOnline = New System.Windows.Forms.CheckBox
        Me.chkInactive = New System.Windows.Forms.CheckBox
        Me.lblWorkSchedule = New System.Windows.Forms.Label
        Me.chkSundayWork = New System.Windows.Forms.CheckBox
        Me.cmbSundayStartTime = New System.Windows.Forms.ComboBox
        Me.cmbSundayEndTime = New System.Windows.Forms.ComboBox
        Me.chkMondayWork = New System.Windows.Forms.CheckBox
        Me.cmbMondayStartTime = New System.Windows.Forms.ComboBox
        Me.cmbMondayEndTime = New System.Windows.Forms.ComboBox
        Me.chkTuesdayWork = New System.Windows.Forms.CheckBox
        Me.cmbTuesdayStartTime = New System.Windows.Forms.ComboBox
        Me.cmbTuesdayEndTime = New System.Windows.Forms.ComboBox
        Me.chkWednesdayWork = New System.Windows.Forms.CheckBox
        Me.cmbWednesdayStartTime = New System.Windows.Forms.ComboBox
        Me.cmbWednesdayEndTime = New System.Windows.Forms.ComboBox
        Me.chkThursdayWork = New System.Windows.Forms.CheckBox
        Me.cmbThursdayStartTime = New System.Windows.Forms.ComboBox
        Me.cmbThursdayEndTime = New System.Windows.Forms.ComboBox
        Me.chkFridayWork = New System.Windows.Forms.CheckBox
        Me.cmbFridayStartTime = New System.Windows.Forms.ComboBox
        Me.cmbFridayEndTime = New System.Windows.Forms.ComboBox
        Me.chkSaturdayWork = New System.Windows.Forms.CheckBox
        Me.cmbSaturdayStartTime = New System.Windows.Forms.ComboBox
        Me.cmbSaturdayEndTime = New System.Windows.Forms.ComboBox
        Me.picImage = New System.Windows.Forms.PictureBox
        Me.btnFindPicture = New System.Windows.Forms.Button
        Me.btnTakePicture = New System.Windows.Forms.Button
        Me.btnPayrollInfo = New System.Windows.Forms.Button
        Me.btnNotes = New System.Windows.Forms.Button
        Me.btnReviews = New System.Windows.Forms.Button
        Me.btnServiceExclusions = New System.Windows.Forms.Button
        Me.btnSaveAndClose = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblFirstName
        '
        Me.lblFirstName.Location = New System.Drawing.Point(12, 12)
        Me.lblFirstName.Name = "lblFirstName"
        Me.lblFirstName.AutoSize = True
        Me.lblFirstName.Text = "First Name"
        '
        'txtFirstName
        '
        Me.txtFirstName.Location = New System.Drawing.Point(12, 27)
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Size = New System.Drawing.Size(170, 20)
        Me.txtFirstName.TabIndex = 1
        '
        'lblMiddleInitial
        '
        Me.lblMiddleInitial.Location = New System.Drawing.Point(192, 12)
        Me.lblMiddleInitial.Name = "lblMiddleInitial"
        Me.lblMiddleInitial.AutoSize = True
        Me.lblMiddleInitial.Text = "Middle Initial"
        '
        'txtMiddleInitial
        '
        Me.txtMiddleInitial.Location = New System.Drawing.Point(192, 27)
        Me.txtMiddleInitial.Name = "txtMiddleInitial"
        Me.txtMiddleInitial.Size = New System.Drawing.Size(170, 20)
        Me.txtMiddleInitial.TabIndex = 3
        '
        'lblLastName
        '
        Me.lblLastName.Location = New System.Drawing.Point(372, 12)
        Me.lblLastName.Name = "lblLastName"
        Me.lblLastName.AutoSize = True
        Me.lblLastName.Text = "Last Name"
        '
        'txtLastName
        '
        Me.txtLastName.Location = New System.Drawing.Point(372, 27)
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.Size = New System.Drawing.Size(170, 20)
        Me.txtLastName.TabIndex = 5
        '
        'lblAddress
        '
        Me.lblAddress.Location = New System.Drawing.Point(12, 54)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.AutoSize = True
        Me.lblAddress.Text = "Address"
        '
        'txtAddress
        '
        Me.txtAddress.Location = New System.Drawing.Point(12, 69)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(170, 20)
        Me.txtAddress.TabIndex = 7
        '
        'lblCity
        '
        Me.lblCity.Location = New System.Drawing.Point(192, 54)
        Me.lblCity.Name = "lblCity"
        Me.lblCity.AutoSize = True
        Me.lblCity.Text = "City"
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(192, 69)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(170, 20)
        Me.txtCity.TabIndex = 9
        '
        'lblState
        '
        Me.lblState.Location = New System.Drawing.Point(372, 54)
        Me.lblState.Name = "lblState"
        Me.lblState.AutoSize = True
        Me.lblState.Text = "State"
        '
        'txtState
        '
        Me.txtState.Location = New System.Drawing.Point(372, 69)
        Me.txtState.Name = "txtState"
        Me.txtState.Size = New System.Drawing.Size(170, 20)
        Me.txtState.TabIndex = 11
        '
        'lblPostalCode
        '
        Me.lblPostalCode.Location = New System.Drawing.Point(12, 96)
        Me.lblPostalCode.Name = "lblPostalCode"
        Me.lblPostalCode.AutoSize = True
        Me.lblPostalCode.Text = "Postal Code"
        '
        'txtPostalCode
        '
        Me.txtPostalCode.Location = New System.Drawing.Point(12, 111)
        Me.txtPostalCode.Name = "txtPostalCode"
        Me.txtPostalCode.Size = New System.Drawing.Size(170, 20)
        Me.txtPostalCode.TabIndex = 13
        '
        'lblHomePhone
        '
        Me.lblHomePhone.Location = New System.Drawing.Point(192, 96)
        Me.lblHomePhone.Name = "lblHomePhone"
        Me.lblHomePhone.AutoSize = True
        Me.lblHomePhone.Text = "Home Phone"
        '
        'txtHomePhone
        '
        Me.txtHomePhone.Location = New System.Drawing.Point(192, 111)
        Me.txtHomePhone.Name = "txtHomePhone"
        Me.txtHomePhone.Size = New System.Drawing.Size(170, 20)
        Me.txtHomePhone.TabIndex = 15
        '
        'lblCellPhone
        '
        Me.lblCellPhone.Location = New System.Drawing.Point(372, 96)
        Me.lblCellPhone.Name = "lblCellPhone"
        Me.lblCellPhone.AutoSize = True
        Me.lblCellPhone.Text = "Cell Phone"
        '
        'txtCellPhone
        '
        Me.txtCellPhone.Location = New System.Drawing.Point(372, 111)
        Me.txtCellPhone.Name = "txtCellPhone"
        Me.txtCellPhone.Size = New System.Drawing.Size(170, 20)
        Me.txtCellPhone.TabIndex = 17
        '
        'lblEmail
        '
        Me.lblEmail.Location = New System.Drawing.Point(12, 138)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.AutoSize = True
        Me.lblEmail.Text = "Email"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(12, 153)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(170, 20)
        Me.txtEmail.TabIndex = 19
        '
        'lblJobTitle
        '
        Me.lblJobTitle.Location = New System.Drawing.Point(192, 138)
        Me.lblJobTitle.Name = "lblJobTitle"
        Me.lblJobTitle.AutoSize = True
        Me.lblJobTitle.Text = "Job Title"
        '
        'txtJobTitle
        '
        Me.txtJobTitle.Location = New System.Drawing.Point(192, 153)
        Me.txtJobTitle.Name = "txtJobTitle"
        Me.txtJobTitle.Size = New System.Drawing.Size(170, 20)
        Me.txtJobTitle.TabIndex = 21
        '
        'lblServiceCommission
        '
        Me.lblServiceCommission.Location = New System.Drawing.Point(372, 138)
        Me.lblServiceCommission.Name = "lblServiceCommission"
        Me.lblServiceCommission.AutoSize = True
        Me.lblServiceCommission.Text = "Service Commission %"
        '
        'txtServiceCommission
        '
        Me.txtServiceCommission.Location = New System.Drawing.Point(372, 153)
        Me.txtServiceCommission.Name = "txtServiceCommission"
        Me.txtServiceCommission.Size = New System.Drawing.Size(170, 20)
        Me.txtServiceCommission.TabIndex = 23
        '
        'lblProductCommission
        '
        Me.lblProductCommission.Location = New System.Drawing.Point(12, 180)
        Me.lblProductCommission.Name = "lblProductCommission"
        Me.lblProductCommission.AutoSize = True
        Me.lblProductCommission.Text = "Product Commission %"
        '
        'txtProductCommission
        '
        Me.txtProductCommission.Location = New System.Drawing.Point(12, 195)
        Me.txtProductCommission.Name = "txtProductCommission"
        Me.txtProductCommission.Size = New System.Drawing.Size(170, 20)
        Me.txtProductCommission.TabIndex = 25
        '
        'lblLoginID
        '
        Me.lblLoginID.Location = New System.Drawing.Point(192, 180)
        Me.lblLoginID.Name = "lblLoginID"
        Me.lblLoginID.AutoSize = True
        Me.lblLoginID.Text = "Login ID"
        '
        'txtLoginID
        '
        Me.txtLoginID.Location = New System.Drawing.Point(192, 195)
        Me.txtLoginID.Name = "txtLoginID"
        Me.txtLoginID.Size = New System.Drawing.Size(170, 20)
        Me.txtLoginID.TabIndex = 27
        '
        'lblPassword
        '
        Me.lblPassword.Location = New System.Drawing.Point(372, 180)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.AutoSize = True
        Me.lblPassword.Text = "Password"
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(372, 195)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(170, 20)
        Me.txtPassword.TabIndex = 29
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        '
        'chkIncludeInApptNotebook
        '
        Me.chkIncludeInApptNotebook.Location = New System.Drawing.Point(12, 222)
        Me.chkIncludeInApptNotebook.Name = "chkIncludeInApptNotebook"
        Me.chkIncludeInApptNotebook.Size = New System.Drawing.Size(200, 20)
        Me.chkIncludeInApptNotebook.TabIndex = 30
        Me.chkIncludeInApptNotebook.Text = "Include In Appointment Book"
        Me.chkIncludeInApptNotebook.UseVisualStyleBackColor = True
        '
        'chkEnableOnline
        '
        Me.chkEnableOnline.Location = New System.Drawing.Point(220, 222)
        Me.chkEnableOnline.Name = "chkEnableOnline"
        Me.chkEnableOnline.Size = New System.Drawing.Size(150, 20)
        Me.chkEnableOnline.TabIndex = 31
        Me.chkEnableOnline.Text = "Enable Online Booking"
        Me.chkEnableOnline.UseVisualStyleBackColor = True
        '
        'chkInactive
        '
        Me.chkInactive.Location = New System.Drawing.Point(380, 222)
        Me.chkInactive.Name = "chkInactive"
        Me.chkInactive.Size = New System.Drawing.Size(120, 20)
        Me.chkInactive.TabIndex = 32
        Me.chkInactive.Text = "Inactive"
        Me.chkInactive.UseVisualStyleBackColor = True
        '
        'lblWorkSchedule
        '
        Me.lblWorkSchedule.Location = New System.Drawing.Point(12, 250)
        Me.lblWorkSchedule.Name = "lblWorkSchedule"
        Me.lblWorkSchedule.AutoSize = True
        Me.lblWorkSchedule.Text = "Work Schedule (Start / End)"
        '
        'chkSundayWork
        '
        Me.chkSundayWork.Location = New System.Drawing.Point(12, 268)
        Me.chkSundayWork.Name = "chkSundayWork"
        Me.chkSundayWork.Size = New System.Drawing.Size(100, 20)
        Me.chkSundayWork.TabIndex = 34
        Me.chkSundayWork.Text = "Sunday"
        Me.chkSundayWork.UseVisualStyleBackColor = True
        '
        'cmbSundayStartTime
        '
        Me.cmbSundayStartTime.Location = New System.Drawing.Point(120, 268)
        Me.cmbSundayStartTime.Name = "cmbSundayStartTime"
        Me.cmbSundayStartTime.Size = New System.Drawing.Size(100, 21)
        Me.cmbSundayStartTime.TabIndex = 35
        '
        'cmbSundayEndTime
        '
        Me.cmbSundayEndTime.Location = New System.Drawing.Point(226, 268)
        Me.cmbSundayEndTime.Name = "cmbSundayEndTime"
        Me.cmbSundayEndTime.Size = New System.Drawing.Size(100, 21)
        Me.cmbSundayEndTime.TabIndex = 36
        '
        'chkMondayWork
        '
        Me.chkMondayWork.Location = New System.Drawing.Point(12, 294)
        Me.chkMondayWork.Name = "chkMondayWork"
        Me.chkMondayWork.Size = New System.Drawing.Size(100, 20)
        Me.chkMondayWork.TabIndex = 37
        Me.chkMondayWork.Text = "Monday"
        Me.chkMondayWork.UseVisualStyleBackColor = True
        '
        'cmbMondayStartTime
        '
        Me.cmbMondayStartTime.Location = New System.Drawing.Point(120, 294)
        Me.cmbMondayStartTime.Name = "cmbMondayStartTime"
        Me.cmbMondayStartTime.Size = New System.Drawing.Size(100, 21)
        Me.cmbMondayStartTime.TabIndex = 38
        '
        'cmbMondayEndTime
        '
        Me.cmbMondayEndTime.Location = New System.Drawing.Point(226, 294)
        Me.cmbMondayEndTime.Name = "cmbMondayEndTime"
        Me.cmbMondayEndTime.Size = New System.Drawing.Size(100, 21)
        Me.cmbMondayEndTime.TabIndex = 39
        '
        'chkTuesdayWork
        '
        Me.chkTuesdayWork.Location = New System.Drawing.Point(12, 320)
        Me.chkTuesdayWork.Name = "chkTuesdayWork"
        Me.chkTuesdayWork.Size = New System.Drawing.Size(100, 20)
        Me.chkTuesdayWork.TabIndex = 40
        Me.chkTuesdayWork.Text = "Tuesday"
        Me.chkTuesdayWork.UseVisualStyleBackColor = True
        '
        'cmbTuesdayStartTime
        '
        Me.cmbTuesdayStartTime.Location = New System.Drawing.Point(120, 320)
        Me.cmbTuesdayStartTime.Name = "cmbTuesdayStartTime"
        Me.cmbTuesdayStartTime.Size = New System.Drawing.Size(100, 21)
        Me.cmbTuesdayStartTime.TabIndex = 41
        '
        'cmbTuesdayEndTime
        '
        Me.cmbTuesdayEndTime.Location = New System.Drawing.Point(226, 320)
        Me.cmbTuesdayEndTime.Name = "cmbTuesdayEndTime"
        Me.cmbTuesdayEndTime.Size = New System.Drawing.Size(100, 21)
        Me.cmbTuesdayEndTime.TabIndex = 42
        '
        'chkWednesdayWork
        '
        Me.chkWednesdayWork.Location = New System.Drawing.Point(12, 346)
        Me.chkWednesdayWork.Name = "chkWednesdayWork"
        Me.chkWednesdayWork.Size = New System.Drawing.Size(100, 20)
        Me.chkWednesdayWork.TabIndex = 43
        Me.chkWednesdayWork.Text = "Wednesday"
        Me.chkWednesdayWork.UseVisualStyleBackColor = True
        '
        'cmbWednesdayStartTime
        '
        Me.cmbWednesdayStartTime.Location = New System.Drawing.Point(120, 346)
        Me.cmbWednesdayStartTime.Name = "cmbWednesdayStartTime"
        Me.cmbWednesdayStartTime.Size = New System.Drawing.Size(100, 21)
        Me.cmbWednesdayStartTime.TabIndex = 44
        '
        'cmbWednesdayEndTime
        '
        Me.cmbWednesdayEndTime.Location = New System.Drawing.Point(226, 346)
        Me.cmbWednesdayEndTime.Name = "cmbWednesdayEndTime"
        Me.cmbWednesdayEndTime.Size = New System.Drawing.Size(100, 21)
        Me.cmbWednesdayEndTime.TabIndex = 45
        '
        'chkThursdayWork
        '
        Me.chkThursdayWork.Location = New System.Drawing.Point(12, 372)
        Me.chkThursdayWork.Name = "chkThursdayWork"
        Me.chkThursdayWork.Size = New System.Drawing.Size(100, 20)
        Me.chkThursdayWork.TabIndex = 46
        Me.chkThursdayWork.Text = "Thursday"
        Me.chkThursdayWork.UseVisualStyleBackColor = True
        '
        'cmbThursdayStartTime
        '
        Me.cmbThursdayStartTime.Location = New System.Drawing.Point(120, 372)
        Me.cmbThursdayStartTime.Name = "cmbThursdayStartTime"
        Me.cmbThursdayStartTime.Size = New System.Drawing.Size(100, 21)
        Me.cmbThursdayStartTime.TabIndex = 47
        '
        'cmbThursdayEndTime
        '
        Me.cmbThursdayEndTime.Location = New System.Drawing.Point(226, 372)
        Me.cmbThursdayEndTime.Name = "cmbThursdayEndTime"
        Me.cmbThursdayEndTime.Size = New System.Drawing.Size(100, 21)
        Me.cmbThursdayEndTime.TabIndex = 48
        '
        'chkFridayWork
        '
        Me.chkFridayWork.Location = New System.Drawing.Point(12, 398)
        Me.chkFridayWork.Name = "chkFridayWork"
        Me.chkFridayWork.Size = New System.Drawing.Size(100, 20)
        Me.chkFridayWork.TabIndex = 49
        Me.chkFridayWork.Text = "Friday"
        Me.chkFridayWork.UseVisualStyleBackColor = True
        '
        'cmbFridayStartTime
        '
        Me.cmbFridayStartTime.Location = New System.Drawing.Point(120, 398)
        Me.cmbFridayStartTime.Name = "cmbFridayStartTime"
        Me.cmbFridayStartTime.Size = New System.Drawing.Size(100, 21)
        Me.cmbFridayStartTime.TabIndex = 50
        '
        'cmbFridayEndTime
        '
        Me.cmbFridayEndTime.Location = New System.Drawing.Point(226, 398)
        Me.cmbFridayEndTime.Name = "cmbFridayEndTime"
        Me.cmbFridayEndTime.Size = New System.Drawing.Size(100, 21)
        Me.cmbFridayEndTime.TabIndex = 51
        '
        'chkSaturdayWork
        '
        Me.chkSaturdayWork.Location = New System.Drawing.Point(12, 424)
        Me.chkSaturdayWork.Name = "chkSaturdayWork"
        Me.chkSaturdayWork.Size = New System.Drawing.Size(100, 20)
        Me.chkSaturdayWork.TabIndex = 52
        Me.chkSaturdayWork.Text = "Saturday"
        Me.chkSaturdayWork.UseVisualStyleBackColor = True
        '
        'cmbSaturdayStartTime
        '
        Me.cmbSaturdayStartTime.Location = New System.Drawing.Point(120, 424)
        Me.cmbSaturdayStartTime.Name = "cmbSaturdayStartTime"
        Me.cmbSaturdayStartTime.Size = New System.Drawing.Size(100, 21)
        Me.cmbSaturdayStartTime.TabIndex = 53
        '
        'cmbSaturdayEndTime
        '
        Me.cmbSaturdayEndTime.Location = New System.Drawing.Point(226, 424)
        Me.cmbSaturdayEndTime.Name = "cmbSaturdayEndTime"
        Me.cmbSaturdayEndTime.Size = New System.Drawing.Size(100, 21)
        Me.cmbSaturdayEndTime.TabIndex = 54
        '
        'picImage
        '
        Me.picImage.Location = New System.Drawing.Point(560, 12)
        Me.picImage.Name = "picImage"
        Me.picImage.Size = New System.Drawing.Size(160, 160)
        Me.picImage.TabIndex = 55
        Me.picImage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'btnFindPicture
        '
        Me.btnFindPicture.Location = New System.Drawing.Point(560, 178)
        Me.btnFindPicture.Name = "btnFindPicture"
        Me.btnFindPicture.Size = New System.Drawing.Size(78, 30)
        Me.btnFindPicture.TabIndex = 56
        Me.btnFindPicture.Text = "Picture"
        Me.btnFindPicture.UseVisualStyleBackColor = True
        '
        'btnTakePicture
        '
        Me.btnTakePicture.Location = New System.Drawing.Point(642, 178)
        Me.btnTakePicture.Name = "btnTakePicture"
        Me.btnTakePicture.Size = New System.Drawing.Size(78, 30)
        Me.btnTakePicture.TabIndex = 57
        Me.btnTakePicture.Text = "Webcam"
        Me.btnTakePicture.UseVisualStyleBackColor = True
        '
        'btnPayrollInfo
        '
        Me.btnPayrollInfo.Location = New System.Drawing.Point(380, 268)
        Me.btnPayrollInfo.Name = "btnPayrollInfo"
        Me.btnPayrollInfo.Size = New System.Drawing.Size(140, 41)
        Me.btnPayrollInfo.TabIndex = 58
        Me.btnPayrollInfo.Text = "Payroll Info"
        Me.btnPayrollInfo.UseVisualStyleBackColor = True
        '
        'btnNotes
        '
        Me.btnNotes.Location = New System.Drawing.Point(380, 314)
        Me.btnNotes.Name = "btnNotes"
        Me.btnNotes.Size = New System.Drawing.Size(140, 41)
        Me.btnNotes.TabIndex = 59
        Me.btnNotes.Text = "Notes"
        Me.btnNotes.UseVisualStyleBackColor = True
        '
        'btnReviews
        '
        Me.btnReviews.Location = New System.Drawing.Point(380, 360)
        Me.btnReviews.Name = "btnReviews"
        Me.btnReviews.Size = New System.Drawing.Size(140, 41)
        Me.btnReviews.TabIndex = 60
        Me.btnReviews.Text = "Reviews"
        Me.btnReviews.UseVisualStyleBackColor = True
        '
        'btnServiceExclusions
        '
        Me.btnServiceExclusions.Location = New System.Drawing.Point(380, 406)
        Me.btnServiceExclusions.Name = "btnServiceExclusions"
        Me.btnServiceExclusions.Size = New System.Drawing.Size(140, 41)
        Me.btnServiceExclusions.TabIndex = 61
        Me.btnServiceExclusions.Text = "Service Exclusions"
        Me.btnServiceExclusions.UseVisualStyleBackColor = True
        '
        'btnSaveAndClose
        '
        Me.btnSaveAndClose.Location = New System.Drawing.Point(490, 470)
        Me.btnSaveAndClose.Name = "btnSaveAndClose"
        Me.btnSaveAndClose.Size = New System.Drawing.Size(112, 41)
        Me.btnSaveAndClose.TabIndex = 62
        Me.btnSaveAndClose.Text = "Save And Close"
        Me.btnSaveAndClose.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(608, 470)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(112, 41)
        Me.btnClose.TabIndex = 63
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmEmployeesMod
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(732, 522)
        Me.Controls.Add(Me.lblFirstName)
        Me.Controls.Add(Me.txtFirstName)
        Me.Controls.Add(Me.lblMiddleInitial)
        Me.Controls.Add(Me.txtMiddleInitial)
        Me.Controls.Add(Me.lblLastName)
        Me.Controls.Add(Me.txtLastName)
        Me.Controls.Add(Me.lblAddress)
        Me.Controls.Add(Me.txtAddress)
        Me.Controls.Add(Me.lblCity)
        Me.Controls.Add(Me.txtCity)
        Me.Controls.Add(Me.lblState)
        Me.Controls.Add(Me.txtState)
        Me.Controls.Add(Me.lblPostalCode)
        Me.Controls.Add(Me.txtPostalCode)
        Me.Controls.Add(Me.lblHomePhone)
        Me.Controls.Add(Me.txtHomePhone)
        Me.Controls.Add(Me.lblCellPhone)
        Me.Controls.Add(Me.txtCellPhone)
        Me.Controls.Add(Me.lblEmail)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.lblJobTitle)
        Me.Controls.Add(Me.txtJobTitle)
        Me.Controls.Add(Me.lblServiceCommission)
        Me.Controls.Add(Me.txtServiceCommission)
        Me.Controls.Add(Me.lblProductCommission)
        Me.Controls.Add(Me.txtProductCommission)
        Me.Controls.Add(Me.lblLoginID)
        Me.Controls.Add(Me.txtLoginID)
        Me.Controls.Add(Me.lblPassword)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.chkIncludeInApptNotebook)
        Me.Controls.Add(Me.chkEnableOnline)
        Me.Controls.Add(Me.chkInactive)
        Me.Controls.Add(Me.lblWorkSchedule)
        Me.Controls.Add(Me.chkSundayWork)
        Me.Controls.Add(Me.cmbSundayStartTime)
        Me.Controls.Add(Me.cmbSundayEndTime)
        Me.Controls.Add(Me.chkMondayWork)
        Me.Controls.Add(Me.cmbMondayStartTime)
        Me.Controls.Add(Me.cmbMondayEndTime)
        Me.Controls.Add(Me.chkTuesdayWork)
        Me.Controls.Add(Me.cmbTuesdayStartTime)
        Me.Controls.Add(Me.cmbTuesdayEndTime)
        Me.Controls.Add(Me.chkWednesdayWork)
        Me.Controls.Add(Me.cmbWednesdayStartTime)
        Me.Controls.Add(Me.cmbWednesdayEndTime)
        Me.Controls.Add(Me.chkThursdayWork)
        Me.Controls.Add(Me.cmbThursdayStartTime)
        Me.Controls.Add(Me.cmbThursdayEndTime)
        Me.Controls.Add(Me.chkFridayWork)
        Me.Controls.Add(Me.cmbFridayStartTime)
        Me.Controls.Add(Me.cmbFridayEndTime)
        Me.Controls.Add(Me.chkSaturdayWork)
        Me.Controls.Add(Me.cmbSaturdayStartTime)
        Me.Controls.Add(Me.cmbSaturdayEndTime)
        Me.Controls.Add(Me.picImage)
        Me.Controls.Add(Me.btnFindPicture)
        Me.Controls.Add(Me.btnTakePicture)
        Me.Controls.Add(Me.btnPayrollInfo)
        Me.Controls.Add(Me.btnNotes)
        Me.Controls.Add(Me.btnReviews)
        Me.Controls.Add(Me.btnServiceExclusions)
        Me.Controls.Add(Me.btnSaveAndClose)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.Name = "frmEmployeesMod"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Employee"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblFirstName As System.Windows.Forms.Label
    Friend WithEvents txtFirstName As System.Windows.Forms.TextBox
    Friend WithEvents lblMiddleInitial As System.Windows.Forms.Label
    Friend WithEvents txtMiddleInitial As System.Windows.Forms.TextBox
    Friend WithEvents lblLastName As System.Windows.Forms.Label
    Friend WithEvents txtLastName As System.Windows.Forms.TextBox
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents lblCity As System.Windows.Forms.Label
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents lblState As System.Windows.Forms.Label
    Friend WithEvents txtState As System.Windows.Forms.TextBox
    Friend WithEvents lblPostalCode As System.Windows.Forms.Label
    Friend WithEvents txtPostalCode As System.Windows.Forms.TextBox
    Friend WithEvents lblHomePhone As System.Windows.Forms.Label
    Friend WithEvents txtHomePhone As System.Windows.Forms.TextBox
    Friend WithEvents lblCellPhone As System.Windows.Forms.Label
    Friend WithEvents txtCellPhone As System.Windows.Forms.TextBox
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents lblJobTitle As System.Windows.Forms.Label
    Friend WithEvents txtJobTitle As System.Windows.Forms.TextBox
    Friend WithEvents lblServiceCommission As System.Windows.Forms.Label
    Friend WithEvents txtServiceCommission As System.Windows.Forms.TextBox
    Friend WithEvents lblProductCommission As System.Windows.Forms.Label
    Friend WithEvents txtProductCommission As System.Windows.Forms.TextBox
    Friend WithEvents lblLoginID As System.Windows.Forms.Label
    Friend WithEvents txtLoginID As System.Windows.Forms.TextBox
    Friend WithEvents lblPassword As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents chkIncludeInApptNotebook As System.Windows.Forms.CheckBox
    Friend WithEvents chkEnableOnline As System.Windows.Forms.CheckBox
    Friend WithEvents chkInactive As System.Windows.Forms.CheckBox
    Friend WithEvents lblWorkSchedule As System.Windows.Forms.Label
    Friend WithEvents chkSundayWork As System.Windows.Forms.CheckBox
    Friend WithEvents cmbSundayStartTime As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSundayEndTime As System.Windows.Forms.ComboBox
    Friend WithEvents chkMondayWork As System.Windows.Forms.CheckBox
    Friend WithEvents cmbMondayStartTime As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMondayEndTime As System.Windows.Forms.ComboBox
    Friend WithEvents chkTuesdayWork As System.Windows.Forms.CheckBox
    Friend WithEvents cmbTuesdayStartTime As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTuesdayEndTime As System.Windows.Forms.ComboBox
    Friend WithEvents chkWednesdayWork As System.Windows.Forms.CheckBox
    Friend WithEvents cmbWednesdayStartTime As System.Windows.Forms.ComboBox
    Friend WithEvents cmbWednesdayEndTime As System.Windows.Forms.ComboBox
    Friend WithEvents chkThursdayWork As System.Windows.Forms.CheckBox
    Friend WithEvents cmbThursdayStartTime As System.Windows.Forms.ComboBox
    Friend WithEvents cmbThursdayEndTime As System.Windows.Forms.ComboBox
    Friend WithEvents chkFridayWork As System.Windows.Forms.CheckBox
    Friend WithEvents cmbFridayStartTime As System.Windows.Forms.ComboBox
    Friend WithEvents cmbFridayEndTime As System.Windows.Forms.ComboBox
    Friend WithEvents chkSaturdayWork As System.Windows.Forms.CheckBox
    Friend WithEvents cmbSaturdayStartTime As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSaturdayEndTime As System.Windows.Forms.ComboBox
    Friend WithEvents picImage As System.Windows.Forms.PictureBox
    Friend WithEvents btnFindPicture As System.Windows.Forms.Button
    Friend WithEvents btnTakePicture As System.Windows.Forms.Button
    Friend WithEvents btnPayrollInfo As System.Windows.Forms.Button
    Friend WithEvents btnNotes As System.Windows.Forms.Button
    Friend WithEvents btnReviews As System.Windows.Forms.Button
    Friend WithEvents btnServiceExclusions As System.Windows.Forms.Button
    Friend WithEvents btnSaveAndClose As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
