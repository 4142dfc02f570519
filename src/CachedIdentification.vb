' Gives the Crystal Reports cache, through ICachedReport, a fixed policy for the Identification
' report: it is cacheable, does not share database logon info, uses the default timeout from
' CachedReportConstants, and supplies no custom key. CreateReport builds a new Identification
' document on each call.
Imports System.ComponentModel

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

<ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedIdentification
    Inherits Component
    Implements ICachedReport
    ''' <summary>
    ''' The setters in this class are empty, so an assignment is accepted but the getters keep
    ''' returning their constants.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(value As Boolean)

        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(value As Boolean)

        End Set
    End Property

    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(value As TimeSpan)

        End Set
    End Property

    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rpt As Identification = New Identification()
        rpt.Site = Me.Site
        Return rpt
    End Function


    ''' <summary>
    ''' The request is never read, so every request gets Nothing here.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing
        Return key
    End Function
End Class
