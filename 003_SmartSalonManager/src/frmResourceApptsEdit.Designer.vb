<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmResourceApptsEdit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmResourceApptsEdit))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cmbEmployeeName = New System.Windows.Forms.ComboBox()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnEditClient = New System.Windows.Forms.Button()
        Me.btnNewService = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmbService5 = New System.Windows.Forms.ComboBox()
        Me.cmbDuration = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmbService4 = New System.Windows.Forms.ComboBox()
        Me.lblTotalDuration = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbService3 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbService2 = New System.Windows.Forms.ComboBox()
        Me.btnNewClient = New System.Windows.Forms.Button()
        Me.txtCustomerName = New System.Windows.Forms.TextBox()
        Me.chkRecurringAppointment = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbService1 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbCustomerName = New System.Windows.Forms.ComboBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.btnCategoryReference = New System.Windows.Forms.Button()
        Me.btnSaveAndClose = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.cmbEmployeeName)
        Me.GroupBox1.Controls.Add(Me.txtNotes)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.btnEditClient)
        Me.GroupBox1.Controls.Add(Me.btnNewService)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.cmbService5)
        Me.GroupBox1.Controls.Add(Me.cmbDuration)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.cmbService4)
        Me.GroupBox1.Controls.Add(Me.lblTotalDuration)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.cmbService3)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.cmbService2)
        Me.GroupBox1.Controls.Add(Me.btnNewClient)
        Me.GroupBox1.Controls.Add(Me.txtCustomerName)
        Me.GroupBox1.Controls.Add(Me.chkRecurringAppointment)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cmbService1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.cmbCustomerName)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(454, 465)
        Me.GroupBox1.TabIndex = 153
        Me.GroupBox1.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(7, 71)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 13)
        Me.Label8.TabIndex = 199
        Me.Label8.Text = "Employee"
        '
        'cmbEmployeeName
        '
        Me.cmbEmployeeName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbEmployeeName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbEmployeeName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbEmployeeName.FormattingEnabled = True
        Me.cmbEmployeeName.Location = New System.Drawing.Point(10, 87)
        Me.cmbEmployeeName.Name = "cmbEmployeeName"
        Me.cmbEmployeeName.Size = New System.Drawing.Size(231, 28)
        Me.cmbEmployeeName.TabIndex = 1
        '
        'txtNotes
        '
        Me.txtNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNotes.Location = New System.Drawing.Point(253, 301)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNotes.Size = New System.Drawing.Size(193, 136)
        Me.txtNotes.TabIndex = 12
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(250, 287)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 13)
        Me.Label7.TabIndex = 197
        Me.Label7.Text = "Notes"
        '
        'btnEditClient
        '
        Me.btnEditClient.Image = My.Resources.Resources.document2
        Me.btnEditClient.Location = New System.Drawing.Point(254, 67)
        Me.btnEditClient.Name = "btnEditClient"
        Me.btnEditClient.Size = New System.Drawing.Size(194, 42)
        Me.btnEditClient.TabIndex = 9
        Me.btnEditClient.Text = "Edit Client"
        Me.btnEditClient.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnEditClient.UseVisualStyleBackColor = True
        '
        'btnNewService
        '
        Me.btnNewService.Image = My.Resources.Resources._0045_cut2
        Me.btnNewService.Location = New System.Drawing.Point(254, 115)
        Me.btnNewService.Name = "btnNewService"
        Me.btnNewService.Size = New System.Drawing.Size(194, 42)
        Me.btnNewService.TabIndex = 10
        Me.btnNewService.Text = "New Service"
        Me.btnNewService.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnNewService.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 341)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 13)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "Service #5"
        '
        'cmbService5
        '
        Me.cmbService5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbService5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbService5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbService5.FormattingEnabled = True
        Me.cmbService5.Location = New System.Drawing.Point(9, 357)
        Me.cmbService5.Name = "cmbService5"
        Me.cmbService5.Size = New System.Drawing.Size(231, 28)
        Me.cmbService5.TabIndex = 5
        '
        'cmbDuration
        '
        Me.cmbDuration.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDuration.FormattingEnabled = True
        Me.cmbDuration.Location = New System.Drawing.Point(9, 409)
        Me.cmbDuration.Name = "cmbDuration"
        Me.cmbDuration.Size = New System.Drawing.Size(67, 28)
        Me.cmbDuration.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 285)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 13)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "Service #4"
        '
        'cmbService4
        '
        Me.cmbService4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbService4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbService4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbService4.FormattingEnabled = True
        Me.cmbService4.Location = New System.Drawing.Point(9, 301)
        Me.cmbService4.Name = "cmbService4"
        Me.cmbService4.Size = New System.Drawing.Size(231, 28)
        Me.cmbService4.TabIndex = 4
        '
        'lblTotalDuration
        '
        Me.lblTotalDuration.AutoSize = True
        Me.lblTotalDuration.Location = New System.Drawing.Point(6, 393)
        Me.lblTotalDuration.Name = "lblTotalDuration"
        Me.lblTotalDuration.Size = New System.Drawing.Size(47, 13)
        Me.lblTotalDuration.TabIndex = 193
        Me.lblTotalDuration.Text = "Duration"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 227)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 13)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Service #3"
        '
        'cmbService3
        '
        Me.cmbService3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbService3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbService3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbService3.FormattingEnabled = True
        Me.cmbService3.Location = New System.Drawing.Point(9, 243)
        Me.cmbService3.Name = "cmbService3"
        Me.cmbService3.Size = New System.Drawing.Size(231, 28)
        Me.cmbService3.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 172)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 13)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Service #2"
        '
        'cmbService2
        '
        Me.cmbService2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbService2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbService2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbService2.FormattingEnabled = True
        Me.cmbService2.Location = New System.Drawing.Point(9, 188)
        Me.cmbService2.Name = "cmbService2"
        Me.cmbService2.Size = New System.Drawing.Size(231, 28)
        Me.cmbService2.TabIndex = 2
        '
        'btnNewClient
        '
        Me.btnNewClient.Image = My.Resources.Resources._0180_address_book2
        Me.btnNewClient.Location = New System.Drawing.Point(254, 19)
        Me.btnNewClient.Name = "btnNewClient"
        Me.btnNewClient.Size = New System.Drawing.Size(194, 42)
        Me.btnNewClient.TabIndex = 8
        Me.btnNewClient.Text = "New Client"
        Me.btnNewClient.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnNewClient.UseVisualStyleBackColor = True
        '
        'txtCustomerName
        '
        Me.txtCustomerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustomerName.Location = New System.Drawing.Point(327, 12)
        Me.txtCustomerName.Name = "txtCustomerName"
        Me.txtCustomerName.ReadOnly = True
        Me.txtCustomerName.Size = New System.Drawing.Size(172, 26)
        Me.txtCustomerName.TabIndex = 16
        '
        'chkRecurringAppointment
        '
        Me.chkRecurringAppointment.AutoSize = True
        Me.chkRecurringAppointment.Location = New System.Drawing.Point(91, 420)
        Me.chkRecurringAppointment.Name = "chkRecurringAppointment"
        Me.chkRecurringAppointment.Size = New System.Drawing.Size(97, 17)
        Me.chkRecurringAppointment.TabIndex = 7
        Me.chkRecurringAppointment.Text = "Recurring Appt"
        Me.chkRecurringAppointment.UseVisualStyleBackColor = True
        Me.chkRecurringAppointment.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 118)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Service #1"
        '
        'cmbService1
        '
        Me.cmbService1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbService1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbService1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbService1.FormattingEnabled = True
        Me.cmbService1.Location = New System.Drawing.Point(9, 134)
        Me.cmbService1.Name = "cmbService1"
        Me.cmbService1.Size = New System.Drawing.Size(231, 28)
        Me.cmbService1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Client"
        '
        'cmbCustomerName
        '
        Me.cmbCustomerName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbCustomerName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbCustomerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCustomerName.FormattingEnabled = True
        Me.cmbCustomerName.Location = New System.Drawing.Point(10, 36)
        Me.cmbCustomerName.Name = "cmbCustomerName"
        Me.cmbCustomerName.Size = New System.Drawing.Size(231, 28)
        Me.cmbCustomerName.TabIndex = 0
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources._0189_filing_cabinet3
        Me.PictureBox2.Location = New System.Drawing.Point(13, 481)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(60, 50)
        Me.PictureBox2.TabIndex = 157
        Me.PictureBox2.TabStop = False
        '
        'btnCategoryReference
        '
        Me.btnCategoryReference.Image = My.Resources.Resources._0165_chart
        Me.btnCategoryReference.Location = New System.Drawing.Point(104, 481)
        Me.btnCategoryReference.Name = "btnCategoryReference"
        Me.btnCategoryReference.Size = New System.Drawing.Size(132, 41)
        Me.btnCategoryReference.TabIndex = 156
        Me.btnCategoryReference.Text = "Category Reference"
        Me.btnCategoryReference.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCategoryReference.UseVisualStyleBackColor = True
        '
        'btnSaveAndClose
        '
        Me.btnSaveAndClose.Image = My.Resources.Resources.ok
        Me.btnSaveAndClose.Location = New System.Drawing.Point(242, 481)
        Me.btnSaveAndClose.Name = "btnSaveAndClose"
        Me.btnSaveAndClose.Size = New System.Drawing.Size(122, 41)
        Me.btnSaveAndClose.TabIndex = 155
        Me.btnSaveAndClose.Text = "Save and Close"
        Me.btnSaveAndClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSaveAndClose.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(370, 481)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(97, 41)
        Me.btnClose.TabIndex = 154
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmResourceApptsEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(478, 537)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.btnCategoryReference)
        Me.Controls.Add(Me.btnSaveAndClose)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmResourceApptsEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmResourceApptsEdit"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnCategoryReference As System.Windows.Forms.Button
    Friend WithEvents btnSaveAndClose As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnEditClient As System.Windows.Forms.Button
    Friend WithEvents btnNewService As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbService5 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDuration As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbService4 As System.Windows.Forms.ComboBox
    Friend WithEvents lblTotalDuration As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbService3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbService2 As System.Windows.Forms.ComboBox
    Friend WithEvents btnNewClient As System.Windows.Forms.Button
    Friend WithEvents txtCustomerName As System.Windows.Forms.TextBox
    Friend WithEvents chkRecurringAppointment As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbService1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbCustomerName As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cmbEmployeeName As System.Windows.Forms.ComboBox
End Class
