<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSalesTicketsMod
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSalesTicketsMod))
        Me.cmbEmployee1 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblOrderStatus = New System.Windows.Forms.Label()
        Me.btnTicketCheckOut = New System.Windows.Forms.Button()
        Me.grp = New System.Windows.Forms.GroupBox()
        Me.btnRedeemLoyaltyPoints = New System.Windows.Forms.Button()
        Me.txtLoyaltyPoints = New System.Windows.Forms.TextBox()
        Me.lblLoyaltyPoints = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.lblTax2 = New System.Windows.Forms.Label()
        Me.txtTax2 = New System.Windows.Forms.TextBox()
        Me.lblTax1 = New System.Windows.Forms.Label()
        Me.txtTax1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtTotal = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtServices = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtProducts = New System.Windows.Forms.TextBox()
        Me.btnLineItems = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnViewCustomerDetail = New System.Windows.Forms.Button()
        Me.txtCustomerInfo = New System.Windows.Forms.TextBox()
        Me.cmbEmployee2 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblLoyaltyPointsRedemption = New System.Windows.Forms.Label()
        Me.txtLoyaltyPointsRedemption = New System.Windows.Forms.TextBox()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.grp.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmbEmployee1
        '
        Me.cmbEmployee1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cmbEmployee1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbEmployee1.FormattingEnabled = True
        Me.cmbEmployee1.Location = New System.Drawing.Point(395, 21)
        Me.cmbEmployee1.Name = "cmbEmployee1"
        Me.cmbEmployee1.Size = New System.Drawing.Size(112, 21)
        Me.cmbEmployee1.TabIndex = 156
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(392, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 13)
        Me.Label4.TabIndex = 155
        Me.Label4.Text = "Employee 1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(11, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(117, 20)
        Me.Label3.TabIndex = 154
        Me.Label3.Text = "Order Status:"
        '
        'lblOrderStatus
        '
        Me.lblOrderStatus.AutoSize = True
        Me.lblOrderStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrderStatus.ForeColor = System.Drawing.Color.Red
        Me.lblOrderStatus.Location = New System.Drawing.Point(134, 9)
        Me.lblOrderStatus.Name = "lblOrderStatus"
        Me.lblOrderStatus.Size = New System.Drawing.Size(112, 20)
        Me.lblOrderStatus.TabIndex = 153
        Me.lblOrderStatus.Text = "Order Status"
        '
        'btnTicketCheckOut
        '
        Me.btnTicketCheckOut.Image = Global.Smart_Salon_Manager.My.Resources.Resources.dollar
        Me.btnTicketCheckOut.Location = New System.Drawing.Point(11, 357)
        Me.btnTicketCheckOut.Name = "btnTicketCheckOut"
        Me.btnTicketCheckOut.Size = New System.Drawing.Size(272, 42)
        Me.btnTicketCheckOut.TabIndex = 152
        Me.btnTicketCheckOut.Text = "Ticket CheckOut"
        Me.btnTicketCheckOut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnTicketCheckOut.UseVisualStyleBackColor = True
        '
        'grp
        '
        Me.grp.Controls.Add(Me.btnRedeemLoyaltyPoints)
        Me.grp.Controls.Add(Me.txtLoyaltyPoints)
        Me.grp.Controls.Add(Me.lblLoyaltyPoints)
        Me.grp.Location = New System.Drawing.Point(395, 68)
        Me.grp.Name = "grp"
        Me.grp.Size = New System.Drawing.Size(241, 190)
        Me.grp.TabIndex = 150
        Me.grp.TabStop = False
        '
        'btnRedeemLoyaltyPoints
        '
        Me.btnRedeemLoyaltyPoints.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRedeemLoyaltyPoints.Location = New System.Drawing.Point(18, 74)
        Me.btnRedeemLoyaltyPoints.Name = "btnRedeemLoyaltyPoints"
        Me.btnRedeemLoyaltyPoints.Size = New System.Drawing.Size(118, 37)
        Me.btnRedeemLoyaltyPoints.TabIndex = 157
        Me.btnRedeemLoyaltyPoints.Text = "Redeem Loyalty Points"
        Me.btnRedeemLoyaltyPoints.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnRedeemLoyaltyPoints.UseVisualStyleBackColor = True
        '
        'txtLoyaltyPoints
        '
        Me.txtLoyaltyPoints.Location = New System.Drawing.Point(18, 34)
        Me.txtLoyaltyPoints.Name = "txtLoyaltyPoints"
        Me.txtLoyaltyPoints.ReadOnly = True
        Me.txtLoyaltyPoints.Size = New System.Drawing.Size(106, 20)
        Me.txtLoyaltyPoints.TabIndex = 156
        Me.txtLoyaltyPoints.Visible = False
        '
        'lblLoyaltyPoints
        '
        Me.lblLoyaltyPoints.AutoSize = True
        Me.lblLoyaltyPoints.Location = New System.Drawing.Point(15, 18)
        Me.lblLoyaltyPoints.Name = "lblLoyaltyPoints"
        Me.lblLoyaltyPoints.Size = New System.Drawing.Size(109, 13)
        Me.lblLoyaltyPoints.TabIndex = 155
        Me.lblLoyaltyPoints.Text = "Current Loyalty Points"
        Me.lblLoyaltyPoints.Visible = False
        '
        'btnClose
        '
        Me.btnClose.Image = Global.Smart_Salon_Manager.My.Resources.Resources._1001_cancel
        Me.btnClose.Location = New System.Drawing.Point(529, 357)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(107, 42)
        Me.btnClose.TabIndex = 149
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Image = Global.Smart_Salon_Manager.My.Resources.Resources.ok
        Me.btnSave.Location = New System.Drawing.Point(416, 357)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(107, 42)
        Me.btnSave.TabIndex = 148
        Me.btnSave.Text = "Save"
        Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Image = Global.Smart_Salon_Manager.My.Resources.Resources.printer
        Me.btnPrint.Location = New System.Drawing.Point(261, 375)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(149, 38)
        Me.btnPrint.TabIndex = 147
        Me.btnPrint.Text = "Print"
        Me.btnPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPrint.UseVisualStyleBackColor = True
        Me.btnPrint.Visible = False
        '
        'lblTax2
        '
        Me.lblTax2.AutoSize = True
        Me.lblTax2.Location = New System.Drawing.Point(478, 317)
        Me.lblTax2.Name = "lblTax2"
        Me.lblTax2.Size = New System.Drawing.Size(31, 13)
        Me.lblTax2.TabIndex = 146
        Me.lblTax2.Text = "Tax2"
        '
        'txtTax2
        '
        Me.txtTax2.Location = New System.Drawing.Point(478, 331)
        Me.txtTax2.Name = "txtTax2"
        Me.txtTax2.ReadOnly = True
        Me.txtTax2.Size = New System.Drawing.Size(67, 20)
        Me.txtTax2.TabIndex = 145
        Me.txtTax2.Text = "0.00"
        Me.txtTax2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTax1
        '
        Me.lblTax1.AutoSize = True
        Me.lblTax1.Location = New System.Drawing.Point(406, 317)
        Me.lblTax1.Name = "lblTax1"
        Me.lblTax1.Size = New System.Drawing.Size(31, 13)
        Me.lblTax1.TabIndex = 144
        Me.lblTax1.Text = "Tax1"
        '
        'txtTax1
        '
        Me.txtTax1.Location = New System.Drawing.Point(406, 331)
        Me.txtTax1.Name = "txtTax1"
        Me.txtTax1.ReadOnly = True
        Me.txtTax1.Size = New System.Drawing.Size(67, 20)
        Me.txtTax1.TabIndex = 143
        Me.txtTax1.Text = "0.00"
        Me.txtTax1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(548, 317)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 13)
        Me.Label6.TabIndex = 142
        Me.Label6.Text = "Total"
        '
        'txtTotal
        '
        Me.txtTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.Location = New System.Drawing.Point(551, 331)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(85, 20)
        Me.txtTotal.TabIndex = 141
        Me.txtTotal.Text = "0.00"
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(330, 315)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 140
        Me.Label2.Text = "Services"
        '
        'txtServices
        '
        Me.txtServices.Location = New System.Drawing.Point(333, 331)
        Me.txtServices.Name = "txtServices"
        Me.txtServices.ReadOnly = True
        Me.txtServices.Size = New System.Drawing.Size(67, 20)
        Me.txtServices.TabIndex = 139
        Me.txtServices.Text = "0.00"
        Me.txtServices.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(257, 317)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 13)
        Me.Label1.TabIndex = 138
        Me.Label1.Text = "Products"
        '
        'txtProducts
        '
        Me.txtProducts.Location = New System.Drawing.Point(260, 331)
        Me.txtProducts.Name = "txtProducts"
        Me.txtProducts.ReadOnly = True
        Me.txtProducts.Size = New System.Drawing.Size(67, 20)
        Me.txtProducts.TabIndex = 137
        Me.txtProducts.Text = "0.00"
        Me.txtProducts.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnLineItems
        '
        Me.btnLineItems.Image = Global.Smart_Salon_Manager.My.Resources.Resources.document2
        Me.btnLineItems.Location = New System.Drawing.Point(15, 264)
        Me.btnLineItems.Name = "btnLineItems"
        Me.btnLineItems.Size = New System.Drawing.Size(621, 42)
        Me.btnLineItems.TabIndex = 136
        Me.btnLineItems.Text = "Items"
        Me.btnLineItems.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLineItems.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnViewCustomerDetail)
        Me.GroupBox1.Controls.Add(Me.txtCustomerInfo)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 68)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(372, 190)
        Me.GroupBox1.TabIndex = 135
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Customer Info"
        '
        'btnViewCustomerDetail
        '
        Me.btnViewCustomerDetail.Image = Global.Smart_Salon_Manager.My.Resources.Resources.find
        Me.btnViewCustomerDetail.Location = New System.Drawing.Point(6, 142)
        Me.btnViewCustomerDetail.Name = "btnViewCustomerDetail"
        Me.btnViewCustomerDetail.Size = New System.Drawing.Size(357, 42)
        Me.btnViewCustomerDetail.TabIndex = 20
        Me.btnViewCustomerDetail.Text = "View Customer Detail"
        Me.btnViewCustomerDetail.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnViewCustomerDetail.UseVisualStyleBackColor = True
        '
        'txtCustomerInfo
        '
        Me.txtCustomerInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustomerInfo.ForeColor = System.Drawing.Color.Blue
        Me.txtCustomerInfo.Location = New System.Drawing.Point(9, 18)
        Me.txtCustomerInfo.Multiline = True
        Me.txtCustomerInfo.Name = "txtCustomerInfo"
        Me.txtCustomerInfo.ReadOnly = True
        Me.txtCustomerInfo.Size = New System.Drawing.Size(357, 115)
        Me.txtCustomerInfo.TabIndex = 4
        '
        'cmbEmployee2
        '
        Me.cmbEmployee2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cmbEmployee2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbEmployee2.FormattingEnabled = True
        Me.cmbEmployee2.Location = New System.Drawing.Point(517, 21)
        Me.cmbEmployee2.Name = "cmbEmployee2"
        Me.cmbEmployee2.Size = New System.Drawing.Size(112, 21)
        Me.cmbEmployee2.TabIndex = 158
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(514, 5)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(62, 13)
        Me.Label7.TabIndex = 157
        Me.Label7.Text = "Employee 2"
        '
        'lblLoyaltyPointsRedemption
        '
        Me.lblLoyaltyPointsRedemption.AutoSize = True
        Me.lblLoyaltyPointsRedemption.Location = New System.Drawing.Point(185, 317)
        Me.lblLoyaltyPointsRedemption.Name = "lblLoyaltyPointsRedemption"
        Me.lblLoyaltyPointsRedemption.Size = New System.Drawing.Size(65, 13)
        Me.lblLoyaltyPointsRedemption.TabIndex = 164
        Me.lblLoyaltyPointsRedemption.Text = "Pts Redemp"
        '
        'txtLoyaltyPointsRedemption
        '
        Me.txtLoyaltyPointsRedemption.Location = New System.Drawing.Point(188, 331)
        Me.txtLoyaltyPointsRedemption.Name = "txtLoyaltyPointsRedemption"
        Me.txtLoyaltyPointsRedemption.ReadOnly = True
        Me.txtLoyaltyPointsRedemption.Size = New System.Drawing.Size(67, 20)
        Me.txtLoyaltyPointsRedemption.TabIndex = 163
        Me.txtLoyaltyPointsRedemption.Text = "0.00"
        Me.txtLoyaltyPointsRedemption.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnHelp
        '
        Me.btnHelp.Image = Global.Smart_Salon_Manager.My.Resources.Resources._1008_help
        Me.btnHelp.Location = New System.Drawing.Point(289, 357)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(121, 42)
        Me.btnHelp.TabIndex = 167
        Me.btnHelp.Text = "Help"
        Me.btnHelp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnHelp.UseVisualStyleBackColor = True
        '
        'frmSalesTicketsMod
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(648, 407)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.lblLoyaltyPointsRedemption)
        Me.Controls.Add(Me.txtLoyaltyPointsRedemption)
        Me.Controls.Add(Me.cmbEmployee2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.cmbEmployee1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblOrderStatus)
        Me.Controls.Add(Me.btnTicketCheckOut)
        Me.Controls.Add(Me.grp)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.lblTax2)
        Me.Controls.Add(Me.txtTax2)
        Me.Controls.Add(Me.lblTax1)
        Me.Controls.Add(Me.txtTax1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtTotal)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtServices)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtProducts)
        Me.Controls.Add(Me.btnLineItems)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSalesTicketsMod"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmOrdersMod_"
        Me.grp.ResumeLayout(False)
        Me.grp.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbEmployee1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblOrderStatus As System.Windows.Forms.Label
    Friend WithEvents btnTicketCheckOut As System.Windows.Forms.Button
    Friend WithEvents grp As System.Windows.Forms.GroupBox
    Friend WithEvents btnRedeemLoyaltyPoints As System.Windows.Forms.Button
    Friend WithEvents txtLoyaltyPoints As System.Windows.Forms.TextBox
    Friend WithEvents lblLoyaltyPoints As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents lblTax2 As System.Windows.Forms.Label
    Friend WithEvents txtTax2 As System.Windows.Forms.TextBox
    Friend WithEvents lblTax1 As System.Windows.Forms.Label
    Friend WithEvents txtTax1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtServices As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtProducts As System.Windows.Forms.TextBox
    Friend WithEvents btnLineItems As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnViewCustomerDetail As System.Windows.Forms.Button
    Friend WithEvents txtCustomerInfo As System.Windows.Forms.TextBox
    Friend WithEvents cmbEmployee2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblLoyaltyPointsRedemption As System.Windows.Forms.Label
    Friend WithEvents txtLoyaltyPointsRedemption As System.Windows.Forms.TextBox
    Friend WithEvents btnHelp As System.Windows.Forms.Button
End Class
