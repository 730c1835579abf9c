' Makes the LayAwayStore report available to a Crystal Reports caching host. The host checks the
' constant cache settings, then asks CreateReport for a new report object. Each setter does
' nothing, so only a subclass override can change these values.
Imports System
Imports System.ComponentModel
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedLayAwayStore
    Inherits Component
    Implements ICachedReport

    ''' <summary>
    ''' Nothing here means no custom key, so every request for this report shares whatever default
    ''' key the host builds.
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
    ''' Passing Site on keeps the report inside the same component container as this wrapper.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rpt As LayAwayStore = New LayAwayStore
        rpt.Site = Me.Site
        
        Return rpt
    End Function
End Class
