Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel

''' <summary>
''' Strongly typed wrapper over the report layout embedded as "Atnd17co.rpt". Its properties only
''' point at sections and parameter fields of the loaded definition by fixed position. The report's
''' content and the meaning of its options live in the .rpt file.
''' </summary>
Public Class Atnd17co
    Inherits ReportClass
    
    ''' <summary>
    ''' CachedAtnd17co.CreateReport builds instances through this parameterless constructor, so it
    ''' has to stay public and take no arguments.
    ''' </summary>
    Public Sub New()
        ' Only the base ReportClass constructor runs. The class declares no fields, so instances
        ' hold no state of their own. Every section and parameter they expose is reached through
        ' the inherited ReportDefinition and DataDefinition, and the three resource properties
        ' below return constants.
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' ResourceName, NewGenerator and FullResourceName are declared read-write, but each returns a
    ''' literal and each setter drops the incoming value. Code that assigns one of them and reads it
    ''' back gets the constant, not what it wrote.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            ' The setter discards any value, so this name always stays "Atnd17co.rpt". Only an
            ' override in a derived class can change it.
            Return "Atnd17co.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' Like the two resource-name properties, it has no backing field. Its value therefore cannot
    ''' differ between instances or change while an instance is alive.
    ''' </summary>
    Public Overrides Property NewGenerator() As Boolean
        Get
            ' Always true; assignments are silently ignored because the setter is empty.
            Return true
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' The file name inside this string repeats the literal returned by ResourceName, so the two
    ''' have to change together. For example, renaming the layout to Other.rpt would need
    ''' ResourceName to return "Other.rpt" and this property to return "SolsaDex.Other.rpt".
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            ' This is the namespace "SolsaDex" joined to the file name, and it has to match the
            ' embedded resource name exactly. Moving the class to another namespace or renaming
            ' the .rpt file without updating this string means the layout cannot be found.
            Return "SolsaDex.Atnd17co.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' Hidden from the property grid and never written into designer code. The value is read live
    ''' from the loaded definition on each access, so a serialised copy would have nothing to
    ''' restore.
    ''' </summary>
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Every section property returns the section at a fixed index, not one looked up by
            ' name. If sections are added, removed or reordered in the .rpt file, each property
            ' silently returns a different section and nothing fails at compile time.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    
    ''' <summary>
    ''' Every section and parameter property carries these same two attributes. They only affect
    ''' design-time tools and generated designer code; they do not change what the getter returns at
    ''' runtime.
    ''' </summary>
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 1, the second band. Section1 and Section2 are the only properties whose name
            ' number is one above their index, and the pattern stops with the next property.
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    
    ''' <summary>
    ''' Section18 starts a run of five properties, Section18 through Section22, at indexes 2 through
    ''' 6. Within this run the name number is the index plus 16; for example, Section20 is 4 + 16.
    ''' </summary>
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section18() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' The property names do not follow index order: Section18 is index 2 and Section3 is
            ' index 7. Go by the index, not the number in the name, when finding which band a
            ' property reaches.
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section19() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 3, so 19 = 3 + 16 under this run's offset.
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section20() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 4, the fifth entry of the zero-based collection and the middle of the +16 run.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section21() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 5. A layout with exactly six sections (indexes 0 to 5) would still serve this
            ' getter and every earlier one, but not Section22 or anything after it.
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section22() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 6 closes the +16 run. The next property, Section3, has a much lower name
            ' number while the index moves on to 7.
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section3 sits at index 7, after Section18 through Section22. Code that assumes
            ' numeric name order here will pick the wrong band.
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section12() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 8. From Section12 up to Section17 at index 19, there is no arithmetic link
            ' between name and index. Each property's band has to be read from its own getter
            ' rather than worked out from its name.
            Return Me.ReportDefinition.Sections(8)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 9. Section4 comes after both Section3 and Section12, so going through the
            ' names 3, 4, 5 in turn visits indexes 7, 9 and 12, not three neighbouring bands.
            Return Me.ReportDefinition.Sections(9)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section23() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 10, well away from the Section18 to Section22 run that ends at index 6.
            ' Suppose one band were inserted into the layout at index 10. This getter would then
            ' return the band now behind Section6, and the band now behind Section10 would sit at
            ' index 72, beyond every property.
            Return Me.ReportDefinition.Sections(10)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section6() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 11, one place before Section5 at index 12. In collection order the names 6 and
            ' 5 appear reversed.
            Return Me.ReportDefinition.Sections(11)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 12. A loop over Sections in index order meets the band behind Section6 before
            ' the band behind Section5.
            Return Me.ReportDefinition.Sections(12)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section24() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 13 carries the highest low-range name, 24. No property uses the numbers 25
            ' through 65, and the next higher name, Section66, sits at index 20.
            Return Me.ReportDefinition.Sections(13)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section11() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 14, directly before Section15 in the collection.
            Return Me.ReportDefinition.Sections(14)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section15() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 15. Section15 is the only property whose name number equals its index; no
            ' other getter in the class follows that relation.
            Return Me.ReportDefinition.Sections(15)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section7() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 16. The neighbouring names sit far apart from it: Section6 is at index 11 and
            ' Section8 at index 18.
            Return Me.ReportDefinition.Sections(16)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section13() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 17, between Section7 and Section8 in collection order.
            Return Me.ReportDefinition.Sections(17)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section8() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 18. Section8 and Section17 (index 19) are the last two of the irregular block
            ' before the regular run that starts at index 20.
            Return Me.ReportDefinition.Sections(18)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section17() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 19, the twentieth section. Bands inserted into the layout after this position
            ' leave indexes 0 to 19 where they are, but shift every property from Section66 onward
            ' onto a different band.
            Return Me.ReportDefinition.Sections(19)
        End Get
    End Property
    
    ''' <summary>
    ''' Start of the longest regular run: 48 properties, Section66 through Section113, at indexes 20
    ''' through 67. Here the index is the name number minus 46.
    ''' </summary>
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section66() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' From Section66 on, the name numbers climb one per index up to Section113 at index
            ' 67, apart from the earlier out-of-order block.
            Return Me.ReportDefinition.Sections(20)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section67() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 21; 67 - 46 = 21 confirms the run's offset.
            Return Me.ReportDefinition.Sections(21)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section68() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 22. Inside this run a property's index can be worked out from its name alone,
            ' unlike the block at indexes 7 to 19.
            Return Me.ReportDefinition.Sections(22)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section69() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 23 (69 - 46).
            Return Me.ReportDefinition.Sections(23)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section70() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 24. Section70 is four names past Section66, just as index 24 is four places
            ' past index 20.
            Return Me.ReportDefinition.Sections(24)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section71() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 25 (71 - 46).
            Return Me.ReportDefinition.Sections(25)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section72() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 26. If one band before this position were removed from the .rpt file, this
            ' getter would return the band now at index 27, which is the one currently behind
            ' Section73.
            Return Me.ReportDefinition.Sections(26)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section73() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 27 (73 - 46).
            Return Me.ReportDefinition.Sections(27)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section74() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 28 (74 - 46).
            Return Me.ReportDefinition.Sections(28)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section75() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 29 (75 - 46), the tenth property of the 48-property run.
            Return Me.ReportDefinition.Sections(29)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section76() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 30 (76 - 46).
            Return Me.ReportDefinition.Sections(30)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section77() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 31 (77 - 46).
            Return Me.ReportDefinition.Sections(31)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section78() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 32 (78 - 46).
            Return Me.ReportDefinition.Sections(32)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section79() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 33 (79 - 46).
            Return Me.ReportDefinition.Sections(33)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section80() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 34. Section80 is the fifteenth property of the run, since 80 - 66 + 1 = 15.
            Return Me.ReportDefinition.Sections(34)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section81() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 35 (81 - 46).
            Return Me.ReportDefinition.Sections(35)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section82() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 36 (82 - 46).
            Return Me.ReportDefinition.Sections(36)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section83() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 37 (83 - 46).
            Return Me.ReportDefinition.Sections(37)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section84() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 38 (84 - 46).
            Return Me.ReportDefinition.Sections(38)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section85() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 39, the fortieth entry of the zero-based collection.
            Return Me.ReportDefinition.Sections(39)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section86() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 40 (86 - 46).
            Return Me.ReportDefinition.Sections(40)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section87() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 41 (87 - 46).
            Return Me.ReportDefinition.Sections(41)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section88() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 42 (88 - 46).
            Return Me.ReportDefinition.Sections(42)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section89() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 43 (89 - 46).
            Return Me.ReportDefinition.Sections(43)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section90() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 44. Section90 is the twenty-fifth property of the run, since 90 - 66 + 1 = 25.
            Return Me.ReportDefinition.Sections(44)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section91() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 45 (91 - 46).
            Return Me.ReportDefinition.Sections(45)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section92() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 46 (92 - 46).
            Return Me.ReportDefinition.Sections(46)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section93() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 47 (93 - 46).
            Return Me.ReportDefinition.Sections(47)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section94() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 48 (94 - 46).
            Return Me.ReportDefinition.Sections(48)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section95() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 49, the fiftieth section. A layout with exactly 50 sections would satisfy this
            ' getter and every earlier one, but none of the later ones.
            Return Me.ReportDefinition.Sections(49)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section96() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 50 (96 - 46).
            Return Me.ReportDefinition.Sections(50)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section97() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 51 (97 - 46).
            Return Me.ReportDefinition.Sections(51)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section98() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 52 (98 - 46).
            Return Me.ReportDefinition.Sections(52)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section99() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 53 (99 - 46).
            Return Me.ReportDefinition.Sections(53)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section100() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 54. The name passes 100 here, but the offset stays 46, since 100 - 46 = 54.
            Return Me.ReportDefinition.Sections(54)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section101() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 55 (101 - 46).
            Return Me.ReportDefinition.Sections(55)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section102() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 56 (102 - 46).
            Return Me.ReportDefinition.Sections(56)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section103() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 57 (103 - 46).
            Return Me.ReportDefinition.Sections(57)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section104() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 58 (104 - 46).
            Return Me.ReportDefinition.Sections(58)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section105() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 59 (105 - 46), the sixtieth section.
            Return Me.ReportDefinition.Sections(59)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section106() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 60 (106 - 46).
            Return Me.ReportDefinition.Sections(60)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section107() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 61 (107 - 46).
            Return Me.ReportDefinition.Sections(61)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section108() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 62 (108 - 46).
            Return Me.ReportDefinition.Sections(62)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section109() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 63 (109 - 46).
            Return Me.ReportDefinition.Sections(63)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section110() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 64 (110 - 46).
            Return Me.ReportDefinition.Sections(64)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section111() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 65 (111 - 46).
            Return Me.ReportDefinition.Sections(65)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section112() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 66 (112 - 46).
            Return Me.ReportDefinition.Sections(66)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section113() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 67, the 48th and last property of the run: 113 - 46 = 67.
            Return Me.ReportDefinition.Sections(67)
        End Get
    End Property
    
    ''' <summary>
    ''' Section14 at index 68 sits far from Section13 (index 17) and Section15 (index 15) in the
    ''' collection, so the names that are nearby in number are not nearby as bands.
    ''' </summary>
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section14() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' After Section113 the names go back to low numbers (Section14, Section16, Section9,
            ' Section10) while the index keeps counting up.
            Return Me.ReportDefinition.Sections(68)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section16() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 69. Section16 is next to Section14 here, while Section15 is back at index 15.
            Return Me.ReportDefinition.Sections(69)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section9() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 70. Section9 comes second to last, after every name from 66 to 113.
            Return Me.ReportDefinition.Sections(70)
        End Get
    End Property
    
    ''' <summary>
    ''' Last of the 72 section properties. Together they cover indexes 0 through 71 with no gaps and
    ''' no index used twice, so each of the first 72 bands is reached by exactly one property.
    ''' </summary>
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section10() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 71 is the last one used, so the layout must have at least 72 sections. With
            ' fewer sections, this getter and any past the end fail at runtime, while the earlier
            ' ones keep working.
            Return Me.ReportDefinition.Sections(71)
        End Get
    End Property
    
    ''' <summary>
    ''' Parameter indexes count from 0 in DataDefinition.ParameterFields, a separate collection from
    ''' ReportDefinition.Sections. They are independent of the section indexes and do not continue
    ''' from them.
    ''' </summary>
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Sort() As CrystalDecisions.Shared.IParameterField
        Get
            ' Parameter properties are positional too: each returns the field at a fixed index of
            ' ParameterFields. If parameters are reordered in the .rpt file, a value meant for one
            ' option lands on another. For example, swapping the fields at indexes 8 and 9 would
            ' send the value meant for Parameter_noblank to the field behind Parameter_birthdate.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_S() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 1, between Parameter_Sort and Parameter_sphone. The same positional rule
            ' applies.
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_sphone() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 2, the third parameter field.
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_sage() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 3, the fourth parameter field.
            Return Me.DataDefinition.ParameterFields(3)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_attend() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 4. Like every parameter getter, it returns the field object rather than a
            ' value. The property only decides which field is reached, and that depends on the
            ' index alone.
            Return Me.DataDefinition.ParameterFields(4)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_balance() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 5, the sixth parameter field.
            Return Me.DataDefinition.ParameterFields(5)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_aphone() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 6, the seventh parameter field.
            Return Me.DataDefinition.ParameterFields(6)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_snotes() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 7, immediately before Parameter_noblank. Removing this field from the .rpt
            ' file would make this getter return the field now reached through Parameter_noblank.
            Return Me.DataDefinition.ParameterFields(7)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_noblank() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 8. Callers setting this option through the property depend on the .rpt file
            ' keeping the field in ninth place.
            Return Me.DataDefinition.ParameterFields(8)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_birthdate() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 9, the tenth parameter field, directly after Parameter_noblank.
            Return Me.DataDefinition.ParameterFields(9)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_grade() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 10, the eleventh parameter field.
            Return Me.DataDefinition.ParameterFields(10)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_allergy() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 11, the twelfth parameter field.
            Return Me.DataDefinition.ParameterFields(11)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_aname() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 12, the thirteenth parameter field.
            Return Me.DataDefinition.ParameterFields(12)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_acctno() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 13, the fourteenth parameter field.
            Return Me.DataDefinition.ParameterFields(13)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_cnotes() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 14, the second-to-last field that any property reaches.
            Return Me.DataDefinition.ParameterFields(14)
        End Get
    End Property
    
    ''' <summary>
    ''' Last of the 16 parameter properties. Together they cover indexes 0 through 15, with none
    ''' skipped and none used twice.
    ''' </summary>
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_nomax() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 15 is the last parameter used, so the report must define at least 16 parameter
            ' fields. With fewer fields, this getter fails at runtime.
            Return Me.DataDefinition.ParameterFields(15)
        End Get
    End Property
End Class
