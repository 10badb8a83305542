<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomersPurchasesDetail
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomersPurchasesDetail))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.radGiftCertificates = New System.Windows.Forms.RadioButton
        Me.radServicePackages = New System.Windows.Forms.RadioButton
        Me.radServices = New System.Windows.Forms.RadioButton
        Me.radProducts = New System.Windows.Forms.RadioButton
        Me.radAll = New System.Windows.Forms.RadioButton
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.btnClose = New System.Windows.Forms.Button
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.lblTotal = New System.Windows.Forms.Label
        Me.radTanSvces = New System.Windows.Forms.RadioButton
        Me.radTanPkgs = New System.Windows.Forms.RadioButton
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.radTanPkgs)
        Me.GroupBox1.Controls.Add(Me.radTanSvces)
        Me.GroupBox1.Controls.Add(Me.radGiftCertificates)
        Me.GroupBox1.Controls.Add(Me.radServicePackages)
        Me.GroupBox1.Controls.Add(Me.radServices)
        Me.GroupBox1.Controls.Add(Me.radProducts)
        Me.GroupBox1.Controls.Add(Me.radAll)
        Me.GroupBox1.Controls.Add(Me.DataGridView1)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(550, 238)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'radGiftCertificates
        '
        Me.radGiftCertificates.AutoSize = True
        Me.radGiftCertificates.Location = New System.Drawing.Point(430, 215)
        Me.radGiftCertificates.Name = "radGiftCertificates"
        Me.radGiftCertificates.Size = New System.Drawing.Size(96, 17)
        Me.radGiftCertificates.TabIndex = 166
        Me.radGiftCertificates.TabStop = True
        Me.radGiftCertificates.Text = "Gift Certificates"
        Me.radGiftCertificates.UseVisualStyleBackColor = True
        '
        'radServicePackages
        '
        Me.radServicePackages.AutoSize = True
        Me.radServicePackages.Location = New System.Drawing.Point(183, 215)
        Me.radServicePackages.Name = "radServicePackages"
        Me.radServicePackages.Size = New System.Drawing.Size(112, 17)
        Me.radServicePackages.TabIndex = 165
        Me.radServicePackages.TabStop = True
        Me.radServicePackages.Text = "Service Packages"
        Me.radServicePackages.UseVisualStyleBackColor = True
        '
        'radServices
        '
        Me.radServices.AutoSize = True
        Me.radServices.Location = New System.Drawing.Point(120, 215)
        Me.radServices.Name = "radServices"
        Me.radServices.Size = New System.Drawing.Size(66, 17)
        Me.radServices.TabIndex = 164
        Me.radServices.TabStop = True
        Me.radServices.Text = "Services"
        Me.radServices.UseVisualStyleBackColor = True
        '
        'radProducts
        '
        Me.radProducts.AutoSize = True
        Me.radProducts.Location = New System.Drawing.Point(57, 215)
        Me.radProducts.Name = "radProducts"
        Me.radProducts.Size = New System.Drawing.Size(67, 17)
        Me.radProducts.TabIndex = 163
        Me.radProducts.TabStop = True
        Me.radProducts.Text = "Products"
        Me.radProducts.UseVisualStyleBackColor = True
        '
        'radAll
        '
        Me.radAll.AutoSize = True
        Me.radAll.Location = New System.Drawing.Point(15, 215)
        Me.radAll.Name = "radAll"
        Me.radAll.Size = New System.Drawing.Size(36, 17)
        Me.radAll.TabIndex = 162
        Me.radAll.TabStop = True
        Me.radAll.Text = "All"
        Me.radAll.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView1.Location = New System.Drawing.Point(15, 19)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(514, 190)
        Me.DataGridView1.TabIndex = 154
        '
        'btnClose
        '
        Me.btnClose.Image = My.Resources.Resources._1001_cancel
        Me.btnClose.Location = New System.Drawing.Point(451, 257)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(112, 41)
        Me.btnClose.TabIndex = 156
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.clients
        Me.PictureBox2.Location = New System.Drawing.Point(12, 257)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(60, 50)
        Me.PictureBox2.TabIndex = 157
        Me.PictureBox2.TabStop = False
        '
        'lblTotal
        '
        Me.lblTotal.AutoSize = True
        Me.lblTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.ForeColor = System.Drawing.Color.Green
        Me.lblTotal.Location = New System.Drawing.Point(80, 257)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(40, 13)
        Me.lblTotal.TabIndex = 159
        Me.lblTotal.Text = "Total:"
        '
        'radTanSvces
        '
        Me.radTanSvces.AutoSize = True
        Me.radTanSvces.Location = New System.Drawing.Point(292, 215)
        Me.radTanSvces.Name = "radTanSvces"
        Me.radTanSvces.Size = New System.Drawing.Size(66, 17)
        Me.radTanSvces.TabIndex = 167
        Me.radTanSvces.TabStop = True
        Me.radTanSvces.Text = "Tan Svc"
        Me.radTanSvces.UseVisualStyleBackColor = True
        '
        'radTanPkgs
        '
        Me.radTanPkgs.AutoSize = True
        Me.radTanPkgs.Location = New System.Drawing.Point(358, 215)
        Me.radTanPkgs.Name = "radTanPkgs"
        Me.radTanPkgs.Size = New System.Drawing.Size(66, 17)
        Me.radTanPkgs.TabIndex = 168
        Me.radTanPkgs.TabStop = True
        Me.radTanPkgs.Text = "Tan Pkg"
        Me.radTanPkgs.UseVisualStyleBackColor = True
        '
        'frmCustomersPurchasesDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(574, 310)
        Me.Controls.Add(Me.lblTotal)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCustomersPurchasesDetail"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Purchase Detail"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents radGiftCertificates As System.Windows.Forms.RadioButton
    Friend WithEvents radServicePackages As System.Windows.Forms.RadioButton
    Friend WithEvents radServices As System.Windows.Forms.RadioButton
    Friend WithEvents radProducts As System.Windows.Forms.RadioButton
    Friend WithEvents radAll As System.Windows.Forms.RadioButton
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents radTanPkgs As System.Windows.Forms.RadioButton
    Friend WithEvents radTanSvces As System.Windows.Forms.RadioButton
End Class
