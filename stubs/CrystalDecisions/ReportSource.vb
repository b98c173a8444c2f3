' Stand-in for Crystal Reports' CrystalDecisions.ReportSource namespace: the contract of the
' Cached<Report> components that the typed reports come with.
Namespace CrystalDecisions.ReportSource

    Public Interface ICachedReport
        Property IsCacheable As Boolean
        Property ShareDBLogonInfo As Boolean
        Property CacheTimeOut As TimeSpan
        Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.[Shared].RequestContext) As String
    End Interface

    Public Class CachedReportConstants
        ''' <summary>How long a cached report is kept by default.</summary>
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromHours(48)
    End Class

End Namespace
