<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRptMultipleEmployeePayroll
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRptMultipleEmployeePayroll))
        Me.rptMultipleEmployeePayrollBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewerDataSet = New Smart_Salon_Manager.ReportViewerDataSet
        Me.btnClose = New System.Windows.Forms.Button
        Me.dtFrom = New System.Windows.Forms.DateTimePicker
        Me.dtTo = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.rptMultipleEmployeePayrollTableAdapter = New Smart_Salon_Manager.ReportViewerDataSetTableAdapters.rptMultipleEmployeePayrollTableAdapter
        Me.btnGenerateReport = New System.Windows.Forms.Button
        CType(Me.rptMultipleEmployeePayrollBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportViewerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'rptMultipleEmployeePayrollBindingSource
        '
        Me.rptMultipleEmployeePayrollBindingSource.DataMember = "rptMultipleEmployeePayroll"
        Me.rptMultipleEmployeePayrollBindingSource.DataSource = Me.ReportViewerDataSet
        '
        'ReportViewerDataSet
        '
        Me.ReportViewerDataSet.DataSetName = "ReportViewerDataSet"
        Me.ReportViewerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnClose
        '
        Me.btnClose.Image = My.Resources.Resources._1001_cancel
        Me.btnClose.Location = New System.Drawing.Point(304, 13)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(109, 42)
        Me.btnClose.TabIndex = 64
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'dtFrom
        '
        Me.dtFrom.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtFrom.Location = New System.Drawing.Point(69, 12)
        Me.dtFrom.Name = "dtFrom"
        Me.dtFrom.Size = New System.Drawing.Size(114, 20)
        Me.dtFrom.TabIndex = 62
        '
        'dtTo
        '
        Me.dtTo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtTo.Location = New System.Drawing.Point(69, 34)
        Me.dtTo.Name = "dtTo"
        Me.dtTo.Size = New System.Drawing.Size(114, 20)
        Me.dtTo.TabIndex = 61
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(10, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 13)
        Me.Label2.TabIndex = 60
        Me.Label2.Text = "End Date:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(7, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.TabIndex = 59
        Me.Label1.Text = "Start Date:"
        '
        'rptMultipleEmployeePayrollTableAdapter
        '
        Me.rptMultipleEmployeePayrollTableAdapter.ClearBeforeFill = True
        '
        'btnGenerateReport
        '
        Me.btnGenerateReport.Image = My.Resources.Resources.process
        Me.btnGenerateReport.Location = New System.Drawing.Point(191, 12)
        Me.btnGenerateReport.Name = "btnGenerateReport"
        Me.btnGenerateReport.Size = New System.Drawing.Size(107, 43)
        Me.btnGenerateReport.TabIndex = 66
        Me.btnGenerateReport.Text = "Generate Report"
        Me.btnGenerateReport.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnGenerateReport.UseVisualStyleBackColor = True
        '
        'frmRptMultipleEmployeePayroll
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.background13
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(424, 64)
        Me.Controls.Add(Me.btnGenerateReport)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.dtFrom)
        Me.Controls.Add(Me.dtTo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRptMultipleEmployeePayroll"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Payroll"
        CType(Me.rptMultipleEmployeePayrollBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportViewerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents dtFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rptMultipleEmployeePayrollBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReportViewerDataSet As Smart_Salon_Manager.ReportViewerDataSet
    Friend WithEvents rptMultipleEmployeePayrollTableAdapter As Smart_Salon_Manager.ReportViewerDataSetTableAdapters.rptMultipleEmployeePayrollTableAdapter
    Friend WithEvents btnGenerateReport As System.Windows.Forms.Button
End Class
