Imports System.ComponentModel

''' <summary>
''' Strongly typed wrapper around the attendance report file. Every accessor below reaches into the
''' loaded report by position, so this class and the report file must change together. Inserting,
''' deleting or reordering a section or parameter in the report moves every later index. The
''' affected properties then return a different object, and nothing at compile time reports it.
''' </summary>
Public Class Atnd06co
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' The constructor adds nothing to the base constructor. The class declares no fields, so each
    ''' accessor below reads ReportDefinition or DataDefinition again on every call and nothing is
    ''' kept between calls.
    ''' </summary>
    Public Sub New()
        ' VB requires a call to MyBase.New to be the first statement of a constructor, so any
        ' setup added to this constructor has to go after this call.
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Only the file name. The setter drops any assignment, so the value always matches the last
    ''' part of FullResourceName.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            ' This returns a fixed literal with no path, on every read. The two names are kept in
            ' step by hand, so renaming the report means editing this literal and the one in
            ' FullResourceName together.
            Return "Atnd06co.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Always True. Assignments are ignored, like the other overrides here.
    ''' </summary>
    Public Overrides Property NewGenerator() As Boolean
        Get
            ' The getter never reads the value passed to the setter, so a caller that assigns
            ' False and then reads the property still gets True.
            Return True
        End Get
        Set(ByVal value As Boolean)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Embedded resource name used to find the report: the root namespace "SolsaDex" followed by
    ''' the file name. If the file is renamed or the root namespace changes, the manifest name
    ''' changes too, and this string has to follow or the report cannot be loaded. The setter
    ''' ignores assignments so callers cannot point this class at another report.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            ' The namespace and the file name are written as one literal, not joined at run time.
            ' For example, a report renamed to Atnd07co.rpt would need this getter to return
            ' SolsaDex.Atnd07co.rpt and ResourceName to return Atnd07co.rpt.
            Return "SolsaDex.Atnd06co.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

#Region "Section Accessors"
    ''' <summary>
    ''' Section accessors index ReportDefinition.Sections. That collection is zero-based and follows
    ''' the report's layout order, not the number in the property name. Section1 is index 0 and
    ''' Section2 is index 1, but after that the numbers diverge. Both attributes keep these
    ''' properties out of the property grid and stop the designer from serializing them. The value
    ''' comes from the loaded report, so there is nothing to persist.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' The index is a plain integer literal. Nothing checks at run time that the section at
            ' position 0 is the one the property name suggests.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    ''' <summary>
    ''' These are the same two attributes as on Section1, written here with the full class name
    ''' DesignerSerializationVisibilityAttribute. VB lets the Attribute suffix be left off, so both
    ''' spellings apply the same attribute.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 1 is the last place where the index equals the suffix minus one. At index 2
            ' the suffix jumps to 33.
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    ''' <summary>
    ''' Third section in layout order (index 2), although the name says 33. Code that picks a
    ''' section by its name number gets a different section.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section33() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Suffixes 32 to 40 do not form a block. 33, 34 and 32 sit at indexes 2 to 4, 36 and
            ' 37 at 5 and 6, 38 and 39 at 10 and 11, 40 at 14, and 35 at 34.
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    ''' <summary>
    ''' This carries the same attribute pair as every other section accessor, so the property grid
    ''' and designer serialization skip each of the seventy-three.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section34() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section34 is at index 3, one above Section33. For this pair the suffix minus the
            ' index is 31 in both cases.
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    ''' <summary>
    ''' Section32 comes after Section33 and Section34 (index 4), so the suffixes are not sorted even
    ''' within a run.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section32() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Here the suffix minus the index is 32 minus 4, which is 28. Section33 and Section34
            ' both give 31, so one offset covers only the two accessors before this one.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section36() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section36 at index 5 and Section37 at index 6 also give 36 minus 5 and 37 minus 6,
            ' both 31, like Section33 and Section34. Section35 breaks that offset by sitting at
            ' index 34.
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section37() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 6 is the last accessor with offset 31. The next accessor, Section3, drops back
            ' to a single-digit suffix.
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property
    ''' <summary>
    ''' Section3 is the eighth section (index 7). Five differently numbered sections sit between it
    ''' and Section2.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Suffixes 1, 2, 3 and 4 sit at indexes 0, 1, 7 and 9. The low suffixes are
            ' interleaved with the others, not grouped together.
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section12() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 8 holds suffix 12, the only suffix from 11 to 20 that appears before index 15.
            ' The others are at 15, 16, 18, 22, 23, 24, 68, 69 and 70.
            Return Me.ReportDefinition.Sections(8)
        End Get
    End Property
    ''' <summary>
    ''' Section4 is index 9, one place after Section12 at index 8.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(9)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section38() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section38 at index 10 and Section39 at index 11 both differ from their index by 28.
            ' Section40 at index 14 differs by 26, so this offset holds for only these two.
            Return Me.ReportDefinition.Sections(10)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section39() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 11 closes the pair with offset 28. Section6 and Section5 follow at 12 and 13,
            ' so the suffix falls from 39 to 6 between neighbouring positions.
            Return Me.ReportDefinition.Sections(11)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section6() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Suffixes 5 to 10 are at indexes 13, 12, 17, 21, 71 and 72. The single-digit run from
            ' 5 upward is split between the early part and the very end of the collection.
            Return Me.ReportDefinition.Sections(12)
        End Get
    End Property
    ''' <summary>
    ''' Section5 at index 13 comes after Section6 at index 12.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(13)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section40() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 14 holds suffix 40, the highest below 70. No accessor uses suffixes 41 to 69,
            ' so the next block of numbers starts at Section70.
            Return Me.ReportDefinition.Sections(14)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section11() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' For Section11 the index exceeds the suffix by four. For Section15 at the next index
            ' it exceeds it by one, so neighbouring accessors here shift by different amounts.
            Return Me.ReportDefinition.Sections(15)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section15() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(16)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section7() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' At index 17, suffix 7 is the only single-digit suffix in indexes 15 to 20. Section8
            ' is at 21, and Section5 and Section6 are at 13 and 12.
            Return Me.ReportDefinition.Sections(17)
        End Get
    End Property
    ''' <summary>
    ''' Indexes 15 to 34 hold suffixes 11, 15, 7, 13, 22, 21, 8, 20, 19, 18, 23 to 28, 31, 30, 29
    ''' and 35, in that order. No arithmetic maps name to index in this stretch.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section13() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Suffix 13 is at index 18, one place before Section22. Neighbours by position can
            ' therefore be nine suffix numbers apart.
            Return Me.ReportDefinition.Sections(18)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section22() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Indexes 19 and 20 hold 22 and then 21. This is the same downward step by one as
            ' Section6 and Section5 at indexes 12 and 13.
            Return Me.ReportDefinition.Sections(19)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section21() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(20)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section8() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section8 at index 21 splits the descending 22, 21 run from the 20, 19, 18 run. Those
            ' five accessors do not form one block in the collection.
            Return Me.ReportDefinition.Sections(21)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section20() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Indexes 22 to 24 count down 20, 19, 18. For these three the suffix plus the index is
            ' 42 each time, for example 20 plus 22.
            Return Me.ReportDefinition.Sections(22)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section19() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Check: 42 minus 23 gives 19, which matches this accessor.
            Return Me.ReportDefinition.Sections(23)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section18() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 24 ends the descending run. The next index, 25, jumps to suffix 23 and starts
            ' an ascending run.
            Return Me.ReportDefinition.Sections(24)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section23() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' From index 25 to index 30 the suffix is the index minus 2, so Section23 is 25 and
            ' Section28 is 30. That makes six accessors, the longest run with one offset before
            ' Section70.
            Return Me.ReportDefinition.Sections(25)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section24() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(26)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section25() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(27)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section26() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(28)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section27() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Check: 29 minus 2 gives 27, which matches this accessor and the rule given at
            ' Section23.
            Return Me.ReportDefinition.Sections(29)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section28() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 30 is the last of the minus-2 run. By that rule Section29 would be at index
            ' 31, but it is at index 33.
            Return Me.ReportDefinition.Sections(30)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section31() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Indexes 31 to 33 run 31, 30, 29 downward. The suffix plus the index is 62 each time,
            ' the same pattern as the 20, 19, 18 run with a different sum.
            Return Me.ReportDefinition.Sections(31)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section30() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(32)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section29() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(33)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section35() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section35 at index 34 is the only suffix from 32 to 40 placed outside indexes 2 to
            ' 14. It is also the last accessor before the block that starts at index 35.
            Return Me.ReportDefinition.Sections(34)
        End Get
    End Property
    ''' <summary>
    ''' Section70 through Section89 map to indexes 35 through 54, so the index is the suffix minus
    ''' 35. For example, Section80 is index 45.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section70() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Twenty accessors, Section70 to Section89, fill indexes 35 to 54 with no gap in
            ' either numbering.
            Return Me.ReportDefinition.Sections(35)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section71() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(36)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section72() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(37)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section73() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(38)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section74() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section74 is at index 39. From here to Section89, each next index holds the next
            ' suffix.
            Return Me.ReportDefinition.Sections(39)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section75() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(40)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section76() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(41)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section77() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(42)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section78() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(43)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section79() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(44)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section80() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(45)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section81() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(46)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section82() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Check: 82 minus 35 gives 47, which matches this accessor.
            Return Me.ReportDefinition.Sections(47)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section83() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(48)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section84() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(49)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section85() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(50)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section86() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(51)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section87() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(52)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section88() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(53)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section89() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' 89 minus 35 gives 54, which closes the block. The next index belongs to a suffix two
            ' higher, not one.
            Return Me.ReportDefinition.Sections(54)
        End Get
    End Property
    ''' <summary>
    ''' No Section90 exists, so from here to Section103 (index 67) the index is the suffix minus 36.
    ''' For example, Section91 is index 55, not 56.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section91() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(55)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section92() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(56)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section93() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(57)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section94() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Check: 94 minus 36 gives 58, which matches this accessor.
            Return Me.ReportDefinition.Sections(58)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section95() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(59)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section96() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(60)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section97() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(61)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section98() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(62)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section99() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(63)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section100() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section100 at index 64 is the first three-digit suffix. The minus-36 rule still
            ' holds for it and up to Section103.
            Return Me.ReportDefinition.Sections(64)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section101() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(65)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section102() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(66)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section103() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 67 ends the minus-36 block, which holds thirteen accessors, suffixes 91 to 103
            ' inclusive.
            Return Me.ReportDefinition.Sections(67)
        End Get
    End Property
    ''' <summary>
    ''' Section17 at index 68 begins the last group, whose suffixes run 17, 14, 16, 9, 10.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section17() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' From index 68 the suffixes drop back to 17, 14, 16, 9 and 10. These low numbers
            ' appear nowhere earlier in the list.
            Return Me.ReportDefinition.Sections(68)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section14() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section13 is at index 18 and Section15 at index 16, so Section14 at index 69 is more
            ' than fifty positions from its neighbours by number.
            Return Me.ReportDefinition.Sections(69)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section16() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(70)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section9() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section9 at index 71 and Section10 at index 72 are the only pair in this last group
            ' whose suffixes are consecutive and rising.
            Return Me.ReportDefinition.Sections(71)
        End Get
    End Property
    ''' <summary>
    ''' Last accessor, at index 72. The report must define at least 73 sections, or the higher
    ''' accessors have no section to return.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section10() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Across all seventy-three accessors the suffixes cover 1 to 40, 70 to 89 and 91 to
            ' 103, each exactly once. A suffix outside those ranges has no accessor.
            Return Me.ReportDefinition.Sections(72)
        End Get
    End Property
#End Region

#Region "Parameter Fields"
    ''' <summary>
    ''' Parameter accessors index DataDefinition.ParameterFields by position (0 to 15, sixteen
    ''' fields), not by the parameter name in the property. If a parameter is added, removed or
    ''' reordered in the report, each later accessor returns a different parameter. A value applied
    ''' through it then lands in the wrong field.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Sort() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 0, so the first parameter field in the report must stay the one named Sort.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property
    ''' <summary>
    ''' This uses the same attribute pair as the section accessors. The parameter accessors return
    ''' the IParameterField interface from CrystalDecisions.Shared, while the section accessors
    ''' return the Engine Section class.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_S() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 1. The name is used exactly as the report defines it.
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_sphone() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 2 follows Parameter_S at index 1. A value set through the wrong accessor would
            ' land in the field at index 1 or 3, and nothing in this class would catch it.
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_sage() As CrystalDecisions.Shared.IParameterField
        Get
            ' Names starting with a lowercase s sit at indexes 2, 3 and 7, so a name prefix gives
            ' no clue to position.
            Return Me.DataDefinition.ParameterFields(3)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_attend() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 4, between sage (3) and balance (5). The order here follows the report's
            ' parameter list, not the column order on the sheet.
            Return Me.DataDefinition.ParameterFields(4)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_balance() As CrystalDecisions.Shared.IParameterField
        Get
            ' Counting from Parameter_Sort at index 0, this is the sixth field. The report must
            ' define at least six parameters for this getter to resolve.
            Return Me.DataDefinition.ParameterFields(5)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_aphone() As CrystalDecisions.Shared.IParameterField
        Get
            ' aphone is index 6 while sphone is index 2, so the two phone parameters are not
            ' adjacent.
            Return Me.DataDefinition.ParameterFields(6)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_snotes() As CrystalDecisions.Shared.IParameterField
        Get
            ' snotes is at index 7 and cnotes at index 14, seven places apart, so the two notes
            ' parameters are not adjacent.
            Return Me.DataDefinition.ParameterFields(7)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_noblank() As CrystalDecisions.Shared.IParameterField
        Get
            ' noblank at index 8 and nomax at index 15 are the first and last of the second half
            ' of the list, indexes 8 to 15.
            Return Me.DataDefinition.ParameterFields(8)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_birthdate() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 9. This class does not tie a parameter to a value type. What the returned
            ' field accepts comes only from the report's definition of the parameter at that
            ' position.
            Return Me.DataDefinition.ParameterFields(9)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_grade() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(10)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_allergy() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(11)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_aname() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 12. aname follows allergy (11) and precedes acctno (13).
            Return Me.DataDefinition.ParameterFields(12)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_acctno() As CrystalDecisions.Shared.IParameterField
        Get
            ' Five parameter names start with a, at indexes 4, 6, 11, 12 and 13. The position of
            ' acctno cannot be worked out from its neighbours by name.
            Return Me.DataDefinition.ParameterFields(13)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_cnotes() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 14 is one below nomax. If any earlier parameter were removed from the report,
            ' this getter would return nomax instead.
            Return Me.DataDefinition.ParameterFields(14)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_nomax() As CrystalDecisions.Shared.IParameterField
        Get
            ' Highest parameter index, 15. The report needs at least sixteen parameter fields for
            ' every accessor here to resolve.
            Return Me.DataDefinition.ParameterFields(15)
        End Get
    End Property
#End Region

End Class
