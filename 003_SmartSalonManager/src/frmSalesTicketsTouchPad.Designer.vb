<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSalesTicketsTouchPad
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
        Me.txtDisplay = New System.Windows.Forms.TextBox
        Me.btnKey7 = New System.Windows.Forms.Button
        Me.btnKey8 = New System.Windows.Forms.Button
        Me.btnKey9 = New System.Windows.Forms.Button
        Me.btnKey4 = New System.Windows.Forms.Button
        Me.btnKey5 = New System.Windows.Forms.Button
        Me.btnKey6 = New System.Windows.Forms.Button
        Me.btnKey1 = New System.Windows.Forms.Button
        Me.btnKey2 = New System.Windows.Forms.Button
        Me.btnKey3 = New System.Windows.Forms.Button
        Me.btnKey00 = New System.Windows.Forms.Button
        Me.btnKey0 = New System.Windows.Forms.Button
        Me.btnBackspace = New System.Windows.Forms.Button
        Me.btnCash = New System.Windows.Forms.Button
        Me.btnCheck = New System.Windows.Forms.Button
        Me.btnCreditCard = New System.Windows.Forms.Button
        Me.btnTip = New System.Windows.Forms.Button
        Me.btnClear = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'txtDisplay
        '
        Me.txtDisplay.Location = New System.Drawing.Point(12, 12)
        Me.txtDisplay.Name = "txtDisplay"
        Me.txtDisplay.Size = New System.Drawing.Size(296, 29)
        Me.txtDisplay.TabIndex = 0
        Me.txtDisplay.ReadOnly = True
        Me.txtDisplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtDisplay.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        '
        'btnKey7
        '
        Me.btnKey7.Location = New System.Drawing.Point(12, 52)
        Me.btnKey7.Name = "btnKey7"
        Me.btnKey7.Size = New System.Drawing.Size(70, 56)
        Me.btnKey7.TabIndex = 1
        Me.btnKey7.Text = "7"
        Me.btnKey7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.btnKey7.UseVisualStyleBackColor = True
        '
        'btnKey8
        '
        Me.btnKey8.Location = New System.Drawing.Point(88, 52)
        Me.btnKey8.Name = "btnKey8"
        Me.btnKey8.Size = New System.Drawing.Size(70, 56)
        Me.btnKey8.TabIndex = 2
        Me.btnKey8.Text = "8"
        Me.btnKey8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.btnKey8.UseVisualStyleBackColor = True
        '
        'btnKey9
        '
        Me.btnKey9.Location = New System.Drawing.Point(164, 52)
        Me.btnKey9.Name = "btnKey9"
        Me.btnKey9.Size = New System.Drawing.Size(70, 56)
        Me.btnKey9.TabIndex = 3
        Me.btnKey9.Text = "9"
        Me.btnKey9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.btnKey9.UseVisualStyleBackColor = True
        '
        'btnKey4
        '
        Me.btnKey4.Location = New System.Drawing.Point(12, 114)
        Me.btnKey4.Name = "btnKey4"
        Me.btnKey4.Size = New System.Drawing.Size(70, 56)
        Me.btnKey4.TabIndex = 4
        Me.btnKey4.Text = "4"
        Me.btnKey4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.btnKey4.UseVisualStyleBackColor = True
        '
        'btnKey5
        '
        Me.btnKey5.Location = New System.Drawing.Point(88, 114)
        Me.btnKey5.Name = "btnKey5"
        Me.btnKey5.Size = New System.Drawing.Size(70, 56)
        Me.btnKey5.TabIndex = 5
        Me.btnKey5.Text = "5"
        Me.btnKey5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.btnKey5.UseVisualStyleBackColor = True
        '
        'btnKey6
        '
        Me.btnKey6.Location = New System.Drawing.Point(164, 114)
        Me.btnKey6.Name = "btnKey6"
        Me.btnKey6.Size = New System.Drawing.Size(70, 56)
        Me.btnKey6.TabIndex = 6
        Me.btnKey6.Text = "6"
        Me.btnKey6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.btnKey6.UseVisualStyleBackColor = True
        '
        'btnKey1
        '
        Me.btnKey1.Location = New System.Drawing.Point(12, 176)
        Me.btnKey1.Name = "btnKey1"
        Me.btnKey1.Size = New System.Drawing.Size(70, 56)
        Me.btnKey1.TabIndex = 7
        Me.btnKey1.Text = "1"
        Me.btnKey1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.btnKey1.UseVisualStyleBackColor = True
        '
        'btnKey2
        '
        Me.btnKey2.Location = New System.Drawing.Point(88, 176)
        Me.btnKey2.Name = "btnKey2"
        Me.btnKey2.Size = New System.Drawing.Size(70, 56)
        Me.btnKey2.TabIndex = 8
        Me.btnKey2.Text = "2"
        Me.btnKey2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.btnKey2.UseVisualStyleBackColor = True
        '
        'btnKey3
        '
        Me.btnKey3.Location = New System.Drawing.Point(164, 176)
        Me.btnKey3.Name = "btnKey3"
        Me.btnKey3.Size = New System.Drawing.Size(70, 56)
        Me.btnKey3.TabIndex = 9
        Me.btnKey3.Text = "3"
        Me.btnKey3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.btnKey3.UseVisualStyleBackColor = True
        '
        'btnKey00
        '
        Me.btnKey00.Location = New System.Drawing.Point(12, 238)
        Me.btnKey00.Name = "btnKey00"
        Me.btnKey00.Size = New System.Drawing.Size(70, 56)
        Me.btnKey00.TabIndex = 10
        Me.btnKey00.Text = "00"
        Me.btnKey00.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.btnKey00.UseVisualStyleBackColor = True
        '
        'btnKey0
        '
        Me.btnKey0.Location = New System.Drawing.Point(88, 238)
        Me.btnKey0.Name = "btnKey0"
        Me.btnKey0.Size = New System.Drawing.Size(70, 56)
        Me.btnKey0.TabIndex = 11
        Me.btnKey0.Text = "0"
        Me.btnKey0.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.btnKey0.UseVisualStyleBackColor = True
        '
        'btnBackspace
        '
        Me.btnBackspace.Location = New System.Drawing.Point(164, 238)
        Me.btnBackspace.Name = "btnBackspace"
        Me.btnBackspace.Size = New System.Drawing.Size(70, 56)
        Me.btnBackspace.TabIndex = 12
        Me.btnBackspace.Text = "<-"
        Me.btnBackspace.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.btnBackspace.UseVisualStyleBackColor = True
        '
        'btnCash
        '
        Me.btnCash.Location = New System.Drawing.Point(240, 52)
        Me.btnCash.Name = "btnCash"
        Me.btnCash.Size = New System.Drawing.Size(68, 56)
        Me.btnCash.TabIndex = 13
        Me.btnCash.Text = "Cash"
        Me.btnCash.UseVisualStyleBackColor = True
        '
        'btnCheck
        '
        Me.btnCheck.Location = New System.Drawing.Point(240, 114)
        Me.btnCheck.Name = "btnCheck"
        Me.btnCheck.Size = New System.Drawing.Size(68, 56)
        Me.btnCheck.TabIndex = 14
        Me.btnCheck.Text = "Check"
        Me.btnCheck.UseVisualStyleBackColor = True
        '
        'btnCreditCard
        '
        Me.btnCreditCard.Location = New System.Drawing.Point(240, 176)
        Me.btnCreditCard.Name = "btnCreditCard"
        Me.btnCreditCard.Size = New System.Drawing.Size(68, 56)
        Me.btnCreditCard.TabIndex = 15
        Me.btnCreditCard.Text = "Credit Card"
        Me.btnCreditCard.UseVisualStyleBackColor = True
        '
        'btnTip
        '
        Me.btnTip.Location = New System.Drawing.Point(240, 238)
        Me.btnTip.Name = "btnTip"
        Me.btnTip.Size = New System.Drawing.Size(68, 56)
        Me.btnTip.TabIndex = 16
        Me.btnTip.Text = "Tip"
        Me.btnTip.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(12, 304)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(112, 43)
        Me.btnClear.TabIndex = 17
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(196, 304)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(112, 43)
        Me.btnClose.TabIndex = 18
        Me.btnClose.Text = "Close"
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmSalesTicketsTouchPad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(320, 360)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnTip)
        Me.Controls.Add(Me.btnCreditCard)
        Me.Controls.Add(Me.btnCheck)
        Me.Controls.Add(Me.btnCash)
        Me.Controls.Add(Me.btnBackspace)
        Me.Controls.Add(Me.btnKey0)
        Me.Controls.Add(Me.btnKey00)
        Me.Controls.Add(Me.btnKey3)
        Me.Controls.Add(Me.btnKey2)
        Me.Controls.Add(Me.btnKey1)
        Me.Controls.Add(Me.btnKey6)
        Me.Controls.Add(Me.btnKey5)
        Me.Controls.Add(Me.btnKey4)
        Me.Controls.Add(Me.btnKey9)
        Me.Controls.Add(Me.btnKey8)
        Me.Controls.Add(Me.btnKey7)
        Me.Controls.Add(Me.txtDisplay)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSalesTicketsTouchPad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Touch Pad"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtDisplay As System.Windows.Forms.TextBox
    Friend WithEvents btnKey7 As System.Windows.Forms.Button
    Friend WithEvents btnKey8 As System.Windows.Forms.Button
    Friend WithEvents btnKey9 As System.Windows.Forms.Button
    Friend WithEvents btnKey4 As System.Windows.Forms.Button
    Friend WithEvents btnKey5 As System.Windows.Forms.Button
    Friend WithEvents btnKey6 As System.Windows.Forms.Button
    Friend WithEvents btnKey1 As System.Windows.Forms.Button
    Friend WithEvents btnKey2 As System.Windows.Forms.Button
    Friend WithEvents btnKey3 As System.Windows.Forms.Button
    Friend WithEvents btnKey00 As System.Windows.Forms.Button
    Friend WithEvents btnKey0 As System.Windows.Forms.Button
    Friend WithEvents btnBackspace As System.Windows.Forms.Button
    Friend WithEvents btnCash As System.Windows.Forms.Button
    Friend WithEvents btnCheck As System.Windows.Forms.Button
    Friend WithEvents btnCreditCard As System.Windows.Forms.Button
    Friend WithEvents btnTip As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
