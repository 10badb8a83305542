<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSalesTicketsRedeemLoyaltyPoints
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSalesTicketsRedeemLoyaltyPoints))
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.txtPointsToBeRedeemed = New System.Windows.Forms.TextBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.txtTotalPoints = New System.Windows.Forms.TextBox
		Me.btnClose = New System.Windows.Forms.Button
		Me.btnSave = New System.Windows.Forms.Button
		Me.Label3 = New System.Windows.Forms.Label
		Me.txtDollarAmount = New System.Windows.Forms.TextBox
		Me.GroupBox1.SuspendLayout()
		Me.SuspendLayout()
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.Label3)
		Me.GroupBox1.Controls.Add(Me.txtDollarAmount)
		Me.GroupBox1.Controls.Add(Me.txtPointsToBeRedeemed)
		Me.GroupBox1.Controls.Add(Me.Label2)
		Me.GroupBox1.Controls.Add(Me.Label1)
		Me.GroupBox1.Controls.Add(Me.txtTotalPoints)
		Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(243, 117)
		Me.GroupBox1.TabIndex = 1
		Me.GroupBox1.TabStop = False
		'
		'txtPointsToBeRedeemed
		'
		Me.txtPointsToBeRedeemed.Location = New System.Drawing.Point(141, 50)
		Me.txtPointsToBeRedeemed.Name = "txtPointsToBeRedeemed"
		Me.txtPointsToBeRedeemed.Size = New System.Drawing.Size(61, 20)
		Me.txtPointsToBeRedeemed.TabIndex = 3
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.Location = New System.Drawing.Point(7, 57)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(118, 13)
		Me.Label2.TabIndex = 2
		Me.Label2.Text = "Points to be Redeemed"
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Location = New System.Drawing.Point(7, 25)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(63, 13)
		Me.Label1.TabIndex = 1
		Me.Label1.Text = "Total Points"
		'
		'txtTotalPoints
		'
		Me.txtTotalPoints.Location = New System.Drawing.Point(141, 18)
		Me.txtTotalPoints.Name = "txtTotalPoints"
		Me.txtTotalPoints.ReadOnly = True
		Me.txtTotalPoints.Size = New System.Drawing.Size(61, 20)
		Me.txtTotalPoints.TabIndex = 0
		'
		'btnClose
		'
		Me.btnClose.Image = My.Resources.Resources._1001_cancel
		Me.btnClose.Location = New System.Drawing.Point(148, 135)
		Me.btnClose.Name = "btnClose"
		Me.btnClose.Size = New System.Drawing.Size(107, 38)
		Me.btnClose.TabIndex = 151
		Me.btnClose.Text = "Close"
		Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
		Me.btnClose.UseVisualStyleBackColor = True
		'
		'btnSave
		'
		Me.btnSave.Image = My.Resources.Resources.ok
		Me.btnSave.Location = New System.Drawing.Point(35, 135)
		Me.btnSave.Name = "btnSave"
		Me.btnSave.Size = New System.Drawing.Size(107, 38)
		Me.btnSave.TabIndex = 150
		Me.btnSave.Text = "Save"
		Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
		Me.btnSave.UseVisualStyleBackColor = True
		'
		'Label3
		'
		Me.Label3.AutoSize = True
		Me.Label3.Location = New System.Drawing.Point(7, 92)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(73, 13)
		Me.Label3.TabIndex = 7
		Me.Label3.Text = "Dollar Amount"
		'
		'txtDollarAmount
		'
		Me.txtDollarAmount.Location = New System.Drawing.Point(141, 85)
		Me.txtDollarAmount.Name = "txtDollarAmount"
		Me.txtDollarAmount.ReadOnly = True
		Me.txtDollarAmount.Size = New System.Drawing.Size(61, 20)
		Me.txtDollarAmount.TabIndex = 6
		Me.txtDollarAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'frmSalesTicketsRedeemLoyaltyPoints
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(262, 184)
		Me.Controls.Add(Me.btnClose)
		Me.Controls.Add(Me.btnSave)
		Me.Controls.Add(Me.GroupBox1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmSalesTicketsRedeemLoyaltyPoints"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "frmOrdersRedeemLoyaltyPoints"
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents txtPointsToBeRedeemed As System.Windows.Forms.TextBox
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents txtTotalPoints As System.Windows.Forms.TextBox
	Friend WithEvents btnClose As System.Windows.Forms.Button
	Friend WithEvents btnSave As System.Windows.Forms.Button
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents txtDollarAmount As System.Windows.Forms.TextBox
End Class
