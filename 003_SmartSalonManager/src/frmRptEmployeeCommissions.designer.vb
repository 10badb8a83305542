<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRptEmployeeCommissions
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
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRptEmployeeCommissions))
        Me.lblEndDate = New System.Windows.Forms.Label
        Me.dtEndDate = New System.Windows.Forms.DateTimePicker
        Me.lblStartDate = New System.Windows.Forms.Label
        Me.dtStartDate = New System.Windows.Forms.DateTimePicker
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnGenerate = New System.Windows.Forms.Button
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.ReportViewerSqlCE = New Smart_Salon_Manager.ReportViewerSqlCE
        Me.rptEmployeeCommissionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.rptEmployeeCommissionsTableAdapter = New Smart_Salon_Manager.ReportViewerSqlCETableAdapters.rptEmployeeCommissionsTableAdapter
        Me.CalvaTorDataSet = New Smart_Salon_Manager.CalvaTorDataSet
        Me.rptEmployeeCommissionsmelraVioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.rptEmployeeCommissionsmelraVioTableAdapter = New Smart_Salon_Manager.CalvaTorDataSetTableAdapters.rptEmployeeCommissionsmelraVioTableAdapter
        CType(Me.ReportViewerSqlCE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptEmployeeCommissionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalvaTorDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptEmployeeCommissionsmelraVioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblEndDate
        '
        Me.lblEndDate.AutoSize = True
        Me.lblEndDate.BackColor = System.Drawing.Color.Transparent
        Me.lblEndDate.Location = New System.Drawing.Point(283, 13)
        Me.lblEndDate.Name = "lblEndDate"
        Me.lblEndDate.Size = New System.Drawing.Size(52, 13)
        Me.lblEndDate.TabIndex = 40
        Me.lblEndDate.Text = "End Date"
        '
        'dtEndDate
        '
        Me.dtEndDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtEndDate.Location = New System.Drawing.Point(286, 29)
        Me.dtEndDate.Name = "dtEndDate"
        Me.dtEndDate.Size = New System.Drawing.Size(117, 20)
        Me.dtEndDate.TabIndex = 39
        '
        'lblStartDate
        '
        Me.lblStartDate.AutoSize = True
        Me.lblStartDate.BackColor = System.Drawing.Color.Transparent
        Me.lblStartDate.Location = New System.Drawing.Point(148, 13)
        Me.lblStartDate.Name = "lblStartDate"
        Me.lblStartDate.Size = New System.Drawing.Size(55, 13)
        Me.lblStartDate.TabIndex = 38
        Me.lblStartDate.Text = "Start Date"
        '
        'dtStartDate
        '
        Me.dtStartDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtStartDate.Location = New System.Drawing.Point(151, 29)
        Me.dtStartDate.Name = "dtStartDate"
        Me.dtStartDate.Size = New System.Drawing.Size(117, 20)
        Me.dtStartDate.TabIndex = 37
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "Employee"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(11, 28)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox1.TabIndex = 35
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Image = My.Resources.Resources._1001_cancel
        Me.btnClose.Location = New System.Drawing.Point(537, 20)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(112, 43)
        Me.btnClose.TabIndex = 34
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnGenerate
        '
        Me.btnGenerate.Image = My.Resources.Resources.process
        Me.btnGenerate.Location = New System.Drawing.Point(419, 20)
        Me.btnGenerate.Name = "btnGenerate"
        Me.btnGenerate.Size = New System.Drawing.Size(112, 43)
        Me.btnGenerate.TabIndex = 47
        Me.btnGenerate.Text = "Generate Report"
        Me.btnGenerate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnGenerate.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "ReportViewerSqlCE_rptEmployeeCommissions"
        ReportDataSource1.Value = Me.rptEmployeeCommissionsBindingSource
        ReportDataSource2.Name = "CalvaTorDataSet_rptEmployeeCommissionsmelraVio"
        ReportDataSource2.Value = Me.rptEmployeeCommissionsmelraVioBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Smart_Salon_Manager.frmRptEmployeeCommissions1.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 69)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(931, 339)
        Me.ReportViewer1.TabIndex = 48
        '
        'ReportViewerSqlCE
        '
        Me.ReportViewerSqlCE.DataSetName = "ReportViewerSqlCE"
        Me.ReportViewerSqlCE.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'rptEmployeeCommissionsBindingSource
        '
        Me.rptEmployeeCommissionsBindingSource.DataMember = "rptEmployeeCommissions"
        Me.rptEmployeeCommissionsBindingSource.DataSource = Me.ReportViewerSqlCE
        '
        'rptEmployeeCommissionsTableAdapter
        '
        Me.rptEmployeeCommissionsTableAdapter.ClearBeforeFill = True
        '
        'CalvaTorDataSet
        '
        Me.CalvaTorDataSet.DataSetName = "CalvaTorDataSet"
        Me.CalvaTorDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'rptEmployeeCommissionsmelraVioBindingSource
        '
        Me.rptEmployeeCommissionsmelraVioBindingSource.DataMember = "rptEmployeeCommissionsmelraVio"
        Me.rptEmployeeCommissionsmelraVioBindingSource.DataSource = Me.CalvaTorDataSet
        '
        'rptEmployeeCommissionsmelraVioTableAdapter
        '
        Me.rptEmployeeCommissionsmelraVioTableAdapter.ClearBeforeFill = True
        '
        'frmRptEmployeeCommissions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.background13
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(935, 406)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.btnGenerate)
        Me.Controls.Add(Me.lblEndDate)
        Me.Controls.Add(Me.dtEndDate)
        Me.Controls.Add(Me.lblStartDate)
        Me.Controls.Add(Me.dtStartDate)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.btnClose)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmRptEmployeeCommissions"
        Me.Text = "Employee Commissions"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.ReportViewerSqlCE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rptEmployeeCommissionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalvaTorDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rptEmployeeCommissionsmelraVioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblEndDate As System.Windows.Forms.Label
    Friend WithEvents dtEndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblStartDate As System.Windows.Forms.Label
    Friend WithEvents dtStartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnGenerate As System.Windows.Forms.Button
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents rptEmployeeCommissionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReportViewerSqlCE As Smart_Salon_Manager.ReportViewerSqlCE
    Friend WithEvents rptEmployeeCommissionsmelraVioBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CalvaTorDataSet As Smart_Salon_Manager.CalvaTorDataSet
    Friend WithEvents rptEmployeeCommissionsTableAdapter As Smart_Salon_Manager.ReportViewerSqlCETableAdapters.rptEmployeeCommissionsTableAdapter
    Friend WithEvents rptEmployeeCommissionsmelraVioTableAdapter As Smart_Salon_Manager.CalvaTorDataSetTableAdapters.rptEmployeeCommissionsmelraVioTableAdapter
End Class
