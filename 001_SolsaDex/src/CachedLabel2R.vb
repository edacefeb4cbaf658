' Supplies Crystal Reports caching with a new Label2R report instance on each CreateReport call
' through ICachedReport, and reports fixed cache settings: cacheable, default timeout, no shared
' database logon and no customized cache key.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel

<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class CachedLabel2R
    Inherits Component
    Implements ICachedReport
    
    ' Methods
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim objport1 As Label2R = New Label2R
        ' The new report gets this component's Site, so it sits in the same container as the
        ' component that created it.
        objport1.Site = Me.Site
        Return objport1
    End Function
    
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        ' Returning Nothing supplies no customized key for any request.
        Return Nothing
    End Function
    
    
    ' Properties
    Public Overridable Property CacheTimeOut As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            ' The setter is empty, so assigned values are discarded and the default timeout is
            ' always returned.
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
        End Set
    End Property
    
    Public Overridable Property IsCacheable As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set
        End Set
    End Property
    
    Public Overridable Property ShareDBLogonInfo As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set
        End Set
    End Property
    
End Class
