' Stand-in for Microsoft.Reporting.WinForms (a report renderer): a plain viewer that shows the rows of its first data source under the report's name.
Imports System.Collections.ObjectModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.Reporting.WinForms

    ''' <summary>A named data source of a report; Value is what the rows come from (a BindingSource, DataTable or list).</summary>
    Public Class ReportDataSource
        Public Sub New()
        End Sub

        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class ReportDataSourceCollection
        Inherits Collection(Of ReportDataSource)
    End Class

    ''' <summary>The local report: its data sources and the name of the report it draws.</summary>
    Public Class LocalReport
        Public ReadOnly Property DataSources As New ReportDataSourceCollection
        Public Property ReportEmbeddedResource As String
        Public Property EnableExternalImages As Boolean
    End Class

    ''' <summary>Shows the report's name as a title and the rows of the first data source in a grid.</summary>
    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly lblTitle As New Label
        Private ReadOnly grdRows As New DataGridView

        Public ReadOnly Property LocalReport As New LocalReport

        Public Sub New()
            lblTitle.Dock = DockStyle.Top
            lblTitle.Height = 28
            lblTitle.Font = New Font(lblTitle.Font.FontFamily, 12, FontStyle.Bold)
            grdRows.Dock = DockStyle.Fill
            grdRows.ReadOnly = True
            grdRows.AllowUserToAddRows = False
            grdRows.AllowUserToDeleteRows = False
            grdRows.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Controls.Add(grdRows)
            Controls.Add(lblTitle)
        End Sub

        ''' <summary>The report's name: the resource name without its namespace and .rdlc ending.</summary>
        Private Function ReportTitle() As String
            Dim strName As String = "" & LocalReport.ReportEmbeddedResource
            If strName.EndsWith(".rdlc", StringComparison.OrdinalIgnoreCase) Then strName = strName.Substring(0, strName.Length - 5)
            Return strName.Substring(strName.LastIndexOf("."c) + 1)
        End Function

        ''' <summary>Draws the report again from the current rows of its first data source.</summary>
        Public Sub RefreshReport()
            lblTitle.Text = ReportTitle()
            grdRows.DataSource = Nothing
            If LocalReport.DataSources.Count > 0 Then grdRows.DataSource = LocalReport.DataSources(0).Value
        End Sub

        ''' <summary>Empties the view until the next RefreshReport.</summary>
        Public Sub Clear()
            lblTitle.Text = ""
            grdRows.DataSource = Nothing
        End Sub
    End Class

End Namespace
