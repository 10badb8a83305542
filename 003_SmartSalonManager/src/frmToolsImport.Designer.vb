<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmToolsImport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmToolsImport))
        Me.btnClose = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtImportFile = New System.Windows.Forms.TextBox()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.lblImportCount = New System.Windows.Forms.Label()
        Me.btnImport = New System.Windows.Forms.Button()
        Me.btnGetCSVFile = New System.Windows.Forms.Button()
        Me.radCustomers = New System.Windows.Forms.RadioButton()
        Me.radEmployees = New System.Windows.Forms.RadioButton()
        Me.radServices = New System.Windows.Forms.RadioButton()
        Me.radProducts = New System.Windows.Forms.RadioButton()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Image = My.Resources.Resources._1001_cancel
        Me.btnClose.Location = New System.Drawing.Point(331, 230)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(112, 41)
        Me.btnClose.TabIndex = 160
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.radProducts)
        Me.GroupBox1.Controls.Add(Me.radServices)
        Me.GroupBox1.Controls.Add(Me.radEmployees)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtImportFile)
        Me.GroupBox1.Controls.Add(Me.lblInfo)
        Me.GroupBox1.Controls.Add(Me.lblImportCount)
        Me.GroupBox1.Controls.Add(Me.btnImport)
        Me.GroupBox1.Controls.Add(Me.btnGetCSVFile)
        Me.GroupBox1.Controls.Add(Me.radCustomers)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(431, 212)
        Me.GroupBox1.TabIndex = 159
        Me.GroupBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 97)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Import File"
        '
        'txtImportFile
        '
        Me.txtImportFile.Location = New System.Drawing.Point(5, 116)
        Me.txtImportFile.Name = "txtImportFile"
        Me.txtImportFile.ReadOnly = True
        Me.txtImportFile.Size = New System.Drawing.Size(407, 20)
        Me.txtImportFile.TabIndex = 5
        '
        'lblInfo
        '
        Me.lblInfo.AutoSize = True
        Me.lblInfo.Location = New System.Drawing.Point(6, 50)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(39, 13)
        Me.lblInfo.TabIndex = 4
        Me.lblInfo.Text = "Label1"
        '
        'lblImportCount
        '
        Me.lblImportCount.AutoSize = True
        Me.lblImportCount.Location = New System.Drawing.Point(2, 139)
        Me.lblImportCount.Name = "lblImportCount"
        Me.lblImportCount.Size = New System.Drawing.Size(97, 13)
        Me.lblImportCount.TabIndex = 3
        Me.lblImportCount.Text = "0 records imported."
        '
        'btnImport
        '
        Me.btnImport.Image = My.Resources.Resources.process
        Me.btnImport.Location = New System.Drawing.Point(272, 155)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(142, 41)
        Me.btnImport.TabIndex = 2
        Me.btnImport.Text = "Import Data"
        Me.btnImport.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnImport.UseVisualStyleBackColor = True
        '
        'btnGetCSVFile
        '
        Me.btnGetCSVFile.Image = My.Resources.Resources.find
        Me.btnGetCSVFile.Location = New System.Drawing.Point(124, 155)
        Me.btnGetCSVFile.Name = "btnGetCSVFile"
        Me.btnGetCSVFile.Size = New System.Drawing.Size(142, 41)
        Me.btnGetCSVFile.TabIndex = 1
        Me.btnGetCSVFile.Text = "Get CSV File"
        Me.btnGetCSVFile.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnGetCSVFile.UseVisualStyleBackColor = True
        '
        'radCustomers
        '
        Me.radCustomers.AutoSize = True
        Me.radCustomers.Checked = True
        Me.radCustomers.Location = New System.Drawing.Point(6, 16)
        Me.radCustomers.Name = "radCustomers"
        Me.radCustomers.Size = New System.Drawing.Size(74, 17)
        Me.radCustomers.TabIndex = 0
        Me.radCustomers.Text = "Customers"
        Me.radCustomers.UseVisualStyleBackColor = True
        '
        'radEmployees
        '
        Me.radEmployees.AutoSize = True
        Me.radEmployees.Location = New System.Drawing.Point(86, 16)
        Me.radEmployees.Name = "radEmployees"
        Me.radEmployees.Size = New System.Drawing.Size(76, 17)
        Me.radEmployees.TabIndex = 7
        Me.radEmployees.Text = "Employees"
        Me.radEmployees.UseVisualStyleBackColor = True
        '
        'radServices
        '
        Me.radServices.AutoSize = True
        Me.radServices.Location = New System.Drawing.Point(168, 16)
        Me.radServices.Name = "radServices"
        Me.radServices.Size = New System.Drawing.Size(66, 17)
        Me.radServices.TabIndex = 8
        Me.radServices.Text = "Services"
        Me.radServices.UseVisualStyleBackColor = True
        '
        'radProducts
        '
        Me.radProducts.AutoSize = True
        Me.radProducts.Location = New System.Drawing.Point(250, 16)
        Me.radProducts.Name = "radProducts"
        Me.radProducts.Size = New System.Drawing.Size(67, 17)
        Me.radProducts.TabIndex = 9
        Me.radProducts.Text = "Products"
        Me.radProducts.UseVisualStyleBackColor = True
        '
        'btnHelp
        '
        Me.btnHelp.Image = My.Resources.Resources._1008_help
        Me.btnHelp.Location = New System.Drawing.Point(214, 230)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(115, 41)
        Me.btnHelp.TabIndex = 161
        Me.btnHelp.Text = "Help"
        Me.btnHelp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnHelp.UseVisualStyleBackColor = True
        '
        'frmToolsImport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(453, 277)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmToolsImport"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Import Data"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents lblImportCount As System.Windows.Forms.Label
    Friend WithEvents btnImport As System.Windows.Forms.Button
    Friend WithEvents btnGetCSVFile As System.Windows.Forms.Button
    Friend WithEvents radCustomers As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtImportFile As System.Windows.Forms.TextBox
    Friend WithEvents radEmployees As System.Windows.Forms.RadioButton
    Friend WithEvents radProducts As System.Windows.Forms.RadioButton
    Friend WithEvents radServices As System.Windows.Forms.RadioButton
    Friend WithEvents btnHelp As System.Windows.Forms.Button
End Class
