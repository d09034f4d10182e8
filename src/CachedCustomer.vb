''' <summary>
''' Exposes the Customer report as a Crystal Reports cached report source. CreateReport builds a new
''' Customer document on each call and passes it this component's Site, and three plain properties
''' hold the caching settings that are read through the interface. Every member is Overridable, so a
''' subclass can replace how the report is created or what settings it reports.
''' </summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedCustomer
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport


    Public Overridable Function CreateReport() As Global.CrystalDecisions.CrystalReports.Engine.ReportDocument Implements Global.CrystalDecisions.ReportSource.ICachedReport.CreateReport

        Dim rpt As New Customer
        ' Copying Site gives the report the same container this component sits in, or Nothing when
        ' the component is not sited.
        rpt.Site = Me.Site
        Return rpt

    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As Global.CrystalDecisions.Shared.RequestContext) As String Implements Global.CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey

        ' The key is Nothing whatever the request holds.
        Dim key As String = Nothing

        Return key

    End Function

    ''' <summary>
    ''' Caching is switched on by default.
    ''' </summary>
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
    ''' The starting value comes from the library constant rather than a literal.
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
