<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTimeClockAdminTimeEdit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTimeClockAdminTimeEdit))
        Me.btnClose = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblTimeEntries = New System.Windows.Forms.Label
        Me.lblAddDate = New System.Windows.Forms.Label
        Me.dtAddDate = New System.Windows.Forms.DateTimePicker
        Me.cmbTimeOut = New System.Windows.Forms.ComboBox
        Me.cmbTimeIn = New System.Windows.Forms.ComboBox
        Me.btnGetInfo = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.txtNotes = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblTimeIn = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.lblTo = New System.Windows.Forms.Label
        Me.lblFrom = New System.Windows.Forms.Label
        Me.dtTo = New System.Windows.Forms.DateTimePicker
        Me.dtFrom = New System.Windows.Forms.DateTimePicker
        Me.radDeleteTimeEntries = New System.Windows.Forms.RadioButton
        Me.radEditTimeEntries = New System.Windows.Forms.RadioButton
        Me.radAddTimeEntries = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbSearch = New System.Windows.Forms.ComboBox
        Me.lblNote = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Image = My.Resources.Resources._1001_cancel
        Me.btnClose.Location = New System.Drawing.Point(516, 353)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(109, 37)
        Me.btnClose.TabIndex = 60
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblTimeEntries)
        Me.GroupBox1.Controls.Add(Me.lblAddDate)
        Me.GroupBox1.Controls.Add(Me.dtAddDate)
        Me.GroupBox1.Controls.Add(Me.cmbTimeOut)
        Me.GroupBox1.Controls.Add(Me.cmbTimeIn)
        Me.GroupBox1.Controls.Add(Me.btnGetInfo)
        Me.GroupBox1.Controls.Add(Me.btnSave)
        Me.GroupBox1.Controls.Add(Me.txtNotes)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.lblTimeIn)
        Me.GroupBox1.Controls.Add(Me.ListBox1)
        Me.GroupBox1.Controls.Add(Me.lblTo)
        Me.GroupBox1.Controls.Add(Me.lblFrom)
        Me.GroupBox1.Controls.Add(Me.dtTo)
        Me.GroupBox1.Controls.Add(Me.dtFrom)
        Me.GroupBox1.Controls.Add(Me.radDeleteTimeEntries)
        Me.GroupBox1.Controls.Add(Me.radEditTimeEntries)
        Me.GroupBox1.Controls.Add(Me.radAddTimeEntries)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.cmbSearch)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(615, 343)
        Me.GroupBox1.TabIndex = 59
        Me.GroupBox1.TabStop = False
        '
        'lblTimeEntries
        '
        Me.lblTimeEntries.AutoSize = True
        Me.lblTimeEntries.Location = New System.Drawing.Point(22, 103)
        Me.lblTimeEntries.Name = "lblTimeEntries"
        Me.lblTimeEntries.Size = New System.Drawing.Size(65, 13)
        Me.lblTimeEntries.TabIndex = 62
        Me.lblTimeEntries.Text = "Time Entries"
        '
        'lblAddDate
        '
        Me.lblAddDate.AutoSize = True
        Me.lblAddDate.Location = New System.Drawing.Point(422, 119)
        Me.lblAddDate.Name = "lblAddDate"
        Me.lblAddDate.Size = New System.Drawing.Size(33, 13)
        Me.lblAddDate.TabIndex = 61
        Me.lblAddDate.Text = "Date:"
        '
        'dtAddDate
        '
        Me.dtAddDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtAddDate.Location = New System.Drawing.Point(425, 135)
        Me.dtAddDate.Name = "dtAddDate"
        Me.dtAddDate.Size = New System.Drawing.Size(88, 20)
        Me.dtAddDate.TabIndex = 60
        '
        'cmbTimeOut
        '
        Me.cmbTimeOut.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cmbTimeOut.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbTimeOut.Location = New System.Drawing.Point(524, 183)
        Me.cmbTimeOut.Name = "cmbTimeOut"
        Me.cmbTimeOut.Size = New System.Drawing.Size(77, 21)
        Me.cmbTimeOut.TabIndex = 59
        '
        'cmbTimeIn
        '
        Me.cmbTimeIn.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cmbTimeIn.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbTimeIn.Location = New System.Drawing.Point(428, 183)
        Me.cmbTimeIn.Name = "cmbTimeIn"
        Me.cmbTimeIn.Size = New System.Drawing.Size(77, 21)
        Me.cmbTimeIn.TabIndex = 58
        '
        'btnGetInfo
        '
        Me.btnGetInfo.Image = My.Resources.Resources.find
        Me.btnGetInfo.Location = New System.Drawing.Point(428, 48)
        Me.btnGetInfo.Name = "btnGetInfo"
        Me.btnGetInfo.Size = New System.Drawing.Size(109, 42)
        Me.btnGetInfo.TabIndex = 57
        Me.btnGetInfo.Text = "Get Info"
        Me.btnGetInfo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnGetInfo.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Image = My.Resources.Resources.ok
        Me.btnSave.Location = New System.Drawing.Point(425, 294)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(184, 43)
        Me.btnSave.TabIndex = 56
        Me.btnSave.Text = "Save"
        Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(428, 236)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNotes.Size = New System.Drawing.Size(181, 52)
        Me.txtNotes.TabIndex = 55
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(425, 220)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 54
        Me.Label4.Text = "Notes:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(521, 167)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 13)
        Me.Label3.TabIndex = 51
        Me.Label3.Text = "Time Out:"
        '
        'lblTimeIn
        '
        Me.lblTimeIn.AutoSize = True
        Me.lblTimeIn.Location = New System.Drawing.Point(425, 167)
        Me.lblTimeIn.Name = "lblTimeIn"
        Me.lblTimeIn.Size = New System.Drawing.Size(45, 13)
        Me.lblTimeIn.TabIndex = 50
        Me.lblTimeIn.Text = "Time In:"
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 20
        Me.ListBox1.Location = New System.Drawing.Point(22, 119)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(389, 204)
        Me.ListBox1.TabIndex = 48
        '
        'lblTo
        '
        Me.lblTo.AutoSize = True
        Me.lblTo.Location = New System.Drawing.Point(315, 48)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.Size = New System.Drawing.Size(23, 13)
        Me.lblTo.TabIndex = 47
        Me.lblTo.Text = "To:"
        '
        'lblFrom
        '
        Me.lblFrom.AutoSize = True
        Me.lblFrom.Location = New System.Drawing.Point(204, 48)
        Me.lblFrom.Name = "lblFrom"
        Me.lblFrom.Size = New System.Drawing.Size(33, 13)
        Me.lblFrom.TabIndex = 46
        Me.lblFrom.Text = "From:"
        '
        'dtTo
        '
        Me.dtTo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtTo.Location = New System.Drawing.Point(318, 64)
        Me.dtTo.Name = "dtTo"
        Me.dtTo.Size = New System.Drawing.Size(88, 20)
        Me.dtTo.TabIndex = 45
        '
        'dtFrom
        '
        Me.dtFrom.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtFrom.Location = New System.Drawing.Point(207, 64)
        Me.dtFrom.Name = "dtFrom"
        Me.dtFrom.Size = New System.Drawing.Size(88, 20)
        Me.dtFrom.TabIndex = 44
        '
        'radDeleteTimeEntries
        '
        Me.radDeleteTimeEntries.AutoSize = True
        Me.radDeleteTimeEntries.Location = New System.Drawing.Point(428, 18)
        Me.radDeleteTimeEntries.Name = "radDeleteTimeEntries"
        Me.radDeleteTimeEntries.Size = New System.Drawing.Size(117, 17)
        Me.radDeleteTimeEntries.TabIndex = 43
        Me.radDeleteTimeEntries.Text = "Delete Time Entries"
        Me.radDeleteTimeEntries.UseVisualStyleBackColor = True
        '
        'radEditTimeEntries
        '
        Me.radEditTimeEntries.AutoSize = True
        Me.radEditTimeEntries.Location = New System.Drawing.Point(318, 18)
        Me.radEditTimeEntries.Name = "radEditTimeEntries"
        Me.radEditTimeEntries.Size = New System.Drawing.Size(104, 17)
        Me.radEditTimeEntries.TabIndex = 42
        Me.radEditTimeEntries.Text = "Edit Time Entries"
        Me.radEditTimeEntries.UseVisualStyleBackColor = True
        '
        'radAddTimeEntries
        '
        Me.radAddTimeEntries.AutoSize = True
        Me.radAddTimeEntries.Checked = True
        Me.radAddTimeEntries.Location = New System.Drawing.Point(207, 18)
        Me.radAddTimeEntries.Name = "radAddTimeEntries"
        Me.radAddTimeEntries.Size = New System.Drawing.Size(105, 17)
        Me.radAddTimeEntries.TabIndex = 40
        Me.radAddTimeEntries.TabStop = True
        Me.radAddTimeEntries.Text = "Add Time Entries"
        Me.radAddTimeEntries.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "Employee"
        '
        'cmbSearch
        '
        Me.cmbSearch.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cmbSearch.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbSearch.Location = New System.Drawing.Point(17, 36)
        Me.cmbSearch.Name = "cmbSearch"
        Me.cmbSearch.Size = New System.Drawing.Size(152, 21)
        Me.cmbSearch.TabIndex = 40
        '
        'lblNote
        '
        Me.lblNote.AutoSize = True
        Me.lblNote.Location = New System.Drawing.Point(12, 353)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(0, 13)
        Me.lblNote.TabIndex = 61
        '
        'frmTimeClockAdminTimeEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(634, 395)
        Me.Controls.Add(Me.lblNote)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTimeClockAdminTimeEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add/Edit Time Clock Entries"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblTimeEntries As System.Windows.Forms.Label
    Friend WithEvents lblAddDate As System.Windows.Forms.Label
    Friend WithEvents dtAddDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmbTimeOut As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTimeIn As System.Windows.Forms.ComboBox
    Friend WithEvents btnGetInfo As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblTimeIn As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents lblTo As System.Windows.Forms.Label
    Friend WithEvents lblFrom As System.Windows.Forms.Label
    Friend WithEvents dtTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents radDeleteTimeEntries As System.Windows.Forms.RadioButton
    Friend WithEvents radEditTimeEntries As System.Windows.Forms.RadioButton
    Friend WithEvents radAddTimeEntries As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbSearch As System.Windows.Forms.ComboBox
    Friend WithEvents lblNote As System.Windows.Forms.Label
End Class
