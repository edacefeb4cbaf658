''' <summary>
''' The toolbox icon is the report.bmp resource in the assembly that defines ExportOptions.
''' </summary>
<Global.System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedPerfrm09
    Inherits Global.System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport

    '''<summary>
    '''Indicates if the report is cacheable.
    '''</summary>
    Public Overridable Property IsCacheable As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            ' The setter discards its value, so assigning False has no effect; only an override
            ' can turn caching off.
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    '''<summary>
    '''Indicates whether DB credentials are to be shared between the main and the subreports. 
    '''Used when the InitReport is called on the ReportDocument object.
    '''</summary>
    Public Overridable Property ShareDBLogonInfo As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            ' The setter ignores assignments, so subreports never reuse the main report's logon
            ' through this flag.
            Return False
        End Get
        Set(value As Boolean)
        End Set
    End Property

    '''<summary>
    '''Indicates how long after its creation a cached instance expires.
    '''</summary>
    Public Overridable Property CacheTimeOut As System.TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            ' The setter ignores assignments, so the library default expiry always applies.
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(value As System.TimeSpan)
        End Set
    End Property

    '''<summary>
    '''Creates a ReportDocument object for a report that derives from the ReportClass.
    '''</summary>
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        ' Each call builds a new Perfrm09, so no two callers share one report's loaded data or
        ' section settings.
        Dim objectToBeReturned = (New Perfrm09)
        ' Copying Site puts the new report in the same container as this component; an unsited
        ' component yields an unsited report.
        objectToBeReturned.Site = Me.Site
        Return objectToBeReturned
    End Function

    '''<summary>
    '''Creates a Key for the cached instance
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        '''The key is used to verify if the requested report is already in the cache.
        '''If a request is made for a report that has the same key as a cached report 
        '''and the cached report has not expired, the cached report will be served. 
        '''
        '''The ReportName alone is adequate to differentiate the report in the cache
        '''from other report instances. However, by controlling the key, you can 
        '''serve user, security, or data specific reports from the cache.
        '''
        '''You can customize the Key to include other information that differentiate 
        '''a report instance in the cache. Examples include user name, company name, 
        '''and any other info such as parameter values that distinguish one instance of 
        '''a specific report from another.

        Return Nothing
    End Function
End Class
