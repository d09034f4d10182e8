''' <summary>
''' Makes the POSRecipt report available as a Crystal Reports cached report. CreateReport returns a
''' new POSRecipt carrying this component's Site. The caching flag, the logon-sharing flag and the
''' timeout are stored fields with defaults of True, False and the library's default timeout. Any
''' member can be overridden to change how the report is created or cached.
''' </summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedPOSRecipt
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport


    Public Overridable Function CreateReport() As Global.CrystalDecisions.CrystalReports.Engine.ReportDocument Implements Global.CrystalDecisions.ReportSource.ICachedReport.CreateReport

        ' A fresh document is made for each call, so callers never share one instance through this
        ' method.
        Dim rpt As New POSRecipt
        rpt.Site = Me.Site
        Return rpt

    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As Global.CrystalDecisions.Shared.RequestContext) As String Implements Global.CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey

        ' Nothing is returned regardless of the request.
        Dim key As String = Nothing

        Return key

    End Function

    ''' <summary>
    ''' Caching is allowed until this is set to False.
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
