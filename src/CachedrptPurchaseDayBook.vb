''' <summary>
''' Gives the Crystal Reports caching layer a new rptPurchaseDayBook object on demand, through the
''' ICachedReport contract. The caching properties are fixed values that ignore assignment.
''' CreateReport builds the report and hands it this component's site. GetCustomizedCacheKey leaves
''' the request unused and returns Nothing.
''' </summary>
<Global.System.Drawing.ToolboxBitmap(GetType(Global.CrystalDecisions.[Shared].ExportOptions), "report.bmp")> _
Public Class CachedrptPurchaseDayBook
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport

    ''' <summary>
    ''' The getter always returns True and the setter discards its value, so a subclass must
    ''' override the property to turn caching off.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements Global.CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements Global.CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property
    ''' <summary>
    ''' Reads the library's default timeout constant on every call. Nothing is stored, so
    ''' assignments are lost.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As TimeSpan Implements Global.CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return Global.CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal value As TimeSpan)
        End Set
    End Property

    Public Overridable Function CreateReport() As Global.CrystalDecisions.CrystalReports.Engine.ReportDocument Implements Global.CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rpt As New rptPurchaseDayBook
        ' Copying the site lets the report use the same container services as this component.
        rpt.Site = Me.Site
        Return rpt
    End Function

    ''' <summary>
    ''' The request parameter is not consulted, so the key does not depend on the request.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As Global.CrystalDecisions.[Shared].RequestContext) As String Implements Global.CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing

        '
        '  If this is overridden, either return a key based on the RequestContext parameter, or 
        '  return null to ignore RequestContext when caching.
        '

        Return key
    End Function
End Class
