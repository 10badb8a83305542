<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSalesTicketsCreditCard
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
        Me.lblChargeType = New System.Windows.Forms.Label
        Me.lblAmount = New System.Windows.Forms.Label
        Me.txtAmount = New System.Windows.Forms.TextBox
        Me.lblTrackData = New System.Windows.Forms.Label
        Me.txtTrackData = New System.Windows.Forms.TextBox
        Me.lblCardNumber = New System.Windows.Forms.Label
        Me.txtCardNumber = New System.Windows.Forms.TextBox
        Me.lblExpiration = New System.Windows.Forms.Label
        Me.txtExpiration = New System.Windows.Forms.TextBox
        Me.lblCV = New System.Windows.Forms.Label
        Me.txtCV = New System.Windows.Forms.TextBox
        Me.lblAddress = New System.Windows.Forms.Label
        Me.txtAddress = New System.Windows.Forms.TextBox
        Me.lblZIP = New System.Windows.Forms.Label
        Me.txtZIP = New System.Windows.Forms.TextBox
        Me.lblResult = New System.Windows.Forms.Label
        Me.btnProcess = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblChargeType
        '
        Me.lblChargeType.AutoSize = True
        Me.lblChargeType.BackColor = System.Drawing.Color.Transparent
        Me.lblChargeType.Location = New System.Drawing.Point(12, 12)
        Me.lblChargeType.Name = "lblChargeType"
        Me.lblChargeType.Size = New System.Drawing.Size(100, 13)
        Me.lblChargeType.TabIndex = 0
        Me.lblChargeType.Text = "Sale"
        Me.lblChargeType.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        '
        'lblAmount
        '
        Me.lblAmount.AutoSize = True
        Me.lblAmount.BackColor = System.Drawing.Color.Transparent
        Me.lblAmount.Location = New System.Drawing.Point(12, 44)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(43, 13)
        Me.lblAmount.TabIndex = 1
        Me.lblAmount.Text = "Amount"
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(130, 41)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(100, 20)
        Me.txtAmount.TabIndex = 2
        Me.txtAmount.ReadOnly = True
        Me.txtAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTrackData
        '
        Me.lblTrackData.AutoSize = True
        Me.lblTrackData.BackColor = System.Drawing.Color.Transparent
        Me.lblTrackData.Location = New System.Drawing.Point(12, 70)
        Me.lblTrackData.Name = "lblTrackData"
        Me.lblTrackData.Size = New System.Drawing.Size(58, 13)
        Me.lblTrackData.TabIndex = 3
        Me.lblTrackData.Text = "Swipe Card"
        '
        'txtTrackData
        '
        Me.txtTrackData.Location = New System.Drawing.Point(130, 67)
        Me.txtTrackData.Name = "txtTrackData"
        Me.txtTrackData.Size = New System.Drawing.Size(230, 20)
        Me.txtTrackData.TabIndex = 4
        Me.txtTrackData.UseSystemPasswordChar = True
        '
        'lblCardNumber
        '
        Me.lblCardNumber.AutoSize = True
        Me.lblCardNumber.BackColor = System.Drawing.Color.Transparent
        Me.lblCardNumber.Location = New System.Drawing.Point(12, 96)
        Me.lblCardNumber.Name = "lblCardNumber"
        Me.lblCardNumber.Size = New System.Drawing.Size(69, 13)
        Me.lblCardNumber.TabIndex = 5
        Me.lblCardNumber.Text = "Card Number"
        '
        'txtCardNumber
        '
        Me.txtCardNumber.Location = New System.Drawing.Point(130, 93)
        Me.txtCardNumber.Name = "txtCardNumber"
        Me.txtCardNumber.Size = New System.Drawing.Size(230, 20)
        Me.txtCardNumber.TabIndex = 6
        Me.txtCardNumber.MaxLength = 19
        '
        'lblExpiration
        '
        Me.lblExpiration.AutoSize = True
        Me.lblExpiration.BackColor = System.Drawing.Color.Transparent
        Me.lblExpiration.Location = New System.Drawing.Point(12, 122)
        Me.lblExpiration.Name = "lblExpiration"
        Me.lblExpiration.Size = New System.Drawing.Size(94, 13)
        Me.lblExpiration.TabIndex = 7
        Me.lblExpiration.Text = "Expiration (MMYY)"
        '
        'txtExpiration
        '
        Me.txtExpiration.Location = New System.Drawing.Point(130, 119)
        Me.txtExpiration.Name = "txtExpiration"
        Me.txtExpiration.Size = New System.Drawing.Size(60, 20)
        Me.txtExpiration.TabIndex = 8
        Me.txtExpiration.MaxLength = 4
        '
        'lblCV
        '
        Me.lblCV.AutoSize = True
        Me.lblCV.BackColor = System.Drawing.Color.Transparent
        Me.lblCV.Location = New System.Drawing.Point(12, 148)
        Me.lblCV.Name = "lblCV"
        Me.lblCV.Size = New System.Drawing.Size(46, 13)
        Me.lblCV.TabIndex = 9
        Me.lblCV.Text = "CV Code"
        '
        'txtCV
        '
        Me.txtCV.Location = New System.Drawing.Point(130, 145)
        Me.txtCV.Name = "txtCV"
        Me.txtCV.Size = New System.Drawing.Size(60, 20)
        Me.txtCV.TabIndex = 10
        Me.txtCV.MaxLength = 4
        '
        'lblAddress
        '
        Me.lblAddress.AutoSize = True
        Me.lblAddress.BackColor = System.Drawing.Color.Transparent
        Me.lblAddress.Location = New System.Drawing.Point(12, 174)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(76, 13)
        Me.lblAddress.TabIndex = 11
        Me.lblAddress.Text = "Street Address"
        '
        'txtAddress
        '
        Me.txtAddress.Location = New System.Drawing.Point(130, 171)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(230, 20)
        Me.txtAddress.TabIndex = 12
        '
        'lblZIP
        '
        Me.lblZIP.AutoSize = True
        Me.lblZIP.BackColor = System.Drawing.Color.Transparent
        Me.lblZIP.Location = New System.Drawing.Point(12, 200)
        Me.lblZIP.Name = "lblZIP"
        Me.lblZIP.Size = New System.Drawing.Size(24, 13)
        Me.lblZIP.TabIndex = 13
        Me.lblZIP.Text = "ZIP"
        '
        'txtZIP
        '
        Me.txtZIP.Location = New System.Drawing.Point(130, 197)
        Me.txtZIP.Name = "txtZIP"
        Me.txtZIP.Size = New System.Drawing.Size(100, 20)
        Me.txtZIP.TabIndex = 14
        Me.txtZIP.MaxLength = 10
        '
        'lblResult
        '
        Me.lblResult.AutoSize = True
        Me.lblResult.BackColor = System.Drawing.Color.Transparent
        Me.lblResult.Location = New System.Drawing.Point(12, 228)
        Me.lblResult.Name = "lblResult"
        Me.lblResult.Size = New System.Drawing.Size(0, 13)
        Me.lblResult.TabIndex = 15
        Me.lblResult.Text = ""
        '
        'btnProcess
        '
        Me.btnProcess.Location = New System.Drawing.Point(130, 270)
        Me.btnProcess.Name = "btnProcess"
        Me.btnProcess.Size = New System.Drawing.Size(112, 43)
        Me.btnProcess.TabIndex = 16
        Me.btnProcess.Text = "Process"
        Me.btnProcess.Image = My.Resources.Resources.Credit_Card
        Me.btnProcess.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnProcess.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(248, 270)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(112, 43)
        Me.btnClose.TabIndex = 17
        Me.btnClose.Text = "Close"
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Image = My.Resources.Resources._1001_cancel
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmSalesTicketsCreditCard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(380, 330)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnProcess)
        Me.Controls.Add(Me.lblResult)
        Me.Controls.Add(Me.txtZIP)
        Me.Controls.Add(Me.lblZIP)
        Me.Controls.Add(Me.txtAddress)
        Me.Controls.Add(Me.lblAddress)
        Me.Controls.Add(Me.txtCV)
        Me.Controls.Add(Me.lblCV)
        Me.Controls.Add(Me.txtExpiration)
        Me.Controls.Add(Me.lblExpiration)
        Me.Controls.Add(Me.txtCardNumber)
        Me.Controls.Add(Me.lblCardNumber)
        Me.Controls.Add(Me.txtTrackData)
        Me.Controls.Add(Me.lblTrackData)
        Me.Controls.Add(Me.txtAmount)
        Me.Controls.Add(Me.lblAmount)
        Me.Controls.Add(Me.lblChargeType)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSalesTicketsCreditCard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Process Credit Card"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblChargeType As System.Windows.Forms.Label
    Friend WithEvents lblAmount As System.Windows.Forms.Label
    Friend WithEvents txtAmount As System.Windows.Forms.TextBox
    Friend WithEvents lblTrackData As System.Windows.Forms.Label
    Friend WithEvents txtTrackData As System.Windows.Forms.TextBox
    Friend WithEvents lblCardNumber As System.Windows.Forms.Label
    Friend WithEvents txtCardNumber As System.Windows.Forms.TextBox
    Friend WithEvents lblExpiration As System.Windows.Forms.Label
    Friend WithEvents txtExpiration As System.Windows.Forms.TextBox
    Friend WithEvents lblCV As System.Windows.Forms.Label
    Friend WithEvents txtCV As System.Windows.Forms.TextBox
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents lblZIP As System.Windows.Forms.Label
    Friend WithEvents txtZIP As System.Windows.Forms.TextBox
    Friend WithEvents lblResult As System.Windows.Forms.Label
    Friend WithEvents btnProcess As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
