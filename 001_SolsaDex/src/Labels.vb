Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Typed wrapper for the layout stored as Label3SC.rpt. It depends on the compiled layout having
''' its sections and parameters in exactly the order that the indexed properties below assume.
''' </summary>
Public Class Label3SC
Inherits ReportClass

Public Sub New()
' Only the base constructor runs. The report's content comes from the resource named by the
' overridden properties below, and no parameter is given a value here.
MyBase.New()
End Sub

Public Overrides Property ResourceName() As String
Get
' Short file name of the layout. The setter ignores assignments, so this property cannot redirect
' the report to another file.
Return "Label3SC.rpt"
End Get
Set(ByVal value As String)
' do nothing
End Set
End Property

Public Overrides Property NewGenerator() As Boolean
Get
' Fixed at True. Assignments are dropped silently, so only an override in a subclass can change
' what the base class sees.
Return True
End Get
Set(ByVal value As Boolean)
' do nothing
End Set
End Property

Public Overrides Property FullResourceName() As String
Get
' Namespace-qualified manifest name of the embedded layout. It must match the root namespace plus
' the file name under which the .rpt is compiled into the assembly, or the layout cannot be found.
' Renaming the file or the namespace means changing both this string and ResourceName.
Return "SolsaDex.Label3SC.rpt"
End Get
Set(ByVal value As String)
' do nothing
End Set
End Property

''' <summary>
''' Every section and parameter accessor carries these attributes. The designer therefore neither
''' shows these live layout objects in the property grid nor writes them into serialized designer
''' code.
''' </summary>
<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
Get
' Section names do not follow index order: Section3 is position 0 and Section1 is position 1.
' Lookup is purely by position, so inserting or removing a section in the layout shifts the object
' returned by every property after it.
Return Me.ReportDefinition.Sections(0)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(1)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section62() As CrystalDecisions.CrystalReports.Engine.Section
Get
' Section62 at index 2 and Section100 at index 3 show that the number in a name has nothing to do
' with position. Go by the index, not the name.
Return Me.ReportDefinition.Sections(2)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section100() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(3)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(4)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section91() As CrystalDecisions.CrystalReports.Engine.Section
Get
' Section91 through Section99 take indexes 5 to 13 in sequence, each index being the name number
' minus 86. For example, Section95 gives 95 - 86 = 9.
Return Me.ReportDefinition.Sections(5)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section92() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(6)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section93() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(7)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section94() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(8)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section95() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(9)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section96() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(10)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section97() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(11)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section98() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(12)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section99() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(13)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section101() As CrystalDecisions.CrystalReports.Engine.Section
Get
' From here, Section101 through Section118 take indexes 14 to 31, each index being the name number
' minus 87. For example, Section110 gives 110 - 87 = 23. Section100 is absent from this run
' because it sits at index 3.
Return Me.ReportDefinition.Sections(14)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section102() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(15)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section103() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(16)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section104() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(17)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section105() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(18)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section106() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(19)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section107() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(20)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section108() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(21)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section109() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(22)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section110() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(23)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section111() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(24)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section112() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(25)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section113() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(26)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section114() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(27)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section115() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(28)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section116() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(29)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section117() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(30)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section118() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(31)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section7() As CrystalDecisions.CrystalReports.Engine.Section
Get
' The last three accessors, Section7, Section4 and Section2, close the list at indexes 32, 33 and
' 34. That gives 35 section accessors in all, so the layout needs at least 35 sections for each of
' them to resolve.
Return Me.ReportDefinition.Sections(32)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(33)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(34)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Parameter_acctno() As CrystalDecisions.Shared.IParameterField
Get
' Parameter accessors index DataDefinition.ParameterFields by position, 0 to 4. The property names
' are the only link to the layout's parameter names, so reordering parameters in the .rpt silently
' changes which parameter each property returns.
Return Me.DataDefinition.ParameterFields(0)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Parameter_nameonly() As CrystalDecisions.Shared.IParameterField
Get
Return Me.DataDefinition.ParameterFields(1)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Parameter_classname() As CrystalDecisions.Shared.IParameterField
Get
Return Me.DataDefinition.ParameterFields(2)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Parameter_labelsort() As CrystalDecisions.Shared.IParameterField
Get
Return Me.DataDefinition.ParameterFields(3)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Parameter_lstart() As CrystalDecisions.Shared.IParameterField
Get
' Parameter_lstart is position 4, the last of the five. Because it returns IParameterField,
' callers can work with the parameter without knowing its index.
Return Me.DataDefinition.ParameterFields(4)
End Get
End Property
End Class

''' <summary>
''' Component that lets a Crystal viewer obtain Label3SC reports through the ICachedReport
''' interface. The ToolboxBitmap attribute takes its toolbox icon from the assembly that holds
''' ExportOptions.
''' </summary>
<ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedLabel3SC
Inherits Component
Implements CrystalDecisions.ReportSource.ICachedReport

#Region " Constructor " 

Public Sub New() 
' The component keeps no state of its own. Every setting below is a constant, and only Site is
' passed on to the reports it creates.
MyBase.New()
End Sub 

#End Region

#Region " ICachedReport Methods " 

''' <summary>
''' The request argument is never read, and Nothing is returned on every call whatever the request
''' holds.
''' </summary>
Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String _
            Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
'
' The default cache Key is generated by CrystalReportViewer 
' based on the query string. You can override the behavior
' and generate your own key. For example, if you don't want
' to cache different copies of the report based on the 
' dynamic changes to reportdocument, you can return a 
' fixed key.
'
Return Nothing  

End Function

''' <summary>
''' Implements the interface's factory member. The declared return type is the base ReportDocument,
''' so callers who need the typed section or parameter accessors must cast the result back to
''' Label3SC.
''' </summary>
Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument _
            Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport


' A new Label3SC is built on each call and no instance is kept here. Any reuse depends on the
' caching governed by IsCacheable and CacheTimeOut.
Dim rpt As Label3SC = New Label3SC
' Copying Site gives the report the same container as this component. When the component is not
' sited, Site is Nothing and the report is unsited too.
rpt.Site = Me.Site

Return rpt

End Function


Public Overridable Property IsCacheable() As Boolean _
            Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable 
Get
' Marks the reports as cacheable. The setter discards values, so caching can be turned off only by
' overriding this Overridable property.
Return True
End Get
Set(ByVal value As Boolean)
' do nothing
End Set
End Property

Public Overridable Property ShareDBLogonInfo() As Boolean _
            Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
Get
' Reports False for sharing database logon information. As with the other settings, a subclass
' must override the property to change it, because the setter does nothing.
Return False
End Get
Set(ByVal value As Boolean)
' do nothing
End Set
End Property

Public Overridable Property CacheTimeOut() As TimeSpan _
            Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut 
Get
' Takes the library's default timeout constant rather than a local value, so cache lifetime
' follows whatever that constant holds.
Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
End Get
Set(ByVal value As TimeSpan)
' do nothing
End Set
End Property

#End Region

End Class

''' <summary>
''' Same shape as Label3SC but bound to the Label3SM.rpt resource. Its section and parameter
''' accessors use identical positions, so both layouts must keep the same section count and
''' parameter order for these properties to be right.
''' </summary>
Public Class Label3SM
Inherits ReportClass

Public Sub New()
MyBase.New()
End Sub

Public Overrides Property ResourceName() As String
Get
' As with the other report, this short name cannot be reassigned because the setter ignores its
' value.
Return "Label3SM.rpt"
End Get
Set(ByVal value As String)
' do nothing
End Set
End Property

Public Overrides Property NewGenerator() As Boolean
Get
' Constant True with an ignoring setter, matching Label3SC.
Return True
End Get
Set(ByVal value As Boolean)
' do nothing
End Set
End Property

Public Overrides Property FullResourceName() As String
Get
' Must match the embedded name of Label3SM.rpt exactly. If the Label3SC name were used here, the
' other layout would load with no error raised.
Return "SolsaDex.Label3SM.rpt"
End Get
Set(ByVal value As String)
' do nothing
End Set
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
Get
' The index mapping repeats Label3SC: Section3 at 0, Section1 at 1, Section62 at 2 and Section100
' at 3.
Return Me.ReportDefinition.Sections(0)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(1)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section62() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(2)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section100() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(3)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
Get
' Section5 sits at index 4, between Section100 and the Section91 run, as in the other report.
Return Me.ReportDefinition.Sections(4)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section91() As CrystalDecisions.CrystalReports.Engine.Section
Get
' Section91 through Section99 again map to indexes 5 to 13, name number minus 86.
Return Me.ReportDefinition.Sections(5)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section92() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(6)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section93() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(7)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section94() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(8)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section95() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(9)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section96() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(10)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section97() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(11)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section98() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(12)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section99() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(13)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section101() As CrystalDecisions.CrystalReports.Engine.Section
Get
' Section101 through Section118 map to indexes 14 to 31, name number minus 87. For example,
' Section118 gives 118 - 87 = 31.
Return Me.ReportDefinition.Sections(14)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section102() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(15)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section103() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(16)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section104() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(17)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section105() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(18)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section106() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(19)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section107() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(20)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section108() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(21)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section109() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(22)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section110() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(23)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section111() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(24)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section112() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(25)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section113() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(26)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section114() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(27)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section115() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(28)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section116() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(29)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section117() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(30)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section118() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(31)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section7() As CrystalDecisions.CrystalReports.Engine.Section
Get
' The final three accessors, Section7, Section4 and Section2, sit at 32, 33 and 34, making 35
' sections as in Label3SC.
Return Me.ReportDefinition.Sections(32)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(33)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(34)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Parameter_acctno() As CrystalDecisions.Shared.IParameterField
Get
' The five parameters sit at positions 0 to 4 in the same order as in Label3SC: acctno, nameonly,
' classname, labelsort and lstart. Code that fills one report's parameters can fill the other's by
' the same properties.
Return Me.DataDefinition.ParameterFields(0)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Parameter_nameonly() As CrystalDecisions.Shared.IParameterField
Get
Return Me.DataDefinition.ParameterFields(1)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Parameter_classname() As CrystalDecisions.Shared.IParameterField
Get
Return Me.DataDefinition.ParameterFields(2)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Parameter_labelsort() As CrystalDecisions.Shared.IParameterField
Get
Return Me.DataDefinition.ParameterFields(3)
End Get
End Property

<Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Parameter_lstart() As CrystalDecisions.Shared.IParameterField
Get
' Position 4 is the last parameter, so any parameter added to the layout needs a new accessor here
' and in Label3SC if the two are to stay aligned.
Return Me.DataDefinition.ParameterFields(4)
End Get
End Property
End Class

''' <summary>
''' Counterpart of CachedLabel3SC for Label3SM. It has the same fixed cache settings and the same
''' toolbox icon source.
''' </summary>
<ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedLabel3SM
Inherits Component
Implements CrystalDecisions.ReportSource.ICachedReport

#Region " Constructor " 

Public Sub New() 
MyBase.New()
End Sub 

#End Region

#Region " ICachedReport Methods " 

''' <summary>
''' Like its counterpart, this ignores the request and returns Nothing on every call.
''' </summary>
Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String _
            Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
'
' The default cache Key is generated by CrystalReportViewer 
' based on the query string. You can override the behavior
' and generate your own key. For example, if you don't want
' to cache different copies of the report based on the 
' dynamic changes to reportdocument, you can return a 
' fixed key.
'
Return Nothing  

End Function

''' <summary>
''' The result is typed as ReportDocument, so a cast to Label3SM is needed to reach the indexed
''' accessors.
''' </summary>
Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument _
            Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport


' A new Label3SM is built for each call and nothing is retained between calls.
Dim rpt As Label3SM = New Label3SM
' The report gets this component's Site, which is Nothing when the component is not sited.
rpt.Site = Me.Site

Return rpt

End Function


Public Overridable Property IsCacheable() As Boolean _
            Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable 
Get
' Cacheable is reported as True, and a subclass must override the property to change it.
Return True
End Get
Set(ByVal value As Boolean)
' do nothing
End Set
End Property

Public Overridable Property ShareDBLogonInfo() As Boolean _
            Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
Get
' False is reported for logon sharing, and assignments have no effect.
Return False
End Get
Set(ByVal value As Boolean)
' do nothing
End Set
End Property

Public Overridable Property CacheTimeOut() As TimeSpan _
            Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut 
Get
' Cache lifetime is the library default constant, identical to the Label3SC component.
Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
End Get
Set(ByVal value As TimeSpan)
' do nothing
End Set
End Property

#End Region

End Class
