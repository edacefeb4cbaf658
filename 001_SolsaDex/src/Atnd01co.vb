Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
''' <summary>
''' Typed wrapper over the Atnd01co.rpt layout. Every Section and Parameter property below looks up
''' the loaded report definition by position, never by name. The order of sections and parameter
''' fields in the .rpt is therefore part of this class's contract. Adding, removing or reordering
''' either in the designer shifts every later index, so these properties return a different object
''' with no compile error.
''' </summary>
Public Class Atnd01co
    Inherits ReportClass

    ''' <summary>
    ''' Only the base constructor runs here. The layout is located through the resource name
    ''' properties below, so those strings must stay in step with the embedded file.
    ''' </summary>
    Public Sub New()
        ' Nothing else is initialised here, and the class declares no fields. Every property below
        ' therefore works only from state kept by the ReportClass base, reached through
        ' ReportDefinition and DataDefinition.
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Short file name of the embedded layout. The setter discards its value, so assigning another
    ''' name cannot point this class at a different report, and the getter always returns the same
    ''' constant.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            ' This is only the file name with its .rpt extension, without the namespace. It equals
            ' the part of FullResourceName after "SolsaDex.", so changing one of the two strings
            ' without the other leaves them naming different resources.
            Return "Atnd01co.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Fixed to True. The setter ignores assignments, so callers cannot change this per instance.
    ''' </summary>
    Public Overrides Property NewGenerator() As Boolean
        Get
            ' Code such as NewGenerator = False compiles and runs without error, because the
            ' setter takes the value and drops it. The next read still gives True.
            Return True
        End Get
        Set(ByVal value As Boolean)
            ' Do nothing
        End Set

    End Property

    ''' <summary>
    ''' Must equal the name under which the .rpt is embedded in the assembly, which is the
    ''' namespace, a dot and the file name: "SolsaDex" + "." + "Atnd01co.rpt". If the file is renamed
    ''' or moved to another namespace, this string and ResourceName must change with it. Like the
    ''' other resource properties, the setter does nothing.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            ' An assignment such as FullResourceName = "Other.rpt" is dropped in the same way, and
            ' a later read still returns "SolsaDex.Atnd01co.rpt". No instance of this class can be
            ' pointed at another embedded layout at run time.
            Return "SolsaDex.Atnd01co.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Hidden from the Properties window and from designer-generated code. These are read-only
    ''' views into ReportDefinition, so there is nothing for the designer to write back.
    ''' </summary>
    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 0. Each getter reads ReportDefinition again on every access instead of keeping
            ' the Section, so it reflects whatever definition is loaded at that moment.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    ''' <summary>
    ''' Each section property from here to Section10 repeats the Section1 pattern: the same two
    ''' attributes, no setter, and a getter holding one fixed index into ReportDefinition.Sections.
    ''' Every index from 0 to 72 is used by exactly one property, and the properties are declared in
    ''' index order even though their names are not.
    ''' </summary>
    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 1. For Section1 and Section2 the number in the name is one more than the
            ' index, a pattern the next property already breaks.
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    ''' <summary>
    ''' Section33, Section34, Section32, Section36 and Section37 take indices 2 to 6 in that order,
    ''' so even this short run of similar names is not sorted by number.
    ''' </summary>
    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section33() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Property names do not follow index order. Section33 sits at index 2, while Section2
            ' is at index 1 and Section3 is at index 7. Look up the index here before relying on a
            ' property; the number in the name says nothing about position.
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section34() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 3. Reading Section34 never touches Section33 or any other index, so each
            ' getter succeeds or fails on its own index alone.
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section32() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 4, which places Section32 after both Section33 and Section34 even though its
            ' number is lower.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section36() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 5. Section35, which by name would lie between Section34 and Section36, is
            ' instead at index 34, just before Section70.
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section37() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 6, the end of the run that began with Section33 at index 2.
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section3 comes at index 7, after Section33, Section34, Section32, Section36 and
            ' Section37.
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section12() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 8, so Section12 sits between Section3 at index 7 and Section4 at index 9.
            Return Me.ReportDefinition.Sections(8)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 9. Section4 is two positions after Section3 although their names differ by
            ' one.
            Return Me.ReportDefinition.Sections(9)
        End Get
    End Property

    ''' <summary>
    ''' Section38 and Section39, at indices 10 and 11, pick the 30s names up again after three
    ''' lower-numbered names fill indices 7 to 9.
    ''' </summary>
    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section38() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(10)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section39() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 11. Section39 is followed by Section6 at 12, so the 30s names break off again
            ' after two entries.
            Return Me.ReportDefinition.Sections(11)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section6() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 12. Section6 comes before Section5 at index 13, so this pair runs against the
            ' order of its names.
            Return Me.ReportDefinition.Sections(12)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 13, eight places after Section4 at index 9.
            Return Me.ReportDefinition.Sections(13)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section40() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 14. Section40 is the only name between Section39 and Section70, and Section70,
            ' the next higher name, is at index 35.
            Return Me.ReportDefinition.Sections(14)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section11() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section11 is at index 15 and Section12 is at index 8, so neighbouring numbers in the
            ' names are not neighbouring sections.
            Return Me.ReportDefinition.Sections(15)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section15() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 16, directly after Section11 at 15. Section11 and Section15 are neighbours
            ' here, while Section12, Section13 and Section14 sit at 8, 18 and 69.
            Return Me.ReportDefinition.Sections(16)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section7() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 17, five places after Section6 at index 12.
            Return Me.ReportDefinition.Sections(17)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section13() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 18, ten positions after Section12 at index 8.
            Return Me.ReportDefinition.Sections(18)
        End Get
    End Property

    ''' <summary>
    ''' Section22 at index 19 comes before Section21 at index 20, another pair in reverse order.
    ''' </summary>
    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section22() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(19)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section21() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 20. Section21 is one of four properties whose index is one less than its
            ' number; the others are Section1, Section2 and Section35.
            Return Me.ReportDefinition.Sections(20)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section8() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 21. Section8 falls between Section21 and Section20, well away from Section7 at
            ' 17 and Section9 at 71.
            Return Me.ReportDefinition.Sections(21)
        End Get
    End Property

    ''' <summary>
    ''' Section20, Section19 and Section18 take indices 22, 23 and 24, so in this run the names
    ''' count down while the indices count up.
    ''' </summary>
    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section20() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(22)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section19() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(23)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section18() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(24)
        End Get
    End Property

    ''' <summary>
    ''' From Section23 at index 25 through Section28 at index 30, names and indices rise together,
    ''' with each index two more than its name's number. For example, Section26 is at 28.
    ''' </summary>
    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section23() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(25)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section24() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 26, which is 24 + 2 by the rule of this run.
            Return Me.ReportDefinition.Sections(26)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section25() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 27, which is 25 + 2.
            Return Me.ReportDefinition.Sections(27)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section26() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(28)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section27() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 29, which is 27 + 2.
            Return Me.ReportDefinition.Sections(29)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section28() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 30, the end of the run. The next property, Section31, breaks the rule by
            ' taking index 31 rather than 31 + 2 = 33.
            Return Me.ReportDefinition.Sections(30)
        End Get
    End Property

    ''' <summary>
    ''' Section31, Section30 and Section29 run downward across indices 31 to 33. Section31 is the
    ''' only property in the class whose number equals its index.
    ''' </summary>
    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section31() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(31)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section30() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 32, two places after Section28 at index 30, with Section31 between them.
            Return Me.ReportDefinition.Sections(32)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section29() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 33. Section29 comes three places after Section28 at index 30, with Section31
            ' and Section30 between them.
            Return Me.ReportDefinition.Sections(33)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section35() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 34, the last slot before the long ordered run that Section70 opens at index
            ' 35.
            Return Me.ReportDefinition.Sections(34)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section70() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' From index 35 to 67 the names run in order from Section70 to Section103, but there
            ' is no Section90. Section89 is at index 54 and Section91 follows directly at 55, so
            ' the offset between name and index changes from 35 to 36 at that point.
            Return Me.ReportDefinition.Sections(35)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section71() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 36, which is 71 - 35, following the offset of 35 that holds from Section70 to
            ' Section89.
            Return Me.ReportDefinition.Sections(36)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section72() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 37, which is 72 - 35.
            Return Me.ReportDefinition.Sections(37)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section73() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 38, which is 73 - 35.
            Return Me.ReportDefinition.Sections(38)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section74() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(39)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section75() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 40, which is 75 - 35.
            Return Me.ReportDefinition.Sections(40)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section76() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(41)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section77() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(42)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section78() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 43, which is 78 - 35.
            Return Me.ReportDefinition.Sections(43)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section79() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(44)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section80() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 45, which is 80 - 35.
            Return Me.ReportDefinition.Sections(45)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section81() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(46)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section82() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 47, which is 82 - 35.
            Return Me.ReportDefinition.Sections(47)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section83() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(48)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section84() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(49)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section85() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 50, which is 85 - 35.
            Return Me.ReportDefinition.Sections(50)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section86() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(51)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section87() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 52, which is 87 - 35.
            Return Me.ReportDefinition.Sections(52)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section88() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(53)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section89() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 54, which is 89 - 35. This is the last property that uses the offset of 35.
            Return Me.ReportDefinition.Sections(54)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section91() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 55, which is 91 - 36. Use 36 from here on: computing Section91's index with
            ' the old offset of 35 would give 56, which belongs to Section92.
            Return Me.ReportDefinition.Sections(55)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section92() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(56)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section93() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 57, which is 93 - 36.
            Return Me.ReportDefinition.Sections(57)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section94() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(58)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section95() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(59)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section96() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 60, which is 96 - 36.
            Return Me.ReportDefinition.Sections(60)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section97() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(61)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section98() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 62, which is 98 - 36.
            Return Me.ReportDefinition.Sections(62)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section99() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(63)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section100() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 64, which is 100 - 36. The three-digit names keep the same arithmetic.
            Return Me.ReportDefinition.Sections(64)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section101() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(65)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section102() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 66, which is 102 - 36.
            Return Me.ReportDefinition.Sections(66)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section103() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 67, which is 103 - 36. This is the end of the ordered run.
            Return Me.ReportDefinition.Sections(67)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section17() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' After Section103 the names drop back to low numbers. Section17, Section14,
            ' Section16, Section9 and Section10 fill indices 68 to 72.
            Return Me.ReportDefinition.Sections(68)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section14() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 69. Section14 comes after Section17 at 68 and before Section16 at 70, so these
            ' low names follow no order either.
            Return Me.ReportDefinition.Sections(69)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section16() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 70, one place after Section14 at 69 and far from Section15 at 16.
            Return Me.ReportDefinition.Sections(70)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section9() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 71. Section9 and Section10 are the last two section properties and hold the
            ' two highest indices, though their names are among the lowest.
            Return Me.ReportDefinition.Sections(71)
        End Get
    End Property

    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section10() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Highest section index used. The loaded definition must contain at least 73 sections,
            ' numbered 0 through 72. With fewer, this getter and any other getter past the end
            ' fail when read.
            Return Me.ReportDefinition.Sections(72)
        End Get
    End Property

    ''' <summary>
    ''' Parameter fields are also taken purely by position, 0 through 15, so the .rpt must declare
    ''' them in exactly this order. Swapping two fields in the designer quietly swaps which prompt
    ''' each of these properties sets.
    ''' </summary>
    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Sort() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 0. As with sections, the getter reads DataDefinition on each access.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    ''' <summary>
    ''' Unlike the section properties, the parameter names carry no number, so a field's position
    ''' can only be read from the index in each getter. The parameter properties are declared in
    ''' index order from 0 to 15.
    ''' </summary>
    <Browsable(false), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_S() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 1. This is a separate field from Parameter_Sort at index 0, even though the
            ' two names share a prefix.
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property

    <Browsable(false), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
   Public ReadOnly Property Parameter_sphone() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 2. The property has no setter, so a caller changes this prompt through the
            ' returned IParameterField rather than by assigning to Parameter_sphone.
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property

    <Browsable(false), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
   Public ReadOnly Property Parameter_sage() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 3. Setting values through the base class's SetParameterValue by parameter name
            ' does not depend on this order; only access through these index-based properties
            ' does.
            Return Me.DataDefinition.ParameterFields(3)
        End Get
    End Property

    <Browsable(false), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
   Public ReadOnly Property Parameter_attend() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 4. The index is a literal constant in the getter, so nothing at run time
            ' checks that the field at this position is the one the property's name suggests.
            Return Me.DataDefinition.ParameterFields(4)
        End Get
    End Property

    <Browsable(false), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_balance() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 5. A report that declares only six fields, 0 to 5, still serves this property,
            ' but reading Parameter_aphone at 6 or any later one fails.
            Return Me.DataDefinition.ParameterFields(5)
        End Get
    End Property

    <Browsable(false), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
   Public ReadOnly Property Parameter_aphone() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 6. Parameter_aphone and Parameter_sphone are different fields, at 6 and 2,
            ' despite their similar names.
            Return Me.DataDefinition.ParameterFields(6)
        End Get
    End Property

    <Browsable(false), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
   Public ReadOnly Property Parameter_snotes() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 7. Parameter_snotes and Parameter_cnotes are likewise separate fields, at 7
            ' and 14.
            Return Me.DataDefinition.ParameterFields(7)
        End Get
    End Property

    <Browsable(false), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
   Public ReadOnly Property Parameter_noblank() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 8. The lookup uses only the index and the property name plays no part in it.
            ' Renaming the parameter in the report leaves this getter working, but moving the
            ' parameter does not.
            Return Me.DataDefinition.ParameterFields(8)
        End Get
    End Property

    <Browsable(false), _
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
   Public ReadOnly Property Parameter_birthdate() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 9. Parameter_birthdate, Parameter_grade and Parameter_allergy read indices 9,
            ' 10 and 11, in declaration order.
            Return Me.DataDefinition.ParameterFields(9)
        End Get
    End Property

    <Browsable(false), _
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
   Public ReadOnly Property Parameter_grade() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(10)
        End Get
    End Property

    <Browsable(false), _
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_allergy() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(11)
        End Get
    End Property

    <Browsable(false), _
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
   Public ReadOnly Property Parameter_aname() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(12)
        End Get
    End Property

    <Browsable(false), _
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
   Public ReadOnly Property Parameter_acctno() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 13. Parameter_aname, Parameter_acctno and Parameter_cnotes sit at 12, 13 and
            ' 14, next to each other in the report's parameter list.
            Return Me.DataDefinition.ParameterFields(13)
        End Get
    End Property

    <Browsable(false), _
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
   Public ReadOnly Property Parameter_cnotes() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 14, one below Parameter_nomax at 15, which is the highest position read.
            Return Me.DataDefinition.ParameterFields(14)
        End Get
    End Property

    ''' <summary>
    ''' VB keywords are case-insensitive, so Browsable(False) on this property means the same as
    ''' Browsable(false) on the others.
    ''' </summary>
    <Browsable(False), _
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
   Public ReadOnly Property Parameter_nomax() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 15, the last parameter. The report must declare at least 16 parameter fields
            ' for this getter to succeed.
            Return Me.DataDefinition.ParameterFields(15)
        End Get
    End Property
End Class
