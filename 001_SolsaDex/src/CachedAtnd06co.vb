' Wraps the Atnd06co report as a cacheable Crystal Reports source. The engine reads three fixed
' properties to decide how to cache, then calls CreateReport to build a report that shares this
' component's site, and GetCustomizedCacheKey to choose the cache key.
Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
<ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedAtnd06co
   Inherits Component
   Implements ICachedReport

#Region " Constructors "

   Public Sub New()
       MyBase.New()
   End Sub

#End Region

   <Browsable(False)> _
   Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
       Get
           ' The setter discards its value, so caching stays enabled whatever a caller assigns.
           Return True
       End Get
       Set(ByVal Value As Boolean)
       End Set
   End Property

   <Browsable(False)> _
   Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
       Get
           ' Fixed at False because the setter ignores assignments, so database logon information
           ' is not shared.
           Return False
       End Get
       Set(ByVal Value As Boolean)
       End Set
   End Property

   <Browsable(False)> _
   Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
       Get
           ' The timeout always comes from the shared default constant, and assigned values are
           ' ignored.
           Return CachedReportConstants.DEFAULT_TIMEOUT
       End Get
       Set(ByVal Value As TimeSpan)
       End Set
   End Property

   Public Overridable Function CreateReport() As ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
       Dim rpt As Atnd06co
       rpt = New Atnd06co()
       ' Copying Site gives the new report the same container services as this component.
       rpt.Site = Site
       Return rpt
   End Function

   Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
       'Returning nothing/null to use the default caching behavior
       Return Nothing
   End Function

End Class
