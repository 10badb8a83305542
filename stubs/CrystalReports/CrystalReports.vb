' Stand-in for the CrystalDecisions report engine and viewer (a report renderer): a plain viewer that shows the rows given to SetDataSource under the report's name.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace CrystalDecisions.Shared

    ''' <summary>The request a cached report is asked for a key about.</summary>
    Public Class RequestContext
    End Class

    ''' <summary>Export settings of a report (named by the report wrappers' toolbox attribute).</summary>
    Public Class ExportOptions
    End Class

End Namespace

Namespace CrystalDecisions.ReportSource

    Public Interface ICachedReport
        Property IsCacheable As Boolean
        Property ShareDBLogonInfo As Boolean
        Property CacheTimeOut As TimeSpan
        Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String
    End Interface

    Public NotInheritable Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromHours(1)
    End Class

End Namespace

Namespace CrystalDecisions.CrystalReports.Engine

    ''' <summary>One band of a report.</summary>
    Public Class Section
    End Class

    ''' <summary>The layout of a report: its sections, in order.</summary>
    Public Class ReportDefinition
        Public ReadOnly Property Sections As New List(Of Section)
    End Class

    ''' <summary>A report and the rows it draws.</summary>
    Public Class ReportDocument
        Inherits Component

        Public ReadOnly Property ReportDefinition As New ReportDefinition

        ''' <summary>The rows the report draws: the first table of a DataSet, or the table itself.</summary>
        Friend ReadOnly Property DataTable As DataTable

        Public Sub SetDataSource(ByVal dataSet As Object)
            If TypeOf dataSet Is DataSet Then
                Dim ds As DataSet = DirectCast(dataSet, DataSet)
                _DataTable = If(ds.Tables.Count > 0, ds.Tables(0), Nothing)
            Else
                _DataTable = TryCast(dataSet, DataTable)
            End If
        End Sub
    End Class

    ''' <summary>A report built into the program, named by its resource.</summary>
    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName As String
        Public Overridable Property NewGenerator As Boolean
        Public Overridable Property FullResourceName As String
    End Class

End Namespace

Namespace CrystalDecisions.Windows.Forms

    ''' <summary>Shows the report's name as a title and the rows of its data source in a grid.</summary>
    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly lblTitle As New Label
        Private ReadOnly grdRows As New DataGridView
        Private objReportSource As Object

        Public Property ActiveViewIndex As Integer
        Public Property DisplayGroupTree As Boolean
        Public Property SelectionFormula As String
        Public Property ViewTimeSelectionFormula As String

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

        ''' <summary>The report shown; setting it draws the report's rows.</summary>
        Public Property ReportSource As Object
            Get
                Return objReportSource
            End Get
            Set(ByVal value As Object)
                objReportSource = value
                Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(value, CrystalDecisions.CrystalReports.Engine.ReportDocument)
                Dim rptClass As CrystalDecisions.CrystalReports.Engine.ReportClass = TryCast(value, CrystalDecisions.CrystalReports.Engine.ReportClass)
                lblTitle.Text = If(rptClass Is Nothing, "", IO.Path.GetFileNameWithoutExtension("" & rptClass.ResourceName))
                grdRows.DataSource = If(rpt Is Nothing, Nothing, rpt.DataTable)
            End Set
        End Property
    End Class

End Namespace
