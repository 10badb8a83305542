<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMarketingMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMarketingMain))
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.chkBirthdays = New System.Windows.Forms.CheckBox
        Me.radGroupSMS = New System.Windows.Forms.RadioButton
        Me.radGroupEmail = New System.Windows.Forms.RadioButton
        Me.lblPostCardName = New System.Windows.Forms.Label
        Me.radMailingLabels = New System.Windows.Forms.RadioButton
        Me.radPostCards = New System.Windows.Forms.RadioButton
        Me.cmbPostCard = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnPrint = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.cmbEndMonth = New System.Windows.Forms.ComboBox
        Me.cmbPostalCode = New System.Windows.Forms.ComboBox
        Me.cmbStartMonth = New System.Windows.Forms.ComboBox
        Me.cmbSelect1Customer = New System.Windows.Forms.ComboBox
        Me.lblStartMonth = New System.Windows.Forms.Label
        Me.lblEndMonth = New System.Windows.Forms.Label
        Me.lblCustomersSelected = New System.Windows.Forms.Label
        Me.chkSelectAll = New System.Windows.Forms.CheckBox
        Me.lblSelect1Customer = New System.Windows.Forms.Label
        Me.cmbCity = New System.Windows.Forms.ComboBox
        Me.cmbState = New System.Windows.Forms.ComboBox
        Me.lblCity = New System.Windows.Forms.Label
        Me.lblState = New System.Windows.Forms.Label
        Me.lblPostalCode = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.GroupBox2)
        Me.GroupBox4.Controls.Add(Me.GroupBox1)
        Me.GroupBox4.Controls.Add(Me.GroupBox3)
        Me.GroupBox4.Location = New System.Drawing.Point(10, 11)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(742, 238)
        Me.GroupBox4.TabIndex = 123
        Me.GroupBox4.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkBirthdays)
        Me.GroupBox2.Controls.Add(Me.radGroupSMS)
        Me.GroupBox2.Controls.Add(Me.radGroupEmail)
        Me.GroupBox2.Controls.Add(Me.lblPostCardName)
        Me.GroupBox2.Controls.Add(Me.radMailingLabels)
        Me.GroupBox2.Controls.Add(Me.radPostCards)
        Me.GroupBox2.Controls.Add(Me.cmbPostCard)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(255, 210)
        Me.GroupBox2.TabIndex = 118
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "1. Marketing Type"
        '
        'chkBirthdays
        '
        Me.chkBirthdays.AutoSize = True
        Me.chkBirthdays.Location = New System.Drawing.Point(136, 23)
        Me.chkBirthdays.Name = "chkBirthdays"
        Me.chkBirthdays.Size = New System.Drawing.Size(69, 17)
        Me.chkBirthdays.TabIndex = 120
        Me.chkBirthdays.Text = "Birthdays"
        Me.chkBirthdays.UseVisualStyleBackColor = True
        '
        'radGroupSMS
        '
        Me.radGroupSMS.AutoSize = True
        Me.radGroupSMS.Enabled = False
        Me.radGroupSMS.Location = New System.Drawing.Point(6, 75)
        Me.radGroupSMS.Name = "radGroupSMS"
        Me.radGroupSMS.Size = New System.Drawing.Size(124, 17)
        Me.radGroupSMS.TabIndex = 118
        Me.radGroupSMS.Text = "Group Text Message"
        Me.radGroupSMS.UseVisualStyleBackColor = True
        Me.radGroupSMS.Visible = False
        '
        'radGroupEmail
        '
        Me.radGroupEmail.AutoSize = True
        Me.radGroupEmail.Location = New System.Drawing.Point(6, 50)
        Me.radGroupEmail.Name = "radGroupEmail"
        Me.radGroupEmail.Size = New System.Drawing.Size(82, 17)
        Me.radGroupEmail.TabIndex = 116
        Me.radGroupEmail.Text = "Group Email"
        Me.radGroupEmail.UseVisualStyleBackColor = True
        '
        'lblPostCardName
        '
        Me.lblPostCardName.AutoSize = True
        Me.lblPostCardName.Location = New System.Drawing.Point(3, 135)
        Me.lblPostCardName.Name = "lblPostCardName"
        Me.lblPostCardName.Size = New System.Drawing.Size(84, 13)
        Me.lblPostCardName.TabIndex = 117
        Me.lblPostCardName.Text = "Post Card Name"
        Me.lblPostCardName.Visible = False
        '
        'radMailingLabels
        '
        Me.radMailingLabels.AutoSize = True
        Me.radMailingLabels.Checked = True
        Me.radMailingLabels.Location = New System.Drawing.Point(6, 25)
        Me.radMailingLabels.Name = "radMailingLabels"
        Me.radMailingLabels.Size = New System.Drawing.Size(92, 17)
        Me.radMailingLabels.TabIndex = 110
        Me.radMailingLabels.TabStop = True
        Me.radMailingLabels.Text = "Mailing Labels"
        Me.radMailingLabels.UseVisualStyleBackColor = True
        '
        'radPostCards
        '
        Me.radPostCards.AutoSize = True
        Me.radPostCards.Enabled = False
        Me.radPostCards.Location = New System.Drawing.Point(6, 100)
        Me.radPostCards.Name = "radPostCards"
        Me.radPostCards.Size = New System.Drawing.Size(76, 17)
        Me.radPostCards.TabIndex = 111
        Me.radPostCards.Text = "Post Cards"
        Me.radPostCards.UseVisualStyleBackColor = True
        Me.radPostCards.Visible = False
        '
        'cmbPostCard
        '
        Me.cmbPostCard.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cmbPostCard.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbPostCard.FormattingEnabled = True
        Me.cmbPostCard.Location = New System.Drawing.Point(6, 151)
        Me.cmbPostCard.Name = "cmbPostCard"
        Me.cmbPostCard.Size = New System.Drawing.Size(102, 21)
        Me.cmbPostCard.TabIndex = 112
        Me.cmbPostCard.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnPrint)
        Me.GroupBox1.Location = New System.Drawing.Point(580, 19)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(153, 73)
        Me.GroupBox1.TabIndex = 120
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "3. Print/Email"
        '
        'btnPrint
        '
        Me.btnPrint.Image = My.Resources.Resources.printer
        Me.btnPrint.Location = New System.Drawing.Point(16, 19)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(124, 41)
        Me.btnPrint.TabIndex = 98
        Me.btnPrint.Text = "Go!"
        Me.btnPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cmbEndMonth)
        Me.GroupBox3.Controls.Add(Me.cmbPostalCode)
        Me.GroupBox3.Controls.Add(Me.cmbStartMonth)
        Me.GroupBox3.Controls.Add(Me.cmbSelect1Customer)
        Me.GroupBox3.Controls.Add(Me.lblStartMonth)
        Me.GroupBox3.Controls.Add(Me.lblEndMonth)
        Me.GroupBox3.Controls.Add(Me.lblCustomersSelected)
        Me.GroupBox3.Controls.Add(Me.chkSelectAll)
        Me.GroupBox3.Controls.Add(Me.lblSelect1Customer)
        Me.GroupBox3.Controls.Add(Me.cmbCity)
        Me.GroupBox3.Controls.Add(Me.cmbState)
        Me.GroupBox3.Controls.Add(Me.lblCity)
        Me.GroupBox3.Controls.Add(Me.lblState)
        Me.GroupBox3.Controls.Add(Me.lblPostalCode)
        Me.GroupBox3.Location = New System.Drawing.Point(267, 19)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(307, 210)
        Me.GroupBox3.TabIndex = 119
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "2. Customer Selection"
        '
        'cmbEndMonth
        '
        Me.cmbEndMonth.FormattingEnabled = True
        Me.cmbEndMonth.Location = New System.Drawing.Point(203, 83)
        Me.cmbEndMonth.Name = "cmbEndMonth"
        Me.cmbEndMonth.Size = New System.Drawing.Size(94, 21)
        Me.cmbEndMonth.TabIndex = 129
        '
        'cmbPostalCode
        '
        Me.cmbPostalCode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cmbPostalCode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbPostalCode.FormattingEnabled = True
        Me.cmbPostalCode.Location = New System.Drawing.Point(92, 85)
        Me.cmbPostalCode.Name = "cmbPostalCode"
        Me.cmbPostalCode.Size = New System.Drawing.Size(102, 21)
        Me.cmbPostalCode.TabIndex = 103
        '
        'cmbStartMonth
        '
        Me.cmbStartMonth.FormattingEnabled = True
        Me.cmbStartMonth.Location = New System.Drawing.Point(203, 36)
        Me.cmbStartMonth.Name = "cmbStartMonth"
        Me.cmbStartMonth.Size = New System.Drawing.Size(94, 21)
        Me.cmbStartMonth.TabIndex = 128
        '
        'cmbSelect1Customer
        '
        Me.cmbSelect1Customer.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cmbSelect1Customer.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbSelect1Customer.FormattingEnabled = True
        Me.cmbSelect1Customer.Location = New System.Drawing.Point(21, 125)
        Me.cmbSelect1Customer.Name = "cmbSelect1Customer"
        Me.cmbSelect1Customer.Size = New System.Drawing.Size(173, 21)
        Me.cmbSelect1Customer.TabIndex = 99
        '
        'lblStartMonth
        '
        Me.lblStartMonth.AutoSize = True
        Me.lblStartMonth.Location = New System.Drawing.Point(200, 19)
        Me.lblStartMonth.Name = "lblStartMonth"
        Me.lblStartMonth.Size = New System.Drawing.Size(62, 13)
        Me.lblStartMonth.TabIndex = 126
        Me.lblStartMonth.Text = "Start Month"
        '
        'lblEndMonth
        '
        Me.lblEndMonth.AutoSize = True
        Me.lblEndMonth.Location = New System.Drawing.Point(200, 68)
        Me.lblEndMonth.Name = "lblEndMonth"
        Me.lblEndMonth.Size = New System.Drawing.Size(59, 13)
        Me.lblEndMonth.TabIndex = 127
        Me.lblEndMonth.Text = "End Month"
        '
        'lblCustomersSelected
        '
        Me.lblCustomersSelected.AutoSize = True
        Me.lblCustomersSelected.Location = New System.Drawing.Point(19, 178)
        Me.lblCustomersSelected.Name = "lblCustomersSelected"
        Me.lblCustomersSelected.Size = New System.Drawing.Size(110, 13)
        Me.lblCustomersSelected.TabIndex = 115
        Me.lblCustomersSelected.Text = "0 Customers Selected"
        '
        'chkSelectAll
        '
        Me.chkSelectAll.AutoSize = True
        Me.chkSelectAll.Location = New System.Drawing.Point(22, 152)
        Me.chkSelectAll.Name = "chkSelectAll"
        Me.chkSelectAll.Size = New System.Drawing.Size(122, 17)
        Me.chkSelectAll.TabIndex = 100
        Me.chkSelectAll.Text = "Select All Customers"
        Me.chkSelectAll.UseVisualStyleBackColor = True
        '
        'lblSelect1Customer
        '
        Me.lblSelect1Customer.AutoSize = True
        Me.lblSelect1Customer.Location = New System.Drawing.Point(18, 109)
        Me.lblSelect1Customer.Name = "lblSelect1Customer"
        Me.lblSelect1Customer.Size = New System.Drawing.Size(93, 13)
        Me.lblSelect1Customer.TabIndex = 114
        Me.lblSelect1Customer.Text = "Select 1 Customer"
        '
        'cmbCity
        '
        Me.cmbCity.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cmbCity.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbCity.FormattingEnabled = True
        Me.cmbCity.Location = New System.Drawing.Point(92, 31)
        Me.cmbCity.Name = "cmbCity"
        Me.cmbCity.Size = New System.Drawing.Size(102, 21)
        Me.cmbCity.TabIndex = 101
        '
        'cmbState
        '
        Me.cmbState.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cmbState.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbState.FormattingEnabled = True
        Me.cmbState.Location = New System.Drawing.Point(92, 58)
        Me.cmbState.Name = "cmbState"
        Me.cmbState.Size = New System.Drawing.Size(102, 21)
        Me.cmbState.TabIndex = 102
        '
        'lblCity
        '
        Me.lblCity.AutoSize = True
        Me.lblCity.Location = New System.Drawing.Point(40, 32)
        Me.lblCity.Name = "lblCity"
        Me.lblCity.Size = New System.Drawing.Size(24, 13)
        Me.lblCity.TabIndex = 104
        Me.lblCity.Text = "City"
        '
        'lblState
        '
        Me.lblState.AutoSize = True
        Me.lblState.Location = New System.Drawing.Point(40, 60)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(32, 13)
        Me.lblState.TabIndex = 106
        Me.lblState.Text = "State"
        '
        'lblPostalCode
        '
        Me.lblPostalCode.AutoSize = True
        Me.lblPostalCode.Location = New System.Drawing.Point(18, 87)
        Me.lblPostalCode.Name = "lblPostalCode"
        Me.lblPostalCode.Size = New System.Drawing.Size(64, 13)
        Me.lblPostalCode.TabIndex = 105
        Me.lblPostalCode.Text = "Postal Code"
        '
        'btnClose
        '
        Me.btnClose.Image = My.Resources.Resources._1001_cancel
        Me.btnClose.Location = New System.Drawing.Point(640, 255)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(112, 41)
        Me.btnClose.TabIndex = 122
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmMarketingMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(761, 306)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMarketingMain"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Marketing"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents radGroupEmail As System.Windows.Forms.RadioButton
    Friend WithEvents lblPostCardName As System.Windows.Forms.Label
    Friend WithEvents radMailingLabels As System.Windows.Forms.RadioButton
    Friend WithEvents radPostCards As System.Windows.Forms.RadioButton
    Friend WithEvents cmbPostCard As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbPostalCode As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSelect1Customer As System.Windows.Forms.ComboBox
    Friend WithEvents lblCustomersSelected As System.Windows.Forms.Label
    Friend WithEvents chkSelectAll As System.Windows.Forms.CheckBox
    Friend WithEvents lblSelect1Customer As System.Windows.Forms.Label
    Friend WithEvents cmbCity As System.Windows.Forms.ComboBox
    Friend WithEvents cmbState As System.Windows.Forms.ComboBox
    Friend WithEvents lblCity As System.Windows.Forms.Label
    Friend WithEvents lblState As System.Windows.Forms.Label
    Friend WithEvents lblPostalCode As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents radGroupSMS As System.Windows.Forms.RadioButton
    Friend WithEvents chkBirthdays As System.Windows.Forms.CheckBox
    Friend WithEvents cmbEndMonth As System.Windows.Forms.ComboBox
    Friend WithEvents cmbStartMonth As System.Windows.Forms.ComboBox
    Friend WithEvents lblStartMonth As System.Windows.Forms.Label
    Friend WithEvents lblEndMonth As System.Windows.Forms.Label
End Class
