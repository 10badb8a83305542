Partial Class frmSalesTicketsLineItems
  Inherits System.Windows.Forms.Form

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSalesTicketsLineItems))
    Me.btnDelete = New System.Windows.Forms.Button
    Me.btnClear = New System.Windows.Forms.Button
    Me.btnCalculator = New System.Windows.Forms.Button
    Me.btnClose = New System.Windows.Forms.Button
    Me.lblTax1 = New System.Windows.Forms.Label
    Me.txtTotalTax1 = New System.Windows.Forms.TextBox
    Me.Label10 = New System.Windows.Forms.Label
    Me.txtGrandTotal = New System.Windows.Forms.TextBox
    Me.lblTax2 = New System.Windows.Forms.Label
    Me.txtTotalTax2 = New System.Windows.Forms.TextBox
    Me.Label8 = New System.Windows.Forms.Label
    Me.txtSubTotal = New System.Windows.Forms.TextBox
    Me.GroupBox1 = New System.Windows.Forms.GroupBox
    Me.radTanServices = New System.Windows.Forms.RadioButton
    Me.radTanPkgs = New System.Windows.Forms.RadioButton
    Me.radServicePackages = New System.Windows.Forms.RadioButton
    Me.radGiftCertificates = New System.Windows.Forms.RadioButton
    Me.radProducts = New System.Windows.Forms.RadioButton
    Me.radServices = New System.Windows.Forms.RadioButton
    Me.txtDiscountedPrice = New System.Windows.Forms.TextBox
    Me.lblDiscountPrice = New System.Windows.Forms.Label
    Me.btnDiscountSubtract = New System.Windows.Forms.Button
    Me.btnDiscountAdd = New System.Windows.Forms.Button
    Me.txtDiscount = New System.Windows.Forms.TextBox
    Me.lblDiscountPercentage = New System.Windows.Forms.Label
    Me.btnQtyDel = New System.Windows.Forms.Button
    Me.btnQtyAdd = New System.Windows.Forms.Button
    Me.btnAddItem = New System.Windows.Forms.Button
    Me.txtPrice = New System.Windows.Forms.TextBox
    Me.lblPrice = New System.Windows.Forms.Label
    Me.chkTax2 = New System.Windows.Forms.CheckBox
    Me.chkTax1 = New System.Windows.Forms.CheckBox
    Me.txtQty = New System.Windows.Forms.TextBox
    Me.lblQty = New System.Windows.Forms.Label
    Me.lblDescription = New System.Windows.Forms.Label
    Me.cmbDescription = New System.Windows.Forms.ComboBox
    Me.txtItemCode = New System.Windows.Forms.TextBox
    Me.lblItemCode = New System.Windows.Forms.Label
    Me.DataGridView1 = New System.Windows.Forms.DataGridView
    Me.btnHelp = New System.Windows.Forms.Button
    Me.GroupBox1.SuspendLayout()
    CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'btnDelete
    '
    Me.btnDelete.Image = Global.Smart_Salon_Manager.My.Resources.Resources.delete
    Me.btnDelete.Location = New System.Drawing.Point(570, 22)
    Me.btnDelete.Name = "btnDelete"
    Me.btnDelete.Size = New System.Drawing.Size(149, 47)
    Me.btnDelete.TabIndex = 20
    Me.btnDelete.Text = "Delete Item"
    Me.btnDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
    Me.btnDelete.UseVisualStyleBackColor = True
    '
    'btnClear
    '
    Me.btnClear.Image = Global.Smart_Salon_Manager.My.Resources.Resources.clear
    Me.btnClear.Location = New System.Drawing.Point(571, 73)
    Me.btnClear.Name = "btnClear"
    Me.btnClear.Size = New System.Drawing.Size(149, 47)
    Me.btnClear.TabIndex = 21
    Me.btnClear.Text = "Clear"
    Me.btnClear.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
    Me.btnClear.UseVisualStyleBackColor = True
    '
    'btnCalculator
    '
    Me.btnCalculator.Image = Global.Smart_Salon_Manager.My.Resources.Resources._0195_calculator
    Me.btnCalculator.Location = New System.Drawing.Point(571, 126)
    Me.btnCalculator.Name = "btnCalculator"
    Me.btnCalculator.Size = New System.Drawing.Size(149, 47)
    Me.btnCalculator.TabIndex = 22
    Me.btnCalculator.Text = "Calculator"
    Me.btnCalculator.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
    Me.btnCalculator.UseVisualStyleBackColor = True
    '
    'btnClose
    '
    Me.btnClose.Image = Global.Smart_Salon_Manager.My.Resources.Resources._1001_cancel
    Me.btnClose.Location = New System.Drawing.Point(571, 232)
    Me.btnClose.Name = "btnClose"
    Me.btnClose.Size = New System.Drawing.Size(149, 47)
    Me.btnClose.TabIndex = 23
    Me.btnClose.Text = "Close"
    Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
    Me.btnClose.UseVisualStyleBackColor = True
    '
    'lblTax1
    '
    Me.lblTax1.AutoSize = True
    Me.lblTax1.Location = New System.Drawing.Point(566, 436)
    Me.lblTax1.Name = "lblTax1"
    Me.lblTax1.Size = New System.Drawing.Size(31, 13)
    Me.lblTax1.TabIndex = 147
    Me.lblTax1.Text = "Tax1"
    '
    'txtTotalTax1
    '
    Me.txtTotalTax1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtTotalTax1.Location = New System.Drawing.Point(648, 426)
    Me.txtTotalTax1.Name = "txtTotalTax1"
    Me.txtTotalTax1.ReadOnly = True
    Me.txtTotalTax1.Size = New System.Drawing.Size(71, 23)
    Me.txtTotalTax1.TabIndex = 146
    Me.txtTotalTax1.Text = "0.00"
    Me.txtTotalTax1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Label10
    '
    Me.Label10.AutoSize = True
    Me.Label10.Location = New System.Drawing.Point(565, 492)
    Me.Label10.Name = "Label10"
    Me.Label10.Size = New System.Drawing.Size(31, 13)
    Me.Label10.TabIndex = 145
    Me.Label10.Text = "Total"
    '
    'txtGrandTotal
    '
    Me.txtGrandTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtGrandTotal.Location = New System.Drawing.Point(647, 482)
    Me.txtGrandTotal.Name = "txtGrandTotal"
    Me.txtGrandTotal.ReadOnly = True
    Me.txtGrandTotal.Size = New System.Drawing.Size(71, 23)
    Me.txtGrandTotal.TabIndex = 144
    Me.txtGrandTotal.Text = "0.00"
    Me.txtGrandTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'lblTax2
    '
    Me.lblTax2.AutoSize = True
    Me.lblTax2.Location = New System.Drawing.Point(565, 465)
    Me.lblTax2.Name = "lblTax2"
    Me.lblTax2.Size = New System.Drawing.Size(31, 13)
    Me.lblTax2.TabIndex = 143
    Me.lblTax2.Text = "Tax2"
    '
    'txtTotalTax2
    '
    Me.txtTotalTax2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtTotalTax2.Location = New System.Drawing.Point(647, 455)
    Me.txtTotalTax2.Name = "txtTotalTax2"
    Me.txtTotalTax2.ReadOnly = True
    Me.txtTotalTax2.Size = New System.Drawing.Size(71, 23)
    Me.txtTotalTax2.TabIndex = 142
    Me.txtTotalTax2.Text = "0.00"
    Me.txtTotalTax2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Label8
    '
    Me.Label8.AutoSize = True
    Me.Label8.Location = New System.Drawing.Point(565, 400)
    Me.Label8.Name = "Label8"
    Me.Label8.Size = New System.Drawing.Size(53, 13)
    Me.Label8.TabIndex = 141
    Me.Label8.Text = "Sub Total"
    '
    'txtSubTotal
    '
    Me.txtSubTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtSubTotal.Location = New System.Drawing.Point(647, 397)
    Me.txtSubTotal.Name = "txtSubTotal"
    Me.txtSubTotal.ReadOnly = True
    Me.txtSubTotal.Size = New System.Drawing.Size(71, 23)
    Me.txtSubTotal.TabIndex = 140
    Me.txtSubTotal.Text = "0.00"
    Me.txtSubTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'GroupBox1
    '
    Me.GroupBox1.Controls.Add(Me.radTanServices)
    Me.GroupBox1.Controls.Add(Me.radTanPkgs)
    Me.GroupBox1.Controls.Add(Me.radServicePackages)
    Me.GroupBox1.Controls.Add(Me.radGiftCertificates)
    Me.GroupBox1.Controls.Add(Me.radProducts)
    Me.GroupBox1.Controls.Add(Me.radServices)
    Me.GroupBox1.Controls.Add(Me.txtDiscountedPrice)
    Me.GroupBox1.Controls.Add(Me.lblDiscountPrice)
    Me.GroupBox1.Controls.Add(Me.btnDiscountSubtract)
    Me.GroupBox1.Controls.Add(Me.btnDiscountAdd)
    Me.GroupBox1.Controls.Add(Me.txtDiscount)
    Me.GroupBox1.Controls.Add(Me.lblDiscountPercentage)
    Me.GroupBox1.Controls.Add(Me.btnQtyDel)
    Me.GroupBox1.Controls.Add(Me.btnQtyAdd)
    Me.GroupBox1.Controls.Add(Me.btnAddItem)
    Me.GroupBox1.Controls.Add(Me.txtPrice)
    Me.GroupBox1.Controls.Add(Me.lblPrice)
    Me.GroupBox1.Controls.Add(Me.chkTax2)
    Me.GroupBox1.Controls.Add(Me.chkTax1)
    Me.GroupBox1.Controls.Add(Me.txtQty)
    Me.GroupBox1.Controls.Add(Me.lblQty)
    Me.GroupBox1.Controls.Add(Me.lblDescription)
    Me.GroupBox1.Controls.Add(Me.cmbDescription)
    Me.GroupBox1.Controls.Add(Me.txtItemCode)
    Me.GroupBox1.Controls.Add(Me.lblItemCode)
    Me.GroupBox1.Controls.Add(Me.DataGridView1)
    Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
    Me.GroupBox1.Name = "GroupBox1"
    Me.GroupBox1.Size = New System.Drawing.Size(552, 511)
    Me.GroupBox1.TabIndex = 139
    Me.GroupBox1.TabStop = False
    '
    'radTanServices
    '
    Me.radTanServices.AutoSize = True
    Me.radTanServices.Location = New System.Drawing.Point(265, 19)
    Me.radTanServices.Name = "radTanServices"
    Me.radTanServices.Size = New System.Drawing.Size(88, 17)
    Me.radTanServices.TabIndex = 3
    Me.radTanServices.Text = "Tan Services"
    Me.radTanServices.UseVisualStyleBackColor = True
    '
    'radTanPkgs
    '
    Me.radTanPkgs.AutoSize = True
    Me.radTanPkgs.Location = New System.Drawing.Point(356, 19)
    Me.radTanPkgs.Name = "radTanPkgs"
    Me.radTanPkgs.Size = New System.Drawing.Size(71, 17)
    Me.radTanPkgs.TabIndex = 4
    Me.radTanPkgs.Text = "Tan Pkgs"
    Me.radTanPkgs.UseVisualStyleBackColor = True
    '
    'radServicePackages
    '
    Me.radServicePackages.AutoSize = True
    Me.radServicePackages.Location = New System.Drawing.Point(171, 19)
    Me.radServicePackages.Name = "radServicePackages"
    Me.radServicePackages.Size = New System.Drawing.Size(88, 17)
    Me.radServicePackages.TabIndex = 2
    Me.radServicePackages.Text = "Service Pkgs"
    Me.radServicePackages.UseVisualStyleBackColor = True
    '
    'radGiftCertificates
    '
    Me.radGiftCertificates.AutoSize = True
    Me.radGiftCertificates.Location = New System.Drawing.Point(432, 19)
    Me.radGiftCertificates.Name = "radGiftCertificates"
    Me.radGiftCertificates.Size = New System.Drawing.Size(96, 17)
    Me.radGiftCertificates.TabIndex = 5
    Me.radGiftCertificates.Text = "Gift Certificates"
    Me.radGiftCertificates.UseVisualStyleBackColor = True
    '
    'radProducts
    '
    Me.radProducts.AutoSize = True
    Me.radProducts.Location = New System.Drawing.Point(9, 19)
    Me.radProducts.Name = "radProducts"
    Me.radProducts.Size = New System.Drawing.Size(67, 17)
    Me.radProducts.TabIndex = 0
    Me.radProducts.Text = "Products"
    Me.radProducts.UseVisualStyleBackColor = True
    '
    'radServices
    '
    Me.radServices.AutoSize = True
    Me.radServices.Location = New System.Drawing.Point(82, 19)
    Me.radServices.Name = "radServices"
    Me.radServices.Size = New System.Drawing.Size(66, 17)
    Me.radServices.TabIndex = 1
    Me.radServices.Text = "Services"
    Me.radServices.UseVisualStyleBackColor = True
    '
    'txtDiscountedPrice
    '
    Me.txtDiscountedPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtDiscountedPrice.Location = New System.Drawing.Point(432, 120)
    Me.txtDiscountedPrice.Name = "txtDiscountedPrice"
    Me.txtDiscountedPrice.ReadOnly = True
    Me.txtDiscountedPrice.Size = New System.Drawing.Size(85, 26)
    Me.txtDiscountedPrice.TabIndex = 16
    Me.txtDiscountedPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.txtDiscountedPrice.Visible = False
    '
    'lblDiscountPrice
    '
    Me.lblDiscountPrice.AutoSize = True
    Me.lblDiscountPrice.Location = New System.Drawing.Point(429, 104)
    Me.lblDiscountPrice.Name = "lblDiscountPrice"
    Me.lblDiscountPrice.Size = New System.Drawing.Size(88, 13)
    Me.lblDiscountPrice.TabIndex = 143
    Me.lblDiscountPrice.Text = "Discounted Price"
    Me.lblDiscountPrice.Visible = False
    '
    'btnDiscountSubtract
    '
    Me.btnDiscountSubtract.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnDiscountSubtract.Location = New System.Drawing.Point(202, 143)
    Me.btnDiscountSubtract.Name = "btnDiscountSubtract"
    Me.btnDiscountSubtract.Size = New System.Drawing.Size(56, 25)
    Me.btnDiscountSubtract.TabIndex = 12
    Me.btnDiscountSubtract.Text = "-"
    Me.btnDiscountSubtract.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
    Me.btnDiscountSubtract.UseVisualStyleBackColor = True
    Me.btnDiscountSubtract.Visible = False
    '
    'btnDiscountAdd
    '
    Me.btnDiscountAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnDiscountAdd.Location = New System.Drawing.Point(202, 119)
    Me.btnDiscountAdd.Name = "btnDiscountAdd"
    Me.btnDiscountAdd.Size = New System.Drawing.Size(56, 25)
    Me.btnDiscountAdd.TabIndex = 11
    Me.btnDiscountAdd.Text = "+"
    Me.btnDiscountAdd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
    Me.btnDiscountAdd.UseVisualStyleBackColor = True
    Me.btnDiscountAdd.Visible = False
    '
    'txtDiscount
    '
    Me.txtDiscount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtDiscount.Location = New System.Drawing.Point(162, 120)
    Me.txtDiscount.Name = "txtDiscount"
    Me.txtDiscount.Size = New System.Drawing.Size(34, 26)
    Me.txtDiscount.TabIndex = 10
    Me.txtDiscount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.txtDiscount.Visible = False
    '
    'lblDiscountPercentage
    '
    Me.lblDiscountPercentage.AutoSize = True
    Me.lblDiscountPercentage.Location = New System.Drawing.Point(159, 104)
    Me.lblDiscountPercentage.Name = "lblDiscountPercentage"
    Me.lblDiscountPercentage.Size = New System.Drawing.Size(39, 13)
    Me.lblDiscountPercentage.TabIndex = 139
    Me.lblDiscountPercentage.Text = "Disc %"
    Me.lblDiscountPercentage.Visible = False
    '
    'btnQtyDel
    '
    Me.btnQtyDel.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnQtyDel.Location = New System.Drawing.Point(89, 140)
    Me.btnQtyDel.Name = "btnQtyDel"
    Me.btnQtyDel.Size = New System.Drawing.Size(56, 25)
    Me.btnQtyDel.TabIndex = 9
    Me.btnQtyDel.Text = "-"
    Me.btnQtyDel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
    Me.btnQtyDel.UseVisualStyleBackColor = True
    '
    'btnQtyAdd
    '
    Me.btnQtyAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnQtyAdd.Location = New System.Drawing.Point(89, 116)
    Me.btnQtyAdd.Name = "btnQtyAdd"
    Me.btnQtyAdd.Size = New System.Drawing.Size(56, 25)
    Me.btnQtyAdd.TabIndex = 8
    Me.btnQtyAdd.Text = "+"
    Me.btnQtyAdd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
    Me.btnQtyAdd.UseVisualStyleBackColor = True
    '
    'btnAddItem
    '
    Me.btnAddItem.Image = Global.Smart_Salon_Manager.My.Resources.Resources.ok
    Me.btnAddItem.Location = New System.Drawing.Point(8, 194)
    Me.btnAddItem.Name = "btnAddItem"
    Me.btnAddItem.Size = New System.Drawing.Size(540, 51)
    Me.btnAddItem.TabIndex = 19
    Me.btnAddItem.Text = "Add Item"
    Me.btnAddItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
    Me.btnAddItem.UseVisualStyleBackColor = True
    '
    'txtPrice
    '
    Me.txtPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtPrice.Location = New System.Drawing.Point(297, 120)
    Me.txtPrice.Name = "txtPrice"
    Me.txtPrice.Size = New System.Drawing.Size(85, 26)
    Me.txtPrice.TabIndex = 13
    Me.txtPrice.Text = "0.00"
    Me.txtPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'lblPrice
    '
    Me.lblPrice.AutoSize = True
    Me.lblPrice.Location = New System.Drawing.Point(294, 104)
    Me.lblPrice.Name = "lblPrice"
    Me.lblPrice.Size = New System.Drawing.Size(31, 13)
    Me.lblPrice.TabIndex = 116
    Me.lblPrice.Text = "Price"
    '
    'chkTax2
    '
    Me.chkTax2.AutoSize = True
    Me.chkTax2.Location = New System.Drawing.Point(297, 171)
    Me.chkTax2.Name = "chkTax2"
    Me.chkTax2.Size = New System.Drawing.Size(53, 17)
    Me.chkTax2.TabIndex = 18
    Me.chkTax2.Text = "Tax 2"
    Me.chkTax2.UseVisualStyleBackColor = True
    '
    'chkTax1
    '
    Me.chkTax1.AutoSize = True
    Me.chkTax1.Location = New System.Drawing.Point(297, 149)
    Me.chkTax1.Name = "chkTax1"
    Me.chkTax1.Size = New System.Drawing.Size(53, 17)
    Me.chkTax1.TabIndex = 17
    Me.chkTax1.Text = "Tax 1"
    Me.chkTax1.UseVisualStyleBackColor = True
    '
    'txtQty
    '
    Me.txtQty.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtQty.Location = New System.Drawing.Point(13, 120)
    Me.txtQty.Name = "txtQty"
    Me.txtQty.Size = New System.Drawing.Size(64, 26)
    Me.txtQty.TabIndex = 7
    Me.txtQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'lblQty
    '
    Me.lblQty.AutoSize = True
    Me.lblQty.Location = New System.Drawing.Point(9, 104)
    Me.lblQty.Name = "lblQty"
    Me.lblQty.Size = New System.Drawing.Size(23, 13)
    Me.lblQty.TabIndex = 101
    Me.lblQty.Text = "Qty"
    '
    'lblDescription
    '
    Me.lblDescription.AutoSize = True
    Me.lblDescription.Location = New System.Drawing.Point(283, 49)
    Me.lblDescription.Name = "lblDescription"
    Me.lblDescription.Size = New System.Drawing.Size(60, 13)
    Me.lblDescription.TabIndex = 97
    Me.lblDescription.Text = "Description"
    '
    'cmbDescription
    '
    Me.cmbDescription.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
    Me.cmbDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmbDescription.FormattingEnabled = True
    Me.cmbDescription.Location = New System.Drawing.Point(286, 65)
    Me.cmbDescription.Name = "cmbDescription"
    Me.cmbDescription.Size = New System.Drawing.Size(231, 28)
    Me.cmbDescription.TabIndex = 6
    '
    'txtItemCode
    '
    Me.txtItemCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtItemCode.Location = New System.Drawing.Point(9, 67)
    Me.txtItemCode.Name = "txtItemCode"
    Me.txtItemCode.Size = New System.Drawing.Size(240, 26)
    Me.txtItemCode.TabIndex = 5
    '
    'lblItemCode
    '
    Me.lblItemCode.AutoSize = True
    Me.lblItemCode.Location = New System.Drawing.Point(6, 51)
    Me.lblItemCode.Name = "lblItemCode"
    Me.lblItemCode.Size = New System.Drawing.Size(55, 13)
    Me.lblItemCode.TabIndex = 91
    Me.lblItemCode.Text = "Item Code"
    '
    'DataGridView1
    '
    Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.DataGridView1.Location = New System.Drawing.Point(9, 251)
    Me.DataGridView1.Name = "DataGridView1"
    Me.DataGridView1.Size = New System.Drawing.Size(539, 245)
    Me.DataGridView1.TabIndex = 0
    '
    'btnHelp
    '
    Me.btnHelp.Image = Global.Smart_Salon_Manager.My.Resources.Resources._1008_help
    Me.btnHelp.Location = New System.Drawing.Point(571, 179)
    Me.btnHelp.Name = "btnHelp"
    Me.btnHelp.Size = New System.Drawing.Size(148, 47)
    Me.btnHelp.TabIndex = 166
    Me.btnHelp.Text = "Help"
    Me.btnHelp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
    Me.btnHelp.UseVisualStyleBackColor = True
    '
    'frmSalesTicketsLineItems
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.White
    Me.ClientSize = New System.Drawing.Size(737, 541)
    Me.Controls.Add(Me.btnHelp)
    Me.Controls.Add(Me.btnDelete)
    Me.Controls.Add(Me.btnClear)
    Me.Controls.Add(Me.btnCalculator)
    Me.Controls.Add(Me.btnClose)
    Me.Controls.Add(Me.lblTax1)
    Me.Controls.Add(Me.txtTotalTax1)
    Me.Controls.Add(Me.Label10)
    Me.Controls.Add(Me.txtGrandTotal)
    Me.Controls.Add(Me.lblTax2)
    Me.Controls.Add(Me.txtTotalTax2)
    Me.Controls.Add(Me.Label8)
    Me.Controls.Add(Me.txtSubTotal)
    Me.Controls.Add(Me.GroupBox1)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "frmSalesTicketsLineItems"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "frmOrdersLineItesm"
    Me.GroupBox1.ResumeLayout(False)
    Me.GroupBox1.PerformLayout()
    CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents btnDelete As System.Windows.Forms.Button
End Class
