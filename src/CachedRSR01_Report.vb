' Hands Crystal Reports a fresh RSR01_Report through the ICachedReport interface and reports fixed
' caching settings for it. The caching properties return constant values, and their setters
' discard whatever is assigned.
Option Explicit On
Option Strict On

Imports System.ComponentModel

<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedRSR01_Report
    Inherits Component
    Implements CrystalDecisions.ReportSource.ICachedReport

    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport

        ' A new report is built on every call, and it takes this component's Site so it shares the
        ' same container.
        Dim rpt As New RSR01_Report
        rpt.Site = Me.Site
        Return rpt
    End Function

    ''' <summary>
    ''' Always returns Nothing, so no custom cache key is supplied for any request.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey

        Dim key As String = Nothing
        Return key

    End Function


    ''' <summary>
    ''' Always True; assigning False has no effect because the setter is empty.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get

        Set(ByVal value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Always False, and the empty setter ignores assignments.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get

        Set(ByVal value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Fixed to the library's default timeout constant; assigned values are dropped.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get

        Set(ByVal value As TimeSpan)
        End Set
    End Property
End Class
