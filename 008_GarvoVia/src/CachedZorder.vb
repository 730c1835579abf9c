Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports System.ComponentModel

''' <summary>
''' Hands the Crystal cache a new Zorder report on each CreateReport call. Every property setter is
''' empty, so any value assigned is dropped and the getters keep their fixed values.
''' </summary>
<ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedZorder
    Inherits Component
    Implements ICachedReport

#Region " Designer supported code "
    Public Sub New()
    End Sub
#End Region

#Region " ICachedReport Members "

    ''' <summary>
    ''' Always True, whatever is assigned.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property


    ''' <summary>
    ''' Always False, whatever is assigned.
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
            ' Always the library default timeout. Setting this property has no effect.
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal Value As System.TimeSpan)
        End Set
    End Property


    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rpt As Zorder
        rpt = New Zorder
        ' Passes this component's Site on, so the report sits in the same container. It is Nothing
        ' when the component was created in code.
        rpt.Site = Site
        Return rpt
    End Function

    ''' <summary>
    ''' Returning Nothing leaves the key to the default mechanism described below.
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
