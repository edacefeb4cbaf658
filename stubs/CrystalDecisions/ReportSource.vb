' Stand-in for Crystal Reports' report sources (namespace CrystalDecisions.ReportSource): the
' interfaces the generated Cached* report classes implement, and their default cache timeout.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Namespace Global.CrystalDecisions.ReportSource

    Public Interface IReportSource
        Function CreateReport() As ReportDocument
    End Interface

    Public Interface ICachedReport
        Inherits IReportSource

        Property IsCacheable As Boolean
        Property ShareDBLogonInfo As Boolean
        Property CacheTimeOut As TimeSpan
        Function GetCustomizedCacheKey(ByVal request As RequestContext) As String
    End Interface

    Public Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromMinutes(10)
    End Class

End Namespace
