Imports System.ComponentModel
Imports System.Drawing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

''' <summary>
''' Cache wrapper for rptCollectionsByWaiter. The toolbox icon is the "report.bmp" resource from the
''' assembly that defines ExportOptions.
''' </summary>
<ToolboxBitmap(GetType(ExportOptions), "report.bmp")>
Public Class CachedrptCollectionsByWaiter
    Inherits Component
    Implements ICachedReport

#Region "Constructors"

    Public Sub New()
        '  NOTE:  Any instance of ReportDocument can be used to generate the report
    End Sub

#End Region

#Region "ICachedReport Implementation"


    ''' <summary>
    ''' Returns a new report on every call, so each cache fill gets its own instance.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport

        Dim report As ReportDocument = New rptCollectionsByWaiter()
        ' Gives the report this component's site, which is Nothing when the component is not in a
        ' container.
        report.Site = Me.Site

        Return report
    End Function

    ''' <summary>
    ''' The request is never read, so every request resolves to the same cache key.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey

        '  NOTE: This function is used to provide the key that will be used to find the report in the cache.
        '  The default implementation (when this function returns Nothing), is to generate a key based on the name of the report.
        '  If   this report has parameters , or it's report data depends on database login information, or
        '  if you want to Not use the report caching functionality For Me report For Me user, generate a unique
        '  key And return it here. To take the default action, Return Nothing (Null In VB.Net).

        Return Nothing

    End Function

    ''' <summary>
    ''' Always True. The setter discards its value, so assigning False does not stop caching.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            '  NOTE: To prevent this report from being cached,return false

            '  NOTE: If your report contains one or more in-line sub-reports, and the sub-reports
            '  have parameters that are used to filter the data you will not be able to cache the report.

            Return True

        End Get
        Set(ByVal value As Boolean)
            '  NOTE: By defualt, value is true.  To prevent this report from being cached, set the
            '  IsCacheable property to false in the constructor or set the 
            '  IsCacheable property to false just before exiting your Load event handler

        End Set
    End Property

    ''' <summary>
    ''' Always CachedReportConstants.DEFAULT_TIMEOUT. The setter discards its value.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            '  NOTE: Change the value below, or comment this line out for the default value

            Return CachedReportConstants.DEFAULT_TIMEOUT

        End Get
        Set(ByVal value As TimeSpan)

        End Set
    End Property

    ''' <summary>
    ''' Always False, so the design-time credentials apply. The setter discards its value.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            '  NOTE: The value 'false' is used If the report should be accessed Using the login credentials
            '  defined at design time. To access the report Using the value in the TableLogOnInfo property,
            '  return true.

            '  NOTE: Change the value to true If your code sets the table logon credentials.

            Return False

        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

#End Region

End Class
