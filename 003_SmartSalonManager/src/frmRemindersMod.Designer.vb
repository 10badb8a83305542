<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRemindersMod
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRemindersMod))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmbRecurrence = New System.Windows.Forms.ComboBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.radReminderTypePopup = New System.Windows.Forms.RadioButton
        Me.radReminderTypeEmail = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.radReminderForEmployee = New System.Windows.Forms.RadioButton
        Me.radReminderForClient = New System.Windows.Forms.RadioButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtReminderName = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbClientEmployee = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.dtStartDate = New System.Windows.Forms.DateTimePicker
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtNotes = New System.Windows.Forms.TextBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.btnSaveAndClose = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.dtEndBy = New System.Windows.Forms.DateTimePicker
        Me.radEndBy = New System.Windows.Forms.RadioButton
        Me.radEndAfter = New System.Windows.Forms.RadioButton
        Me.txtNumOfOccurences = New System.Windows.Forms.TextBox
        Me.lblOccurances = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.cmbStartTime = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmbStartTime)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtReminderName)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.cmbClientEmployee)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.dtStartDate)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtNotes)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(364, 373)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 13)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Recurrence"
        '
        'cmbRecurrence
        '
        Me.cmbRecurrence.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbRecurrence.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbRecurrence.FormattingEnabled = True
        Me.cmbRecurrence.Location = New System.Drawing.Point(6, 35)
        Me.cmbRecurrence.Name = "cmbRecurrence"
        Me.cmbRecurrence.Size = New System.Drawing.Size(112, 21)
        Me.cmbRecurrence.TabIndex = 6
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.radReminderTypePopup)
        Me.GroupBox3.Controls.Add(Me.radReminderTypeEmail)
        Me.GroupBox3.Location = New System.Drawing.Point(167, 19)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(191, 52)
        Me.GroupBox3.TabIndex = 12
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Reminder Type:"
        '
        'radReminderTypePopup
        '
        Me.radReminderTypePopup.AutoSize = True
        Me.radReminderTypePopup.Checked = True
        Me.radReminderTypePopup.Location = New System.Drawing.Point(8, 19)
        Me.radReminderTypePopup.Name = "radReminderTypePopup"
        Me.radReminderTypePopup.Size = New System.Drawing.Size(59, 17)
        Me.radReminderTypePopup.TabIndex = 2
        Me.radReminderTypePopup.TabStop = True
        Me.radReminderTypePopup.Text = "Pop up"
        Me.radReminderTypePopup.UseVisualStyleBackColor = True
        '
        'radReminderTypeEmail
        '
        Me.radReminderTypeEmail.AutoSize = True
        Me.radReminderTypeEmail.Location = New System.Drawing.Point(84, 19)
        Me.radReminderTypeEmail.Name = "radReminderTypeEmail"
        Me.radReminderTypeEmail.Size = New System.Drawing.Size(50, 17)
        Me.radReminderTypeEmail.TabIndex = 3
        Me.radReminderTypeEmail.TabStop = True
        Me.radReminderTypeEmail.Text = "Email"
        Me.radReminderTypeEmail.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.radReminderForEmployee)
        Me.GroupBox2.Controls.Add(Me.radReminderForClient)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(155, 52)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Reminder For:"
        '
        'radReminderForEmployee
        '
        Me.radReminderForEmployee.AutoSize = True
        Me.radReminderForEmployee.Location = New System.Drawing.Point(73, 19)
        Me.radReminderForEmployee.Name = "radReminderForEmployee"
        Me.radReminderForEmployee.Size = New System.Drawing.Size(71, 17)
        Me.radReminderForEmployee.TabIndex = 1
        Me.radReminderForEmployee.TabStop = True
        Me.radReminderForEmployee.Text = "Employee"
        Me.radReminderForEmployee.UseVisualStyleBackColor = True
        '
        'radReminderForClient
        '
        Me.radReminderForClient.AutoSize = True
        Me.radReminderForClient.Checked = True
        Me.radReminderForClient.Location = New System.Drawing.Point(16, 18)
        Me.radReminderForClient.Name = "radReminderForClient"
        Me.radReminderForClient.Size = New System.Drawing.Size(51, 17)
        Me.radReminderForClient.TabIndex = 0
        Me.radReminderForClient.TabStop = True
        Me.radReminderForClient.Text = "Client"
        Me.radReminderForClient.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(4, 196)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Reminder Name"
        '
        'txtReminderName
        '
        Me.txtReminderName.Location = New System.Drawing.Point(6, 212)
        Me.txtReminderName.MaxLength = 250
        Me.txtReminderName.Name = "txtReminderName"
        Me.txtReminderName.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtReminderName.Size = New System.Drawing.Size(353, 20)
        Me.txtReminderName.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 138)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(115, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Client/Employee Name"
        '
        'cmbClientEmployee
        '
        Me.cmbClientEmployee.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbClientEmployee.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbClientEmployee.FormattingEnabled = True
        Me.cmbClientEmployee.Location = New System.Drawing.Point(9, 154)
        Me.cmbClientEmployee.Name = "cmbClientEmployee"
        Me.cmbClientEmployee.Size = New System.Drawing.Size(233, 21)
        Me.cmbClientEmployee.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 84)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Start Date"
        '
        'dtStartDate
        '
        Me.dtStartDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtStartDate.Location = New System.Drawing.Point(7, 100)
        Me.dtStartDate.Name = "dtStartDate"
        Me.dtStartDate.Size = New System.Drawing.Size(118, 20)
        Me.dtStartDate.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 248)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Notes"
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(7, 264)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNotes.Size = New System.Drawing.Size(352, 80)
        Me.txtNotes.TabIndex = 8
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources._1050_flag_red__2_
        Me.PictureBox2.Location = New System.Drawing.Point(12, 391)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(60, 50)
        Me.PictureBox2.TabIndex = 153
        Me.PictureBox2.TabStop = False
        '
        'btnSaveAndClose
        '
        Me.btnSaveAndClose.Image = My.Resources.Resources.ok
        Me.btnSaveAndClose.Location = New System.Drawing.Point(151, 391)
        Me.btnSaveAndClose.Name = "btnSaveAndClose"
        Me.btnSaveAndClose.Size = New System.Drawing.Size(122, 41)
        Me.btnSaveAndClose.TabIndex = 9
        Me.btnSaveAndClose.Text = "Save and Close"
        Me.btnSaveAndClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSaveAndClose.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(279, 391)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(97, 41)
        Me.btnClose.TabIndex = 10
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'dtEndBy
        '
        Me.dtEndBy.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtEndBy.Location = New System.Drawing.Point(81, 99)
        Me.dtEndBy.Name = "dtEndBy"
        Me.dtEndBy.Size = New System.Drawing.Size(95, 20)
        Me.dtEndBy.TabIndex = 205
        '
        'radEndBy
        '
        Me.radEndBy.AutoSize = True
        Me.radEndBy.Location = New System.Drawing.Point(6, 100)
        Me.radEndBy.Name = "radEndBy"
        Me.radEndBy.Size = New System.Drawing.Size(59, 17)
        Me.radEndBy.TabIndex = 204
        Me.radEndBy.Text = "End By"
        Me.radEndBy.UseVisualStyleBackColor = True
        '
        'radEndAfter
        '
        Me.radEndAfter.AutoSize = True
        Me.radEndAfter.Checked = True
        Me.radEndAfter.Location = New System.Drawing.Point(6, 71)
        Me.radEndAfter.Name = "radEndAfter"
        Me.radEndAfter.Size = New System.Drawing.Size(69, 17)
        Me.radEndAfter.TabIndex = 203
        Me.radEndAfter.TabStop = True
        Me.radEndAfter.Text = "End After"
        Me.radEndAfter.UseVisualStyleBackColor = True
        '
        'txtNumOfOccurences
        '
        Me.txtNumOfOccurences.Location = New System.Drawing.Point(81, 70)
        Me.txtNumOfOccurences.Name = "txtNumOfOccurences"
        Me.txtNumOfOccurences.Size = New System.Drawing.Size(43, 20)
        Me.txtNumOfOccurences.TabIndex = 202
        Me.txtNumOfOccurences.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblOccurances
        '
        Me.lblOccurances.AutoSize = True
        Me.lblOccurances.Location = New System.Drawing.Point(130, 77)
        Me.lblOccurances.Name = "lblOccurances"
        Me.lblOccurances.Size = New System.Drawing.Size(65, 13)
        Me.lblOccurances.TabIndex = 201
        Me.lblOccurances.Text = "Occurences"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.cmbRecurrence)
        Me.GroupBox4.Controls.Add(Me.lblOccurances)
        Me.GroupBox4.Controls.Add(Me.dtEndBy)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.radEndBy)
        Me.GroupBox4.Controls.Add(Me.txtNumOfOccurences)
        Me.GroupBox4.Controls.Add(Me.radEndAfter)
        Me.GroupBox4.Location = New System.Drawing.Point(267, 83)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(227, 126)
        Me.GroupBox4.TabIndex = 206
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Recurring"
        Me.GroupBox4.Visible = False
        '
        'cmbStartTime
        '
        Me.cmbStartTime.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbStartTime.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbStartTime.FormattingEnabled = True
        Me.cmbStartTime.Location = New System.Drawing.Point(136, 100)
        Me.cmbStartTime.Name = "cmbStartTime"
        Me.cmbStartTime.Size = New System.Drawing.Size(112, 21)
        Me.cmbStartTime.TabIndex = 207
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(136, 84)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 13)
        Me.Label9.TabIndex = 208
        Me.Label9.Text = "Start Time"
        '
        'frmRemindersMod
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(391, 462)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.btnSaveAndClose)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRemindersMod"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmRemindersMod"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtStartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbClientEmployee As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtReminderName As System.Windows.Forms.TextBox
    Friend WithEvents btnSaveAndClose As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents radReminderTypeEmail As System.Windows.Forms.RadioButton
    Friend WithEvents radReminderTypePopup As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents radReminderForEmployee As System.Windows.Forms.RadioButton
    Friend WithEvents radReminderForClient As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbRecurrence As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblOccurances As System.Windows.Forms.Label
    Friend WithEvents dtEndBy As System.Windows.Forms.DateTimePicker
    Friend WithEvents radEndBy As System.Windows.Forms.RadioButton
    Friend WithEvents txtNumOfOccurences As System.Windows.Forms.TextBox
    Friend WithEvents radEndAfter As System.Windows.Forms.RadioButton
    Friend WithEvents cmbStartTime As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label

End Class
