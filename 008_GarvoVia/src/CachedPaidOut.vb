' Wraps the PaidOut report for a Crystal Reports caching host. The host reads the fixed settings,
' then calls CreateReport to get a new instance for each build. The empty setters drop any
' assigned value, so changing the timeout or sharing flag needs a subclass override.
Imports System
Imports System.ComponentModel
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedPaidOut
    Inherits Component
    Implements ICachedReport

    ''' <summary>
    ''' With Nothing returned, this class adds no per-request variation to the cache key.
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
    ''' Copying Site places the new report in the same container as this component.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rpt As PaidOut = New PaidOut
        rpt.Site = Me.Site
        
        Return rpt
    End Function
End Class
