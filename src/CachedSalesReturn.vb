''' <summary>
''' Supplies SalesReturn reports to the Crystal Reports cache through ICachedReport. The cache calls
''' CreateReport whenever it needs a document and reads the fixed properties to decide whether to
''' cache it and for how long. The setters ignore their value, so a subclass must override a member
''' to change its behaviour.
''' </summary>
<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedSalesReturn
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport

    ''' <summary>
    ''' Always True, which permits the cache to keep created SalesReturn documents.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal Value As Boolean)
            ' Read only property.
        End Set
    End Property

    ''' <summary>
    ''' False regardless of assignment.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal Value As Boolean)
            '  Read only property.
        End Set
    End Property

    ''' <summary>
    ''' Returns the library's default timeout constant.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal Value As TimeSpan)
            '  Read only property.
        End Set
    End Property

    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim report As SalesReturn = New SalesReturn
        ' A new SalesReturn is made on every call. It is given this component's Site so it shares
        ' the same container, which is Nothing when unsited.
        report.Site = Me.Site
        Return report
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        ' Returning Nothing supplies no customized key, and the request is ignored.
        Dim key As String = Nothing
        Return key
    End Function
End Class
