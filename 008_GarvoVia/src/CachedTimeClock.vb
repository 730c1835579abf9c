Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports System.ComponentModel

''' <summary>
''' Gives the Crystal cache a fresh TimeClock report for each CreateReport call. Setters are empty,
''' so assigned values are ignored and every getter returns a constant.
''' </summary>
<ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedTimeClock
    Inherits Component
    Implements ICachedReport

#Region " Designer supported code "
    Public Sub New()
    End Sub
#End Region

#Region " ICachedReport Members "

    ''' <summary>
    ''' Stays True, whatever is assigned.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Stays False, whatever is assigned.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            ' Stays at the library default, because the setter discards its value.
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal Value As System.TimeSpan)
        End Set
    End Property

    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rpt As TimeClock
        rpt = New TimeClock()
        ' Shares this component's Site with the report. It is Nothing outside a designer
        ' container.
        rpt.Site = Site
        Return rpt
    End Function

    ''' <summary>
    ''' Nothing is returned, so the default key is used as the comments below describe.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        Dim key As String
        ' The key is used as the prefix of filename of report instance that is cached on disk 
        ' By specifying key, objects that are similar can use the same report instance of the cached report,
        ' vs. the default which is one report instance per unique parameter fields/record selection formula/sort order etc.
        ' The way it works is we'll take care of all the other stuff that uniquely identifies the report instance in
        ' addition to this customized cache key
        ' if key is null or empty, then we'll use the default mechanism to generate the key which is based
        ' upon parameter fields/record selection formula/sort order
        key = Nothing
        Return key
    End Function

#End Region


End Class
