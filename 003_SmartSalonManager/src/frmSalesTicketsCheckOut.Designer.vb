<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSalesTicketsCheckOut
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSalesTicketsCheckOut))
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.lblRedemption = New System.Windows.Forms.Label
        Me.txtDispRedemption = New System.Windows.Forms.TextBox
        Me.lblLoyaltyPointsAwarded = New System.Windows.Forms.Label
        Me.txtLoyaltyPointsAwarded = New System.Windows.Forms.TextBox
        Me.txtDispChangeDue = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.lblTax1 = New System.Windows.Forms.Label
        Me.txtDispAmtPaid = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtDispSalesTotal = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtDispTax2 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtDispTax1 = New System.Windows.Forms.TextBox
        Me.txtDispSubTotal = New System.Windows.Forms.TextBox
        Me.lblTax2 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtTipAmt2 = New System.Windows.Forms.TextBox
        Me.txtCreditCard2 = New System.Windows.Forms.TextBox
        Me.txtCheck2 = New System.Windows.Forms.TextBox
        Me.txtCash2 = New System.Windows.Forms.TextBox
        Me.txtCreditCard = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtCheck = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtCash = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtGiftCert2 = New System.Windows.Forms.TextBox
        Me.txtTipAmt = New System.Windows.Forms.TextBox
        Me.txtGiftCertNumber = New System.Windows.Forms.TextBox
        Me.chkPrintSalesTicket = New System.Windows.Forms.CheckBox
        Me.btnTouchPad = New System.Windows.Forms.Button
        Me.btnProcessCreditCard = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnProcessPayment = New System.Windows.Forms.Button
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblRedemption)
        Me.GroupBox3.Controls.Add(Me.txtDispRedemption)
        Me.GroupBox3.Controls.Add(Me.lblLoyaltyPointsAwarded)
        Me.GroupBox3.Controls.Add(Me.txtLoyaltyPointsAwarded)
        Me.GroupBox3.Controls.Add(Me.txtDispChangeDue)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.lblTax1)
        Me.GroupBox3.Controls.Add(Me.txtDispAmtPaid)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.txtDispSalesTotal)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.txtDispTax2)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.txtDispTax1)
        Me.GroupBox3.Controls.Add(Me.txtDispSubTotal)
        Me.GroupBox3.Controls.Add(Me.lblTax2)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(220, 210)
        Me.GroupBox3.TabIndex = 85
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Totals"
        '
        'lblRedemption
        '
        Me.lblRedemption.AutoSize = True
        Me.lblRedemption.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRedemption.Location = New System.Drawing.Point(11, 36)
        Me.lblRedemption.Name = "lblRedemption"
        Me.lblRedemption.Size = New System.Drawing.Size(94, 17)
        Me.lblRedemption.TabIndex = 82
        Me.lblRedemption.Text = "Redemption"
        '
        'txtDispRedemption
        '
        Me.txtDispRedemption.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDispRedemption.Location = New System.Drawing.Point(117, 36)
        Me.txtDispRedemption.Name = "txtDispRedemption"
        Me.txtDispRedemption.ReadOnly = True
        Me.txtDispRedemption.Size = New System.Drawing.Size(97, 22)
        Me.txtDispRedemption.TabIndex = 83
        Me.txtDispRedemption.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLoyaltyPointsAwarded
        '
        Me.lblLoyaltyPointsAwarded.AutoSize = True
        Me.lblLoyaltyPointsAwarded.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoyaltyPointsAwarded.Location = New System.Drawing.Point(8, 132)
        Me.lblLoyaltyPointsAwarded.Name = "lblLoyaltyPointsAwarded"
        Me.lblLoyaltyPointsAwarded.Size = New System.Drawing.Size(88, 17)
        Me.lblLoyaltyPointsAwarded.TabIndex = 80
        Me.lblLoyaltyPointsAwarded.Text = "Loyalty Pts"
        '
        'txtLoyaltyPointsAwarded
        '
        Me.txtLoyaltyPointsAwarded.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLoyaltyPointsAwarded.Location = New System.Drawing.Point(117, 132)
        Me.txtLoyaltyPointsAwarded.Name = "txtLoyaltyPointsAwarded"
        Me.txtLoyaltyPointsAwarded.ReadOnly = True
        Me.txtLoyaltyPointsAwarded.Size = New System.Drawing.Size(97, 22)
        Me.txtLoyaltyPointsAwarded.TabIndex = 81
        Me.txtLoyaltyPointsAwarded.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDispChangeDue
        '
        Me.txtDispChangeDue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDispChangeDue.ForeColor = System.Drawing.Color.Red
        Me.txtDispChangeDue.Location = New System.Drawing.Point(117, 180)
        Me.txtDispChangeDue.Name = "txtDispChangeDue"
        Me.txtDispChangeDue.ReadOnly = True
        Me.txtDispChangeDue.Size = New System.Drawing.Size(97, 22)
        Me.txtDispChangeDue.TabIndex = 77
        Me.txtDispChangeDue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(11, 12)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(73, 17)
        Me.Label13.TabIndex = 48
        Me.Label13.Text = "SubTotal"
        '
        'lblTax1
        '
        Me.lblTax1.AutoSize = True
        Me.lblTax1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTax1.Location = New System.Drawing.Point(11, 60)
        Me.lblTax1.Name = "lblTax1"
        Me.lblTax1.Size = New System.Drawing.Size(43, 17)
        Me.lblTax1.TabIndex = 49
        Me.lblTax1.Text = "Tax1"
        '
        'txtDispAmtPaid
        '
        Me.txtDispAmtPaid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDispAmtPaid.ForeColor = System.Drawing.Color.Blue
        Me.txtDispAmtPaid.Location = New System.Drawing.Point(117, 156)
        Me.txtDispAmtPaid.Name = "txtDispAmtPaid"
        Me.txtDispAmtPaid.ReadOnly = True
        Me.txtDispAmtPaid.Size = New System.Drawing.Size(97, 22)
        Me.txtDispAmtPaid.TabIndex = 76
        Me.txtDispAmtPaid.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 108)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(90, 17)
        Me.Label11.TabIndex = 50
        Me.Label11.Text = "Sales Total"
        '
        'txtDispSalesTotal
        '
        Me.txtDispSalesTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDispSalesTotal.Location = New System.Drawing.Point(117, 108)
        Me.txtDispSalesTotal.Name = "txtDispSalesTotal"
        Me.txtDispSalesTotal.ReadOnly = True
        Me.txtDispSalesTotal.Size = New System.Drawing.Size(97, 22)
        Me.txtDispSalesTotal.TabIndex = 75
        Me.txtDispSalesTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Blue
        Me.Label15.Location = New System.Drawing.Point(8, 156)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(99, 17)
        Me.Label15.TabIndex = 51
        Me.Label15.Text = "Amount Paid"
        '
        'txtDispTax2
        '
        Me.txtDispTax2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDispTax2.Location = New System.Drawing.Point(117, 84)
        Me.txtDispTax2.Name = "txtDispTax2"
        Me.txtDispTax2.ReadOnly = True
        Me.txtDispTax2.Size = New System.Drawing.Size(97, 22)
        Me.txtDispTax2.TabIndex = 74
        Me.txtDispTax2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Red
        Me.Label14.Location = New System.Drawing.Point(8, 180)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(97, 17)
        Me.Label14.TabIndex = 52
        Me.Label14.Text = "Change Due"
        '
        'txtDispTax1
        '
        Me.txtDispTax1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDispTax1.Location = New System.Drawing.Point(117, 60)
        Me.txtDispTax1.Name = "txtDispTax1"
        Me.txtDispTax1.ReadOnly = True
        Me.txtDispTax1.Size = New System.Drawing.Size(97, 22)
        Me.txtDispTax1.TabIndex = 73
        Me.txtDispTax1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDispSubTotal
        '
        Me.txtDispSubTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDispSubTotal.Location = New System.Drawing.Point(117, 12)
        Me.txtDispSubTotal.Name = "txtDispSubTotal"
        Me.txtDispSubTotal.ReadOnly = True
        Me.txtDispSubTotal.Size = New System.Drawing.Size(97, 22)
        Me.txtDispSubTotal.TabIndex = 72
        Me.txtDispSubTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTax2
        '
        Me.lblTax2.AutoSize = True
        Me.lblTax2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTax2.Location = New System.Drawing.Point(11, 84)
        Me.lblTax2.Name = "lblTax2"
        Me.lblTax2.Size = New System.Drawing.Size(43, 17)
        Me.lblTax2.TabIndex = 65
        Me.lblTax2.Text = "Tax2"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnProcessCreditCard)
        Me.GroupBox2.Controls.Add(Me.txtTipAmt2)
        Me.GroupBox2.Controls.Add(Me.txtCreditCard2)
        Me.GroupBox2.Controls.Add(Me.txtCheck2)
        Me.GroupBox2.Controls.Add(Me.txtCash2)
        Me.GroupBox2.Controls.Add(Me.txtCreditCard)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.txtCheck)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.txtCash)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.txtGiftCert2)
        Me.GroupBox2.Controls.Add(Me.txtTipAmt)
        Me.GroupBox2.Controls.Add(Me.txtGiftCertNumber)
        Me.GroupBox2.Location = New System.Drawing.Point(233, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(291, 210)
        Me.GroupBox2.TabIndex = 84
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Tendered"
        '
        'txtTipAmt2
        '
        Me.txtTipAmt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipAmt2.Location = New System.Drawing.Point(168, 132)
        Me.txtTipAmt2.Name = "txtTipAmt2"
        Me.txtTipAmt2.ReadOnly = True
        Me.txtTipAmt2.Size = New System.Drawing.Size(78, 23)
        Me.txtTipAmt2.TabIndex = 145
        Me.txtTipAmt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCreditCard2
        '
        Me.txtCreditCard2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCreditCard2.Location = New System.Drawing.Point(168, 67)
        Me.txtCreditCard2.Name = "txtCreditCard2"
        Me.txtCreditCard2.ReadOnly = True
        Me.txtCreditCard2.Size = New System.Drawing.Size(78, 23)
        Me.txtCreditCard2.TabIndex = 144
        Me.txtCreditCard2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCheck2
        '
        Me.txtCheck2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCheck2.Location = New System.Drawing.Point(168, 43)
        Me.txtCheck2.Name = "txtCheck2"
        Me.txtCheck2.ReadOnly = True
        Me.txtCheck2.Size = New System.Drawing.Size(78, 23)
        Me.txtCheck2.TabIndex = 143
        Me.txtCheck2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCash2
        '
        Me.txtCash2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCash2.Location = New System.Drawing.Point(168, 18)
        Me.txtCash2.Name = "txtCash2"
        Me.txtCash2.ReadOnly = True
        Me.txtCash2.Size = New System.Drawing.Size(78, 23)
        Me.txtCash2.TabIndex = 142
        Me.txtCash2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCreditCard
        '
        Me.txtCreditCard.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCreditCard.Location = New System.Drawing.Point(84, 67)
        Me.txtCreditCard.Name = "txtCreditCard"
        Me.txtCreditCard.Size = New System.Drawing.Size(78, 23)
        Me.txtCreditCard.TabIndex = 141
        Me.txtCreditCard.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(6, 67)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(59, 13)
        Me.Label8.TabIndex = 140
        Me.Label8.Text = "Credit Card"
        '
        'txtCheck
        '
        Me.txtCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCheck.Location = New System.Drawing.Point(84, 43)
        Me.txtCheck.Name = "txtCheck"
        Me.txtCheck.Size = New System.Drawing.Size(78, 23)
        Me.txtCheck.TabIndex = 139
        Me.txtCheck.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(6, 43)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 13)
        Me.Label7.TabIndex = 138
        Me.Label7.Text = "Check"
        '
        'txtCash
        '
        Me.txtCash.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCash.Location = New System.Drawing.Point(84, 19)
        Me.txtCash.Name = "txtCash"
        Me.txtCash.Size = New System.Drawing.Size(78, 23)
        Me.txtCash.TabIndex = 137
        Me.txtCash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(6, 19)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 13)
        Me.Label6.TabIndex = 136
        Me.Label6.Text = "Cash"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(6, 91)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 13)
        Me.Label2.TabIndex = 134
        Me.Label2.Text = "Gift Cert #"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(6, 132)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(22, 13)
        Me.Label1.TabIndex = 133
        Me.Label1.Text = "Tip"
        '
        'txtGiftCert2
        '
        Me.txtGiftCert2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGiftCert2.Location = New System.Drawing.Point(168, 91)
        Me.txtGiftCert2.Name = "txtGiftCert2"
        Me.txtGiftCert2.ReadOnly = True
        Me.txtGiftCert2.Size = New System.Drawing.Size(78, 23)
        Me.txtGiftCert2.TabIndex = 49
        Me.txtGiftCert2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTipAmt
        '
        Me.txtTipAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipAmt.Location = New System.Drawing.Point(84, 132)
        Me.txtTipAmt.Name = "txtTipAmt"
        Me.txtTipAmt.Size = New System.Drawing.Size(78, 23)
        Me.txtTipAmt.TabIndex = 2
        Me.txtTipAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtGiftCertNumber
        '
        Me.txtGiftCertNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGiftCertNumber.Location = New System.Drawing.Point(84, 91)
        Me.txtGiftCertNumber.Name = "txtGiftCertNumber"
        Me.txtGiftCertNumber.Size = New System.Drawing.Size(78, 23)
        Me.txtGiftCertNumber.TabIndex = 4
        Me.txtGiftCertNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkPrintSalesTicket
        '
        Me.chkPrintSalesTicket.AutoSize = True
        Me.chkPrintSalesTicket.Location = New System.Drawing.Point(7, 226)
        Me.chkPrintSalesTicket.Name = "chkPrintSalesTicket"
        Me.chkPrintSalesTicket.Size = New System.Drawing.Size(47, 17)
        Me.chkPrintSalesTicket.TabIndex = 81
        Me.chkPrintSalesTicket.Text = "Print"
        Me.chkPrintSalesTicket.UseVisualStyleBackColor = True
        '
        'btnTouchPad
        '
        Me.btnTouchPad.Image = My.Resources.Resources._0001_monitor1
        Me.btnTouchPad.Location = New System.Drawing.Point(60, 220)
        Me.btnTouchPad.Name = "btnTouchPad"
        Me.btnTouchPad.Size = New System.Drawing.Size(131, 42)
        Me.btnTouchPad.TabIndex = 86
        Me.btnTouchPad.Text = "Touch Pad"
        Me.btnTouchPad.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnTouchPad.UseVisualStyleBackColor = True
        '
        'btnProcessCreditCard
        '
        Me.btnProcessCreditCard.Enabled = False
        Me.btnProcessCreditCard.Image = My.Resources.Resources.Credit_Card
        Me.btnProcessCreditCard.Location = New System.Drawing.Point(9, 166)
        Me.btnProcessCreditCard.Name = "btnProcessCreditCard"
        Me.btnProcessCreditCard.Size = New System.Drawing.Size(237, 38)
        Me.btnProcessCreditCard.TabIndex = 146
        Me.btnProcessCreditCard.Text = "Process Credit Card"
        Me.btnProcessCreditCard.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnProcessCreditCard.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Image = My.Resources.Resources._1001_cancel
        Me.btnClose.Location = New System.Drawing.Point(401, 219)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(123, 42)
        Me.btnClose.TabIndex = 83
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnProcessPayment
        '
        Me.btnProcessPayment.Image = My.Resources.Resources.ok
        Me.btnProcessPayment.Location = New System.Drawing.Point(197, 220)
        Me.btnProcessPayment.Name = "btnProcessPayment"
        Me.btnProcessPayment.Size = New System.Drawing.Size(198, 42)
        Me.btnProcessPayment.TabIndex = 82
        Me.btnProcessPayment.Text = "Process and Close Ticket"
        Me.btnProcessPayment.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnProcessPayment.UseVisualStyleBackColor = True
        '
        'frmSalesTicketsCheckOut
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(530, 266)
        Me.Controls.Add(Me.btnTouchPad)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.chkPrintSalesTicket)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnProcessPayment)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSalesTicketsCheckOut"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmSalesTicketsCheckOut"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnTouchPad As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblRedemption As System.Windows.Forms.Label
    Friend WithEvents txtDispRedemption As System.Windows.Forms.TextBox
    Friend WithEvents lblLoyaltyPointsAwarded As System.Windows.Forms.Label
    Friend WithEvents txtLoyaltyPointsAwarded As System.Windows.Forms.TextBox
    Friend WithEvents txtDispChangeDue As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblTax1 As System.Windows.Forms.Label
    Friend WithEvents txtDispAmtPaid As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtDispSalesTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtDispTax2 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtDispTax1 As System.Windows.Forms.TextBox
    Friend WithEvents txtDispSubTotal As System.Windows.Forms.TextBox
    Friend WithEvents lblTax2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCreditCard2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCheck2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCash2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCreditCard As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtCheck As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtCash As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtGiftCert2 As System.Windows.Forms.TextBox
    Friend WithEvents txtTipAmt As System.Windows.Forms.TextBox
    Friend WithEvents txtGiftCertNumber As System.Windows.Forms.TextBox
    Friend WithEvents chkPrintSalesTicket As System.Windows.Forms.CheckBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnProcessPayment As System.Windows.Forms.Button
    Friend WithEvents txtTipAmt2 As System.Windows.Forms.TextBox
    Friend WithEvents btnProcessCreditCard As System.Windows.Forms.Button
End Class
