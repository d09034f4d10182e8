''' <summary>
''' Supplies SalesList reports to the Crystal Reports cache through ICachedReport. The cache calls
''' CreateReport for a fresh document and reads the fixed property values to decide whether to keep
''' it and for how long. Every setter discards its value, so these settings change only by
''' overriding the members.
''' </summary>
<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedSalesList
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport

    ''' <summary>
    ''' Always True, so the cache may keep the documents that CreateReport builds.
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
    ''' Always reports False, whatever is assigned.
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
    ''' Uses the library's default timeout constant rather than a value of its own.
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
        Dim report As SalesList = New SalesList
        ' Each call returns a new SalesList. Copying Site gives it this component's container
        ' context, or Nothing if the component is not sited.
        report.Site = Me.Site
        Return report
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        ' Nothing means no custom key is built, and request is not used.
        Dim key As String = Nothing
        Return key
    End Function
End Class
