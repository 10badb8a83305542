<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTanApptsEdit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTanApptsEdit))
        Me.btnCategoryReference = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.btnSaveAndClose = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnNewClient = New System.Windows.Forms.Button()
        Me.radPackage = New System.Windows.Forms.RadioButton()
        Me.radService = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbService = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbCustomer = New System.Windows.Forms.ComboBox()
        Me.txtBed = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCategoryReference
        '
        Me.btnCategoryReference.Location = New System.Drawing.Point(76, 217)
        Me.btnCategoryReference.Name = "btnCategoryReference"
        Me.btnCategoryReference.Size = New System.Drawing.Size(71, 41)
        Me.btnCategoryReference.TabIndex = 160
        Me.btnCategoryReference.Text = "Category Reference"
        Me.btnCategoryReference.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCategoryReference.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources._0084_doc_clock
        Me.PictureBox2.Location = New System.Drawing.Point(10, 217)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(60, 50)
        Me.PictureBox2.TabIndex = 159
        Me.PictureBox2.TabStop = False
        '
        'btnSaveAndClose
        '
        Me.btnSaveAndClose.Image = My.Resources.Resources.ok
        Me.btnSaveAndClose.Location = New System.Drawing.Point(153, 217)
        Me.btnSaveAndClose.Name = "btnSaveAndClose"
        Me.btnSaveAndClose.Size = New System.Drawing.Size(97, 41)
        Me.btnSaveAndClose.TabIndex = 158
        Me.btnSaveAndClose.Text = "Save and Close"
        Me.btnSaveAndClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSaveAndClose.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(256, 217)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(97, 41)
        Me.btnClose.TabIndex = 157
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnNewClient)
        Me.GroupBox1.Controls.Add(Me.radPackage)
        Me.GroupBox1.Controls.Add(Me.radService)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.cmbService)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cmbCustomer)
        Me.GroupBox1.Controls.Add(Me.txtBed)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(343, 202)
        Me.GroupBox1.TabIndex = 156
        Me.GroupBox1.TabStop = False
        '
        'btnNewClient
        '
        Me.btnNewClient.Image = My.Resources.Resources._0180_address_book
        Me.btnNewClient.Location = New System.Drawing.Point(231, 71)
        Me.btnNewClient.Name = "btnNewClient"
        Me.btnNewClient.Size = New System.Drawing.Size(92, 42)
        Me.btnNewClient.TabIndex = 8
        Me.btnNewClient.Text = "New Client"
        Me.btnNewClient.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnNewClient.UseVisualStyleBackColor = True
        '
        'radPackage
        '
        Me.radPackage.AutoSize = True
        Me.radPackage.Location = New System.Drawing.Point(7, 161)
        Me.radPackage.Name = "radPackage"
        Me.radPackage.Size = New System.Drawing.Size(68, 17)
        Me.radPackage.TabIndex = 7
        Me.radPackage.TabStop = True
        Me.radPackage.Text = "Package"
        Me.radPackage.UseVisualStyleBackColor = True
        '
        'radService
        '
        Me.radService.AutoSize = True
        Me.radService.Location = New System.Drawing.Point(8, 138)
        Me.radService.Name = "radService"
        Me.radService.Size = New System.Drawing.Size(61, 17)
        Me.radService.TabIndex = 6
        Me.radService.TabStop = True
        Me.radService.Text = "Service"
        Me.radService.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(99, 134)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Service Description"
        '
        'cmbService
        '
        Me.cmbService.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbService.FormattingEnabled = True
        Me.cmbService.Location = New System.Drawing.Point(102, 150)
        Me.cmbService.Name = "cmbService"
        Me.cmbService.Size = New System.Drawing.Size(221, 28)
        Me.cmbService.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Client"
        '
        'cmbCustomer
        '
        Me.cmbCustomer.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCustomer.FormattingEnabled = True
        Me.cmbCustomer.Location = New System.Drawing.Point(9, 87)
        Me.cmbCustomer.Name = "cmbCustomer"
        Me.cmbCustomer.Size = New System.Drawing.Size(204, 28)
        Me.cmbCustomer.TabIndex = 2
        '
        'txtBed
        '
        Me.txtBed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBed.Location = New System.Drawing.Point(9, 32)
        Me.txtBed.Name = "txtBed"
        Me.txtBed.ReadOnly = True
        Me.txtBed.Size = New System.Drawing.Size(236, 20)
        Me.txtBed.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Room/Bed"
        '
        'frmTanApptsEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(362, 274)
        Me.Controls.Add(Me.btnCategoryReference)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.btnSaveAndClose)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTanApptsEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmTanApptsEdit"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCategoryReference As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnSaveAndClose As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnNewClient As System.Windows.Forms.Button
    Friend WithEvents radPackage As System.Windows.Forms.RadioButton
    Friend WithEvents radService As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbService As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbCustomer As System.Windows.Forms.ComboBox
    Friend WithEvents txtBed As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
