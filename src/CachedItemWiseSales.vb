''' <summary>
''' Provides the ItemWiseSales report to the Crystal Reports caching layer. A new ItemWiseSales
''' document is created on every CreateReport call and takes on this component's Site. The remaining
''' members are plain stored settings that the caching layer reads and callers may change at any
''' time. Being Overridable, each of them can be replaced by a derived class.
''' </summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedItemWiseSales
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport


    Public Overridable Function CreateReport() As Global.CrystalDecisions.CrystalReports.Engine.ReportDocument Implements Global.CrystalDecisions.ReportSource.ICachedReport.CreateReport

        Dim rpt As New ItemWiseSales
        ' The site is passed on so the report lives in the same container as this component; an
        ' unsited component passes Nothing.
        rpt.Site = Me.Site
        Return rpt

    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As Global.CrystalDecisions.Shared.RequestContext) As String Implements Global.CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey

        ' No custom key is built from the request; the result is always Nothing.
        Dim key As String = Nothing

        Return key

    End Function

    Dim _IsCacheable As Boolean = True
    Public Overridable Property IsCacheable() As Boolean Implements Global.CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return _IsCacheable
        End Get
        Set(ByVal Value As Boolean)
            _IsCacheable = Value
        End Set
    End Property

    Dim _ShareDBLogonInfo As Boolean = False
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements Global.CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return _ShareDBLogonInfo
        End Get
        Set(ByVal Value As Boolean)
            _ShareDBLogonInfo = Value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to the library's timeout constant.
    ''' </summary>
    Dim _CacheTimeOut As TimeSpan = Global.CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
    Public Overridable Property CacheTimeOut() As TimeSpan Implements Global.CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return _CacheTimeOut
        End Get
        Set(ByVal Value As TimeSpan)
            _CacheTimeOut = Value
        End Set
    End Property

End Class
