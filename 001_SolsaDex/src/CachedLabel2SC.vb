' Acts as a cacheable Crystal Reports source for the Label2SC report. Each CreateReport call
' returns a new Label2SC, which resolves to the embedded Label2SC.rpt resource, and gives it this
' component's Site. The getters fix caching on, database logon sharing off and the timeout at the
' library's DEFAULT_TIMEOUT.
Imports CrystalDecisions
<ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedLabel2SC
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport

''' <summary>
''' The setters on this and the next two properties ignore their value, so callers cannot change
''' these cache settings.
''' </summary>
Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
    Get
        Return True
    End Get
    Set(ByVal Value As Boolean)
    End Set
End Property

Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
    Get
        Return False
    End Get
    Set(ByVal Value As Boolean)
    End Set
End Property

Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
    Get
        Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
    End Get
    Set(ByVal Value As TimeSpan)
    End Set
End Property

Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.IReportSource.CreateReport
    ' Builds a separate report object for every request instead of reusing one.
    Return New Label2SC With {.Site = Site}
End Function

Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.[Shared].RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
    Return Nothing
End Function
End Class
