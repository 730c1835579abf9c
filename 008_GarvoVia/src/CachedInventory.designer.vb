Imports System.ComponentModel
Imports CrystalDecisions.ReportSource

    ''' <summary>
    ''' Summary description for CachedInventory.
    ''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedInventory
    Inherits Component
    Implements CrystalDecisions.ReportSource.ICachedReport

        Public Sub New()
        MyBase.New
    End Sub

        Public Overridable Property IsCacheable As Boolean _
            Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get 
            Return True
        End Get
        Set(ByVal value As Boolean )
        End Set
        End Property

        Overridable Property ShareDBLogonInfo As Boolean _
            Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get 
            Return False
        End Get
        Set(ByVal value As Boolean )
        End Set
        End Property

    
    Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
        End Set
    End Property

    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rpt As Inventory = New Inventory()
        rpt.Site = Site

        Return rpt
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing

        Return key
    End Function
End Class
