<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmItemsMod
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmItemsMod))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbOnlineDuration = New System.Windows.Forms.ComboBox
        Me.chkEnableOnline = New System.Windows.Forms.CheckBox
        Me.chkTax2 = New System.Windows.Forms.CheckBox
        Me.chkTax1 = New System.Windows.Forms.CheckBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtNotes = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmbCategory = New System.Windows.Forms.ComboBox
        Me.txtPrice = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtItemName = New System.Windows.Forms.TextBox
        Me.lblItemName = New System.Windows.Forms.Label
        Me.txtItemCode = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnSaveAndClose = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.cmbOnlineDuration)
        Me.GroupBox1.Controls.Add(Me.chkEnableOnline)
        Me.GroupBox1.Controls.Add(Me.chkTax2)
        Me.GroupBox1.Controls.Add(Me.chkTax1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtNotes)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.cmbCategory)
        Me.GroupBox1.Controls.Add(Me.txtPrice)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtItemName)
        Me.GroupBox1.Controls.Add(Me.lblItemName)
        Me.GroupBox1.Controls.Add(Me.txtItemCode)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(398, 296)
        Me.GroupBox1.TabIndex = 96
        Me.GroupBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Enabled = False
        Me.Label1.Location = New System.Drawing.Point(119, 164)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 13)
        Me.Label1.TabIndex = 98
        Me.Label1.Text = "Duration"
        Me.Label1.Visible = False
        '
        'cmbOnlineDuration
        '
        Me.cmbOnlineDuration.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cmbOnlineDuration.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbOnlineDuration.Enabled = False
        Me.cmbOnlineDuration.FormattingEnabled = True
        Me.cmbOnlineDuration.Location = New System.Drawing.Point(121, 180)
        Me.cmbOnlineDuration.Name = "cmbOnlineDuration"
        Me.cmbOnlineDuration.Size = New System.Drawing.Size(113, 21)
        Me.cmbOnlineDuration.TabIndex = 97
        Me.cmbOnlineDuration.Visible = False
        '
        'chkEnableOnline
        '
        Me.chkEnableOnline.AutoSize = True
        Me.chkEnableOnline.Enabled = False
        Me.chkEnableOnline.Location = New System.Drawing.Point(11, 182)
        Me.chkEnableOnline.Name = "chkEnableOnline"
        Me.chkEnableOnline.Size = New System.Drawing.Size(92, 17)
        Me.chkEnableOnline.TabIndex = 96
        Me.chkEnableOnline.Text = "Enable Online"
        Me.chkEnableOnline.UseVisualStyleBackColor = True
        Me.chkEnableOnline.Visible = False
        '
        'chkTax2
        '
        Me.chkTax2.AutoSize = True
        Me.chkTax2.Location = New System.Drawing.Point(212, 126)
        Me.chkTax2.Name = "chkTax2"
        Me.chkTax2.Size = New System.Drawing.Size(53, 17)
        Me.chkTax2.TabIndex = 95
        Me.chkTax2.Text = "Tax 2"
        Me.chkTax2.UseVisualStyleBackColor = True
        '
        'chkTax1
        '
        Me.chkTax1.AutoSize = True
        Me.chkTax1.Location = New System.Drawing.Point(105, 126)
        Me.chkTax1.Name = "chkTax1"
        Me.chkTax1.Size = New System.Drawing.Size(53, 17)
        Me.chkTax1.TabIndex = 94
        Me.chkTax1.Text = "Tax 1"
        Me.chkTax1.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(9, 62)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 13)
        Me.Label6.TabIndex = 93
        Me.Label6.Text = "Category"
        Me.Label6.Visible = False
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(9, 228)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNotes.Size = New System.Drawing.Size(379, 62)
        Me.txtNotes.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 212)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 13)
        Me.Label5.TabIndex = 43
        Me.Label5.Text = "Notes"
        '
        'cmbCategory
        '
        Me.cmbCategory.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cmbCategory.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbCategory.FormattingEnabled = True
        Me.cmbCategory.Location = New System.Drawing.Point(11, 78)
        Me.cmbCategory.Name = "cmbCategory"
        Me.cmbCategory.Size = New System.Drawing.Size(113, 21)
        Me.cmbCategory.TabIndex = 92
        Me.cmbCategory.Visible = False
        '
        'txtPrice
        '
        Me.txtPrice.Location = New System.Drawing.Point(11, 123)
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.Size = New System.Drawing.Size(67, 20)
        Me.txtPrice.TabIndex = 3
        Me.txtPrice.Text = "0.00"
        Me.txtPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 107)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 13)
        Me.Label4.TabIndex = 41
        Me.Label4.Text = "Price"
        '
        'txtItemName
        '
        Me.txtItemName.Location = New System.Drawing.Point(163, 33)
        Me.txtItemName.Name = "txtItemName"
        Me.txtItemName.Size = New System.Drawing.Size(204, 20)
        Me.txtItemName.TabIndex = 1
        '
        'lblItemName
        '
        Me.lblItemName.AutoSize = True
        Me.lblItemName.Location = New System.Drawing.Point(160, 18)
        Me.lblItemName.Name = "lblItemName"
        Me.lblItemName.Size = New System.Drawing.Size(58, 13)
        Me.lblItemName.TabIndex = 37
        Me.lblItemName.Text = "Item Name"
        '
        'txtItemCode
        '
        Me.txtItemCode.Location = New System.Drawing.Point(9, 33)
        Me.txtItemCode.Name = "txtItemCode"
        Me.txtItemCode.Size = New System.Drawing.Size(137, 20)
        Me.txtItemCode.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 13)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Item Code"
        '
        'btnSaveAndClose
        '
        Me.btnSaveAndClose.Image = My.Resources.Resources.ok
        Me.btnSaveAndClose.Location = New System.Drawing.Point(210, 314)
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
        Me.btnClose.Location = New System.Drawing.Point(313, 314)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(97, 41)
        Me.btnClose.TabIndex = 151
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmItemsMod
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(416, 361)
        Me.Controls.Add(Me.btnSaveAndClose)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmItemsMod"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmItemsMod"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbOnlineDuration As System.Windows.Forms.ComboBox
    Friend WithEvents chkEnableOnline As System.Windows.Forms.CheckBox
    Friend WithEvents chkTax2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkTax1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbCategory As System.Windows.Forms.ComboBox
    Friend WithEvents txtPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtItemName As System.Windows.Forms.TextBox
    Friend WithEvents lblItemName As System.Windows.Forms.Label
    Friend WithEvents txtItemCode As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnSaveAndClose As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
