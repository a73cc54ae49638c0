' Stand-in for the Crystal Reports report source and shared types (CrystalDecisions.Shared,
' CrystalDecisions.ReportSource) that the Cached* report classes name; no registry serves them.
Namespace Global.CrystalDecisions.Shared

    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class

End Namespace

Namespace Global.CrystalDecisions.ReportSource

    Public Interface ICachedReport
        Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String
        Property IsCacheable() As Boolean
        Property ShareDBLogonInfo() As Boolean
        Property CacheTimeOut() As TimeSpan
    End Interface

    Public Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromHours(1)
    End Class

End Namespace
