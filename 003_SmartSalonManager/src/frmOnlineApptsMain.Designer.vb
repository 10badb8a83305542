<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOnlineApptsMain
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

        Me.lvAppts = New System.Windows.Forms.ListView
        Me.chkShowBooked = New System.Windows.Forms.CheckBox
        Me.btnEdit = New System.Windows.Forms.Button
        Me.btnBook = New System.Windows.Forms.Button
        Me.btnAddClient = New System.Windows.Forms.Button
        Me.btnSendConfirmation = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lvAppts
        '
        Me.lvAppts.Location = New System.Drawing.Point(12, 12)
        Me.lvAppts.Name = "lvAppts"
        Me.lvAppts.Size = New System.Drawing.Size(760, 360)
        Me.lvAppts.TabIndex = 0
        Me.lvAppts.View = System.Windows.Forms.View.Details
        Me.lvAppts.FullRowSelect = True
        Me.lvAppts.HideSelection = False
        Me.lvAppts.MultiSelect = False
        '
        'chkShowBooked
        '
        Me.chkShowBooked.Location = New System.Drawing.Point(12, 380)
        Me.chkShowBooked.Name = "chkShowBooked"
        Me.chkShowBooked.Size = New System.Drawing.Size(200, 20)
        Me.chkShowBooked.TabIndex = 1
        Me.chkShowBooked.Text = "Show Booked Requests"
        Me.chkShowBooked.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Location = New System.Drawing.Point(12, 406)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(112, 41)
        Me.btnEdit.TabIndex = 2
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnBook
        '
        Me.btnBook.Location = New System.Drawing.Point(130, 406)
        Me.btnBook.Name = "btnBook"
        Me.btnBook.Size = New System.Drawing.Size(112, 41)
        Me.btnBook.TabIndex = 3
        Me.btnBook.Text = "Book Appointment"
        Me.btnBook.UseVisualStyleBackColor = True
        '
        'btnAddClient
        '
        Me.btnAddClient.Location = New System.Drawing.Point(248, 406)
        Me.btnAddClient.Name = "btnAddClient"
        Me.btnAddClient.Size = New System.Drawing.Size(112, 41)
        Me.btnAddClient.TabIndex = 4
        Me.btnAddClient.Text = "Add Client"
        Me.btnAddClient.UseVisualStyleBackColor = True
        '
        'btnSendConfirmation
        '
        Me.btnSendConfirmation.Location = New System.Drawing.Point(366, 406)
        Me.btnSendConfirmation.Name = "btnSendConfirmation"
        Me.btnSendConfirmation.Size = New System.Drawing.Size(112, 41)
        Me.btnSendConfirmation.TabIndex = 5
        Me.btnSendConfirmation.Text = "Send Confirmation"
        Me.btnSendConfirmation.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(484, 406)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(112, 41)
        Me.btnDelete.TabIndex = 6
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(660, 406)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(112, 41)
        Me.btnClose.TabIndex = 7
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmOnlineApptsMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(784, 459)
        Me.Controls.Add(Me.lvAppts)
        Me.Controls.Add(Me.chkShowBooked)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnBook)
        Me.Controls.Add(Me.btnAddClient)
        Me.Controls.Add(Me.btnSendConfirmation)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.Name = "frmOnlineApptsMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Online Appointments"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lvAppts As System.Windows.Forms.ListView
    Friend WithEvents chkShowBooked As System.Windows.Forms.CheckBox
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnBook As System.Windows.Forms.Button
    Friend WithEvents btnAddClient As System.Windows.Forms.Button
    Friend WithEvents btnSendConfirmation As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
