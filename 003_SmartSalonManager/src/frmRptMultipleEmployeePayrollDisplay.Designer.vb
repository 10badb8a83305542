<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRptMultipleEmployeePayrollDisplay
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRptMultipleEmployeePayrollDisplay))
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.ReportViewerSqlCE = New Smart_Salon_Manager.ReportViewerSqlCE
        Me.rptMultipleEmployeePayrollBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.rptMultipleEmployeePayrollTableAdapter = New Smart_Salon_Manager.ReportViewerSqlCETableAdapters.rptMultipleEmployeePayrollTableAdapter
        CType(Me.ReportViewerSqlCE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptMultipleEmployeePayrollBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "ReportViewerSqlCE_rptMultipleEmployeePayroll"
        ReportDataSource1.Value = Me.rptMultipleEmployeePayrollBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Smart_Salon_Manager.frmRptMultipleEmployeePayroll1.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(612, 398)
        Me.ReportViewer1.TabIndex = 0
        '
        'ReportViewerSqlCE
        '
        Me.ReportViewerSqlCE.DataSetName = "ReportViewerSqlCE"
        Me.ReportViewerSqlCE.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'rptMultipleEmployeePayrollBindingSource
        '
        Me.rptMultipleEmployeePayrollBindingSource.DataMember = "rptMultipleEmployeePayroll"
        Me.rptMultipleEmployeePayrollBindingSource.DataSource = Me.ReportViewerSqlCE
        '
        'rptMultipleEmployeePayrollTableAdapter
        '
        Me.rptMultipleEmployeePayrollTableAdapter.ClearBeforeFill = True
        '
        'frmRptMultipleEmployeePayrollDisplay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(612, 398)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmRptMultipleEmployeePayrollDisplay"
        Me.Text = "Payroll"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.ReportViewerSqlCE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rptMultipleEmployeePayrollBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents rptMultipleEmployeePayrollBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReportViewerSqlCE As Smart_Salon_Manager.ReportViewerSqlCE
    Friend WithEvents rptMultipleEmployeePayrollTableAdapter As Smart_Salon_Manager.ReportViewerSqlCETableAdapters.rptMultipleEmployeePayrollTableAdapter
End Class
