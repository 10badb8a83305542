<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSalesTicketsMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSalesTicketsMain))
        Me.txtFindOrderID = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.chkViewRemoved = New System.Windows.Forms.CheckBox
        Me.radClosedInvoices = New System.Windows.Forms.RadioButton
        Me.radOpenInvoices = New System.Windows.Forms.RadioButton
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.btnOpenCashDrawer = New System.Windows.Forms.Button
        Me.btnCheckOut = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnFind = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnEdit = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnReturns = New System.Windows.Forms.Button
        Me.btnHelp = New System.Windows.Forms.Button
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtFindOrderID
        '
        Me.txtFindOrderID.Location = New System.Drawing.Point(12, 352)
        Me.txtFindOrderID.Name = "txtFindOrderID"
        Me.txtFindOrderID.Size = New System.Drawing.Size(100, 20)
        Me.txtFindOrderID.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(12, 332)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 13)
        Me.Label2.TabIndex = 159
        Me.Label2.Text = "Order #"
        '
        'chkViewRemoved
        '
        Me.chkViewRemoved.AutoSize = True
        Me.chkViewRemoved.BackColor = System.Drawing.Color.Transparent
        Me.chkViewRemoved.Location = New System.Drawing.Point(12, 247)
        Me.chkViewRemoved.Name = "chkViewRemoved"
        Me.chkViewRemoved.Size = New System.Drawing.Size(98, 17)
        Me.chkViewRemoved.TabIndex = 6
        Me.chkViewRemoved.Text = "View Removed"
        Me.chkViewRemoved.UseVisualStyleBackColor = False
        Me.chkViewRemoved.Visible = False
        '
        'radClosedInvoices
        '
        Me.radClosedInvoices.AutoSize = True
        Me.radClosedInvoices.BackColor = System.Drawing.Color.Transparent
        Me.radClosedInvoices.Location = New System.Drawing.Point(12, 224)
        Me.radClosedInvoices.Name = "radClosedInvoices"
        Me.radClosedInvoices.Size = New System.Drawing.Size(95, 17)
        Me.radClosedInvoices.TabIndex = 5
        Me.radClosedInvoices.Text = "Closed Tickets"
        Me.radClosedInvoices.UseVisualStyleBackColor = False
        '
        'radOpenInvoices
        '
        Me.radOpenInvoices.AutoSize = True
        Me.radOpenInvoices.BackColor = System.Drawing.Color.Transparent
        Me.radOpenInvoices.Checked = True
        Me.radOpenInvoices.Location = New System.Drawing.Point(12, 201)
        Me.radOpenInvoices.Name = "radOpenInvoices"
        Me.radOpenInvoices.Size = New System.Drawing.Size(89, 17)
        Me.radOpenInvoices.TabIndex = 4
        Me.radOpenInvoices.TabStop = True
        Me.radOpenInvoices.Text = "Open Tickets"
        Me.radOpenInvoices.UseVisualStyleBackColor = False
        '
        'DataGridView1
        '
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(130, 12)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(1790, 1197)
        Me.DataGridView1.TabIndex = 151
        '
        'btnOpenCashDrawer
        '
        Me.btnOpenCashDrawer.Image = My.Resources.Resources._0189_filing_cabinet
        Me.btnOpenCashDrawer.Location = New System.Drawing.Point(12, 425)
        Me.btnOpenCashDrawer.Name = "btnOpenCashDrawer"
        Me.btnOpenCashDrawer.Size = New System.Drawing.Size(112, 41)
        Me.btnOpenCashDrawer.TabIndex = 10
        Me.btnOpenCashDrawer.Text = "Open Cash Drawer"
        Me.btnOpenCashDrawer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOpenCashDrawer.UseVisualStyleBackColor = True
        '
        'btnCheckOut
        '
        Me.btnCheckOut.Image = My.Resources.Resources.dollar
        Me.btnCheckOut.Location = New System.Drawing.Point(12, 153)
        Me.btnCheckOut.Name = "btnCheckOut"
        Me.btnCheckOut.Size = New System.Drawing.Size(112, 41)
        Me.btnCheckOut.TabIndex = 3
        Me.btnCheckOut.Text = "Check Out"
        Me.btnCheckOut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCheckOut.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Image = My.Resources.Resources.printer
        Me.btnPrint.Location = New System.Drawing.Point(12, 271)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(112, 41)
        Me.btnPrint.TabIndex = 7
        Me.btnPrint.Text = "Print"
        Me.btnPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnFind
        '
        Me.btnFind.Image = My.Resources.Resources.find
        Me.btnFind.Location = New System.Drawing.Point(12, 378)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(112, 41)
        Me.btnFind.TabIndex = 9
        Me.btnFind.Text = "Find Invoice"
        Me.btnFind.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFind.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Image = My.Resources.Resources.delete
        Me.btnDelete.Location = New System.Drawing.Point(12, 106)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(112, 41)
        Me.btnDelete.TabIndex = 2
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Image = My.Resources.Resources.document2
        Me.btnEdit.Location = New System.Drawing.Point(12, 59)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(112, 41)
        Me.btnEdit.TabIndex = 1
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Image = My.Resources.Resources.add
        Me.btnAdd.Location = New System.Drawing.Point(12, 12)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(112, 41)
        Me.btnAdd.TabIndex = 0
        Me.btnAdd.Text = "Add"
        Me.btnAdd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnReturns
        '
        Me.btnReturns.Image = My.Resources.Resources._0063_undo
        Me.btnReturns.Location = New System.Drawing.Point(12, 472)
        Me.btnReturns.Name = "btnReturns"
        Me.btnReturns.Size = New System.Drawing.Size(112, 41)
        Me.btnReturns.TabIndex = 11
        Me.btnReturns.Text = "Returns"
        Me.btnReturns.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnReturns.UseVisualStyleBackColor = True
        '
        'btnHelp
        '
        Me.btnHelp.Image = My.Resources.Resources._1008_help
        Me.btnHelp.Location = New System.Drawing.Point(12, 519)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(112, 41)
        Me.btnHelp.TabIndex = 12
        Me.btnHelp.Text = "Help"
        Me.btnHelp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnHelp.UseVisualStyleBackColor = True
        '
        'frmSalesTicketsMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.background4
        Me.ClientSize = New System.Drawing.Size(1932, 1212)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.btnReturns)
        Me.Controls.Add(Me.btnOpenCashDrawer)
        Me.Controls.Add(Me.btnCheckOut)
        Me.Controls.Add(Me.txtFindOrderID)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.chkViewRemoved)
        Me.Controls.Add(Me.radClosedInvoices)
        Me.Controls.Add(Me.radOpenInvoices)
        Me.Controls.Add(Me.btnFind)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnAdd)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSalesTicketsMain"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmOrdersMain"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtFindOrderID As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents chkViewRemoved As System.Windows.Forms.CheckBox
    Friend WithEvents radClosedInvoices As System.Windows.Forms.RadioButton
    Friend WithEvents radOpenInvoices As System.Windows.Forms.RadioButton
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnCheckOut As System.Windows.Forms.Button
    Friend WithEvents btnOpenCashDrawer As System.Windows.Forms.Button
    Friend WithEvents btnReturns As System.Windows.Forms.Button
    Friend WithEvents btnHelp As System.Windows.Forms.Button
End Class
