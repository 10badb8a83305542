Imports Microsoft.Reporting.WinForms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRptCustomerVisits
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRptCustomerVisits))
    Me.rptCustomerVisitsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.ReportViewerSqlCE = New Smart_Salon_Manager.ReportViewerSqlCE
    Me.btnClose = New System.Windows.Forms.Button
    Me.btnRunReport = New System.Windows.Forms.Button
    Me.cmbCustomerName = New System.Windows.Forms.ComboBox
    Me.lblStartDate = New System.Windows.Forms.Label
    Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
    Me.rptCustomerVisitsTableAdapter = New Smart_Salon_Manager.ReportViewerSqlCETableAdapters.rptCustomerVisitsTableAdapter
    CType(Me.rptCustomerVisitsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ReportViewerSqlCE, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'rptCustomerVisitsBindingSource
    '
    Me.rptCustomerVisitsBindingSource.DataMember = "rptCustomerVisits"
    Me.rptCustomerVisitsBindingSource.DataSource = Me.ReportViewerSqlCE
    '
    'ReportViewerSqlCE
    '
    Me.ReportViewerSqlCE.DataSetName = "ReportViewerSqlCE"
    Me.ReportViewerSqlCE.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'btnClose
    '
    Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.btnClose.Image = My.Resources.Resources._1001_cancel
    Me.btnClose.Location = New System.Drawing.Point(267, 13)
    Me.btnClose.Name = "btnClose"
    Me.btnClose.Size = New System.Drawing.Size(112, 43)
    Me.btnClose.TabIndex = 27
    Me.btnClose.Text = "Close"
    Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
    Me.btnClose.UseVisualStyleBackColor = True
    '
    'btnRunReport
    '
    Me.btnRunReport.Image = My.Resources.Resources.process
    Me.btnRunReport.Location = New System.Drawing.Point(154, 13)
    Me.btnRunReport.Name = "btnRunReport"
    Me.btnRunReport.Size = New System.Drawing.Size(107, 43)
    Me.btnRunReport.TabIndex = 40
    Me.btnRunReport.Text = "Generate Report"
    Me.btnRunReport.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
    Me.btnRunReport.UseVisualStyleBackColor = True
    '
    'cmbCustomerName
    '
    Me.cmbCustomerName.FormattingEnabled = True
    Me.cmbCustomerName.Location = New System.Drawing.Point(15, 25)
    Me.cmbCustomerName.Name = "cmbCustomerName"
    Me.cmbCustomerName.Size = New System.Drawing.Size(121, 21)
    Me.cmbCustomerName.TabIndex = 42
    '
    'lblStartDate
    '
    Me.lblStartDate.AutoSize = True
    Me.lblStartDate.BackColor = System.Drawing.Color.Transparent
    Me.lblStartDate.Location = New System.Drawing.Point(12, 9)
    Me.lblStartDate.Name = "lblStartDate"
    Me.lblStartDate.Size = New System.Drawing.Size(51, 13)
    Me.lblStartDate.TabIndex = 41
    Me.lblStartDate.Text = "Customer"
    '
    'ReportViewer1
    '
    Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    ReportDataSource1.Name = "ReportViewerSqlCE_rptCustomerVisits"
    ReportDataSource1.Value = Me.rptCustomerVisitsBindingSource
    Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Smart_Salon_Manager.frmRptCustomerVisits1.rdlc"
    Me.ReportViewer1.Location = New System.Drawing.Point(0, 62)
    Me.ReportViewer1.Name = "ReportViewer1"
    Me.ReportViewer1.Size = New System.Drawing.Size(571, 289)
    Me.ReportViewer1.TabIndex = 43
    '
    'rptCustomerVisitsTableAdapter
    '
    Me.rptCustomerVisitsTableAdapter.ClearBeforeFill = True
    '
    'frmRptCustomerVisits
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackgroundImage = My.Resources.Resources.background13
    Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.ClientSize = New System.Drawing.Size(569, 346)
    Me.Controls.Add(Me.ReportViewer1)
    Me.Controls.Add(Me.cmbCustomerName)
    Me.Controls.Add(Me.lblStartDate)
    Me.Controls.Add(Me.btnRunReport)
    Me.Controls.Add(Me.btnClose)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "frmRptCustomerVisits"
    Me.Text = "Visits"
    Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
    CType(Me.rptCustomerVisitsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ReportViewerSqlCE, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents btnClose As System.Windows.Forms.Button
  Friend WithEvents btnRunReport As System.Windows.Forms.Button
  Friend WithEvents cmbCustomerName As System.Windows.Forms.ComboBox
  Friend WithEvents lblStartDate As System.Windows.Forms.Label
  Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
  Friend WithEvents rptCustomerVisitsBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents ReportViewerSqlCE As Smart_Salon_Manager.ReportViewerSqlCE
  Friend WithEvents rptCustomerVisitsTableAdapter As Smart_Salon_Manager.ReportViewerSqlCETableAdapters.rptCustomerVisitsTableAdapter
End Class
