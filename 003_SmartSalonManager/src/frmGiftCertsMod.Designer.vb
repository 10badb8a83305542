<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGiftCertsMod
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGiftCertsMod))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtComments = New System.Windows.Forms.TextBox()
        Me.lblNotes = New System.Windows.Forms.Label()
        Me.chkTax2 = New System.Windows.Forms.CheckBox()
        Me.chkTax1 = New System.Windows.Forms.CheckBox()
        Me.txtPrice = New System.Windows.Forms.TextBox()
        Me.lblPrice = New System.Windows.Forms.Label()
        Me.txtDollarAmount = New System.Windows.Forms.TextBox()
        Me.lblDollarAmountShown = New System.Windows.Forms.Label()
        Me.radYears = New System.Windows.Forms.RadioButton()
        Me.radMonths = New System.Windows.Forms.RadioButton()
        Me.radWeeks = New System.Windows.Forms.RadioButton()
        Me.lblExpiration = New System.Windows.Forms.Label()
        Me.cmbExpirationAmount = New System.Windows.Forms.ComboBox()
        Me.lblCategory = New System.Windows.Forms.Label()
        Me.cmbCategory = New System.Windows.Forms.ComboBox()
        Me.txtGiftCertName = New System.Windows.Forms.TextBox()
        Me.lblGiftCertName = New System.Windows.Forms.Label()
        Me.txtItemCode = New System.Windows.Forms.TextBox()
        Me.lblItemCode = New System.Windows.Forms.Label()
        Me.btnSaveAndClose = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtComments)
        Me.GroupBox1.Controls.Add(Me.lblNotes)
        Me.GroupBox1.Controls.Add(Me.chkTax2)
        Me.GroupBox1.Controls.Add(Me.chkTax1)
        Me.GroupBox1.Controls.Add(Me.txtPrice)
        Me.GroupBox1.Controls.Add(Me.lblPrice)
        Me.GroupBox1.Controls.Add(Me.txtDollarAmount)
        Me.GroupBox1.Controls.Add(Me.lblDollarAmountShown)
        Me.GroupBox1.Controls.Add(Me.radYears)
        Me.GroupBox1.Controls.Add(Me.radMonths)
        Me.GroupBox1.Controls.Add(Me.radWeeks)
        Me.GroupBox1.Controls.Add(Me.lblExpiration)
        Me.GroupBox1.Controls.Add(Me.cmbExpirationAmount)
        Me.GroupBox1.Controls.Add(Me.lblCategory)
        Me.GroupBox1.Controls.Add(Me.cmbCategory)
        Me.GroupBox1.Controls.Add(Me.txtGiftCertName)
        Me.GroupBox1.Controls.Add(Me.lblGiftCertName)
        Me.GroupBox1.Controls.Add(Me.txtItemCode)
        Me.GroupBox1.Controls.Add(Me.lblItemCode)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(403, 349)
        Me.GroupBox1.TabIndex = 95
        Me.GroupBox1.TabStop = False
        '
        'txtComments
        '
        Me.txtComments.Location = New System.Drawing.Point(11, 224)
        Me.txtComments.Multiline = True
        Me.txtComments.Name = "txtComments"
        Me.txtComments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtComments.Size = New System.Drawing.Size(366, 119)
        Me.txtComments.TabIndex = 105
        '
        'lblNotes
        '
        Me.lblNotes.AutoSize = True
        Me.lblNotes.Location = New System.Drawing.Point(8, 208)
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Size = New System.Drawing.Size(35, 13)
        Me.lblNotes.TabIndex = 106
        Me.lblNotes.Text = "Notes"
        '
        'chkTax2
        '
        Me.chkTax2.AutoSize = True
        Me.chkTax2.Location = New System.Drawing.Point(118, 170)
        Me.chkTax2.Name = "chkTax2"
        Me.chkTax2.Size = New System.Drawing.Size(53, 17)
        Me.chkTax2.TabIndex = 104
        Me.chkTax2.Text = "Tax 2"
        Me.chkTax2.UseVisualStyleBackColor = True
        '
        'chkTax1
        '
        Me.chkTax1.AutoSize = True
        Me.chkTax1.Location = New System.Drawing.Point(11, 170)
        Me.chkTax1.Name = "chkTax1"
        Me.chkTax1.Size = New System.Drawing.Size(53, 17)
        Me.chkTax1.TabIndex = 103
        Me.chkTax1.Text = "Tax 1"
        Me.chkTax1.UseVisualStyleBackColor = True
        '
        'txtPrice
        '
        Me.txtPrice.Location = New System.Drawing.Point(169, 123)
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.Size = New System.Drawing.Size(79, 20)
        Me.txtPrice.TabIndex = 101
        Me.txtPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPrice
        '
        Me.lblPrice.AutoSize = True
        Me.lblPrice.Location = New System.Drawing.Point(166, 107)
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Size = New System.Drawing.Size(31, 13)
        Me.lblPrice.TabIndex = 102
        Me.lblPrice.Text = "Price"
        '
        'txtDollarAmount
        '
        Me.txtDollarAmount.Location = New System.Drawing.Point(10, 126)
        Me.txtDollarAmount.Name = "txtDollarAmount"
        Me.txtDollarAmount.Size = New System.Drawing.Size(79, 20)
        Me.txtDollarAmount.TabIndex = 99
        Me.txtDollarAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDollarAmountShown
        '
        Me.lblDollarAmountShown.AutoSize = True
        Me.lblDollarAmountShown.Location = New System.Drawing.Point(7, 110)
        Me.lblDollarAmountShown.Name = "lblDollarAmountShown"
        Me.lblDollarAmountShown.Size = New System.Drawing.Size(109, 13)
        Me.lblDollarAmountShown.TabIndex = 100
        Me.lblDollarAmountShown.Text = "Dollar Amount Shown"
        '
        'radYears
        '
        Me.radYears.AutoSize = True
        Me.radYears.Location = New System.Drawing.Point(266, 126)
        Me.radYears.Name = "radYears"
        Me.radYears.Size = New System.Drawing.Size(58, 17)
        Me.radYears.TabIndex = 98
        Me.radYears.TabStop = True
        Me.radYears.Text = "Year(s)"
        Me.radYears.UseVisualStyleBackColor = True
        '
        'radMonths
        '
        Me.radMonths.AutoSize = True
        Me.radMonths.Location = New System.Drawing.Point(266, 103)
        Me.radMonths.Name = "radMonths"
        Me.radMonths.Size = New System.Drawing.Size(66, 17)
        Me.radMonths.TabIndex = 97
        Me.radMonths.TabStop = True
        Me.radMonths.Text = "Month(s)"
        Me.radMonths.UseVisualStyleBackColor = True
        '
        'radWeeks
        '
        Me.radWeeks.AutoSize = True
        Me.radWeeks.Location = New System.Drawing.Point(266, 80)
        Me.radWeeks.Name = "radWeeks"
        Me.radWeeks.Size = New System.Drawing.Size(65, 17)
        Me.radWeeks.TabIndex = 96
        Me.radWeeks.TabStop = True
        Me.radWeeks.Text = "Week(s)"
        Me.radWeeks.UseVisualStyleBackColor = True
        '
        'lblExpiration
        '
        Me.lblExpiration.AutoSize = True
        Me.lblExpiration.Location = New System.Drawing.Point(167, 61)
        Me.lblExpiration.Name = "lblExpiration"
        Me.lblExpiration.Size = New System.Drawing.Size(53, 13)
        Me.lblExpiration.TabIndex = 95
        Me.lblExpiration.Text = "Expiration"
        '
        'cmbExpirationAmount
        '
        Me.cmbExpirationAmount.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cmbExpirationAmount.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbExpirationAmount.FormattingEnabled = True
        Me.cmbExpirationAmount.Location = New System.Drawing.Point(169, 77)
        Me.cmbExpirationAmount.Name = "cmbExpirationAmount"
        Me.cmbExpirationAmount.Size = New System.Drawing.Size(79, 21)
        Me.cmbExpirationAmount.TabIndex = 94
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
        Me.cmbCategory.TabIndex = 92
        '
        'txtGiftCertName
        '
        Me.txtGiftCertName.Location = New System.Drawing.Point(169, 33)
        Me.txtGiftCertName.Name = "txtGiftCertName"
        Me.txtGiftCertName.Size = New System.Drawing.Size(194, 20)
        Me.txtGiftCertName.TabIndex = 1
        '
        'lblGiftCertName
        '
        Me.lblGiftCertName.AutoSize = True
        Me.lblGiftCertName.Location = New System.Drawing.Point(166, 17)
        Me.lblGiftCertName.Name = "lblGiftCertName"
        Me.lblGiftCertName.Size = New System.Drawing.Size(104, 13)
        Me.lblGiftCertName.TabIndex = 37
        Me.lblGiftCertName.Text = "Gift Certificate Name"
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
        Me.lblItemCode.Size = New System.Drawing.Size(72, 13)
        Me.lblItemCode.TabIndex = 35
        Me.lblItemCode.Text = "Product Code"
        '
        'btnSaveAndClose
        '
        Me.btnSaveAndClose.Image = My.Resources.Resources.ok
        Me.btnSaveAndClose.Location = New System.Drawing.Point(215, 367)
        Me.btnSaveAndClose.Name = "btnSaveAndClose"
        Me.btnSaveAndClose.Size = New System.Drawing.Size(97, 41)
        Me.btnSaveAndClose.TabIndex = 152
        Me.btnSaveAndClose.Text = "Save and Close"
        Me.btnSaveAndClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSaveAndClose.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(318, 367)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(97, 41)
        Me.btnClose.TabIndex = 151
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.giftcerts
        Me.PictureBox2.Location = New System.Drawing.Point(16, 367)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(60, 50)
        Me.PictureBox2.TabIndex = 155
        Me.PictureBox2.TabStop = False
        '
        'frmGiftCertsMod
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(428, 423)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.btnSaveAndClose)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGiftCertsMod"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmGiftCertsMod"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtComments As System.Windows.Forms.TextBox
    Friend WithEvents lblNotes As System.Windows.Forms.Label
    Friend WithEvents chkTax2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkTax1 As System.Windows.Forms.CheckBox
    Friend WithEvents txtPrice As System.Windows.Forms.TextBox
    Friend WithEvents lblPrice As System.Windows.Forms.Label
    Friend WithEvents txtDollarAmount As System.Windows.Forms.TextBox
    Friend WithEvents lblDollarAmountShown As System.Windows.Forms.Label
    Friend WithEvents radYears As System.Windows.Forms.RadioButton
    Friend WithEvents radMonths As System.Windows.Forms.RadioButton
    Friend WithEvents radWeeks As System.Windows.Forms.RadioButton
    Friend WithEvents lblExpiration As System.Windows.Forms.Label
    Friend WithEvents cmbExpirationAmount As System.Windows.Forms.ComboBox
    Friend WithEvents lblCategory As System.Windows.Forms.Label
    Friend WithEvents cmbCategory As System.Windows.Forms.ComboBox
    Friend WithEvents txtGiftCertName As System.Windows.Forms.TextBox
    Friend WithEvents lblGiftCertName As System.Windows.Forms.Label
    Friend WithEvents txtItemCode As System.Windows.Forms.TextBox
    Friend WithEvents lblItemCode As System.Windows.Forms.Label
    Friend WithEvents btnSaveAndClose As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
End Class
