<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmToolsSecuritySettings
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
        Me.lblLoginID = New System.Windows.Forms.Label
        Me.cmbLoginID = New System.Windows.Forms.ComboBox
        Me.grdSecurity = New System.Windows.Forms.DataGridView
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblLoginID
        '
        Me.lblLoginID.AutoSize = True
        Me.lblLoginID.BackColor = System.Drawing.Color.Transparent
        Me.lblLoginID.Location = New System.Drawing.Point(12, 12)
        Me.lblLoginID.Name = "lblLoginID"
        Me.lblLoginID.Size = New System.Drawing.Size(47, 13)
        Me.lblLoginID.TabIndex = 0
        Me.lblLoginID.Text = "Login ID"
        '
        'cmbLoginID
        '
        Me.cmbLoginID.Location = New System.Drawing.Point(12, 28)
        Me.cmbLoginID.Name = "cmbLoginID"
        Me.cmbLoginID.Size = New System.Drawing.Size(250, 21)
        Me.cmbLoginID.TabIndex = 1
        Me.cmbLoginID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'grdSecurity
        '
        Me.grdSecurity.Location = New System.Drawing.Point(12, 60)
        Me.grdSecurity.Name = "grdSecurity"
        Me.grdSecurity.Size = New System.Drawing.Size(396, 390)
        Me.grdSecurity.TabIndex = 2
        Me.grdSecurity.AllowUserToAddRows = False
        Me.grdSecurity.AllowUserToDeleteRows = False
        Me.grdSecurity.RowHeadersVisible = False
        Me.grdSecurity.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(178, 462)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(112, 43)
        Me.btnSave.TabIndex = 3
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(296, 462)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(112, 43)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "Close"
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmToolsSecuritySettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 520)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.grdSecurity)
        Me.Controls.Add(Me.cmbLoginID)
        Me.Controls.Add(Me.lblLoginID)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmToolsSecuritySettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Module Access"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblLoginID As System.Windows.Forms.Label
    Friend WithEvents cmbLoginID As System.Windows.Forms.ComboBox
    Friend WithEvents grdSecurity As System.Windows.Forms.DataGridView
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
