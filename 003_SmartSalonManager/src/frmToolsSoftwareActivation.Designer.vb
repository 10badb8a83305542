<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmToolsSoftwareActivation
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmToolsSoftwareActivation))
        Me.btnClose = New System.Windows.Forms.Button
        Me.lblInstructions = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chkMonthlyActivation = New System.Windows.Forms.CheckBox
        Me.btnCopyToClipBoard = New System.Windows.Forms.Button
        Me.btnWhatIsMyCustomerCode = New System.Windows.Forms.Button
        Me.btnActivate = New System.Windows.Forms.Button
        Me.txtActivationCode = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtCustomerCode = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtRegInfo = New System.Windows.Forms.TextBox
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(251, 625)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(97, 41)
        Me.btnClose.TabIndex = 148
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'lblInstructions
        '
        Me.lblInstructions.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblInstructions.Location = New System.Drawing.Point(6, 9)
        Me.lblInstructions.Name = "lblInstructions"
        Me.lblInstructions.Size = New System.Drawing.Size(342, 287)
        Me.lblInstructions.TabIndex = 150
        Me.lblInstructions.Text = "Work Phone"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkMonthlyActivation)
        Me.GroupBox1.Controls.Add(Me.btnCopyToClipBoard)
        Me.GroupBox1.Controls.Add(Me.btnWhatIsMyCustomerCode)
        Me.GroupBox1.Controls.Add(Me.btnActivate)
        Me.GroupBox1.Controls.Add(Me.txtActivationCode)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtCustomerCode)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtRegInfo)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 310)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(342, 309)
        Me.GroupBox1.TabIndex = 149
        Me.GroupBox1.TabStop = False
        '
        'chkMonthlyActivation
        '
        Me.chkMonthlyActivation.AutoSize = True
        Me.chkMonthlyActivation.Location = New System.Drawing.Point(6, 12)
        Me.chkMonthlyActivation.Name = "chkMonthlyActivation"
        Me.chkMonthlyActivation.Size = New System.Drawing.Size(113, 17)
        Me.chkMonthlyActivation.TabIndex = 98
        Me.chkMonthlyActivation.Text = "Monthly Activation"
        Me.chkMonthlyActivation.UseVisualStyleBackColor = True
        '
        'btnCopyToClipBoard
        '
        Me.btnCopyToClipBoard.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCopyToClipBoard.Location = New System.Drawing.Point(6, 211)
        Me.btnCopyToClipBoard.Name = "btnCopyToClipBoard"
        Me.btnCopyToClipBoard.Size = New System.Drawing.Size(330, 41)
        Me.btnCopyToClipBoard.TabIndex = 3
        Me.btnCopyToClipBoard.Text = "Copy Customer Code to Clipboard"
        Me.btnCopyToClipBoard.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCopyToClipBoard.UseVisualStyleBackColor = True
        '
        'btnWhatIsMyCustomerCode
        '
        Me.btnWhatIsMyCustomerCode.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnWhatIsMyCustomerCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWhatIsMyCustomerCode.Location = New System.Drawing.Point(6, 258)
        Me.btnWhatIsMyCustomerCode.Name = "btnWhatIsMyCustomerCode"
        Me.btnWhatIsMyCustomerCode.Size = New System.Drawing.Size(330, 41)
        Me.btnWhatIsMyCustomerCode.TabIndex = 4
        Me.btnWhatIsMyCustomerCode.Text = "What is my Customer Code?"
        Me.btnWhatIsMyCustomerCode.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnWhatIsMyCustomerCode.UseVisualStyleBackColor = True
        '
        'btnActivate
        '
        Me.btnActivate.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnActivate.Location = New System.Drawing.Point(200, 164)
        Me.btnActivate.Name = "btnActivate"
        Me.btnActivate.Size = New System.Drawing.Size(136, 41)
        Me.btnActivate.TabIndex = 2
        Me.btnActivate.Text = "Activate"
        Me.btnActivate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnActivate.UseVisualStyleBackColor = True
        '
        'txtActivationCode
        '
        Me.txtActivationCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtActivationCode.Location = New System.Drawing.Point(6, 170)
        Me.txtActivationCode.Name = "txtActivationCode"
        Me.txtActivationCode.Size = New System.Drawing.Size(182, 26)
        Me.txtActivationCode.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 154)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 13)
        Me.Label2.TabIndex = 96
        Me.Label2.Text = "Activation Code"
        '
        'txtCustomerCode
        '
        Me.txtCustomerCode.Location = New System.Drawing.Point(6, 131)
        Me.txtCustomerCode.Name = "txtCustomerCode"
        Me.txtCustomerCode.Size = New System.Drawing.Size(330, 20)
        Me.txtCustomerCode.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 111)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(161, 13)
        Me.Label1.TabIndex = 94
        Me.Label1.Text = "Customer Code (Business Name)"
        '
        'txtRegInfo
        '
        Me.txtRegInfo.Location = New System.Drawing.Point(6, 35)
        Me.txtRegInfo.Multiline = True
        Me.txtRegInfo.Name = "txtRegInfo"
        Me.txtRegInfo.ReadOnly = True
        Me.txtRegInfo.Size = New System.Drawing.Size(330, 73)
        Me.txtRegInfo.TabIndex = 93
        '
        'frmToolsSoftwareActivation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(355, 678)
        Me.Controls.Add(Me.lblInstructions)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmToolsSoftwareActivation"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Software Activation"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblInstructions As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnCopyToClipBoard As System.Windows.Forms.Button
    Friend WithEvents btnWhatIsMyCustomerCode As System.Windows.Forms.Button
    Friend WithEvents btnActivate As System.Windows.Forms.Button
    Friend WithEvents txtActivationCode As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtCustomerCode As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtRegInfo As System.Windows.Forms.TextBox
    Friend WithEvents chkMonthlyActivation As System.Windows.Forms.CheckBox
End Class
