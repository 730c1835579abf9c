' Makes the ProdClrk report cacheable by a Crystal Reports host. The host reads the fixed values
' below, then asks CreateReport for a new instance. Setting any property has no effect because
' every setter body is empty; a subclass override is the only way to vary them.
Imports System
Imports System.ComponentModel
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedProdClrk
    Inherits Component
    Implements ICachedReport

    ''' <summary>
    ''' Returning Nothing adds no request-specific part to the cache key.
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
    ''' Handing over Site keeps the new report in the wrapper's own container.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rpt As ProdClrk = New ProdClrk
        rpt.Site = Me.Site
        
        Return rpt
    End Function
End Class
