' Stand-in for Crystal Reports: the cached-report contract that the program's Cached* report
' wrappers implement. Nothing here caches anything.
Namespace ReportSource

    ''' <summary>A component that makes report instances on request.</summary>
    Public Interface ICachedReport
        Property IsCacheable As Boolean
        Property ShareDBLogonInfo As Boolean
        Property CacheTimeOut As TimeSpan
        Function CreateReport() As CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(request As [Shared].RequestContext) As String
    End Interface

    Public NotInheritable Class CachedReportConstants
        ''' <summary>The cache timeout the wrappers report by default.</summary>
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromHours(6)

        Private Sub New()
        End Sub
    End Class

End Namespace
