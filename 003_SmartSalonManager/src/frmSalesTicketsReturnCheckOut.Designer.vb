<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSalesTicketsReturnCheckOut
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSalesTicketsReturnCheckOut))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtTenderAmount = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.radCheck = New System.Windows.Forms.RadioButton
        Me.radCreditCard = New System.Windows.Forms.RadioButton
        Me.radCash = New System.Windows.Forms.RadioButton
        Me.btnProcessCreditCard = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnProcessPayment = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtTenderAmount)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(151, 53)
        Me.GroupBox2.TabIndex = 90
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Tender To Client"
        '
        'txtTenderAmount
        '
        Me.txtTenderAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTenderAmount.Location = New System.Drawing.Point(55, 19)
        Me.txtTenderAmount.Name = "txtTenderAmount"
        Me.txtTenderAmount.ReadOnly = True
        Me.txtTenderAmount.Size = New System.Drawing.Size(78, 23)
        Me.txtTenderAmount.TabIndex = 137
        Me.txtTenderAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(6, 19)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 13)
        Me.Label6.TabIndex = 136
        Me.Label6.Text = "Amount"
        '
        'radCheck
        '
        Me.radCheck.AutoSize = True
        Me.radCheck.Location = New System.Drawing.Point(6, 40)
        Me.radCheck.Name = "radCheck"
        Me.radCheck.Size = New System.Drawing.Size(56, 17)
        Me.radCheck.TabIndex = 150
        Me.radCheck.Text = "Check"
        Me.radCheck.UseVisualStyleBackColor = True
        '
        'radCreditCard
        '
        Me.radCreditCard.AutoSize = True
        Me.radCreditCard.Location = New System.Drawing.Point(6, 63)
        Me.radCreditCard.Name = "radCreditCard"
        Me.radCreditCard.Size = New System.Drawing.Size(77, 17)
        Me.radCreditCard.TabIndex = 149
        Me.radCreditCard.Text = "Credit Card"
        Me.radCreditCard.UseVisualStyleBackColor = True
        '
        'radCash
        '
        Me.radCash.AutoSize = True
        Me.radCash.Checked = True
        Me.radCash.Location = New System.Drawing.Point(6, 17)
        Me.radCash.Name = "radCash"
        Me.radCash.Size = New System.Drawing.Size(49, 17)
        Me.radCash.TabIndex = 147
        Me.radCash.TabStop = True
        Me.radCash.Text = "Cash"
        Me.radCash.UseVisualStyleBackColor = True
        '
        'btnProcessCreditCard
        '
        Me.btnProcessCreditCard.Enabled = False
        Me.btnProcessCreditCard.Image = My.Resources.Resources.Credit_Card
        Me.btnProcessCreditCard.Location = New System.Drawing.Point(12, 74)
        Me.btnProcessCreditCard.Name = "btnProcessCreditCard"
        Me.btnProcessCreditCard.Size = New System.Drawing.Size(165, 38)
        Me.btnProcessCreditCard.TabIndex = 146
        Me.btnProcessCreditCard.Text = "Process Credit Card"
        Me.btnProcessCreditCard.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnProcessCreditCard.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Image = My.Resources.Resources._1001_cancel
        Me.btnClose.Location = New System.Drawing.Point(187, 118)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(123, 42)
        Me.btnClose.TabIndex = 89
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnProcessPayment
        '
        Me.btnProcessPayment.Image = My.Resources.Resources.ok
        Me.btnProcessPayment.Location = New System.Drawing.Point(12, 118)
        Me.btnProcessPayment.Name = "btnProcessPayment"
        Me.btnProcessPayment.Size = New System.Drawing.Size(165, 42)
        Me.btnProcessPayment.TabIndex = 88
        Me.btnProcessPayment.Text = "Process and Close Return"
        Me.btnProcessPayment.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnProcessPayment.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.radCash)
        Me.GroupBox1.Controls.Add(Me.radCheck)
        Me.GroupBox1.Controls.Add(Me.radCreditCard)
        Me.GroupBox1.Location = New System.Drawing.Point(187, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(123, 109)
        Me.GroupBox1.TabIndex = 151
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Payment Type"
        '
        'frmSalesTicketsReturnCheckOut
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(323, 174)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnProcessCreditCard)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnProcessPayment)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSalesTicketsReturnCheckOut"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Return Check Out"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnProcessCreditCard As System.Windows.Forms.Button
    Friend WithEvents txtTenderAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnProcessPayment As System.Windows.Forms.Button
    Friend WithEvents radCheck As System.Windows.Forms.RadioButton
    Friend WithEvents radCreditCard As System.Windows.Forms.RadioButton
    Friend WithEvents radCash As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
