<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmItemsProductsMod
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmItemsProductsMod))
        Me.grpOnlineBooking = New System.Windows.Forms.GroupBox
        Me.lblOnlineDuration = New System.Windows.Forms.Label
        Me.cmbOnlineDuration = New System.Windows.Forms.ComboBox
        Me.chkDisplayOnline = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.btnPrintBarCode = New System.Windows.Forms.Button
        Me.btnTakePicture = New System.Windows.Forms.Button
        Me.btnFindPicture = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.txtReorderQty = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtStockLevel = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtQty = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtNotes = New System.Windows.Forms.TextBox
        Me.lblNotes = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnSuppliers = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmbSupplier = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbSize = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbBrand = New System.Windows.Forms.ComboBox
        Me.lblCategory = New System.Windows.Forms.Label
        Me.cmbCategory = New System.Windows.Forms.ComboBox
        Me.txtItemName = New System.Windows.Forms.TextBox
        Me.lblServiceName = New System.Windows.Forms.Label
        Me.txtItemCode = New System.Windows.Forms.TextBox
        Me.lblItemCode = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.btnSaveAndClose = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnHelp = New System.Windows.Forms.Button
        Me.grpOnlineBooking.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpOnlineBooking
        '
        Me.grpOnlineBooking.Controls.Add(Me.lblOnlineDuration)
        Me.grpOnlineBooking.Controls.Add(Me.cmbOnlineDuration)
        Me.grpOnlineBooking.Controls.Add(Me.chkDisplayOnline)
        Me.grpOnlineBooking.Enabled = False
        Me.grpOnlineBooking.Location = New System.Drawing.Point(12, 506)
        Me.grpOnlineBooking.Name = "grpOnlineBooking"
        Me.grpOnlineBooking.Size = New System.Drawing.Size(398, 69)
        Me.grpOnlineBooking.TabIndex = 21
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
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnPrintBarCode)
        Me.GroupBox3.Controls.Add(Me.btnTakePicture)
        Me.GroupBox3.Controls.Add(Me.btnFindPicture)
        Me.GroupBox3.Controls.Add(Me.PictureBox1)
        Me.GroupBox3.Controls.Add(Me.txtReorderQty)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.txtStockLevel)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.txtQty)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.txtNotes)
        Me.GroupBox3.Controls.Add(Me.lblNotes)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 349)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(398, 151)
        Me.GroupBox3.TabIndex = 20
        Me.GroupBox3.TabStop = False
        '
        'btnPrintBarCode
        '
        Me.btnPrintBarCode.Image = My.Resources.Resources._6007_barcode
        Me.btnPrintBarCode.Location = New System.Drawing.Point(194, 102)
        Me.btnPrintBarCode.Name = "btnPrintBarCode"
        Me.btnPrintBarCode.Size = New System.Drawing.Size(201, 42)
        Me.btnPrintBarCode.TabIndex = 178
        Me.btnPrintBarCode.Text = "Print Bar Code"
        Me.btnPrintBarCode.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPrintBarCode.UseVisualStyleBackColor = True
        '
        'btnTakePicture
        '
        Me.btnTakePicture.Image = My.Resources.Resources.web_camera
        Me.btnTakePicture.Location = New System.Drawing.Point(300, 54)
        Me.btnTakePicture.Name = "btnTakePicture"
        Me.btnTakePicture.Size = New System.Drawing.Size(92, 42)
        Me.btnTakePicture.TabIndex = 177
        Me.btnTakePicture.Text = "Take Picture"
        Me.btnTakePicture.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnTakePicture.UseVisualStyleBackColor = True
        '
        'btnFindPicture
        '
        Me.btnFindPicture.Image = My.Resources.Resources.find
        Me.btnFindPicture.Location = New System.Drawing.Point(300, 13)
        Me.btnFindPicture.Name = "btnFindPicture"
        Me.btnFindPicture.Size = New System.Drawing.Size(92, 42)
        Me.btnFindPicture.TabIndex = 176
        Me.btnFindPicture.Text = "Find Picture"
        Me.btnFindPicture.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindPicture.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(194, 13)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 83)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 175
        Me.PictureBox1.TabStop = False
        '
        'txtReorderQty
        '
        Me.txtReorderQty.Location = New System.Drawing.Point(139, 29)
        Me.txtReorderQty.Name = "txtReorderQty"
        Me.txtReorderQty.Size = New System.Drawing.Size(49, 20)
        Me.txtReorderQty.TabIndex = 48
        Me.txtReorderQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(136, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 13)
        Me.Label5.TabIndex = 49
        Me.Label5.Text = "Reord Qty"
        '
        'txtStockLevel
        '
        Me.txtStockLevel.Location = New System.Drawing.Point(79, 29)
        Me.txtStockLevel.Name = "txtStockLevel"
        Me.txtStockLevel.Size = New System.Drawing.Size(49, 20)
        Me.txtStockLevel.TabIndex = 46
        Me.txtStockLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(76, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 13)
        Me.Label4.TabIndex = 47
        Me.Label4.Text = "Stock Lvl"
        '
        'txtQty
        '
        Me.txtQty.Location = New System.Drawing.Point(10, 29)
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Size = New System.Drawing.Size(49, 20)
        Me.txtQty.TabIndex = 44
        Me.txtQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 13)
        Me.Label3.TabIndex = 45
        Me.Label3.Text = "Qty In Stock"
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(10, 83)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNotes.Size = New System.Drawing.Size(178, 62)
        Me.txtNotes.TabIndex = 4
        '
        'lblNotes
        '
        Me.lblNotes.AutoSize = True
        Me.lblNotes.Location = New System.Drawing.Point(7, 67)
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Size = New System.Drawing.Size(35, 13)
        Me.lblNotes.TabIndex = 43
        Me.lblNotes.Text = "Notes"
        '
        'GroupBox2
        '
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
        Me.GroupBox2.Location = New System.Drawing.Point(12, 179)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(398, 164)
        Me.GroupBox2.TabIndex = 19
        Me.GroupBox2.TabStop = False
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnSuppliers)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.cmbSupplier)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cmbSize)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.cmbBrand)
        Me.GroupBox1.Controls.Add(Me.lblCategory)
        Me.GroupBox1.Controls.Add(Me.cmbCategory)
        Me.GroupBox1.Controls.Add(Me.txtItemName)
        Me.GroupBox1.Controls.Add(Me.lblServiceName)
        Me.GroupBox1.Controls.Add(Me.txtItemCode)
        Me.GroupBox1.Controls.Add(Me.lblItemCode)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(398, 161)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        '
        'btnSuppliers
        '
        Me.btnSuppliers.Image = My.Resources.Resources._0220_shopping_cart
        Me.btnSuppliers.Location = New System.Drawing.Point(269, 112)
        Me.btnSuppliers.Name = "btnSuppliers"
        Me.btnSuppliers.Size = New System.Drawing.Size(123, 43)
        Me.btnSuppliers.TabIndex = 100
        Me.btnSuppliers.Text = "Suppliers"
        Me.btnSuppliers.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSuppliers.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(168, 118)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 13)
        Me.Label6.TabIndex = 99
        Me.Label6.Text = "Supplier"
        '
        'cmbSupplier
        '
        Me.cmbSupplier.FormattingEnabled = True
        Me.cmbSupplier.Location = New System.Drawing.Point(170, 134)
        Me.cmbSupplier.Name = "cmbSupplier"
        Me.cmbSupplier.Size = New System.Drawing.Size(93, 21)
        Me.cmbSupplier.TabIndex = 98
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(167, 69)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 13)
        Me.Label2.TabIndex = 97
        Me.Label2.Text = "Size"
        '
        'cmbSize
        '
        Me.cmbSize.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cmbSize.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbSize.FormattingEnabled = True
        Me.cmbSize.Location = New System.Drawing.Point(169, 85)
        Me.cmbSize.Name = "cmbSize"
        Me.cmbSize.Size = New System.Drawing.Size(194, 21)
        Me.cmbSize.TabIndex = 96
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 68)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 95
        Me.Label1.Text = "Brand"
        '
        'cmbBrand
        '
        Me.cmbBrand.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cmbBrand.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbBrand.FormattingEnabled = True
        Me.cmbBrand.Location = New System.Drawing.Point(10, 84)
        Me.cmbBrand.Name = "cmbBrand"
        Me.cmbBrand.Size = New System.Drawing.Size(137, 21)
        Me.cmbBrand.TabIndex = 94
        '
        'lblCategory
        '
        Me.lblCategory.AutoSize = True
        Me.lblCategory.Location = New System.Drawing.Point(7, 118)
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
        Me.cmbCategory.Location = New System.Drawing.Point(9, 134)
        Me.cmbCategory.Name = "cmbCategory"
        Me.cmbCategory.Size = New System.Drawing.Size(137, 21)
        Me.cmbCategory.TabIndex = 92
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
        Me.lblServiceName.Size = New System.Drawing.Size(75, 13)
        Me.lblServiceName.TabIndex = 37
        Me.lblServiceName.Text = "Product Name"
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
        Me.PictureBox2.Image = My.Resources.Resources.products
        Me.PictureBox2.Location = New System.Drawing.Point(13, 581)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(60, 50)
        Me.PictureBox2.TabIndex = 156
        Me.PictureBox2.TabStop = False
        '
        'btnSaveAndClose
        '
        Me.btnSaveAndClose.Image = CType(resources.GetObject("btnSaveAndClose.Image"), System.Drawing.Image)
        Me.btnSaveAndClose.Location = New System.Drawing.Point(181, 581)
        Me.btnSaveAndClose.Name = "btnSaveAndClose"
        Me.btnSaveAndClose.Size = New System.Drawing.Size(112, 41)
        Me.btnSaveAndClose.TabIndex = 17
        Me.btnSaveAndClose.Text = "Save And Close"
        Me.btnSaveAndClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSaveAndClose.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(299, 581)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(112, 41)
        Me.btnClose.TabIndex = 18
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnHelp
        '
        Me.btnHelp.Image = My.Resources.Resources._1008_help
        Me.btnHelp.Location = New System.Drawing.Point(96, 581)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(79, 41)
        Me.btnHelp.TabIndex = 158
        Me.btnHelp.Text = "Help"
        Me.btnHelp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnHelp.UseVisualStyleBackColor = True
        '
        'frmItemsProductsMod
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(421, 631)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.grpOnlineBooking)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnSaveAndClose)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmItemsProductsMod"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmItemsProductsMod"
        Me.grpOnlineBooking.ResumeLayout(False)
        Me.grpOnlineBooking.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpOnlineBooking As System.Windows.Forms.GroupBox
    Friend WithEvents lblOnlineDuration As System.Windows.Forms.Label
    Friend WithEvents cmbOnlineDuration As System.Windows.Forms.ComboBox
    Friend WithEvents chkDisplayOnline As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents lblNotes As System.Windows.Forms.Label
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
    Friend WithEvents btnSaveAndClose As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCategory As System.Windows.Forms.Label
    Friend WithEvents cmbCategory As System.Windows.Forms.ComboBox
    Friend WithEvents txtItemName As System.Windows.Forms.TextBox
    Friend WithEvents lblServiceName As System.Windows.Forms.Label
    Friend WithEvents txtItemCode As System.Windows.Forms.TextBox
    Friend WithEvents lblItemCode As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbSize As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbBrand As System.Windows.Forms.ComboBox
    Friend WithEvents txtQty As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtReorderQty As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtStockLevel As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnSuppliers As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbSupplier As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnPrintBarCode As System.Windows.Forms.Button
    Friend WithEvents btnTakePicture As System.Windows.Forms.Button
    Friend WithEvents btnFindPicture As System.Windows.Forms.Button
    Friend WithEvents btnHelp As System.Windows.Forms.Button
End Class
