<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmApptsWaitingListMain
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmApptsWaitingListMain))
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        btnRemoveFromServiceList = New System.Windows.Forms.Button
        GroupBox1 = New System.Windows.Forms.GroupBox
        dgvInService = New System.Windows.Forms.DataGridView
        dgvWaitingForService = New System.Windows.Forms.DataGridView
        btnStartService = New System.Windows.Forms.Button
        btnClose = New System.Windows.Forms.Button
        btnDelete = New System.Windows.Forms.Button
        btnAdd = New System.Windows.Forms.Button
        PictureBox1 = New System.Windows.Forms.PictureBox
        tim1Minute = New System.Windows.Forms.Timer(Me.components)
        GroupBox1.SuspendLayout()
        CType(dgvInService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(dgvWaitingForService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(6, 31)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(134, 13)
        Label1.TabIndex = 154
        Label1.Text = "Clients Waiting For Service"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(381, 31)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(133, 13)
        Label2.TabIndex = 155
        Label2.Text = "Clients Currently In Service"
        '
        'btnRemoveFromServiceList
        '
        btnRemoveFromServiceList.Image = My.Resources.Resources.left
        btnRemoveFromServiceList.Location = New System.Drawing.Point(314, 175)
        btnRemoveFromServiceList.Name = "btnRemoveFromServiceList"
        btnRemoveFromServiceList.Size = New System.Drawing.Size(64, 69)
        btnRemoveFromServiceList.TabIndex = 157
        btnRemoveFromServiceList.Text = "Remove"
        btnRemoveFromServiceList.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        btnRemoveFromServiceList.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        GroupBox1.Controls.Add(Me.dgvInService)
        GroupBox1.Controls.Add(Me.dgvWaitingForService)
        GroupBox1.Controls.Add(Label1)
        GroupBox1.Controls.Add(Me.btnStartService)
        GroupBox1.Controls.Add(Label2)
        GroupBox1.Controls.Add(btnRemoveFromServiceList)
        GroupBox1.Location = New System.Drawing.Point(158, 12)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New System.Drawing.Size(693, 369)
        GroupBox1.TabIndex = 161
        GroupBox1.TabStop = False
        '
        'dgvInService
        '
        Me.dgvInService.BackgroundColor = System.Drawing.Color.White
        Me.dgvInService.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvInService.Location = New System.Drawing.Point(384, 47)
        Me.dgvInService.Name = "dgvInService"
        Me.dgvInService.Size = New System.Drawing.Size(299, 299)
        Me.dgvInService.TabIndex = 158
        '
        'dgvWaitingForService
        '
        Me.dgvWaitingForService.BackgroundColor = System.Drawing.Color.White
        Me.dgvWaitingForService.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvWaitingForService.Location = New System.Drawing.Point(9, 47)
        Me.dgvWaitingForService.Name = "dgvWaitingForService"
        Me.dgvWaitingForService.Size = New System.Drawing.Size(299, 299)
        Me.dgvWaitingForService.TabIndex = 153
        '
        'btnStartService
        '
        Me.btnStartService.Image = My.Resources.Resources.right
        Me.btnStartService.Location = New System.Drawing.Point(314, 92)
        Me.btnStartService.Name = "btnStartService"
        Me.btnStartService.Size = New System.Drawing.Size(64, 69)
        Me.btnStartService.TabIndex = 156
        Me.btnStartService.Text = "Start Service"
        Me.btnStartService.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnStartService.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 109)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(140, 41)
        Me.btnClose.TabIndex = 160
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.Location = New System.Drawing.Point(12, 62)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(140, 41)
        Me.btnDelete.TabIndex = 159
        Me.btnDelete.Text = "Del from Waiting List"
        Me.btnDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.Location = New System.Drawing.Point(12, 12)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(140, 41)
        Me.btnAdd.TabIndex = 158
        Me.btnAdd.Text = "Add Client To Waiting List"
        Me.btnAdd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(12, 264)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(140, 117)
        Me.PictureBox1.TabIndex = 148
        Me.PictureBox1.TabStop = False
        '
        'tim1Minute
        '
        Me.tim1Minute.Interval = 65000
        '
        'frmApptsWaitingListMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(862, 399)
        Me.Controls.Add(GroupBox1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmApptsWaitingListMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Waiting List"
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        CType(Me.dgvInService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvWaitingForService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnStartService As System.Windows.Forms.Button
    Friend WithEvents btnRemoveFromServiceList As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents dgvInService As System.Windows.Forms.DataGridView
    Friend WithEvents dgvWaitingForService As System.Windows.Forms.DataGridView
    Friend WithEvents tim1Minute As System.Windows.Forms.Timer
End Class
