' Exposes the Quote report to a Crystal Reports caching host. The host reads these fixed settings,
' then calls CreateReport for a new report instance. Writes to any property are discarded by the
' empty setters, so changes need a subclass that overrides them.
Imports System
Imports System.ComponentModel
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedQuote
    Inherits Component
    Implements ICachedReport

    ''' <summary>
    ''' No per-request cache key is built; Nothing leaves keying entirely to the host.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Return Nothing
    End Function

    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set
           
        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set
        
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
        
        End Set
    End Property

    ''' <summary>
    ''' Site is copied so the report joins the same container as this wrapper.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rpt As Quote = New Quote
        rpt.Site = Me.Site
        
        Return rpt
    End Function
End Class
