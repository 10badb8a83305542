<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSalesTicketsReturnsMod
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSalesTicketsReturnsMod))
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblOrderStatus = New System.Windows.Forms.Label
        Me.lblTax2 = New System.Windows.Forms.Label
        Me.txtTax2 = New System.Windows.Forms.TextBox
        Me.lblTax1 = New System.Windows.Forms.Label
        Me.txtTax1 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtTotal = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtProducts = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnViewCustomerDetail = New System.Windows.Forms.Button
        Me.txtCustomerInfo = New System.Windows.Forms.TextBox
        Me.btnProcessReturn = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnLineItems = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtComments = New System.Windows.Forms.TextBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(11, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(117, 20)
        Me.Label3.TabIndex = 183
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
        Me.lblOrderStatus.TabIndex = 182
        Me.lblOrderStatus.Text = "Order Status"
        '
        'lblTax2
        '
        Me.lblTax2.AutoSize = True
        Me.lblTax2.Location = New System.Drawing.Point(478, 317)
        Me.lblTax2.Name = "lblTax2"
        Me.lblTax2.Size = New System.Drawing.Size(31, 13)
        Me.lblTax2.TabIndex = 176
        Me.lblTax2.Text = "Tax2"
        '
        'txtTax2
        '
        Me.txtTax2.Location = New System.Drawing.Point(478, 331)
        Me.txtTax2.Name = "txtTax2"
        Me.txtTax2.ReadOnly = True
        Me.txtTax2.Size = New System.Drawing.Size(67, 20)
        Me.txtTax2.TabIndex = 175
        Me.txtTax2.Text = "0.00"
        Me.txtTax2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTax1
        '
        Me.lblTax1.AutoSize = True
        Me.lblTax1.Location = New System.Drawing.Point(406, 317)
        Me.lblTax1.Name = "lblTax1"
        Me.lblTax1.Size = New System.Drawing.Size(31, 13)
        Me.lblTax1.TabIndex = 174
        Me.lblTax1.Text = "Tax1"
        '
        'txtTax1
        '
        Me.txtTax1.Location = New System.Drawing.Point(406, 331)
        Me.txtTax1.Name = "txtTax1"
        Me.txtTax1.ReadOnly = True
        Me.txtTax1.Size = New System.Drawing.Size(67, 20)
        Me.txtTax1.TabIndex = 173
        Me.txtTax1.Text = "0.00"
        Me.txtTax1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(548, 317)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 13)
        Me.Label6.TabIndex = 172
        Me.Label6.Text = "Total"
        '
        'txtTotal
        '
        Me.txtTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.Location = New System.Drawing.Point(551, 331)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(85, 20)
        Me.txtTotal.TabIndex = 171
        Me.txtTotal.Text = "0.00"
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(329, 317)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 13)
        Me.Label1.TabIndex = 168
        Me.Label1.Text = "Products"
        '
        'txtProducts
        '
        Me.txtProducts.Location = New System.Drawing.Point(332, 331)
        Me.txtProducts.Name = "txtProducts"
        Me.txtProducts.ReadOnly = True
        Me.txtProducts.Size = New System.Drawing.Size(67, 20)
        Me.txtProducts.TabIndex = 167
        Me.txtProducts.Text = "0.00"
        Me.txtProducts.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnViewCustomerDetail)
        Me.GroupBox1.Controls.Add(Me.txtCustomerInfo)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 68)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(372, 190)
        Me.GroupBox1.TabIndex = 165
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Customer Info"
        '
        'btnViewCustomerDetail
        '
        Me.btnViewCustomerDetail.Image = My.Resources.Resources.find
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
        'btnProcessReturn
        '
        Me.btnProcessReturn.Image = My.Resources.Resources.dollar
        Me.btnProcessReturn.Location = New System.Drawing.Point(11, 357)
        Me.btnProcessReturn.Name = "btnProcessReturn"
        Me.btnProcessReturn.Size = New System.Drawing.Size(512, 42)
        Me.btnProcessReturn.TabIndex = 181
        Me.btnProcessReturn.Text = "Process Return"
        Me.btnProcessReturn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnProcessReturn.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Image = My.Resources.Resources._1001_cancel
        Me.btnClose.Location = New System.Drawing.Point(529, 357)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(107, 42)
        Me.btnClose.TabIndex = 179
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Image = My.Resources.Resources.printer
        Me.btnPrint.Location = New System.Drawing.Point(261, 375)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(149, 38)
        Me.btnPrint.TabIndex = 177
        Me.btnPrint.Text = "Print"
        Me.btnPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPrint.UseVisualStyleBackColor = True
        Me.btnPrint.Visible = False
        '
        'btnLineItems
        '
        Me.btnLineItems.Image = My.Resources.Resources.document2
        Me.btnLineItems.Location = New System.Drawing.Point(15, 264)
        Me.btnLineItems.Name = "btnLineItems"
        Me.btnLineItems.Size = New System.Drawing.Size(621, 42)
        Me.btnLineItems.TabIndex = 166
        Me.btnLineItems.Text = "Items"
        Me.btnLineItems.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLineItems.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtComments)
        Me.GroupBox2.Location = New System.Drawing.Point(393, 68)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(249, 190)
        Me.GroupBox2.TabIndex = 184
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Comments"
        '
        'txtComments
        '
        Me.txtComments.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComments.ForeColor = System.Drawing.Color.Blue
        Me.txtComments.Location = New System.Drawing.Point(9, 18)
        Me.txtComments.Multiline = True
        Me.txtComments.Name = "txtComments"
        Me.txtComments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtComments.Size = New System.Drawing.Size(231, 166)
        Me.txtComments.TabIndex = 4
        '
        'frmSalesTicketsReturnsMod
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(648, 407)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblOrderStatus)
        Me.Controls.Add(Me.btnProcessReturn)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.lblTax2)
        Me.Controls.Add(Me.txtTax2)
        Me.Controls.Add(Me.lblTax1)
        Me.Controls.Add(Me.txtTax1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtTotal)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtProducts)
        Me.Controls.Add(Me.btnLineItems)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSalesTicketsReturnsMod"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Returns"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblOrderStatus As System.Windows.Forms.Label
    Friend WithEvents btnProcessReturn As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents lblTax2 As System.Windows.Forms.Label
    Friend WithEvents txtTax2 As System.Windows.Forms.TextBox
    Friend WithEvents lblTax1 As System.Windows.Forms.Label
    Friend WithEvents txtTax1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtProducts As System.Windows.Forms.TextBox
    Friend WithEvents btnLineItems As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnViewCustomerDetail As System.Windows.Forms.Button
    Friend WithEvents txtCustomerInfo As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtComments As System.Windows.Forms.TextBox
End Class
