<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRptCustomerDeletedAppointments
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRptCustomerDeletedAppointments))
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.rptDeletedAppointmentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewerSqlCE = New Smart_Salon_Manager.ReportViewerSqlCE
        Me.btnGenerate = New System.Windows.Forms.Button
        Me.lblEndDate = New System.Windows.Forms.Label
        Me.dtEndDate = New System.Windows.Forms.DateTimePicker
        Me.lblStartDate = New System.Windows.Forms.Label
        Me.dtStartDate = New System.Windows.Forms.DateTimePicker
        Me.btnClose = New System.Windows.Forms.Button
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.rptDeletedAppointmentsTableAdapter = New Smart_Salon_Manager.ReportViewerSqlCETableAdapters.rptDeletedAppointmentsTableAdapter
        CType(Me.rptDeletedAppointmentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportViewerSqlCE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'rptDeletedAppointmentsBindingSource
        '
        Me.rptDeletedAppointmentsBindingSource.DataMember = "rptDeletedAppointments"
        Me.rptDeletedAppointmentsBindingSource.DataSource = Me.ReportViewerSqlCE
        '
        'ReportViewerSqlCE
        '
        Me.ReportViewerSqlCE.DataSetName = "ReportViewerSqlCE"
        Me.ReportViewerSqlCE.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnGenerate
        '
        Me.btnGenerate.Image = CType(resources.GetObject("btnGenerate.Image"), System.Drawing.Image)
        Me.btnGenerate.Location = New System.Drawing.Point(283, 16)
        Me.btnGenerate.Name = "btnGenerate"
        Me.btnGenerate.Size = New System.Drawing.Size(112, 43)
        Me.btnGenerate.TabIndex = 55
        Me.btnGenerate.Text = "Generate Report"
        Me.btnGenerate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnGenerate.UseVisualStyleBackColor = True
        '
        'lblEndDate
        '
        Me.lblEndDate.AutoSize = True
        Me.lblEndDate.BackColor = System.Drawing.Color.Transparent
        Me.lblEndDate.Location = New System.Drawing.Point(147, 9)
        Me.lblEndDate.Name = "lblEndDate"
        Me.lblEndDate.Size = New System.Drawing.Size(52, 13)
        Me.lblEndDate.TabIndex = 54
        Me.lblEndDate.Text = "End Date"
        '
        'dtEndDate
        '
        Me.dtEndDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtEndDate.Location = New System.Drawing.Point(150, 25)
        Me.dtEndDate.Name = "dtEndDate"
        Me.dtEndDate.Size = New System.Drawing.Size(117, 20)
        Me.dtEndDate.TabIndex = 53
        '
        'lblStartDate
        '
        Me.lblStartDate.AutoSize = True
        Me.lblStartDate.BackColor = System.Drawing.Color.Transparent
        Me.lblStartDate.Location = New System.Drawing.Point(12, 9)
        Me.lblStartDate.Name = "lblStartDate"
        Me.lblStartDate.Size = New System.Drawing.Size(55, 13)
        Me.lblStartDate.TabIndex = 52
        Me.lblStartDate.Text = "Start Date"
        '
        'dtStartDate
        '
        Me.dtStartDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtStartDate.Location = New System.Drawing.Point(15, 25)
        Me.dtStartDate.Name = "dtStartDate"
        Me.dtStartDate.Size = New System.Drawing.Size(117, 20)
        Me.dtStartDate.TabIndex = 51
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(401, 16)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(112, 43)
        Me.btnClose.TabIndex = 48
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "ReportViewerSqlCE_rptDeletedAppointments"
        ReportDataSource1.Value = Me.rptDeletedAppointmentsBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Smart_Salon_Manager.frmRptCustomerDeletedAppointments1.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(-5, 65)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(793, 280)
        Me.ReportViewer1.TabIndex = 56
        '
        'rptDeletedAppointmentsTableAdapter
        '
        Me.rptDeletedAppointmentsTableAdapter.ClearBeforeFill = True
        '
        'frmRptCustomerDeletedAppointments
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(785, 344)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.btnGenerate)
        Me.Controls.Add(Me.lblEndDate)
        Me.Controls.Add(Me.dtEndDate)
        Me.Controls.Add(Me.lblStartDate)
        Me.Controls.Add(Me.dtStartDate)
        Me.Controls.Add(Me.btnClose)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmRptCustomerDeletedAppointments"
        Me.Text = "Deleted Appointments"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.rptDeletedAppointmentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportViewerSqlCE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnGenerate As System.Windows.Forms.Button
    Friend WithEvents lblEndDate As System.Windows.Forms.Label
    Friend WithEvents dtEndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblStartDate As System.Windows.Forms.Label
    Friend WithEvents dtStartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents rptDeletedAppointmentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReportViewerSqlCE As Smart_Salon_Manager.ReportViewerSqlCE
    Friend WithEvents rptDeletedAppointmentsTableAdapter As Smart_Salon_Manager.ReportViewerSqlCETableAdapters.rptDeletedAppointmentsTableAdapter
End Class
