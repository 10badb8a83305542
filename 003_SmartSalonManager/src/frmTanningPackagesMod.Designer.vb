<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTanningPackagesMod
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTanningPackagesMod))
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
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.btnSaveAndClose = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmbDuration = New System.Windows.Forms.ComboBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmbCategory = New System.Windows.Forms.ComboBox
        Me.lblNumberOf = New System.Windows.Forms.Label
        Me.numNumberOf = New System.Windows.Forms.NumericUpDown
        Me.radType2 = New System.Windows.Forms.RadioButton
        Me.radType1 = New System.Windows.Forms.RadioButton
        Me.txtNotes = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbTanningService = New System.Windows.Forms.ComboBox
        Me.txtPackageName = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtItemCode = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numNumberOf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.GroupBox2.Location = New System.Drawing.Point(11, 288)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(398, 164)
        Me.GroupBox2.TabIndex = 166
        Me.GroupBox2.TabStop = False
        '
        'txtSalePrice
        '
        Me.txtSalePrice.Location = New System.Drawing.Point(269, 34)
        Me.txtSalePrice.Name = "txtSalePrice"
        Me.txtSalePrice.Size = New System.Drawing.Size(79, 20)
        Me.txtSalePrice.TabIndex = 10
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
        Me.dtSaleEndDate.TabIndex = 12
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
        Me.dtSaleStartDate.TabIndex = 9
        '
        'chkTax2
        '
        Me.chkTax2.AutoSize = True
        Me.chkTax2.Location = New System.Drawing.Point(215, 123)
        Me.chkTax2.Name = "chkTax2"
        Me.chkTax2.Size = New System.Drawing.Size(53, 17)
        Me.chkTax2.TabIndex = 15
        Me.chkTax2.Text = "Tax 2"
        Me.chkTax2.UseVisualStyleBackColor = True
        '
        'chkTax1
        '
        Me.chkTax1.AutoSize = True
        Me.chkTax1.Location = New System.Drawing.Point(108, 123)
        Me.chkTax1.Name = "chkTax1"
        Me.chkTax1.Size = New System.Drawing.Size(53, 17)
        Me.chkTax1.TabIndex = 14
        Me.chkTax1.Text = "Tax 1"
        Me.chkTax1.UseVisualStyleBackColor = True
        '
        'txtNormalPrice
        '
        Me.txtNormalPrice.Location = New System.Drawing.Point(9, 79)
        Me.txtNormalPrice.Name = "txtNormalPrice"
        Me.txtNormalPrice.Size = New System.Drawing.Size(79, 20)
        Me.txtNormalPrice.TabIndex = 11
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
        Me.txtCost.TabIndex = 13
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
        Me.txtPrice.TabIndex = 8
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
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources._0182_cabinet_open
        Me.PictureBox2.Location = New System.Drawing.Point(11, 458)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(60, 50)
        Me.PictureBox2.TabIndex = 165
        Me.PictureBox2.TabStop = False
        '
        'btnSaveAndClose
        '
        Me.btnSaveAndClose.Image = My.Resources.Resources.ok
        Me.btnSaveAndClose.Location = New System.Drawing.Point(184, 458)
        Me.btnSaveAndClose.Name = "btnSaveAndClose"
        Me.btnSaveAndClose.Size = New System.Drawing.Size(122, 41)
        Me.btnSaveAndClose.TabIndex = 163
        Me.btnSaveAndClose.Text = "Save and Close"
        Me.btnSaveAndClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSaveAndClose.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(312, 458)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(97, 41)
        Me.btnClose.TabIndex = 164
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.cmbDuration)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.cmbCategory)
        Me.GroupBox1.Controls.Add(Me.lblNumberOf)
        Me.GroupBox1.Controls.Add(Me.numNumberOf)
        Me.GroupBox1.Controls.Add(Me.radType2)
        Me.GroupBox1.Controls.Add(Me.radType1)
        Me.GroupBox1.Controls.Add(Me.txtNotes)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.cmbTanningService)
        Me.GroupBox1.Controls.Add(Me.txtPackageName)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtItemCode)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(398, 276)
        Me.GroupBox1.TabIndex = 162
        Me.GroupBox1.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(225, 103)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(93, 13)
        Me.Label7.TabIndex = 104
        Me.Label7.Text = "Duration (Minutes)"
        '
        'cmbDuration
        '
        Me.cmbDuration.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cmbDuration.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbDuration.FormattingEnabled = True
        Me.cmbDuration.Location = New System.Drawing.Point(227, 119)
        Me.cmbDuration.Name = "cmbDuration"
        Me.cmbDuration.Size = New System.Drawing.Size(108, 21)
        Me.cmbDuration.TabIndex = 4
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(230, 72)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(157, 20)
        Me.PictureBox1.TabIndex = 101
        Me.PictureBox1.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Category"
        '
        'cmbCategory
        '
        Me.cmbCategory.FormattingEnabled = True
        Me.cmbCategory.Location = New System.Drawing.Point(15, 72)
        Me.cmbCategory.Name = "cmbCategory"
        Me.cmbCategory.Size = New System.Drawing.Size(193, 21)
        Me.cmbCategory.TabIndex = 2
        '
        'lblNumberOf
        '
        Me.lblNumberOf.AutoSize = True
        Me.lblNumberOf.Location = New System.Drawing.Point(224, 217)
        Me.lblNumberOf.Name = "lblNumberOf"
        Me.lblNumberOf.Size = New System.Drawing.Size(83, 13)
        Me.lblNumberOf.TabIndex = 11
        Me.lblNumberOf.Text = "Number of Tans"
        '
        'numNumberOf
        '
        Me.numNumberOf.Location = New System.Drawing.Point(227, 233)
        Me.numNumberOf.Name = "numNumberOf"
        Me.numNumberOf.Size = New System.Drawing.Size(55, 20)
        Me.numNumberOf.TabIndex = 7
        '
        'radType2
        '
        Me.radType2.AutoSize = True
        Me.radType2.Location = New System.Drawing.Point(227, 193)
        Me.radType2.Name = "radType2"
        Me.radType2.Size = New System.Drawing.Size(151, 17)
        Me.radType2.TabIndex = 6
        Me.radType2.Text = "Type 2(Number of Months)"
        Me.radType2.UseVisualStyleBackColor = True
        '
        'radType1
        '
        Me.radType1.AutoSize = True
        Me.radType1.Checked = True
        Me.radType1.Location = New System.Drawing.Point(227, 170)
        Me.radType1.Name = "radType1"
        Me.radType1.Size = New System.Drawing.Size(140, 17)
        Me.radType1.TabIndex = 5
        Me.radType1.TabStop = True
        Me.radType1.Text = "Type 1(Number of Tans)"
        Me.radType1.UseVisualStyleBackColor = True
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(12, 170)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNotes.Size = New System.Drawing.Size(196, 82)
        Me.txtNotes.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 153)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Notes"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Tanning Service"
        '
        'cmbTanningService
        '
        Me.cmbTanningService.FormattingEnabled = True
        Me.cmbTanningService.Location = New System.Drawing.Point(15, 119)
        Me.cmbTanningService.Name = "cmbTanningService"
        Me.cmbTanningService.Size = New System.Drawing.Size(193, 21)
        Me.cmbTanningService.TabIndex = 3
        '
        'txtPackageName
        '
        Me.txtPackageName.Location = New System.Drawing.Point(227, 28)
        Me.txtPackageName.Name = "txtPackageName"
        Me.txtPackageName.Size = New System.Drawing.Size(157, 20)
        Me.txtPackageName.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(224, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Package Name"
        '
        'txtItemCode
        '
        Me.txtItemCode.Location = New System.Drawing.Point(15, 28)
        Me.txtItemCode.Name = "txtItemCode"
        Me.txtItemCode.Size = New System.Drawing.Size(193, 20)
        Me.txtItemCode.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Item Code"
        '
        'frmTanningPackagesMod
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(421, 514)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.btnSaveAndClose)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTanningPackagesMod"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmTanningPackagesMod"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numNumberOf, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnSaveAndClose As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbDuration As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbCategory As System.Windows.Forms.ComboBox
    Friend WithEvents lblNumberOf As System.Windows.Forms.Label
    Friend WithEvents numNumberOf As System.Windows.Forms.NumericUpDown
    Friend WithEvents radType2 As System.Windows.Forms.RadioButton
    Friend WithEvents radType1 As System.Windows.Forms.RadioButton
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbTanningService As System.Windows.Forms.ComboBox
    Friend WithEvents txtPackageName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtItemCode As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
