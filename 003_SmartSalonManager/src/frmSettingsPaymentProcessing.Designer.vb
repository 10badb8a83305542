<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSettingsPaymentProcessing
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
        Me.lblXChargeServerIPAddress = New System.Windows.Forms.Label
        Me.txtXChargeServerIPAddress = New System.Windows.Forms.TextBox
        Me.lblXChargeTransactionFolder = New System.Windows.Forms.Label
        Me.txtXChargeTransactionFolder = New System.Windows.Forms.TextBox
        Me.lblXChargePath = New System.Windows.Forms.Label
        Me.txtXChargePath = New System.Windows.Forms.TextBox
        Me.chkXChargeEnableForBoothRenters = New System.Windows.Forms.CheckBox
        Me.btnSaveAndClose = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblXChargeServerIPAddress
        '
        Me.lblXChargeServerIPAddress.AutoSize = True
        Me.lblXChargeServerIPAddress.BackColor = System.Drawing.Color.Transparent
        Me.lblXChargeServerIPAddress.Location = New System.Drawing.Point(12, 15)
        Me.lblXChargeServerIPAddress.Name = "lblXChargeServerIPAddress"
        Me.lblXChargeServerIPAddress.Size = New System.Drawing.Size(300, 13)
        Me.lblXChargeServerIPAddress.TabIndex = 0
        Me.lblXChargeServerIPAddress.Text = "X-Charge Server IP Address (address or address:port)"
        '
        'txtXChargeServerIPAddress
        '
        Me.txtXChargeServerIPAddress.Location = New System.Drawing.Point(12, 31)
        Me.txtXChargeServerIPAddress.Name = "txtXChargeServerIPAddress"
        Me.txtXChargeServerIPAddress.Size = New System.Drawing.Size(200, 20)
        Me.txtXChargeServerIPAddress.TabIndex = 1
        Me.txtXChargeServerIPAddress.MaxLength = 20
        '
        'lblXChargeTransactionFolder
        '
        Me.lblXChargeTransactionFolder.AutoSize = True
        Me.lblXChargeTransactionFolder.BackColor = System.Drawing.Color.Transparent
        Me.lblXChargeTransactionFolder.Location = New System.Drawing.Point(12, 60)
        Me.lblXChargeTransactionFolder.Name = "lblXChargeTransactionFolder"
        Me.lblXChargeTransactionFolder.Size = New System.Drawing.Size(300, 13)
        Me.lblXChargeTransactionFolder.TabIndex = 2
        Me.lblXChargeTransactionFolder.Text = "X-Charge Transaction Folder (leave empty to use TCP/IP)"
        '
        'txtXChargeTransactionFolder
        '
        Me.txtXChargeTransactionFolder.Location = New System.Drawing.Point(12, 76)
        Me.txtXChargeTransactionFolder.Name = "txtXChargeTransactionFolder"
        Me.txtXChargeTransactionFolder.Size = New System.Drawing.Size(400, 20)
        Me.txtXChargeTransactionFolder.TabIndex = 3
        '
        'lblXChargePath
        '
        Me.lblXChargePath.AutoSize = True
        Me.lblXChargePath.BackColor = System.Drawing.Color.Transparent
        Me.lblXChargePath.Location = New System.Drawing.Point(12, 105)
        Me.lblXChargePath.Name = "lblXChargePath"
        Me.lblXChargePath.Size = New System.Drawing.Size(200, 13)
        Me.lblXChargePath.TabIndex = 4
        Me.lblXChargePath.Text = "X-Charge Program Folder"
        '
        'txtXChargePath
        '
        Me.txtXChargePath.Location = New System.Drawing.Point(12, 121)
        Me.txtXChargePath.Name = "txtXChargePath"
        Me.txtXChargePath.Size = New System.Drawing.Size(400, 20)
        Me.txtXChargePath.TabIndex = 5
        Me.txtXChargePath.MaxLength = 350
        '
        'chkXChargeEnableForBoothRenters
        '
        Me.chkXChargeEnableForBoothRenters.AutoSize = True
        Me.chkXChargeEnableForBoothRenters.Location = New System.Drawing.Point(12, 152)
        Me.chkXChargeEnableForBoothRenters.Name = "chkXChargeEnableForBoothRenters"
        Me.chkXChargeEnableForBoothRenters.Size = New System.Drawing.Size(150, 17)
        Me.chkXChargeEnableForBoothRenters.TabIndex = 6
        Me.chkXChargeEnableForBoothRenters.Text = "Enable for Booth Renters"
        '
        'btnSaveAndClose
        '
        Me.btnSaveAndClose.Location = New System.Drawing.Point(182, 190)
        Me.btnSaveAndClose.Name = "btnSaveAndClose"
        Me.btnSaveAndClose.Size = New System.Drawing.Size(112, 43)
        Me.btnSaveAndClose.TabIndex = 7
        Me.btnSaveAndClose.Text = "Save && Close"
        Me.btnSaveAndClose.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(300, 190)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(112, 43)
        Me.btnClose.TabIndex = 8
        Me.btnClose.Text = "Close"
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmSettingsPaymentProcessing
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(430, 250)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSaveAndClose)
        Me.Controls.Add(Me.chkXChargeEnableForBoothRenters)
        Me.Controls.Add(Me.txtXChargePath)
        Me.Controls.Add(Me.lblXChargePath)
        Me.Controls.Add(Me.txtXChargeTransactionFolder)
        Me.Controls.Add(Me.lblXChargeTransactionFolder)
        Me.Controls.Add(Me.txtXChargeServerIPAddress)
        Me.Controls.Add(Me.lblXChargeServerIPAddress)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSettingsPaymentProcessing"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Payment Processing Settings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblXChargeServerIPAddress As System.Windows.Forms.Label
    Friend WithEvents txtXChargeServerIPAddress As System.Windows.Forms.TextBox
    Friend WithEvents lblXChargeTransactionFolder As System.Windows.Forms.Label
    Friend WithEvents txtXChargeTransactionFolder As System.Windows.Forms.TextBox
    Friend WithEvents lblXChargePath As System.Windows.Forms.Label
    Friend WithEvents txtXChargePath As System.Windows.Forms.TextBox
    Friend WithEvents chkXChargeEnableForBoothRenters As System.Windows.Forms.CheckBox
    Friend WithEvents btnSaveAndClose As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
