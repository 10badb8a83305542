<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmItemsServicePackagesMod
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmItemsServicePackagesMod))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lblActualPrice = New System.Windows.Forms.Label
        Me.txtSalePrice = New System.Windows.Forms.TextBox
        Me.lblSalePrice = New System.Windows.Forms.Label
        Me.lblSaleEndDate = New System.Windows.Forms.Label
        Me.dtSaleEndDate = New System.Windows.Forms.DateTimePicker
        Me.lblSaleStartDate = New System.Windows.Forms.Label
        Me.dtSaleStartDate = New System.Windows.Forms.DateTimePicker
        Me.chkTax2 = New System.Windows.Forms.CheckBox
        Me.chkTax1 = New System.Windows.Forms.CheckBox
        Me.txtNormalPrice = New System.Windows.Forms.TextBox
        Me.lblNormalPrice = New System.Windows.Forms.Label
        Me.txtCost = New System.Windows.Forms.TextBox
        Me.lblCost = New System.Windows.Forms.Label
        Me.txtPrice = New System.Windows.Forms.TextBox
        Me.lblPrice = New System.Windows.Forms.Label
        Me.grpOnlineBooking = New System.Windows.Forms.GroupBox
        Me.lblOnlineDuration = New System.Windows.Forms.Label
        Me.cmbOnlineDuration = New System.Windows.Forms.ComboBox
        Me.chkDisplayOnline = New System.Windows.Forms.CheckBox
        Me.btnAddEditItems = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblCategory = New System.Windows.Forms.Label
        Me.cmbCategory = New System.Windows.Forms.ComboBox
        Me.txtItemName = New System.Windows.Forms.TextBox
        Me.lblServiceName = New System.Windows.Forms.Label
        Me.txtItemCode = New System.Windows.Forms.TextBox
        Me.lblItemCode = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        Me.grpOnlineBooking.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblActualPrice)
        Me.GroupBox2.Controls.Add(Me.txtSalePrice)
        Me.GroupBox2.Controls.Add(Me.lblSalePrice)
        Me.GroupBox2.Controls.Add(Me.lblSaleEndDate)
        Me.GroupBox2.Controls.Add(Me.dtSaleEndDate)
        Me.GroupBox2.Controls.Add(Me.lblSaleStartDate)
        Me.GroupBox2.Controls.Add(Me.dtSaleStartDate)
        Me.GroupBox2.Controls.Add(Me.chkTax2)
        Me.GroupBox2.Controls.Add(Me.chkTax1)
        Me.GroupBox2.Controls.Add(Me.txtNormalPrice)
        Me.GroupBox2.Controls.Add(Me.lblNormalPrice)
        Me.GroupBox2.Controls.Add(Me.txtCost)
        Me.GroupBox2.Controls.Add(Me.lblCost)
        Me.GroupBox2.Controls.Add(Me.txtPrice)
        Me.GroupBox2.Controls.Add(Me.lblPrice)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 145)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(365, 164)
        Me.GroupBox2.TabIndex = 20
        Me.GroupBox2.TabStop = False
        '
        'lblActualPrice
        '
        Me.lblActualPrice.AutoSize = True
        Me.lblActualPrice.Location = New System.Drawing.Point(266, 79)
        Me.lblActualPrice.Name = "lblActualPrice"
        Me.lblActualPrice.Size = New System.Drawing.Size(64, 13)
        Me.lblActualPrice.TabIndex = 102
        Me.lblActualPrice.Text = "Actual Price"
        '
        'txtSalePrice
        '
        Me.txtSalePrice.Location = New System.Drawing.Point(269, 34)
        Me.txtSalePrice.Name = "txtSalePrice"
        Me.txtSalePrice.Size = New System.Drawing.Size(79, 20)
        Me.txtSalePrice.TabIndex = 100
        Me.txtSalePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSalePrice
        '
        Me.lblSalePrice.AutoSize = True
        Me.lblSalePrice.Location = New System.Drawing.Point(266, 18)
        Me.lblSalePrice.Name = "lblSalePrice"
        Me.lblSalePrice.Size = New System.Drawing.Size(55, 13)
        Me.lblSalePrice.TabIndex = 101
        Me.lblSalePrice.Text = "Sale Price"
        '
        'lblSaleEndDate
        '
        Me.lblSaleEndDate.AutoSize = True
        Me.lblSaleEndDate.Location = New System.Drawing.Point(109, 63)
        Me.lblSaleEndDate.Name = "lblSaleEndDate"
        Me.lblSaleEndDate.Size = New System.Drawing.Size(76, 13)
        Me.lblSaleEndDate.TabIndex = 99
        Me.lblSaleEndDate.Text = "Sale End Date"
        '
        'dtSaleEndDate
        '
        Me.dtSaleEndDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtSaleEndDate.Location = New System.Drawing.Point(109, 79)
        Me.dtSaleEndDate.Name = "dtSaleEndDate"
        Me.dtSaleEndDate.Size = New System.Drawing.Size(132, 20)
        Me.dtSaleEndDate.TabIndex = 98
        '
        'lblSaleStartDate
        '
        Me.lblSaleStartDate.AutoSize = True
        Me.lblSaleStartDate.Location = New System.Drawing.Point(106, 16)
        Me.lblSaleStartDate.Name = "lblSaleStartDate"
        Me.lblSaleStartDate.Size = New System.Drawing.Size(79, 13)
        Me.lblSaleStartDate.TabIndex = 97
        Me.lblSaleStartDate.Text = "Sale Start Date"
        '
        'dtSaleStartDate
        '
        Me.dtSaleStartDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtSaleStartDate.Location = New System.Drawing.Point(109, 34)
        Me.dtSaleStartDate.Name = "dtSaleStartDate"
        Me.dtSaleStartDate.Size = New System.Drawing.Size(132, 20)
        Me.dtSaleStartDate.TabIndex = 96
        '
        'chkTax2
        '
        Me.chkTax2.AutoSize = True
        Me.chkTax2.Location = New System.Drawing.Point(295, 126)
        Me.chkTax2.Name = "chkTax2"
        Me.chkTax2.Size = New System.Drawing.Size(53, 17)
        Me.chkTax2.TabIndex = 95
        Me.chkTax2.Text = "Tax 2"
        Me.chkTax2.UseVisualStyleBackColor = True
        '
        'chkTax1
        '
        Me.chkTax1.AutoSize = True
        Me.chkTax1.Location = New System.Drawing.Point(188, 126)
        Me.chkTax1.Name = "chkTax1"
        Me.chkTax1.Size = New System.Drawing.Size(53, 17)
        Me.chkTax1.TabIndex = 94
        Me.chkTax1.Text = "Tax 1"
        Me.chkTax1.UseVisualStyleBackColor = True
        '
        'txtNormalPrice
        '
        Me.txtNormalPrice.Location = New System.Drawing.Point(9, 79)
        Me.txtNormalPrice.Name = "txtNormalPrice"
        Me.txtNormalPrice.Size = New System.Drawing.Size(79, 20)
        Me.txtNormalPrice.TabIndex = 1
        Me.txtNormalPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblNormalPrice
        '
        Me.lblNormalPrice.AutoSize = True
        Me.lblNormalPrice.Location = New System.Drawing.Point(6, 63)
        Me.lblNormalPrice.Name = "lblNormalPrice"
        Me.lblNormalPrice.Size = New System.Drawing.Size(67, 13)
        Me.lblNormalPrice.TabIndex = 37
        Me.lblNormalPrice.Text = "Normal Price"
        '
        'txtCost
        '
        Me.txtCost.Location = New System.Drawing.Point(10, 123)
        Me.txtCost.Name = "txtCost"
        Me.txtCost.Size = New System.Drawing.Size(67, 20)
        Me.txtCost.TabIndex = 2
        Me.txtCost.Text = "0.00"
        Me.txtCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCost
        '
        Me.lblCost.AutoSize = True
        Me.lblCost.Location = New System.Drawing.Point(7, 107)
        Me.lblCost.Name = "lblCost"
        Me.lblCost.Size = New System.Drawing.Size(28, 13)
        Me.lblCost.TabIndex = 39
        Me.lblCost.Text = "Cost"
        '
        'txtPrice
        '
        Me.txtPrice.Location = New System.Drawing.Point(9, 33)
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.Size = New System.Drawing.Size(79, 20)
        Me.txtPrice.TabIndex = 0
        Me.txtPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPrice
        '
        Me.lblPrice.AutoSize = True
        Me.lblPrice.Location = New System.Drawing.Point(6, 17)
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Size = New System.Drawing.Size(31, 13)
        Me.lblPrice.TabIndex = 35
        Me.lblPrice.Text = "Price"
        '
        'grpOnlineBooking
        '
        Me.grpOnlineBooking.Controls.Add(Me.lblOnlineDuration)
        Me.grpOnlineBooking.Controls.Add(Me.cmbOnlineDuration)
        Me.grpOnlineBooking.Controls.Add(Me.chkDisplayOnline)
        Me.grpOnlineBooking.Enabled = False
        Me.grpOnlineBooking.Location = New System.Drawing.Point(12, 315)
        Me.grpOnlineBooking.Name = "grpOnlineBooking"
        Me.grpOnlineBooking.Size = New System.Drawing.Size(365, 69)
        Me.grpOnlineBooking.TabIndex = 22
        Me.grpOnlineBooking.TabStop = False
        Me.grpOnlineBooking.Text = "Online Booking"
        '
        'lblOnlineDuration
        '
        Me.lblOnlineDuration.AutoSize = True
        Me.lblOnlineDuration.Location = New System.Drawing.Point(128, 16)
        Me.lblOnlineDuration.Name = "lblOnlineDuration"
        Me.lblOnlineDuration.Size = New System.Drawing.Size(80, 13)
        Me.lblOnlineDuration.TabIndex = 96
        Me.lblOnlineDuration.Text = "Online Duration"
        '
        'cmbOnlineDuration
        '
        Me.cmbOnlineDuration.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cmbOnlineDuration.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbOnlineDuration.FormattingEnabled = True
        Me.cmbOnlineDuration.Location = New System.Drawing.Point(130, 32)
        Me.cmbOnlineDuration.Name = "cmbOnlineDuration"
        Me.cmbOnlineDuration.Size = New System.Drawing.Size(137, 21)
        Me.cmbOnlineDuration.TabIndex = 95
        '
        'chkDisplayOnline
        '
        Me.chkDisplayOnline.AutoSize = True
        Me.chkDisplayOnline.Location = New System.Drawing.Point(10, 32)
        Me.chkDisplayOnline.Name = "chkDisplayOnline"
        Me.chkDisplayOnline.Size = New System.Drawing.Size(99, 17)
        Me.chkDisplayOnline.TabIndex = 94
        Me.chkDisplayOnline.Text = "Display Online?"
        Me.chkDisplayOnline.UseVisualStyleBackColor = True
        '
        'btnAddEditItems
        '
        Me.btnAddEditItems.Image = CType(resources.GetObject("btnAddEditItems.Image"), System.Drawing.Image)
        Me.btnAddEditItems.Location = New System.Drawing.Point(12, 390)
        Me.btnAddEditItems.Name = "btnAddEditItems"
        Me.btnAddEditItems.Size = New System.Drawing.Size(112, 41)
        Me.btnAddEditItems.TabIndex = 25
        Me.btnAddEditItems.Text = "Add/Edit Item"
        Me.btnAddEditItems.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAddEditItems.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.Location = New System.Drawing.Point(147, 390)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(112, 41)
        Me.btnSave.TabIndex = 23
        Me.btnSave.Text = "Save"
        Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(265, 390)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(112, 41)
        Me.btnClose.TabIndex = 24
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.lblCategory)
        Me.GroupBox1.Controls.Add(Me.cmbCategory)
        Me.GroupBox1.Controls.Add(Me.txtItemName)
        Me.GroupBox1.Controls.Add(Me.lblServiceName)
        Me.GroupBox1.Controls.Add(Me.txtItemCode)
        Me.GroupBox1.Controls.Add(Me.lblItemCode)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(365, 127)
        Me.GroupBox1.TabIndex = 26
        Me.GroupBox1.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(169, 85)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(179, 20)
        Me.PictureBox1.TabIndex = 101
        Me.PictureBox1.TabStop = False
        '
        'lblCategory
        '
        Me.lblCategory.AutoSize = True
        Me.lblCategory.Location = New System.Drawing.Point(9, 69)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(49, 13)
        Me.lblCategory.TabIndex = 93
        Me.lblCategory.Text = "Category"
        '
        'cmbCategory
        '
        Me.cmbCategory.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cmbCategory.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbCategory.FormattingEnabled = True
        Me.cmbCategory.Location = New System.Drawing.Point(11, 85)
        Me.cmbCategory.Name = "cmbCategory"
        Me.cmbCategory.Size = New System.Drawing.Size(137, 21)
        Me.cmbCategory.TabIndex = 92
        '
        'txtItemName
        '
        Me.txtItemName.Location = New System.Drawing.Point(169, 33)
        Me.txtItemName.Name = "txtItemName"
        Me.txtItemName.Size = New System.Drawing.Size(179, 20)
        Me.txtItemName.TabIndex = 1
        '
        'lblServiceName
        '
        Me.lblServiceName.AutoSize = True
        Me.lblServiceName.Location = New System.Drawing.Point(166, 17)
        Me.lblServiceName.Name = "lblServiceName"
        Me.lblServiceName.Size = New System.Drawing.Size(81, 13)
        Me.lblServiceName.TabIndex = 37
        Me.lblServiceName.Text = "Package Name"
        '
        'txtItemCode
        '
        Me.txtItemCode.Location = New System.Drawing.Point(9, 33)
        Me.txtItemCode.Name = "txtItemCode"
        Me.txtItemCode.Size = New System.Drawing.Size(137, 20)
        Me.txtItemCode.TabIndex = 0
        '
        'lblItemCode
        '
        Me.lblItemCode.AutoSize = True
        Me.lblItemCode.Location = New System.Drawing.Point(6, 17)
        Me.lblItemCode.Name = "lblItemCode"
        Me.lblItemCode.Size = New System.Drawing.Size(78, 13)
        Me.lblItemCode.TabIndex = 35
        Me.lblItemCode.Text = "Package Code"
        '
        'frmItemsServicePackagesMod
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(387, 443)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnAddEditItems)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.grpOnlineBooking)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmItemsServicePackagesMod"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmItemsServicePackages"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.grpOnlineBooking.ResumeLayout(False)
        Me.grpOnlineBooking.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtSalePrice As System.Windows.Forms.TextBox
    Friend WithEvents lblSalePrice As System.Windows.Forms.Label
    Friend WithEvents lblSaleEndDate As System.Windows.Forms.Label
    Friend WithEvents dtSaleEndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblSaleStartDate As System.Windows.Forms.Label
    Friend WithEvents dtSaleStartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkTax2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkTax1 As System.Windows.Forms.CheckBox
    Friend WithEvents txtNormalPrice As System.Windows.Forms.TextBox
    Friend WithEvents lblNormalPrice As System.Windows.Forms.Label
    Friend WithEvents txtCost As System.Windows.Forms.TextBox
    Friend WithEvents lblCost As System.Windows.Forms.Label
    Friend WithEvents txtPrice As System.Windows.Forms.TextBox
    Friend WithEvents lblPrice As System.Windows.Forms.Label
    Friend WithEvents grpOnlineBooking As System.Windows.Forms.GroupBox
    Friend WithEvents lblOnlineDuration As System.Windows.Forms.Label
    Friend WithEvents cmbOnlineDuration As System.Windows.Forms.ComboBox
    Friend WithEvents chkDisplayOnline As System.Windows.Forms.CheckBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnAddEditItems As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCategory As System.Windows.Forms.Label
    Friend WithEvents cmbCategory As System.Windows.Forms.ComboBox
    Friend WithEvents txtItemName As System.Windows.Forms.TextBox
    Friend WithEvents lblServiceName As System.Windows.Forms.Label
    Friend WithEvents txtItemCode As System.Windows.Forms.TextBox
    Friend WithEvents lblItemCode As System.Windows.Forms.Label
    Friend WithEvents lblActualPrice As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
