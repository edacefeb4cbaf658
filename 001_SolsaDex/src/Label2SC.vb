' Wraps one report layout as a typed ReportClass so calling code can reach its sections and
' parameters through named properties instead of raw indexes. The resource-name overrides name the
' .rpt file behind the object, and CachedLabel2SC creates instances of this class for the report
' cache. Every section and parameter property indexes the base class's ReportDefinition.Sections
' or DataDefinition.ParameterFields at a fixed position, so the class keeps no state of its own
' and stays correct only while those positions match the layout stored in the report file.
Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.[Shared]
Public Class Label2SC
    Inherits ReportClass
    
  ''' <summary>
  ''' Overridden as a constant: the setter discards any assigned value, so the resource name cannot
  ''' be pointed at another report at run time.
  ''' </summary>
  Public Overrides Property ResourceName() As String
    Get
      Return "Label2SC.rpt"
    End Get
    Set(ByVal value As String)
      ' Do nothing
    End Set
  End Property
  
  ''' <summary>
  ''' Always true; as with the other overrides here, assignments are ignored.
  ''' </summary>
  Public Overrides Property NewGenerator() As Boolean
    Get
      Return true
    End Get
    Set(ByVal value As Boolean)
      ' Do nothing
    End Set
  End Property
  
  ''' <summary>
  ''' Adds the SolsaDex prefix to the same Label2SC.rpt file name that ResourceName returns, so
  ''' renaming the report means changing both strings together.
  ''' </summary>
  Public Overrides Property FullResourceName() As String
    Get
      Return "SolsaDex.Label2SC.rpt"
    End Get
    Set(ByVal value As String)
      ' Do nothing
    End Set
  End Property
  
  ''' <summary>
  ''' These attributes hide the property from the designer's property grid and keep designer
  ''' serialization from writing it into generated code; the same pair is repeated on every section
  ''' and parameter property below.
  ''' </summary>
  <Browsable(false), _
   DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section3() As Section
    Get
      ' Index 0 is the first section of the layout; each getter goes through ReportDefinition on
      ' every access rather than caching the Section, so it always reads the definition the base
      ' class currently holds.
      Return Me.ReportDefinition.Sections(0)
    End Get
  End Property
  
  <Browsable(false), _
   DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section1() As Section
    Get
      Return Me.ReportDefinition.Sections(1)
    End Get
  End Property
  
  <Browsable(false), _
   DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section62() As Section
    Get
      ' The number in a property name is not its position: Section62 is index 2 and Section101
      ' index 3, so trust the index in the getter, not the name.
      Return Me.ReportDefinition.Sections(2)
    End Get
  End Property
  
  <Browsable(false), _
   DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section101() As Section
    Get
      Return Me.ReportDefinition.Sections(3)
    End Get
  End Property
  
  <Browsable(false), _
   DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section5() As Section
    Get
      ' Section5 sits at index 4, between Section101 and the run from Section91 to Section108 that
      ' fills indexes 5 through 21.
      Return Me.ReportDefinition.Sections(4)
    End Get
  End Property
  
  <Browsable(false), _
   DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section91() As Section
    Get
      Return Me.ReportDefinition.Sections(5)
    End Get
  End Property
  
  <Browsable(false), _
   DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section92() As Section
    Get
      Return Me.ReportDefinition.Sections(6)
    End Get
  End Property
  
  <Browsable(false), _
   DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section93() As Section
    Get
      Return Me.ReportDefinition.Sections(7)
    End Get
  End Property
  
  <Browsable(false), _
   DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section94() As Section
    Get
      Return Me.ReportDefinition.Sections(8)
    End Get
  End Property
  
  <Browsable(false), _
   DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section95() As Section
    Get
      Return Me.ReportDefinition.Sections(9)
    End Get
  End Property
  
  <Browsable(false), _
   DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section96() As Section
    Get
      Return Me.ReportDefinition.Sections(10)
    End Get
  End Property
  
  <Browsable(false), _
   DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section97() As Section
    Get
      Return Me.ReportDefinition.Sections(11)
    End Get
  End Property
  
  <Browsable(false), _
   DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section98() As Section
    Get
      Return Me.ReportDefinition.Sections(12)
    End Get
  End Property
  
  <Browsable(false), _
   DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section99() As Section
    Get
      Return Me.ReportDefinition.Sections(13)
    End Get
  End Property
  
  <Browsable(false), _
   DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section100() As Section
    Get
      ' Section100 at index 14 is followed by Section102 at 15, because Section101 already took
      ' index 3 near the top.
      Return Me.ReportDefinition.Sections(14)
    End Get
  End Property
  
  <Browsable(false), _
   DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section102() As Section
    Get
      Return Me.ReportDefinition.Sections(15)
    End Get
  End Property
  
  <Browsable(false), _
   DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section103() As Section
    Get
      Return Me.ReportDefinition.Sections(16)
    End Get
  End Property
  
  <Browsable(false), _
   DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section104() As Section
    Get
      Return Me.ReportDefinition.Sections(17)
    End Get
  End Property
  
  <Browsable(false), _
   DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section105() As Section
    Get
      Return Me.ReportDefinition.Sections(18)
    End Get
  End Property
  
  <Browsable(false), _
   DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section106() As Section
    Get
      Return Me.ReportDefinition.Sections(19)
    End Get
  End Property
  
  <Browsable(false), _
   DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section107() As Section
    Get
      Return Me.ReportDefinition.Sections(20)
    End Get
  End Property
  
  <Browsable(false), _
   DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section108() As Section
    Get
      Return Me.ReportDefinition.Sections(21)
    End Get
  End Property
  
  <Browsable(false), _
   DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section7() As Section
    Get
      ' After the numbered run, Section7, Section4 and Section2 close the list at indexes 22, 23
      ' and 24.
      Return Me.ReportDefinition.Sections(22)
    End Get
  End Property
  
  <Browsable(false), _
   DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section4() As Section
    Get
      Return Me.ReportDefinition.Sections(23)
    End Get
  End Property
  
  <Browsable(false), _
   DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section2() As Section
    Get
      ' Index 24 is the highest section index used, so these properties expect the report to
      ' define at least 25 sections; inserting a section in the .rpt would shift every later index
      ' and make these getters return the wrong sections.
      Return Me.ReportDefinition.Sections(24)
    End Get
  End Property
  
  <Browsable(false), _
   DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_acctno() As IParameterField
    Get
      ' Parameters are also taken by position in DataDefinition.ParameterFields, not by name, so
      ' the order of the five parameter properties, indexes 0 to 4, has to match the parameter
      ' order in the report file.
      Return Me.DataDefinition.ParameterFields(0)
    End Get
  End Property
  
  <Browsable(false), _
   DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_nameonly() As IParameterField
    Get
      Return Me.DataDefinition.ParameterFields(1)
    End Get
  End Property
  
  <Browsable(false), _
   DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_classname() As IParameterField
    Get
      Return Me.DataDefinition.ParameterFields(2)
    End Get
  End Property
  
  <Browsable(false), _
   DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_labelsort() As IParameterField
    Get
      Return Me.DataDefinition.ParameterFields(3)
    End Get
  End Property
  
  <Browsable(false), _
   DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_lstart() As IParameterField
    Get
      ' Index 4 is the last parameter read here; any parameter the report defines beyond it has no
      ' typed property and must be reached through DataDefinition.ParameterFields directly.
      Return Me.DataDefinition.ParameterFields(4)
    End Get
  End Property
  
End Class
