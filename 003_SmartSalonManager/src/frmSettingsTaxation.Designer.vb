<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSettingsTaxation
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSettingsTaxation))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.radApplyOnFirstTax = New System.Windows.Forms.RadioButton
        Me.radApplyOnItems = New System.Windows.Forms.RadioButton
        Me.lblTax2Rate = New System.Windows.Forms.Label
        Me.lblTax1Rate = New System.Windows.Forms.Label
        Me.txtTax2Rate = New System.Windows.Forms.TextBox
        Me.lblTax2Rate2 = New System.Windows.Forms.Label
        Me.txtTax2Name = New System.Windows.Forms.TextBox
        Me.lblTax2Name = New System.Windows.Forms.Label
        Me.txtTax1Rate = New System.Windows.Forms.TextBox
        Me.lblTax1Rate2 = New System.Windows.Forms.Label
        Me.rad2LevelsTaxation = New System.Windows.Forms.RadioButton
        Me.rad1LevelTaxation = New System.Windows.Forms.RadioButton
        Me.txtTax1Name = New System.Windows.Forms.TextBox
        Me.lblTax1Name = New System.Windows.Forms.Label
        Me.btnSaveAndClose = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.lblTax2Rate)
        Me.GroupBox1.Controls.Add(Me.lblTax1Rate)
        Me.GroupBox1.Controls.Add(Me.txtTax2Rate)
        Me.GroupBox1.Controls.Add(Me.lblTax2Rate2)
        Me.GroupBox1.Controls.Add(Me.txtTax2Name)
        Me.GroupBox1.Controls.Add(Me.lblTax2Name)
        Me.GroupBox1.Controls.Add(Me.txtTax1Rate)
        Me.GroupBox1.Controls.Add(Me.lblTax1Rate2)
        Me.GroupBox1.Controls.Add(Me.rad2LevelsTaxation)
        Me.GroupBox1.Controls.Add(Me.rad1LevelTaxation)
        Me.GroupBox1.Controls.Add(Me.txtTax1Name)
        Me.GroupBox1.Controls.Add(Me.lblTax1Name)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(313, 199)
        Me.GroupBox1.TabIndex = 98
        Me.GroupBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.radApplyOnFirstTax)
        Me.GroupBox2.Controls.Add(Me.radApplyOnItems)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 135)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(282, 55)
        Me.GroupBox2.TabIndex = 95
        Me.GroupBox2.TabStop = False
        '
        'radApplyOnFirstTax
        '
        Me.radApplyOnFirstTax.AutoSize = True
        Me.radApplyOnFirstTax.ForeColor = System.Drawing.Color.Black
        Me.radApplyOnFirstTax.Location = New System.Drawing.Point(7, 35)
        Me.radApplyOnFirstTax.Name = "radApplyOnFirstTax"
        Me.radApplyOnFirstTax.Size = New System.Drawing.Size(250, 17)
        Me.radApplyOnFirstTax.TabIndex = 153
        Me.radApplyOnFirstTax.Text = "Apply second tax on price of item(s) plus first tax"
        Me.radApplyOnFirstTax.UseVisualStyleBackColor = True
        '
        'radApplyOnItems
        '
        Me.radApplyOnItems.AutoSize = True
        Me.radApplyOnItems.Checked = True
        Me.radApplyOnItems.ForeColor = System.Drawing.Color.Black
        Me.radApplyOnItems.Location = New System.Drawing.Point(7, 12)
        Me.radApplyOnItems.Name = "radApplyOnItems"
        Me.radApplyOnItems.Size = New System.Drawing.Size(192, 17)
        Me.radApplyOnItems.TabIndex = 152
        Me.radApplyOnItems.TabStop = True
        Me.radApplyOnItems.Text = "Apply second tax on price of item(s)"
        Me.radApplyOnItems.UseVisualStyleBackColor = True
        '
        'lblTax2Rate
        '
        Me.lblTax2Rate.AutoSize = True
        Me.lblTax2Rate.ForeColor = System.Drawing.Color.Black
        Me.lblTax2Rate.Location = New System.Drawing.Point(292, 116)
        Me.lblTax2Rate.Name = "lblTax2Rate"
        Me.lblTax2Rate.Size = New System.Drawing.Size(15, 13)
        Me.lblTax2Rate.TabIndex = 155
        Me.lblTax2Rate.Text = "%"
        '
        'lblTax1Rate
        '
        Me.lblTax1Rate.AutoSize = True
        Me.lblTax1Rate.ForeColor = System.Drawing.Color.Black
        Me.lblTax1Rate.Location = New System.Drawing.Point(292, 74)
        Me.lblTax1Rate.Name = "lblTax1Rate"
        Me.lblTax1Rate.Size = New System.Drawing.Size(15, 13)
        Me.lblTax1Rate.TabIndex = 154
        Me.lblTax1Rate.Text = "%"
        '
        'txtTax2Rate
        '
        Me.txtTax2Rate.Location = New System.Drawing.Point(180, 109)
        Me.txtTax2Rate.Name = "txtTax2Rate"
        Me.txtTax2Rate.Size = New System.Drawing.Size(108, 20)
        Me.txtTax2Rate.TabIndex = 150
        Me.txtTax2Rate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTax2Rate2
        '
        Me.lblTax2Rate2.AutoSize = True
        Me.lblTax2Rate2.ForeColor = System.Drawing.Color.Black
        Me.lblTax2Rate2.Location = New System.Drawing.Point(177, 93)
        Me.lblTax2Rate2.Name = "lblTax2Rate2"
        Me.lblTax2Rate2.Size = New System.Drawing.Size(60, 13)
        Me.lblTax2Rate2.TabIndex = 151
        Me.lblTax2Rate2.Text = "Tax 2 Rate"
        '
        'txtTax2Name
        '
        Me.txtTax2Name.Location = New System.Drawing.Point(6, 109)
        Me.txtTax2Name.Name = "txtTax2Name"
        Me.txtTax2Name.Size = New System.Drawing.Size(145, 20)
        Me.txtTax2Name.TabIndex = 148
        '
        'lblTax2Name
        '
        Me.lblTax2Name.AutoSize = True
        Me.lblTax2Name.ForeColor = System.Drawing.Color.Black
        Me.lblTax2Name.Location = New System.Drawing.Point(3, 93)
        Me.lblTax2Name.Name = "lblTax2Name"
        Me.lblTax2Name.Size = New System.Drawing.Size(65, 13)
        Me.lblTax2Name.TabIndex = 149
        Me.lblTax2Name.Text = "Tax 2 Name"
        '
        'txtTax1Rate
        '
        Me.txtTax1Rate.Location = New System.Drawing.Point(180, 67)
        Me.txtTax1Rate.Name = "txtTax1Rate"
        Me.txtTax1Rate.Size = New System.Drawing.Size(108, 20)
        Me.txtTax1Rate.TabIndex = 146
        Me.txtTax1Rate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTax1Rate2
        '
        Me.lblTax1Rate2.AutoSize = True
        Me.lblTax1Rate2.ForeColor = System.Drawing.Color.Black
        Me.lblTax1Rate2.Location = New System.Drawing.Point(177, 51)
        Me.lblTax1Rate2.Name = "lblTax1Rate2"
        Me.lblTax1Rate2.Size = New System.Drawing.Size(60, 13)
        Me.lblTax1Rate2.TabIndex = 147
        Me.lblTax1Rate2.Text = "Tax 1 Rate"
        '
        'rad2LevelsTaxation
        '
        Me.rad2LevelsTaxation.AutoSize = True
        Me.rad2LevelsTaxation.ForeColor = System.Drawing.Color.Black
        Me.rad2LevelsTaxation.Location = New System.Drawing.Point(122, 19)
        Me.rad2LevelsTaxation.Name = "rad2LevelsTaxation"
        Me.rad2LevelsTaxation.Size = New System.Drawing.Size(109, 17)
        Me.rad2LevelsTaxation.TabIndex = 145
        Me.rad2LevelsTaxation.TabStop = True
        Me.rad2LevelsTaxation.Text = "2 Levels Taxation"
        Me.rad2LevelsTaxation.UseVisualStyleBackColor = True
        '
        'rad1LevelTaxation
        '
        Me.rad1LevelTaxation.AutoSize = True
        Me.rad1LevelTaxation.Checked = True
        Me.rad1LevelTaxation.ForeColor = System.Drawing.Color.Black
        Me.rad1LevelTaxation.Location = New System.Drawing.Point(6, 19)
        Me.rad1LevelTaxation.Name = "rad1LevelTaxation"
        Me.rad1LevelTaxation.Size = New System.Drawing.Size(104, 17)
        Me.rad1LevelTaxation.TabIndex = 144
        Me.rad1LevelTaxation.TabStop = True
        Me.rad1LevelTaxation.Text = "1 Level Taxation"
        Me.rad1LevelTaxation.UseVisualStyleBackColor = True
        '
        'txtTax1Name
        '
        Me.txtTax1Name.Location = New System.Drawing.Point(6, 67)
        Me.txtTax1Name.Name = "txtTax1Name"
        Me.txtTax1Name.Size = New System.Drawing.Size(145, 20)
        Me.txtTax1Name.TabIndex = 95
        '
        'lblTax1Name
        '
        Me.lblTax1Name.AutoSize = True
        Me.lblTax1Name.ForeColor = System.Drawing.Color.Black
        Me.lblTax1Name.Location = New System.Drawing.Point(3, 51)
        Me.lblTax1Name.Name = "lblTax1Name"
        Me.lblTax1Name.Size = New System.Drawing.Size(65, 13)
        Me.lblTax1Name.TabIndex = 96
        Me.lblTax1Name.Text = "Tax 1 Name"
        '
        'btnSaveAndClose
        '
        Me.btnSaveAndClose.Image = My.Resources.Resources.ok
        Me.btnSaveAndClose.Location = New System.Drawing.Point(125, 217)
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
        Me.btnClose.Location = New System.Drawing.Point(228, 217)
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
        Me.PictureBox2.Location = New System.Drawing.Point(12, 217)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(44, 35)
        Me.PictureBox2.TabIndex = 152
        Me.PictureBox2.TabStop = False
        '
        'frmSettingsTaxation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(335, 267)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.btnSaveAndClose)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSettingsTaxation"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Taxation Settings"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents radApplyOnFirstTax As System.Windows.Forms.RadioButton
    Friend WithEvents radApplyOnItems As System.Windows.Forms.RadioButton
    Friend WithEvents lblTax2Rate As System.Windows.Forms.Label
    Friend WithEvents lblTax1Rate As System.Windows.Forms.Label
    Friend WithEvents txtTax2Rate As System.Windows.Forms.TextBox
    Friend WithEvents lblTax2Rate2 As System.Windows.Forms.Label
    Friend WithEvents txtTax2Name As System.Windows.Forms.TextBox
    Friend WithEvents lblTax2Name As System.Windows.Forms.Label
    Friend WithEvents txtTax1Rate As System.Windows.Forms.TextBox
    Friend WithEvents lblTax1Rate2 As System.Windows.Forms.Label
    Friend WithEvents rad2LevelsTaxation As System.Windows.Forms.RadioButton
    Friend WithEvents rad1LevelTaxation As System.Windows.Forms.RadioButton
    Friend WithEvents txtTax1Name As System.Windows.Forms.TextBox
    Friend WithEvents lblTax1Name As System.Windows.Forms.Label
    Friend WithEvents btnSaveAndClose As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
End Class
