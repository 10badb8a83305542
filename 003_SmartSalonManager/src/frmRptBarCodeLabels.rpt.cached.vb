Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Supplies the report engine with frmRptBarCodeLabels report instances through the ICachedReport
''' contract so they can be cached. Every cache setting is fixed in its getter. Each property setter
''' is empty, so assigned values are discarded and later reads return the same fixed value.
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedfrmRptBarCodeLabels
    Inherits Component
    Implements ICachedReport


    Public Sub New()
        MyBase.New()
    End Sub

    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            ' Caching is always reported as enabled, whatever a caller assigns.
            Return True
        End Get
        Set(ByVal Value As Boolean)

        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            ' Cached instances do not share database logon details.
            Return False
        End Get
        Set(ByVal Value As Boolean)

        End Set
    End Property

    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            ' The timeout comes from the library's shared default constant rather than a value set
            ' for this report.
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal Value As TimeSpan)

        End Set
    End Property

    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        ' Each call builds a new report object, so repeated calls never hand back the same
        ' instance.
        Dim oRpt As New frmRptBarCodeLabels()
        ' The new report joins the same container site as this component.
        oRpt.Site = Site

        Return oRpt
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        Dim key As String

        ' Returning Nothing provides no custom cache key.
        key = Nothing

        Return key
    End Function

End Class
