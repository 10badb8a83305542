<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRptCustomerNoShows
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRptCustomerNoShows))
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnRunReport = New System.Windows.Forms.Button
        Me.lblEndDate = New System.Windows.Forms.Label
        Me.dtEndDate = New System.Windows.Forms.DateTimePicker
        Me.lblStartDate = New System.Windows.Forms.Label
        Me.dtStartDate = New System.Windows.Forms.DateTimePicker
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.rptNoShowsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewerSqlCE = New Smart_Salon_Manager.ReportViewerSqlCE
        Me.rptNoShowsTableAdapter = New Smart_Salon_Manager.ReportViewerSqlCETableAdapters.rptNoShowsTableAdapter
        CType(Me.rptNoShowsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportViewerSqlCE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Image = My.Resources.Resources._1001_cancel
        Me.btnClose.Location = New System.Drawing.Point(410, 14)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(112, 43)
        Me.btnClose.TabIndex = 25
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnRunReport
        '
        Me.btnRunReport.Image = My.Resources.Resources.process
        Me.btnRunReport.Location = New System.Drawing.Point(297, 14)
        Me.btnRunReport.Name = "btnRunReport"
        Me.btnRunReport.Size = New System.Drawing.Size(107, 43)
        Me.btnRunReport.TabIndex = 40
        Me.btnRunReport.Text = "Generate Report"
        Me.btnRunReport.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnRunReport.UseVisualStyleBackColor = True
        '
        'lblEndDate
        '
        Me.lblEndDate.AutoSize = True
        Me.lblEndDate.BackColor = System.Drawing.Color.Transparent
        Me.lblEndDate.Location = New System.Drawing.Point(157, 5)
        Me.lblEndDate.Name = "lblEndDate"
        Me.lblEndDate.Size = New System.Drawing.Size(52, 13)
        Me.lblEndDate.TabIndex = 39
        Me.lblEndDate.Text = "End Date"
        '
        'dtEndDate
        '
        Me.dtEndDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtEndDate.Location = New System.Drawing.Point(160, 21)
        Me.dtEndDate.Name = "dtEndDate"
        Me.dtEndDate.Size = New System.Drawing.Size(117, 20)
        Me.dtEndDate.TabIndex = 38
        '
        'lblStartDate
        '
        Me.lblStartDate.AutoSize = True
        Me.lblStartDate.BackColor = System.Drawing.Color.Transparent
        Me.lblStartDate.Location = New System.Drawing.Point(10, 5)
        Me.lblStartDate.Name = "lblStartDate"
        Me.lblStartDate.Size = New System.Drawing.Size(55, 13)
        Me.lblStartDate.TabIndex = 37
        Me.lblStartDate.Text = "Start Date"
        '
        'dtStartDate
        '
        Me.dtStartDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtStartDate.Location = New System.Drawing.Point(13, 21)
        Me.dtStartDate.Name = "dtStartDate"
        Me.dtStartDate.Size = New System.Drawing.Size(117, 20)
        Me.dtStartDate.TabIndex = 36
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "ReportViewerSqlCE_rptNoShows"
        ReportDataSource1.Value = Me.rptNoShowsBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Smart_Salon_Manager.frmRptCustomerNoShows1.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(-5, 63)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(581, 303)
        Me.ReportViewer1.TabIndex = 41
        '
        'rptNoShowsBindingSource
        '
        Me.rptNoShowsBindingSource.DataMember = "rptNoShows"
        Me.rptNoShowsBindingSource.DataSource = Me.ReportViewerSqlCE
        '
        'ReportViewerSqlCE
        '
        Me.ReportViewerSqlCE.DataSetName = "ReportViewerSqlCE"
        Me.ReportViewerSqlCE.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'rptNoShowsTableAdapter
        '
        Me.rptNoShowsTableAdapter.ClearBeforeFill = True
        '
        'frmRptCustomerNoShows
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.background13
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(574, 366)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.btnRunReport)
        Me.Controls.Add(Me.lblEndDate)
        Me.Controls.Add(Me.dtEndDate)
        Me.Controls.Add(Me.lblStartDate)
        Me.Controls.Add(Me.dtStartDate)
        Me.Controls.Add(Me.btnClose)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmRptCustomerNoShows"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Client No Shows"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.rptNoShowsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportViewerSqlCE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnRunReport As System.Windows.Forms.Button
    Friend WithEvents lblEndDate As System.Windows.Forms.Label
    Friend WithEvents dtEndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblStartDate As System.Windows.Forms.Label
    Friend WithEvents dtStartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents rptNoShowsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReportViewerSqlCE As Smart_Salon_Manager.ReportViewerSqlCE
    Friend WithEvents rptNoShowsTableAdapter As Smart_Salon_Manager.ReportViewerSqlCETableAdapters.rptNoShowsTableAdapter

End Class
