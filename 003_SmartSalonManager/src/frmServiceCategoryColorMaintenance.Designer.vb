<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmServiceCategoryColorMaintenance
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

        Me.lblCategories = New System.Windows.Forms.Label
        Me.lstCategories = New System.Windows.Forms.ListBox
        Me.picColor = New System.Windows.Forms.PictureBox
        Me.btnChooseColor = New System.Windows.Forms.Button
        Me.btnApplyToAppts = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.SuspendLayout()
        '
        'lblCategories
        '
        Me.lblCategories.Location = New System.Drawing.Point(12, 12)
        Me.lblCategories.Name = "lblCategories"
        Me.lblCategories.AutoSize = True
        Me.lblCategories.Text = "Service Categories"
        '
        'lstCategories
        '
        Me.lstCategories.Location = New System.Drawing.Point(12, 30)
        Me.lstCategories.Name = "lstCategories"
        Me.lstCategories.Size = New System.Drawing.Size(260, 290)
        Me.lstCategories.TabIndex = 1
        Me.lstCategories.IntegralHeight = False
        '
        'picColor
        '
        Me.picColor.Location = New System.Drawing.Point(284, 30)
        Me.picColor.Name = "picColor"
        Me.picColor.Size = New System.Drawing.Size(112, 60)
        Me.picColor.TabIndex = 2
        Me.picColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'btnChooseColor
        '
        Me.btnChooseColor.Location = New System.Drawing.Point(284, 96)
        Me.btnChooseColor.Name = "btnChooseColor"
        Me.btnChooseColor.Size = New System.Drawing.Size(112, 41)
        Me.btnChooseColor.TabIndex = 3
        Me.btnChooseColor.Text = "Choose Color"
        Me.btnChooseColor.UseVisualStyleBackColor = True
        '
        'btnApplyToAppts
        '
        Me.btnApplyToAppts.Location = New System.Drawing.Point(284, 143)
        Me.btnApplyToAppts.Name = "btnApplyToAppts"
        Me.btnApplyToAppts.Size = New System.Drawing.Size(112, 55)
        Me.btnApplyToAppts.TabIndex = 4
        Me.btnApplyToAppts.Text = "Apply Colors To Appointments"
        Me.btnApplyToAppts.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(284, 279)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(112, 41)
        Me.btnClose.TabIndex = 5
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmServiceCategoryColorMaintenance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(408, 332)
        Me.Controls.Add(Me.lblCategories)
        Me.Controls.Add(Me.lstCategories)
        Me.Controls.Add(Me.picColor)
        Me.Controls.Add(Me.btnChooseColor)
        Me.Controls.Add(Me.btnApplyToAppts)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.Name = "frmServiceCategoryColorMaintenance"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Service Category Colors"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCategories As System.Windows.Forms.Label
    Friend WithEvents lstCategories As System.Windows.Forms.ListBox
    Friend WithEvents picColor As System.Windows.Forms.PictureBox
    Friend WithEvents btnChooseColor As System.Windows.Forms.Button
    Friend WithEvents btnApplyToAppts As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
End Class
