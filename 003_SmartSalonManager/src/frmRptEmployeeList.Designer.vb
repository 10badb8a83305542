<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRptEmployeeList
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
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRptEmployeeList))
        Me.btnClose = New System.Windows.Forms.Button()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewerSqlCE = New Smart_Salon_Manager.ReportViewerSqlCE()
        Me.rptEmployeeListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.rptEmployeeListTableAdapter = New Smart_Salon_Manager.ReportViewerSqlCETableAdapters.rptEmployeeListTableAdapter()
        CType(Me.ReportViewerSqlCE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptEmployeeListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Image = My.Resources.Resources._1001_cancel
        Me.btnClose.Location = New System.Drawing.Point(12, 12)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(112, 43)
        Me.btnClose.TabIndex = 29
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource2.Name = "ReportViewerSqlCE_rptEmployeeList"
        ReportDataSource2.Value = Me.rptEmployeeListBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Smart_Salon_Manager.frmRptEmployeeList1.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(-2, 61)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(737, 342)
        Me.ReportViewer1.TabIndex = 30
        '
        'ReportViewerSqlCE
        '
        Me.ReportViewerSqlCE.DataSetName = "ReportViewerSqlCE"
        Me.ReportViewerSqlCE.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'rptEmployeeListBindingSource
        '
        Me.rptEmployeeListBindingSource.DataMember = "rptEmployeeList"
        Me.rptEmployeeListBindingSource.DataSource = Me.ReportViewerSqlCE
        '
        'rptEmployeeListTableAdapter
        '
        Me.rptEmployeeListTableAdapter.ClearBeforeFill = True
        '
        'frmRptEmployeeList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.background13
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(729, 400)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.btnClose)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmRptEmployeeList"
        Me.Text = "Employee List"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.ReportViewerSqlCE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rptEmployeeListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
   Friend WithEvents btnClose As System.Windows.Forms.Button
   Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
   Friend WithEvents rptEmployeeListBindingSource As System.Windows.Forms.BindingSource
   Friend WithEvents ReportViewerSqlCE As Smart_Salon_Manager.ReportViewerSqlCE
   Friend WithEvents rptEmployeeListTableAdapter As Smart_Salon_Manager.ReportViewerSqlCETableAdapters.rptEmployeeListTableAdapter
End Class
