<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmItemsServicesMod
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmItemsServicesMod))
        Me.btnSaveAndClose = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.chkTax2 = New System.Windows.Forms.CheckBox()
        Me.chkTax1 = New System.Windows.Forms.CheckBox()
        Me.txtCost = New System.Windows.Forms.TextBox()
        Me.lblCost = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtSalePrice = New System.Windows.Forms.TextBox()
        Me.lblSalePrice = New System.Windows.Forms.Label()
        Me.lblSaleEndDate = New System.Windows.Forms.Label()
        Me.dtSaleEndDate = New System.Windows.Forms.DateTimePicker()
        Me.lblSaleStartDate = New System.Windows.Forms.Label()
        Me.dtSaleStartDate = New System.Windows.Forms.DateTimePicker()
        Me.txtNormalPrice = New System.Windows.Forms.TextBox()
        Me.lblNormalPrice = New System.Windows.Forms.Label()
        Me.txtPrice = New System.Windows.Forms.TextBox()
        Me.lblPrice = New System.Windows.Forms.Label()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.lblNotes = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.grpOnlineBooking = New System.Windows.Forms.GroupBox()
        Me.lblTotalDuration = New System.Windows.Forms.Label()
        Me.cmbOnlineDuration = New System.Windows.Forms.ComboBox()
        Me.chkEnableOnline = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblCategory = New System.Windows.Forms.Label()
        Me.cmbCategory = New System.Windows.Forms.ComboBox()
        Me.txtItemName = New System.Windows.Forms.TextBox()
        Me.lblServiceName = New System.Windows.Forms.Label()
        Me.txtItemCode = New System.Windows.Forms.TextBox()
        Me.lblItemCode = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.grpOnlineBooking.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSaveAndClose
        '
        Me.btnSaveAndClose.Image = CType(resources.GetObject("btnSaveAndClose.Image"), System.Drawing.Image)
        Me.btnSaveAndClose.Location = New System.Drawing.Point(181, 495)
        Me.btnSaveAndClose.Name = "btnSaveAndClose"
        Me.btnSaveAndClose.Size = New System.Drawing.Size(112, 41)
        Me.btnSaveAndClose.TabIndex = 11
        Me.btnSaveAndClose.Text = "Save And Close"
        Me.btnSaveAndClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSaveAndClose.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(299, 495)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(112, 41)
        Me.btnClose.TabIndex = 12
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'chkTax2
        '
        Me.chkTax2.AutoSize = True
        Me.chkTax2.Location = New System.Drawing.Point(206, 126)
        Me.chkTax2.Name = "chkTax2"
        Me.chkTax2.Size = New System.Drawing.Size(53, 17)
        Me.chkTax2.TabIndex = 7
        Me.chkTax2.Text = "Tax 2"
        Me.chkTax2.UseVisualStyleBackColor = True
        '
        'chkTax1
        '
        Me.chkTax1.AutoSize = True
        Me.chkTax1.Location = New System.Drawing.Point(108, 125)
        Me.chkTax1.Name = "chkTax1"
        Me.chkTax1.Size = New System.Drawing.Size(53, 17)
        Me.chkTax1.TabIndex = 6
        Me.chkTax1.Text = "Tax 1"
        Me.chkTax1.UseVisualStyleBackColor = True
        '
        'txtCost
        '
        Me.txtCost.Location = New System.Drawing.Point(10, 123)
        Me.txtCost.Name = "txtCost"
        Me.txtCost.Size = New System.Drawing.Size(67, 20)
        Me.txtCost.TabIndex = 5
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
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblTotalDuration)
        Me.GroupBox2.Controls.Add(Me.txtSalePrice)
        Me.GroupBox2.Controls.Add(Me.cmbOnlineDuration)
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
        Me.GroupBox2.Location = New System.Drawing.Point(12, 131)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(398, 164)
        Me.GroupBox2.TabIndex = 13
        Me.GroupBox2.TabStop = False
        '
        'txtSalePrice
        '
        Me.txtSalePrice.Location = New System.Drawing.Point(269, 34)
        Me.txtSalePrice.Name = "txtSalePrice"
        Me.txtSalePrice.Size = New System.Drawing.Size(79, 20)
        Me.txtSalePrice.TabIndex = 2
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
        Me.lblSaleEndDate.Location = New System.Drawing.Point(105, 61)
        Me.lblSaleEndDate.Name = "lblSaleEndDate"
        Me.lblSaleEndDate.Size = New System.Drawing.Size(76, 13)
        Me.lblSaleEndDate.TabIndex = 99
        Me.lblSaleEndDate.Text = "Sale End Date"
        '
        'dtSaleEndDate
        '
        Me.dtSaleEndDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtSaleEndDate.Location = New System.Drawing.Point(108, 79)
        Me.dtSaleEndDate.Name = "dtSaleEndDate"
        Me.dtSaleEndDate.Size = New System.Drawing.Size(132, 20)
        Me.dtSaleEndDate.TabIndex = 4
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
        Me.dtSaleStartDate.TabIndex = 1
        '
        'txtNormalPrice
        '
        Me.txtNormalPrice.Location = New System.Drawing.Point(9, 79)
        Me.txtNormalPrice.Name = "txtNormalPrice"
        Me.txtNormalPrice.Size = New System.Drawing.Size(79, 20)
        Me.txtNormalPrice.TabIndex = 3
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
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(10, 29)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNotes.Size = New System.Drawing.Size(366, 62)
        Me.txtNotes.TabIndex = 0
        '
        'lblNotes
        '
        Me.lblNotes.AutoSize = True
        Me.lblNotes.Location = New System.Drawing.Point(7, 13)
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Size = New System.Drawing.Size(35, 13)
        Me.lblNotes.TabIndex = 43
        Me.lblNotes.Text = "Notes"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtNotes)
        Me.GroupBox3.Controls.Add(Me.lblNotes)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 301)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(398, 113)
        Me.GroupBox3.TabIndex = 14
        Me.GroupBox3.TabStop = False
        '
        'grpOnlineBooking
        '
        Me.grpOnlineBooking.Controls.Add(Me.chkEnableOnline)
        Me.grpOnlineBooking.Location = New System.Drawing.Point(12, 420)
        Me.grpOnlineBooking.Name = "grpOnlineBooking"
        Me.grpOnlineBooking.Size = New System.Drawing.Size(398, 69)
        Me.grpOnlineBooking.TabIndex = 15
        Me.grpOnlineBooking.TabStop = False
        Me.grpOnlineBooking.Text = "Online Booking"
        '
        'lblTotalDuration
        '
        Me.lblTotalDuration.AutoSize = True
        Me.lblTotalDuration.Location = New System.Drawing.Point(284, 107)
        Me.lblTotalDuration.Name = "lblTotalDuration"
        Me.lblTotalDuration.Size = New System.Drawing.Size(47, 13)
        Me.lblTotalDuration.TabIndex = 96
        Me.lblTotalDuration.Text = "Duration"
        '
        'cmbOnlineDuration
        '
        Me.cmbOnlineDuration.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cmbOnlineDuration.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbOnlineDuration.FormattingEnabled = True
        Me.cmbOnlineDuration.Location = New System.Drawing.Point(286, 123)
        Me.cmbOnlineDuration.Name = "cmbOnlineDuration"
        Me.cmbOnlineDuration.Size = New System.Drawing.Size(72, 21)
        Me.cmbOnlineDuration.TabIndex = 8
        '
        'chkEnableOnline
        '
        Me.chkEnableOnline.AutoSize = True
        Me.chkEnableOnline.Location = New System.Drawing.Point(10, 32)
        Me.chkEnableOnline.Name = "chkEnableOnline"
        Me.chkEnableOnline.Size = New System.Drawing.Size(99, 17)
        Me.chkEnableOnline.TabIndex = 0
        Me.chkEnableOnline.Text = "Display Online?"
        Me.chkEnableOnline.UseVisualStyleBackColor = True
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
        Me.GroupBox1.Size = New System.Drawing.Size(398, 113)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(169, 77)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(194, 20)
        Me.PictureBox1.TabIndex = 100
        Me.PictureBox1.TabStop = False
        '
        'lblCategory
        '
        Me.lblCategory.AutoSize = True
        Me.lblCategory.Location = New System.Drawing.Point(7, 61)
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
        Me.cmbCategory.Location = New System.Drawing.Point(9, 77)
        Me.cmbCategory.Name = "cmbCategory"
        Me.cmbCategory.Size = New System.Drawing.Size(137, 21)
        Me.cmbCategory.TabIndex = 2
        '
        'txtItemName
        '
        Me.txtItemName.Location = New System.Drawing.Point(169, 33)
        Me.txtItemName.Name = "txtItemName"
        Me.txtItemName.Size = New System.Drawing.Size(194, 20)
        Me.txtItemName.TabIndex = 1
        '
        'lblServiceName
        '
        Me.lblServiceName.AutoSize = True
        Me.lblServiceName.Location = New System.Drawing.Point(166, 17)
        Me.lblServiceName.Name = "lblServiceName"
        Me.lblServiceName.Size = New System.Drawing.Size(74, 13)
        Me.lblServiceName.TabIndex = 37
        Me.lblServiceName.Text = "Service Name"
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
        Me.lblItemCode.Size = New System.Drawing.Size(55, 13)
        Me.lblItemCode.TabIndex = 35
        Me.lblItemCode.Text = "Item Code"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.services
        Me.PictureBox2.Location = New System.Drawing.Point(13, 495)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(60, 50)
        Me.PictureBox2.TabIndex = 157
        Me.PictureBox2.TabStop = False
        '
        'frmItemsServicesMod
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(418, 549)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grpOnlineBooking)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnSaveAndClose)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmItemsServicesMod"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmServicesMod"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.grpOnlineBooking.ResumeLayout(False)
        Me.grpOnlineBooking.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSaveAndClose As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents chkTax2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkTax1 As System.Windows.Forms.CheckBox
    Friend WithEvents txtCost As System.Windows.Forms.TextBox
    Friend WithEvents lblCost As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents lblNotes As System.Windows.Forms.Label
    Friend WithEvents txtNormalPrice As System.Windows.Forms.TextBox
    Friend WithEvents lblNormalPrice As System.Windows.Forms.Label
    Friend WithEvents txtPrice As System.Windows.Forms.TextBox
    Friend WithEvents lblPrice As System.Windows.Forms.Label
    Friend WithEvents dtSaleStartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblSaleEndDate As System.Windows.Forms.Label
    Friend WithEvents dtSaleEndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblSaleStartDate As System.Windows.Forms.Label
    Friend WithEvents txtSalePrice As System.Windows.Forms.TextBox
    Friend WithEvents lblSalePrice As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents grpOnlineBooking As System.Windows.Forms.GroupBox
    Friend WithEvents chkEnableOnline As System.Windows.Forms.CheckBox
    Friend WithEvents lblTotalDuration As System.Windows.Forms.Label
    Friend WithEvents cmbOnlineDuration As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblCategory As System.Windows.Forms.Label
    Friend WithEvents cmbCategory As System.Windows.Forms.ComboBox
    Friend WithEvents txtItemName As System.Windows.Forms.TextBox
    Friend WithEvents lblServiceName As System.Windows.Forms.Label
    Friend WithEvents txtItemCode As System.Windows.Forms.TextBox
    Friend WithEvents lblItemCode As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
End Class
