' Stand-in for CrystalDecisions.Shared and CrystalDecisions.ReportSource (Crystal Reports, not to be had): the types the
' report classes of 008_GarvoVia and their Cached* factories name. See Engine.vb.
Namespace CrystalDecisions.Shared

    Public Enum ExportFormatType
        PortableDocFormat
    End Enum

    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class

    Public Interface IParameterField
    End Interface

End Namespace

Namespace CrystalDecisions.ReportSource

    Public Interface ICachedReport
        Property IsCacheable As Boolean
        Property ShareDBLogonInfo As Boolean
        Property CacheTimeOut As TimeSpan
        Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String
    End Interface

    Public Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromMinutes(10)
    End Class

End Namespace
