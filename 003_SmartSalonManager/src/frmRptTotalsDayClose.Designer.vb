<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRptTotalsDayClose
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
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
        Me.btnClose = New System.Windows.Forms.Button
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.ReportViewerDataSet = New Smart_Salon_Manager.ReportViewerDataSet
        Me.rptDayCloseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.rptDayCloseTableAdapter = New Smart_Salon_Manager.ReportViewerDataSetTableAdapters.rptDayCloseTableAdapter
        CType(Me.ReportViewerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptDayCloseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Image = My.Resources.Resources._1001_cancel
        Me.btnClose.Location = New System.Drawing.Point(262, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(112, 43)
        Me.btnClose.TabIndex = 31
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "ReportViewerDataSet_rptDayClose"
        ReportDataSource1.Value = Me.rptDayCloseBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Smart_Salon_Manager.frmRptTotalsDayClose.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 49)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(497, 261)
        Me.ReportViewer1.TabIndex = 32
        '
        'ReportViewerDataSet
        '
        Me.ReportViewerDataSet.DataSetName = "ReportViewerDataSet"
        Me.ReportViewerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'rptDayCloseBindingSource
        '
        Me.rptDayCloseBindingSource.DataMember = "rptDayClose"
        Me.rptDayCloseBindingSource.DataSource = Me.ReportViewerDataSet
        '
        'rptDayCloseTableAdapter
        '
        Me.rptDayCloseTableAdapter.ClearBeforeFill = True
        '
        'frmRptTotalsDayClose
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(497, 310)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.btnClose)
        Me.Name = "frmRptTotalsDayClose"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Day Close"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.ReportViewerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rptDayCloseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ReportViewerDataSet As Smart_Salon_Manager.ReportViewerDataSet
    Friend WithEvents rptDayCloseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents rptDayCloseTableAdapter As Smart_Salon_Manager.ReportViewerDataSetTableAdapters.rptDayCloseTableAdapter
End Class
