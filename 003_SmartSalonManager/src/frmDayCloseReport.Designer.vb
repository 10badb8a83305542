<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDayCloseReport
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDayCloseReport))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnRunReport = New System.Windows.Forms.Button()
        Me.lblClosingCash = New System.Windows.Forms.Label()
        Me.txtClosingCash = New System.Windows.Forms.TextBox()
        Me.lblOpeningCash = New System.Windows.Forms.Label()
        Me.txtOpeningCash = New System.Windows.Forms.TextBox()
        Me.btnSaveAndClose = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnRunReport)
        Me.GroupBox1.Controls.Add(Me.lblClosingCash)
        Me.GroupBox1.Controls.Add(Me.txtClosingCash)
        Me.GroupBox1.Controls.Add(Me.lblOpeningCash)
        Me.GroupBox1.Controls.Add(Me.txtOpeningCash)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(243, 111)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'btnRunReport
        '
        Me.btnRunReport.Image = My.Resources.Resources.ok
        Me.btnRunReport.Location = New System.Drawing.Point(10, 62)
        Me.btnRunReport.Name = "btnRunReport"
        Me.btnRunReport.Size = New System.Drawing.Size(225, 41)
        Me.btnRunReport.TabIndex = 153
        Me.btnRunReport.Text = "Run Report"
        Me.btnRunReport.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnRunReport.UseVisualStyleBackColor = True
        '
        'lblClosingCash
        '
        Me.lblClosingCash.AutoSize = True
        Me.lblClosingCash.Location = New System.Drawing.Point(132, 20)
        Me.lblClosingCash.Name = "lblClosingCash"
        Me.lblClosingCash.Size = New System.Drawing.Size(68, 13)
        Me.lblClosingCash.TabIndex = 3
        Me.lblClosingCash.Text = "Closing Cash"
        '
        'txtClosingCash
        '
        Me.txtClosingCash.Location = New System.Drawing.Point(135, 36)
        Me.txtClosingCash.Name = "txtClosingCash"
        Me.txtClosingCash.Size = New System.Drawing.Size(100, 20)
        Me.txtClosingCash.TabIndex = 2
        Me.txtClosingCash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblOpeningCash
        '
        Me.lblOpeningCash.AutoSize = True
        Me.lblOpeningCash.Location = New System.Drawing.Point(7, 20)
        Me.lblOpeningCash.Name = "lblOpeningCash"
        Me.lblOpeningCash.Size = New System.Drawing.Size(74, 13)
        Me.lblOpeningCash.TabIndex = 1
        Me.lblOpeningCash.Text = "Opening Cash"
        '
        'txtOpeningCash
        '
        Me.txtOpeningCash.Location = New System.Drawing.Point(10, 36)
        Me.txtOpeningCash.Name = "txtOpeningCash"
        Me.txtOpeningCash.Size = New System.Drawing.Size(100, 20)
        Me.txtOpeningCash.TabIndex = 0
        Me.txtOpeningCash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnSaveAndClose
        '
        Me.btnSaveAndClose.Image = My.Resources.Resources.ok
        Me.btnSaveAndClose.Location = New System.Drawing.Point(30, 129)
        Me.btnSaveAndClose.Name = "btnSaveAndClose"
        Me.btnSaveAndClose.Size = New System.Drawing.Size(122, 41)
        Me.btnSaveAndClose.TabIndex = 152
        Me.btnSaveAndClose.Text = "Save and Close"
        Me.btnSaveAndClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSaveAndClose.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(158, 129)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(97, 41)
        Me.btnClose.TabIndex = 151
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmDayCloseReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(264, 178)
        Me.Controls.Add(Me.btnSaveAndClose)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDayCloseReport"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Day Close Report"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnSaveAndClose As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblOpeningCash As System.Windows.Forms.Label
    Friend WithEvents txtOpeningCash As System.Windows.Forms.TextBox
    Friend WithEvents btnRunReport As System.Windows.Forms.Button
    Friend WithEvents lblClosingCash As System.Windows.Forms.Label
    Friend WithEvents txtClosingCash As System.Windows.Forms.TextBox
End Class
