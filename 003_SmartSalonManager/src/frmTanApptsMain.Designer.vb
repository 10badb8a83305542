<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTanApptsMain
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

        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar
        Me.lblRoom = New System.Windows.Forms.Label
        Me.cmbRoom = New System.Windows.Forms.ComboBox
        Me.lblTime = New System.Windows.Forms.Label
        Me.cmbTime = New System.Windows.Forms.ComboBox
        Me.btnBook = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.txtServiceDescription = New System.Windows.Forms.TextBox
        Me.Schedule1 = New Gravitybox.Controls.Schedule
        Me.SuspendLayout()
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.Location = New System.Drawing.Point(12, 12)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.Size = New System.Drawing.Size(227, 162)
        Me.MonthCalendar1.TabIndex = 0
        Me.MonthCalendar1.MaxSelectionCount = 1
        '
        'lblRoom
        '
        Me.lblRoom.Location = New System.Drawing.Point(12, 184)
        Me.lblRoom.Name = "lblRoom"
        Me.lblRoom.AutoSize = True
        Me.lblRoom.Text = "Bed"
        '
        'cmbRoom
        '
        Me.cmbRoom.Location = New System.Drawing.Point(12, 200)
        Me.cmbRoom.Name = "cmbRoom"
        Me.cmbRoom.Size = New System.Drawing.Size(227, 21)
        Me.cmbRoom.TabIndex = 2
        Me.cmbRoom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblTime
        '
        Me.lblTime.Location = New System.Drawing.Point(12, 226)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.AutoSize = True
        Me.lblTime.Text = "Time"
        '
        'cmbTime
        '
        Me.cmbTime.Location = New System.Drawing.Point(12, 242)
        Me.cmbTime.Name = "cmbTime"
        Me.cmbTime.Size = New System.Drawing.Size(227, 21)
        Me.cmbTime.TabIndex = 4
        Me.cmbTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'btnBook
        '
        Me.btnBook.Location = New System.Drawing.Point(12, 270)
        Me.btnBook.Name = "btnBook"
        Me.btnBook.Size = New System.Drawing.Size(112, 41)
        Me.btnBook.TabIndex = 5
        Me.btnBook.Text = "Book"
        Me.btnBook.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(127, 270)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(112, 41)
        Me.btnDelete.TabIndex = 6
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'txtServiceDescription
        '
        Me.txtServiceDescription.Location = New System.Drawing.Point(12, 317)
        Me.txtServiceDescription.Name = "txtServiceDescription"
        Me.txtServiceDescription.Size = New System.Drawing.Size(227, 80)
        Me.txtServiceDescription.TabIndex = 7
        Me.txtServiceDescription.Multiline = True
        Me.txtServiceDescription.ReadOnly = True
        '
        'Schedule1
        '
        Me.Schedule1.Location = New System.Drawing.Point(250, 12)
        Me.Schedule1.Name = "Schedule1"
        Me.Schedule1.Size = New System.Drawing.Size(720, 560)
        Me.Schedule1.TabIndex = 8
        Me.Schedule1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Schedule1.MinDate = New Date(2004, 1, 1, 0, 0, 0, 0)
        Me.Schedule1.MaxDate = New Date(2900, 12, 31, 0, 0, 0, 0)
        '
        'frmTanApptsMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(982, 584)
        Me.Controls.Add(Me.MonthCalendar1)
        Me.Controls.Add(Me.lblRoom)
        Me.Controls.Add(Me.cmbRoom)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.cmbTime)
        Me.Controls.Add(Me.btnBook)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.txtServiceDescription)
        Me.Controls.Add(Me.Schedule1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmTanApptsMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tanning Appointments"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents lblRoom As System.Windows.Forms.Label
    Friend WithEvents cmbRoom As System.Windows.Forms.ComboBox
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents cmbTime As System.Windows.Forms.ComboBox
    Friend WithEvents btnBook As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents txtServiceDescription As System.Windows.Forms.TextBox
    Friend WithEvents Schedule1 As Gravitybox.Controls.Schedule
End Class
