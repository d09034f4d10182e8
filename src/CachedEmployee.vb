''' <summary>
''' Acts as a cached report source for the Employee report. Each CreateReport call returns a freshly
''' built Employee document that carries this component's Site. The caching flags and timeout are
''' independent fields with no checks on the values assigned to them. All members are Overridable,
''' so a derived class can change how the report is made or how it is cached.
''' </summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedEmployee
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport


    Public Overridable Function CreateReport() As Global.CrystalDecisions.CrystalReports.Engine.ReportDocument Implements Global.CrystalDecisions.ReportSource.ICachedReport.CreateReport

        ' No document is kept between calls; each request gets its own instance.
        Dim rpt As New Employee
        rpt.Site = Me.Site
        Return rpt

    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As Global.CrystalDecisions.Shared.RequestContext) As String Implements Global.CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey

        ' Nothing is returned for every request, so this class adds no request-specific part to
        ' the key.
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

    ''' <summary>
    ''' Database logon sharing stays off until set to True.
    ''' </summary>
    Dim _ShareDBLogonInfo As Boolean = False
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements Global.CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return _ShareDBLogonInfo
        End Get
        Set(ByVal Value As Boolean)
            _ShareDBLogonInfo = Value
        End Set
    End Property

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
