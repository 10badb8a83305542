<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmToolsSelectDatabase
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmToolsSelectDatabase))
        Me.btnConnectToDB = New System.Windows.Forms.Button
        Me.radDBOnAnotherComputer = New System.Windows.Forms.RadioButton
        Me.radDBOnThisComputer = New System.Windows.Forms.RadioButton
        Me.btnExit = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lblInstructions = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.grpFindDatabase = New System.Windows.Forms.GroupBox
        Me.btnFind = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbSqlInstances = New System.Windows.Forms.ComboBox
        Me.GroupBox2.SuspendLayout()
        Me.grpFindDatabase.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnConnectToDB
        '
        Me.btnConnectToDB.Image = My.Resources.Resources.process
        Me.btnConnectToDB.Location = New System.Drawing.Point(10, 332)
        Me.btnConnectToDB.Name = "btnConnectToDB"
        Me.btnConnectToDB.Size = New System.Drawing.Size(296, 41)
        Me.btnConnectToDB.TabIndex = 129
        Me.btnConnectToDB.Text = "Connect To Database"
        Me.btnConnectToDB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnConnectToDB.UseVisualStyleBackColor = True
        '
        'radDBOnAnotherComputer
        '
        Me.radDBOnAnotherComputer.AutoSize = True
        Me.radDBOnAnotherComputer.Location = New System.Drawing.Point(12, 188)
        Me.radDBOnAnotherComputer.Name = "radDBOnAnotherComputer"
        Me.radDBOnAnotherComputer.Size = New System.Drawing.Size(223, 17)
        Me.radDBOnAnotherComputer.TabIndex = 133
        Me.radDBOnAnotherComputer.Text = "Database is installed on another computer"
        Me.radDBOnAnotherComputer.UseVisualStyleBackColor = True
        '
        'radDBOnThisComputer
        '
        Me.radDBOnThisComputer.AutoSize = True
        Me.radDBOnThisComputer.Checked = True
        Me.radDBOnThisComputer.Location = New System.Drawing.Point(12, 161)
        Me.radDBOnThisComputer.Name = "radDBOnThisComputer"
        Me.radDBOnThisComputer.Size = New System.Drawing.Size(203, 17)
        Me.radDBOnThisComputer.TabIndex = 132
        Me.radDBOnThisComputer.TabStop = True
        Me.radDBOnThisComputer.Text = "Database is installed on this computer"
        Me.radDBOnThisComputer.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Image = My.Resources.Resources._1005_exit
        Me.btnExit.Location = New System.Drawing.Point(194, 384)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(112, 41)
        Me.btnExit.TabIndex = 131
        Me.btnExit.Text = "Exit"
        Me.btnExit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblInstructions)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(294, 142)
        Me.GroupBox2.TabIndex = 130
        Me.GroupBox2.TabStop = False
        '
        'lblInstructions
        '
        Me.lblInstructions.AutoSize = True
        Me.lblInstructions.Location = New System.Drawing.Point(6, 16)
        Me.lblInstructions.Name = "lblInstructions"
        Me.lblInstructions.Size = New System.Drawing.Size(39, 13)
        Me.lblInstructions.TabIndex = 115
        Me.lblInstructions.Text = "Label1"
        '
        'btnClose
        '
        Me.btnClose.Image = My.Resources.Resources.ok
        Me.btnClose.Location = New System.Drawing.Point(10, 384)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(178, 41)
        Me.btnClose.TabIndex = 128
        Me.btnClose.Text = "Continue"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'grpFindDatabase
        '
        Me.grpFindDatabase.Controls.Add(Me.btnFind)
        Me.grpFindDatabase.Controls.Add(Me.Label2)
        Me.grpFindDatabase.Controls.Add(Me.cmbSqlInstances)
        Me.grpFindDatabase.Enabled = False
        Me.grpFindDatabase.Location = New System.Drawing.Point(11, 211)
        Me.grpFindDatabase.Name = "grpFindDatabase"
        Me.grpFindDatabase.Size = New System.Drawing.Size(295, 115)
        Me.grpFindDatabase.TabIndex = 127
        Me.grpFindDatabase.TabStop = False
        '
        'btnFind
        '
        Me.btnFind.Image = My.Resources.Resources.find
        Me.btnFind.Location = New System.Drawing.Point(6, 14)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(283, 41)
        Me.btnFind.TabIndex = 114
        Me.btnFind.Text = "1. Find Database"
        Me.btnFind.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFind.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 13)
        Me.Label2.TabIndex = 56
        Me.Label2.Text = "2. Select Database"
        '
        'cmbSqlInstances
        '
        Me.cmbSqlInstances.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cmbSqlInstances.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbSqlInstances.FormattingEnabled = True
        Me.cmbSqlInstances.Location = New System.Drawing.Point(6, 84)
        Me.cmbSqlInstances.Name = "cmbSqlInstances"
        Me.cmbSqlInstances.Size = New System.Drawing.Size(283, 21)
        Me.cmbSqlInstances.TabIndex = 54
        '
        'frmToolsSelectDatabase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(316, 431)
        Me.Controls.Add(Me.btnConnectToDB)
        Me.Controls.Add(Me.radDBOnAnotherComputer)
        Me.Controls.Add(Me.radDBOnThisComputer)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.grpFindDatabase)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmToolsSelectDatabase"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Select Database"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.grpFindDatabase.ResumeLayout(False)
        Me.grpFindDatabase.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnConnectToDB As System.Windows.Forms.Button
    Friend WithEvents radDBOnAnotherComputer As System.Windows.Forms.RadioButton
    Friend WithEvents radDBOnThisComputer As System.Windows.Forms.RadioButton
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblInstructions As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents grpFindDatabase As System.Windows.Forms.GroupBox
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbSqlInstances As System.Windows.Forms.ComboBox
End Class
