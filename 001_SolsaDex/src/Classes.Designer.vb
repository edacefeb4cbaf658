Partial Class Classes
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand13 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Student", -1)
        Dim StuID100 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StuID")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AcctID As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AcctID")
        Dim StuName As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StuName", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim TuitionSel As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TuitionSel")
        Dim Discount As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Discount")
        Dim Enroll As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Enroll", 0)
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand14 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ClRoster", -1)
        Dim StuName_1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StuName")
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Status45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Status")
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Recital As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recital")
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim BirthDate As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("BirthDate")
        Dim StuID As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StuID")
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AcctID_1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AcctID")
        Dim ClRID As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClRID")
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim View69 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("View", 0)
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim StuStatus As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StuStatus", 1)
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Drop As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Drop", 2)
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand15 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("MailCode", -1)
        Dim MailCode23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MailCode")
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Description30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Description", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Add22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Add", 0)
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand16 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ClWaitList", -1)
        Dim WaitID As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("WaitID")
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim StuID_1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StuID")
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim WaitDate As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("WaitDate", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PName As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PName")
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim CName As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CName")
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Phone As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Phone")
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Notes As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notes")
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AcctID_2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AcctID")
        Dim NoteFlg As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NoteFlg", 0)
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim View118 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("View", 1)
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Edit51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit", 2)
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Delete50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delete", 3)
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Enroll_1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Enroll", 4)
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand17 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ClMeasurements", -1)
        Dim StuID_2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StuID")
        Dim StuName_2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StuName")
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Status79 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Status")
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Bust As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Bust")
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Hips As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hips")
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Waist As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Waist")
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Inseam As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Inseam")
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Girth As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Girth")
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Update47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Update", 0)
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim SStatus As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SStatus", 1)
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand18 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ClCostume", -1)
        Dim CostID As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CostID")
        Dim StuID_3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StuID")
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AcctID_3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AcctID")
        Dim VName As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VName", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim CatalogNo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CatalogNo")
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim CostumeName As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CostumeName")
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Color As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Color")
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim VID As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VID")
        Dim PageNo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PageNo")
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Remove As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0)
        Dim Appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AssignedTo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AssignedTo", 1)
        Dim Appearance123 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance125 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance130 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance135 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand19 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ClRecital", -1)
        Dim RecitalName As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RecitalName")
        Dim Appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim RecitalDate As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RecitalDate")
        Dim Appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LineNo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineNo")
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim SongTitle As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SongTitle")
        Dim Appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim SongNo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SongNo")
        Dim Picture As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Picture")
        Dim Appearance142 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Rehearsal As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Rehearsal")
        Dim Appearance143 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance144 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance145 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance146 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance147 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance148 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance149 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance150 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance151 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance152 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance153 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance154 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance155 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand20 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ClAttend", -1)
        Dim StudentName As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StudentName", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance156 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Present As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Present")
        Dim Appearance157 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim StuID_4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StuID")
        Dim Attend As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Attend", 0)
        Dim Appearance158 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance159 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance160 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance162 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance164 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance165 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance166 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand21 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ClAttend1", -1)
        Dim ADate As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ADate")
        Dim Appearance171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Delete63 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delete", 0)
        Dim Appearance173 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance174 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance176 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance177 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance178 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance179 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance180 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance181 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance182 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance183 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance184 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance185 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance258 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Classes))
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance259 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab8 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.btnInactivateAll = New System.Windows.Forms.Button()
        Me.optInactive = New System.Windows.Forms.RadioButton()
        Me.btnDropAll = New System.Windows.Forms.Button()
        Me.btnEMailAccounts = New System.Windows.Forms.Button()
        Me.btnEMailStudents = New System.Windows.Forms.Button()
        Me.btnGroupDone = New System.Windows.Forms.Button()
        Me.btnEnroll = New System.Windows.Forms.Button()
        Me.StudentGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.StudentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_Class = New SolsaDex.DB_Class()
        Me.ClRosterGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ClRosterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.optActive = New System.Windows.Forms.RadioButton()
        Me.GroupGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.MailCodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.lblLoading = New System.Windows.Forms.Label()
        Me.btnPrintWaitList = New System.Windows.Forms.Button()
        Me.btnWaitListAdd = New System.Windows.Forms.Button()
        Me.btnWaitListClear = New System.Windows.Forms.Button()
        Me.WaitListGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ClWaitListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.btnPrintNotes = New System.Windows.Forms.Button()
        Me.btnInsertDate = New System.Windows.Forms.Button()
        Me.Notes = New System.Windows.Forms.TextBox()
        Me.ClassBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label20 = New System.Windows.Forms.Label()
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.btnPrintMeasurementList = New System.Windows.Forms.Button()
        Me.MeasurementGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ClMeasurementsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UltraTabPageControl5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.btnUpdateSizes = New System.Windows.Forms.Button()
        Me.btnAddCostume = New System.Windows.Forms.Button()
        Me.ClCostumeGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ClCostumeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.ClSLen4 = New System.Windows.Forms.TextBox()
        Me.ClSong4 = New System.Windows.Forms.TextBox()
        Me.ClSLen3 = New System.Windows.Forms.TextBox()
        Me.ClSong3 = New System.Windows.Forms.TextBox()
        Me.ClSLen2 = New System.Windows.Forms.TextBox()
        Me.ClSong2 = New System.Windows.Forms.TextBox()
        Me.ClSLen1 = New System.Windows.Forms.TextBox()
        Me.ClSong1 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.RecitalGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ClRecitalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UltraTabPageControl7 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.ClRequirements = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.UltraTabPageControl8 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.btnPrintClassAttend = New System.Windows.Forms.Button()
        Me.AttendFrame = New System.Windows.Forms.GroupBox()
        Me.btnAttendMakeup = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Present = New System.Windows.Forms.ComboBox()
        Me.btnAttendSave = New System.Windows.Forms.Button()
        Me.btnSetAttendDate = New System.Windows.Forms.Button()
        Me.btnClassDateNext = New System.Windows.Forms.Button()
        Me.btnClassDatePrev = New System.Windows.Forms.Button()
        Me.ADate = New System.Windows.Forms.Label()
        Me.StuAttendGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ClAttendBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AttendGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ClAttend1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnEditClass = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.StuIDToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.StuIDToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.ClStart = New System.Windows.Forms.DateTimePicker()
        Me.ClStop = New System.Windows.Forms.DateTimePicker()
        Me.ClCur = New System.Windows.Forms.TextBox()
        Me.ClDescription = New System.Windows.Forms.TextBox()
        Me.ClAvgAge = New System.Windows.Forms.Label()
        Me.ClLAge = New System.Windows.Forms.NumericUpDown()
        Me.ClUAge = New System.Windows.Forms.NumericUpDown()
        Me.ClDay = New System.Windows.Forms.ComboBox()
        Me.ClTch = New System.Windows.Forms.ComboBox()
        Me.ClAst1 = New System.Windows.Forms.ComboBox()
        Me.ClAst2 = New System.Windows.Forms.ComboBox()
        Me.ClAst3 = New System.Windows.Forms.ComboBox()
        Me.ClAst4 = New System.Windows.Forms.ComboBox()
        Me.btnEditSave = New System.Windows.Forms.Button()
        Me.btnEditCancel = New System.Windows.Forms.Button()
        Me.ClLevel = New System.Windows.Forms.MaskedTextBox()
        Me.ClType = New System.Windows.Forms.MaskedTextBox()
        Me.ClKey = New System.Windows.Forms.MaskedTextBox()
        Me.ClRoom = New System.Windows.Forms.ComboBox()
        Me.ClRoomBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TeacherBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnDeleteClass = New System.Windows.Forms.Button()
        Me.btnChargeClass = New System.Windows.Forms.Button()
        Me.btnCreditClass = New System.Windows.Forms.Button()
        Me.btnAddGroup = New System.Windows.Forms.Button()
        Me.btnTeacher = New System.Windows.Forms.Button()
        Me.ClMax = New System.Windows.Forms.TextBox()
        Me.ClTuition = New System.Windows.Forms.TextBox()
        Me.ClRosterTableAdapter = New SolsaDex.DB_ClassTableAdapters.ClRosterTableAdapter()
        Me.btnMainMenu = New System.Windows.Forms.Button()
        Me.ClassTableAdapter = New SolsaDex.DB_ClassTableAdapters.ClassTableAdapter()
        Me.ClWaitListTableAdapter = New SolsaDex.DB_ClassTableAdapters.ClWaitListTableAdapter()
        Me.ClMeasurementsTableAdapter = New SolsaDex.DB_ClassTableAdapters.ClMeasurementsTableAdapter()
        Me.TeacherTableAdapter = New SolsaDex.DB_ClassTableAdapters.TeacherTableAdapter()
        Me.ClRoomTableAdapter = New SolsaDex.DB_ClassTableAdapters.ClRoomTableAdapter()
        Me.ClAttendTableAdapter = New SolsaDex.DB_ClassTableAdapters.ClAttendTableAdapter()
        Me.ClCostumeTableAdapter = New SolsaDex.DB_ClassTableAdapters.ClCostumeTableAdapter()
        Me.StudentTableAdapter = New SolsaDex.DB_ClassTableAdapters.StudentTableAdapter()
        Me.MailCodeTableAdapter = New SolsaDex.DB_ClassTableAdapters.MailCodeTableAdapter()
        Me.ClRecitalTableAdapter = New SolsaDex.DB_ClassTableAdapters.ClRecitalTableAdapter()
        Me.ClAttend1TableAdapter = New SolsaDex.DB_ClassTableAdapters.ClAttend1TableAdapter()
        Me.btnPrintAttend = New System.Windows.Forms.Button()
        Me.btnFindClass = New System.Windows.Forms.Button()
        Me.btnClPrev = New System.Windows.Forms.Button()
        Me.btnClNext = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.SchSession = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SchUserName = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SchDate = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SchTime = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ChkRecital = New System.Windows.Forms.CheckBox()
        Me.ClassOptionsTab = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.StudentGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StudentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_Class, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClRosterGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClRosterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailCodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.WaitListGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClWaitListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.ClassBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl4.SuspendLayout()
        CType(Me.MeasurementGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClMeasurementsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl5.SuspendLayout()
        CType(Me.ClCostumeGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClCostumeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl6.SuspendLayout()
        CType(Me.RecitalGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClRecitalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl7.SuspendLayout()
        Me.UltraTabPageControl8.SuspendLayout()
        Me.AttendFrame.SuspendLayout()
        CType(Me.StuAttendGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClAttendBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AttendGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClAttend1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClLAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClUAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClRoomBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TeacherBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.ClassOptionsTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClassOptionsTab.SuspendLayout()
        Me.SuspendLayout()
        'UltraTabPageControl1
        Me.UltraTabPageControl1.Controls.Add(Me.btnInactivateAll)
        Me.UltraTabPageControl1.Controls.Add(Me.optInactive)
        Me.UltraTabPageControl1.Controls.Add(Me.btnDropAll)
        Me.UltraTabPageControl1.Controls.Add(Me.btnEMailAccounts)
        Me.UltraTabPageControl1.Controls.Add(Me.btnEMailStudents)
        Me.UltraTabPageControl1.Controls.Add(Me.btnGroupDone)
        Me.UltraTabPageControl1.Controls.Add(Me.btnEnroll)
        Me.UltraTabPageControl1.Controls.Add(Me.StudentGrid)
        Me.UltraTabPageControl1.Controls.Add(Me.ClRosterGrid)
        Me.UltraTabPageControl1.Controls.Add(Me.optActive)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupGrid)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(2, 25)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(764, 275)
        'btnInactivateAll
        Me.btnInactivateAll.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnInactivateAll.Location = New System.Drawing.Point(592, 40)
        Me.btnInactivateAll.Name = "btnInactivateAll"
        Me.btnInactivateAll.Size = New System.Drawing.Size(160, 27)
        Me.btnInactivateAll.TabIndex = 179
        Me.btnInactivateAll.TabStop = False
        Me.btnInactivateAll.Text = "Inactivate All Students"
        Me.btnInactivateAll.UseVisualStyleBackColor = False
        'optInactive
        Me.optInactive.AutoSize = True
        Me.optInactive.Location = New System.Drawing.Point(616, 40)
        Me.optInactive.Name = "optInactive"
        Me.optInactive.Size = New System.Drawing.Size(134, 21)
        Me.optInactive.TabIndex = 178
        Me.optInactive.TabStop = True
        Me.optInactive.Text = "Inactive Students"
        Me.optInactive.UseVisualStyleBackColor = True
        Me.optInactive.Visible = False
        'btnDropAll
        Me.btnDropAll.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnDropAll.Location = New System.Drawing.Point(624, 8)
        Me.btnDropAll.Name = "btnDropAll"
        Me.btnDropAll.Size = New System.Drawing.Size(128, 27)
        Me.btnDropAll.TabIndex = 176
        Me.btnDropAll.TabStop = False
        Me.btnDropAll.Text = "Drop All Students"
        Me.btnDropAll.UseVisualStyleBackColor = False
        'btnEMailAccounts
        Me.btnEMailAccounts.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnEMailAccounts.Location = New System.Drawing.Point(472, 40)
        Me.btnEMailAccounts.Name = "btnEMailAccounts"
        Me.btnEMailAccounts.Size = New System.Drawing.Size(114, 27)
        Me.btnEMailAccounts.TabIndex = 172
        Me.btnEMailAccounts.TabStop = False
        Me.btnEMailAccounts.Text = "EMail Accounts"
        Me.btnEMailAccounts.UseVisualStyleBackColor = False
        'btnEMailStudents
        Me.btnEMailStudents.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnEMailStudents.Location = New System.Drawing.Point(472, 72)
        Me.btnEMailStudents.Name = "btnEMailStudents"
        Me.btnEMailStudents.Size = New System.Drawing.Size(112, 27)
        Me.btnEMailStudents.TabIndex = 171
        Me.btnEMailStudents.TabStop = False
        Me.btnEMailStudents.Text = "EMail Students"
        Me.btnEMailStudents.UseVisualStyleBackColor = False
        'btnGroupDone
        Me.btnGroupDone.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnGroupDone.Location = New System.Drawing.Point(572, 184)
        Me.btnGroupDone.Name = "btnGroupDone"
        Me.btnGroupDone.Size = New System.Drawing.Size(75, 27)
        Me.btnGroupDone.TabIndex = 175
        Me.btnGroupDone.TabStop = False
        Me.btnGroupDone.Text = "Done"
        Me.btnGroupDone.UseVisualStyleBackColor = False
        Me.btnGroupDone.Visible = False
        'btnEnroll
        Me.btnEnroll.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnEnroll.Location = New System.Drawing.Point(472, 8)
        Me.btnEnroll.Name = "btnEnroll"
        Me.btnEnroll.Size = New System.Drawing.Size(114, 27)
        Me.btnEnroll.TabIndex = 173
        Me.btnEnroll.TabStop = False
        Me.btnEnroll.Text = "Enroll Students"
        Me.btnEnroll.UseVisualStyleBackColor = False
        'StudentGrid
        Me.StudentGrid.DataSource = Me.StudentBindingSource
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.StudentGrid.DisplayLayout.Appearance = Appearance1
        Me.StudentGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        StuID100.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        StuID100.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        StuID100.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance2.TextHAlignAsString = "Center"
        StuID100.Header.Appearance = Appearance2
        StuID100.Header.VisiblePosition = 2
        StuID100.Hidden = True
        AcctID.Header.VisiblePosition = 3
        AcctID.Hidden = True
        StuName.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        StuName.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        StuName.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance3.TextHAlignAsString = "Center"
        StuName.Header.Appearance = Appearance3
        StuName.Header.Caption = "Student Name"
        StuName.Header.VisiblePosition = 1
        StuName.Width = 200
        TuitionSel.Header.VisiblePosition = 4
        TuitionSel.Hidden = True
        Discount.Header.VisiblePosition = 5
        Discount.Hidden = True
        Enroll.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        Enroll.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance4.TextHAlignAsString = "Center"
        Enroll.CellButtonAppearance = Appearance4
        Enroll.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance5.TextHAlignAsString = "Center"
        Enroll.Header.Appearance = Appearance5
        Enroll.Header.Caption = ""
        Enroll.Header.VisiblePosition = 0
        Enroll.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        Enroll.NullText = "Enroll"
        Enroll.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        Enroll.Width = 61
        UltraGridBand13.Columns.AddRange(New Object() {StuID100, AcctID, StuName, TuitionSel, Discount, Enroll})
        Me.StudentGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand13)
        Me.StudentGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StudentGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.StudentGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance6.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance6.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance6.BorderColor = System.Drawing.SystemColors.Window
        Me.StudentGrid.DisplayLayout.GroupByBox.Appearance = Appearance6
        Appearance7.ForeColor = System.Drawing.SystemColors.GrayText
        Me.StudentGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance7
        Me.StudentGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StudentGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance8.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance8.BackColor2 = System.Drawing.SystemColors.Control
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance8.ForeColor = System.Drawing.SystemColors.GrayText
        Me.StudentGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance8
        Me.StudentGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.StudentGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance9.BackColor = System.Drawing.SystemColors.Window
        Appearance9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StudentGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.SystemColors.Highlight
        Appearance10.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.StudentGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance10
        Me.StudentGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.WithinBand
        Me.StudentGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.StudentGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.StudentGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Me.StudentGrid.DisplayLayout.Override.CardAreaAppearance = Appearance11
        Appearance12.BorderColor = System.Drawing.Color.Silver
        Appearance12.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.StudentGrid.DisplayLayout.Override.CellAppearance = Appearance12
        Me.StudentGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.StudentGrid.DisplayLayout.Override.CellPadding = 0
        Appearance13.BackColor = System.Drawing.SystemColors.Control
        Appearance13.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance13.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance13.BorderColor = System.Drawing.SystemColors.Window
        Me.StudentGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance13
        Appearance14.TextHAlignAsString = "Left"
        Me.StudentGrid.DisplayLayout.Override.HeaderAppearance = Appearance14
        Me.StudentGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.StudentGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Appearance15.BorderColor = System.Drawing.Color.Silver
        Me.StudentGrid.DisplayLayout.Override.RowAppearance = Appearance15
        Me.StudentGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.StudentGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance16
        Me.StudentGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Both
        Me.StudentGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.StudentGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.StudentGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.StudentGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StudentGrid.Location = New System.Drawing.Point(472, 64)
        Me.StudentGrid.Name = "StudentGrid"
        Me.StudentGrid.Size = New System.Drawing.Size(280, 208)
        Me.StudentGrid.TabIndex = 40
        Me.StudentGrid.Visible = False
        'StudentBindingSource
        Me.StudentBindingSource.DataMember = "Student"
        Me.StudentBindingSource.DataSource = Me.DB_Class
        'DB_Class
        Me.DB_Class.DataSetName = "DB_Class"
        Me.DB_Class.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'ClRosterGrid
        Me.ClRosterGrid.DataSource = Me.ClRosterBindingSource
        Appearance17.BackColor = System.Drawing.SystemColors.Window
        Appearance17.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClRosterGrid.DisplayLayout.Appearance = Appearance17
        Me.ClRosterGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        StuName_1.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        StuName_1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        StuName_1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance18.TextHAlignAsString = "Center"
        StuName_1.Header.Appearance = Appearance18
        StuName_1.Header.Caption = "Student Name"
        StuName_1.Header.VisiblePosition = 3
        StuName_1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        StuName_1.Width = 172
        Status45.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.Edit
        Appearance19.TextHAlignAsString = "Center"
        Status45.Header.Appearance = Appearance19
        Status45.Header.VisiblePosition = 4
        Status45.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Status45.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
        Status45.Width = 69
        Appearance20.TextHAlignAsString = "Center"
        Recital.CellAppearance = Appearance20
        Recital.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance21.TextHAlignAsString = "Center"
        Recital.Header.Appearance = Appearance21
        Recital.Header.VisiblePosition = 7
        Recital.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Recital.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        Recital.Width = 59
        BirthDate.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        BirthDate.Header.VisiblePosition = 8
        BirthDate.Hidden = True
        BirthDate.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        StuID.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        StuID.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        StuID.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance22.TextHAlignAsString = "Center"
        StuID.Header.Appearance = Appearance22
        StuID.Header.VisiblePosition = 1
        StuID.Hidden = True
        StuID.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        AcctID_1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        AcctID_1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        AcctID_1.Header.VisiblePosition = 5
        AcctID_1.Hidden = True
        AcctID_1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClRID.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        ClRID.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        ClRID.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance23.TextHAlignAsString = "Center"
        ClRID.Header.Appearance = Appearance23
        ClRID.Header.VisiblePosition = 2
        ClRID.Hidden = True
        ClRID.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        View69.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        View69.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance24.TextHAlignAsString = "Center"
        View69.CellButtonAppearance = Appearance24
        View69.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance25.TextHAlignAsString = "Center"
        View69.Header.Appearance = Appearance25
        View69.Header.Caption = ""
        View69.Header.VisiblePosition = 0
        View69.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        View69.NullText = "View"
        View69.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        View69.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        View69.Width = 52
        StuStatus.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        StuStatus.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance26.TextHAlignAsString = "Center"
        StuStatus.Header.Appearance = Appearance26
        StuStatus.Header.Caption = "Status"
        StuStatus.Header.VisiblePosition = 6
        StuStatus.Hidden = True
        StuStatus.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        StuStatus.Width = 53
        Drop.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        Drop.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance27.TextHAlignAsString = "Center"
        Drop.CellButtonAppearance = Appearance27
        Drop.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Drop.Header.Caption = ""
        Drop.Header.VisiblePosition = 9
        Drop.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        Drop.NullText = "Drop"
        Drop.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Drop.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        Drop.Width = 53
        UltraGridBand14.Columns.AddRange(New Object() {StuName_1, Status45, Recital, BirthDate, StuID, AcctID_1, ClRID, View69, StuStatus, Drop})
        Me.ClRosterGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand14)
        Me.ClRosterGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ClRosterGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.ClRosterGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance28.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance28.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance28.BorderColor = System.Drawing.SystemColors.Window
        Me.ClRosterGrid.DisplayLayout.GroupByBox.Appearance = Appearance28
        Appearance29.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ClRosterGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance29
        Me.ClRosterGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ClRosterGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance30.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance30.BackColor2 = System.Drawing.SystemColors.Control
        Appearance30.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance30.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ClRosterGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance30
        Me.ClRosterGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ClRosterGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance31.BackColor = System.Drawing.SystemColors.Window
        Appearance31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ClRosterGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance31
        Appearance32.BackColor = System.Drawing.SystemColors.Highlight
        Appearance32.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ClRosterGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance32
        Me.ClRosterGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.WithinBand
        Me.ClRosterGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.ClRosterGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ClRosterGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance33.BackColor = System.Drawing.SystemColors.Window
        Me.ClRosterGrid.DisplayLayout.Override.CardAreaAppearance = Appearance33
        Appearance34.BorderColor = System.Drawing.Color.Silver
        Appearance34.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ClRosterGrid.DisplayLayout.Override.CellAppearance = Appearance34
        Me.ClRosterGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ClRosterGrid.DisplayLayout.Override.CellPadding = 0
        Appearance35.BackColor = System.Drawing.SystemColors.Control
        Appearance35.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance35.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance35.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance35.BorderColor = System.Drawing.SystemColors.Window
        Me.ClRosterGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance35
        Appearance36.TextHAlignAsString = "Left"
        Me.ClRosterGrid.DisplayLayout.Override.HeaderAppearance = Appearance36
        Me.ClRosterGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ClRosterGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance37.BackColor = System.Drawing.SystemColors.Window
        Appearance37.BorderColor = System.Drawing.Color.Silver
        Me.ClRosterGrid.DisplayLayout.Override.RowAppearance = Appearance37
        Me.ClRosterGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance38.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClRosterGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance38
        Me.ClRosterGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Both
        Me.ClRosterGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ClRosterGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ClRosterGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ClRosterGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClRosterGrid.Location = New System.Drawing.Point(8, 8)
        Me.ClRosterGrid.Name = "ClRosterGrid"
        Me.ClRosterGrid.Size = New System.Drawing.Size(424, 256)
        Me.ClRosterGrid.TabIndex = 39
        Me.ClRosterGrid.Text = "Class Roster"
        'ClRosterBindingSource
        Me.ClRosterBindingSource.DataMember = "ClRoster"
        Me.ClRosterBindingSource.DataSource = Me.DB_Class
        'optActive
        Me.optActive.AutoSize = True
        Me.optActive.Location = New System.Drawing.Point(488, 40)
        Me.optActive.Name = "optActive"
        Me.optActive.Size = New System.Drawing.Size(124, 21)
        Me.optActive.TabIndex = 177
        Me.optActive.TabStop = True
        Me.optActive.Text = "Active Students"
        Me.optActive.UseVisualStyleBackColor = True
        Me.optActive.Visible = False
        'GroupGrid
        Me.GroupGrid.DataSource = Me.MailCodeBindingSource
        Appearance39.BackColor = System.Drawing.SystemColors.Window
        Appearance39.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.GroupGrid.DisplayLayout.Appearance = Appearance39
        Me.GroupGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        MailCode23.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance40.TextHAlignAsString = "Center"
        MailCode23.CellAppearance = Appearance40
        MailCode23.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance41.TextHAlignAsString = "Center"
        MailCode23.Header.Appearance = Appearance41
        MailCode23.Header.Caption = "Code"
        MailCode23.Header.VisiblePosition = 0
        MailCode23.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        MailCode23.Width = 61
        Description30.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Description30.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance42.TextHAlignAsString = "Center"
        Description30.Header.Appearance = Appearance42
        Description30.Header.VisiblePosition = 1
        Description30.Width = 140
        Add22.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        Add22.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance43.TextHAlignAsString = "Center"
        Add22.CellButtonAppearance = Appearance43
        Add22.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance44.TextHAlignAsString = "Center"
        Add22.Header.Appearance = Appearance44
        Add22.Header.Caption = ""
        Add22.Header.VisiblePosition = 2
        Add22.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        Add22.NullText = "Add"
        Add22.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Add22.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        Add22.Width = 60
        UltraGridBand15.Columns.AddRange(New Object() {MailCode23, Description30, Add22})
        UltraGridBand15.MaxRows = 6
        Me.GroupGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand15)
        Me.GroupGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GroupGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.GroupGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance45.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance45.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance45.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance45.BorderColor = System.Drawing.SystemColors.Window
        Me.GroupGrid.DisplayLayout.GroupByBox.Appearance = Appearance45
        Appearance46.ForeColor = System.Drawing.SystemColors.GrayText
        Me.GroupGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance46
        Me.GroupGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GroupGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance47.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance47.BackColor2 = System.Drawing.SystemColors.Control
        Appearance47.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance47.ForeColor = System.Drawing.SystemColors.GrayText
        Me.GroupGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance47
        Me.GroupGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.GroupGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance48.BackColor = System.Drawing.SystemColors.Window
        Appearance48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance48
        Appearance49.BackColor = System.Drawing.SystemColors.Highlight
        Appearance49.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.GroupGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance49
        Me.GroupGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.WithinBand
        Me.GroupGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.GroupGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.GroupGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance50.BackColor = System.Drawing.SystemColors.Window
        Me.GroupGrid.DisplayLayout.Override.CardAreaAppearance = Appearance50
        Appearance51.BorderColor = System.Drawing.Color.Silver
        Appearance51.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.GroupGrid.DisplayLayout.Override.CellAppearance = Appearance51
        Me.GroupGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.GroupGrid.DisplayLayout.Override.CellPadding = 0
        Appearance52.BackColor = System.Drawing.SystemColors.Control
        Appearance52.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance52.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance52.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance52.BorderColor = System.Drawing.SystemColors.Window
        Me.GroupGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance52
        Appearance53.TextHAlignAsString = "Left"
        Me.GroupGrid.DisplayLayout.Override.HeaderAppearance = Appearance53
        Me.GroupGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.GroupGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance54.BackColor = System.Drawing.SystemColors.Window
        Appearance54.BorderColor = System.Drawing.Color.Silver
        Me.GroupGrid.DisplayLayout.Override.RowAppearance = Appearance54
        Me.GroupGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance55.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance55
        Me.GroupGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Both
        Me.GroupGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GroupGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GroupGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.GroupGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupGrid.Location = New System.Drawing.Point(472, 8)
        Me.GroupGrid.Name = "GroupGrid"
        Me.GroupGrid.Size = New System.Drawing.Size(280, 170)
        Me.GroupGrid.TabIndex = 174
        Me.GroupGrid.Text = "Add Mail Code to Active Students"
        Me.GroupGrid.Visible = False
        'MailCodeBindingSource
        Me.MailCodeBindingSource.DataMember = "MailCode"
        Me.MailCodeBindingSource.DataSource = Me.DB_Class
        'UltraTabPageControl2
        Me.UltraTabPageControl2.Controls.Add(Me.lblLoading)
        Me.UltraTabPageControl2.Controls.Add(Me.btnPrintWaitList)
        Me.UltraTabPageControl2.Controls.Add(Me.btnWaitListAdd)
        Me.UltraTabPageControl2.Controls.Add(Me.btnWaitListClear)
        Me.UltraTabPageControl2.Controls.Add(Me.WaitListGrid)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(764, 275)
        'lblLoading
        Me.lblLoading.BackColor = System.Drawing.SystemColors.Info
        Me.lblLoading.Location = New System.Drawing.Point(392, 216)
        Me.lblLoading.Name = "lblLoading"
        Me.lblLoading.Size = New System.Drawing.Size(160, 24)
        Me.lblLoading.TabIndex = 9
        Me.lblLoading.Text = "Loading Report . . ."
        Me.lblLoading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLoading.Visible = False
        'btnPrintWaitList
        Me.btnPrintWaitList.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnPrintWaitList.Location = New System.Drawing.Point(416, 232)
        Me.btnPrintWaitList.Name = "btnPrintWaitList"
        Me.btnPrintWaitList.Size = New System.Drawing.Size(105, 27)
        Me.btnPrintWaitList.TabIndex = 4
        Me.btnPrintWaitList.Text = "Print Wait List"
        Me.btnPrintWaitList.UseVisualStyleBackColor = False
        'btnWaitListAdd
        Me.btnWaitListAdd.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnWaitListAdd.Location = New System.Drawing.Point(528, 232)
        Me.btnWaitListAdd.Name = "btnWaitListAdd"
        Me.btnWaitListAdd.Size = New System.Drawing.Size(96, 27)
        Me.btnWaitListAdd.TabIndex = 2
        Me.btnWaitListAdd.Text = "Add Student"
        Me.btnWaitListAdd.UseVisualStyleBackColor = False
        'btnWaitListClear
        Me.btnWaitListClear.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnWaitListClear.Location = New System.Drawing.Point(632, 232)
        Me.btnWaitListClear.Name = "btnWaitListClear"
        Me.btnWaitListClear.Size = New System.Drawing.Size(112, 27)
        Me.btnWaitListClear.TabIndex = 3
        Me.btnWaitListClear.Text = "Clear Wait List"
        Me.btnWaitListClear.UseVisualStyleBackColor = False
        'WaitListGrid
        Me.WaitListGrid.DataSource = Me.ClWaitListBindingSource
        Appearance56.BackColor = System.Drawing.SystemColors.Window
        Appearance56.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.WaitListGrid.DisplayLayout.Appearance = Appearance56
        Me.WaitListGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        WaitID.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        WaitID.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance57.TextHAlignAsString = "Center"
        WaitID.Header.Appearance = Appearance57
        WaitID.Header.VisiblePosition = 2
        WaitID.Hidden = True
        StuID_1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        StuID_1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance58.TextHAlignAsString = "Center"
        StuID_1.Header.Appearance = Appearance58
        StuID_1.Header.VisiblePosition = 3
        StuID_1.Hidden = True
        WaitDate.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance59.TextHAlignAsString = "Right"
        WaitDate.CellAppearance = Appearance59
        WaitDate.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance60.TextHAlignAsString = "Center"
        WaitDate.Header.Appearance = Appearance60
        WaitDate.Header.Caption = "Date"
        WaitDate.Header.VisiblePosition = 4
        WaitDate.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Date
        WaitDate.Width = 80
        PName.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        PName.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance61.TextHAlignAsString = "Center"
        PName.Header.Appearance = Appearance61
        PName.Header.Caption = "Account Name"
        PName.Header.VisiblePosition = 6
        PName.Width = 147
        CName.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        CName.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance62.TextHAlignAsString = "Center"
        CName.Header.Appearance = Appearance62
        CName.Header.Caption = "Student Name"
        CName.Header.VisiblePosition = 5
        CName.Width = 147
        Phone.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance63.TextHAlignAsString = "Right"
        Phone.CellAppearance = Appearance63
        Phone.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance64.TextHAlignAsString = "Center"
        Phone.Header.Appearance = Appearance64
        Phone.Header.VisiblePosition = 7
        Phone.Width = 97
        Notes.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Notes.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance65.TextHAlignAsString = "Center"
        Notes.Header.Appearance = Appearance65
        Notes.Header.VisiblePosition = 9
        Notes.Hidden = True
        AcctID_2.Header.VisiblePosition = 8
        AcctID_2.Hidden = True
        AcctID_2.Width = 63
        NoteFlg.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance66.ImageHAlign = Infragistics.Win.HAlign.Center
        Appearance66.TextHAlignAsString = "Center"
        NoteFlg.CellAppearance = Appearance66
        NoteFlg.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance67.TextHAlignAsString = "Center"
        NoteFlg.Header.Appearance = Appearance67
        NoteFlg.Header.Caption = "Note"
        NoteFlg.Header.VisiblePosition = 10
        NoteFlg.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        NoteFlg.Width = 44
        View118.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        View118.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance68.TextHAlignAsString = "Center"
        View118.CellButtonAppearance = Appearance68
        View118.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance69.TextHAlignAsString = "Center"
        View118.Header.Appearance = Appearance69
        View118.Header.Caption = ""
        View118.Header.VisiblePosition = 0
        View118.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        View118.NullText = "View"
        View118.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        View118.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        View118.Width = 54
        Edit51.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        Edit51.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance70.TextHAlignAsString = "Center"
        Edit51.CellButtonAppearance = Appearance70
        Edit51.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance71.TextHAlignAsString = "Center"
        Edit51.Header.Appearance = Appearance71
        Edit51.Header.Caption = ""
        Edit51.Header.VisiblePosition = 11
        Edit51.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        Edit51.NullText = "Edit"
        Edit51.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Edit51.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        Edit51.Width = 48
        Delete50.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        Delete50.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance72.TextHAlignAsString = "Center"
        Delete50.CellButtonAppearance = Appearance72
        Delete50.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance73.TextHAlignAsString = "Center"
        Delete50.Header.Appearance = Appearance73
        Delete50.Header.Caption = ""
        Delete50.Header.VisiblePosition = 12
        Delete50.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        Delete50.NullText = "Delete"
        Delete50.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Delete50.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        Delete50.Width = 60
        Enroll_1.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        Enroll_1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance74.TextHAlignAsString = "Center"
        Enroll_1.CellButtonAppearance = Appearance74
        Enroll_1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Enroll_1.Header.Caption = ""
        Enroll_1.Header.VisiblePosition = 1
        Enroll_1.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        Enroll_1.NullText = "Enroll"
        Enroll_1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Enroll_1.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        Enroll_1.Width = 56
        UltraGridBand16.Columns.AddRange(New Object() {WaitID, StuID_1, WaitDate, PName, CName, Phone, Notes, AcctID_2, NoteFlg, View118, Edit51, Delete50, Enroll_1})
        Me.WaitListGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand16)
        Me.WaitListGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.WaitListGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.WaitListGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance75.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance75.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance75.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance75.BorderColor = System.Drawing.SystemColors.Window
        Me.WaitListGrid.DisplayLayout.GroupByBox.Appearance = Appearance75
        Appearance76.ForeColor = System.Drawing.SystemColors.GrayText
        Me.WaitListGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance76
        Me.WaitListGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.WaitListGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance77.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance77.BackColor2 = System.Drawing.SystemColors.Control
        Appearance77.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance77.ForeColor = System.Drawing.SystemColors.GrayText
        Me.WaitListGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance77
        Me.WaitListGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.WaitListGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance78.BackColor = System.Drawing.SystemColors.Window
        Appearance78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.WaitListGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance78
        Appearance79.BackColor = System.Drawing.SystemColors.Highlight
        Appearance79.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.WaitListGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance79
        Me.WaitListGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.WithinBand
        Me.WaitListGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.WaitListGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.WaitListGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance80.BackColor = System.Drawing.SystemColors.Window
        Me.WaitListGrid.DisplayLayout.Override.CardAreaAppearance = Appearance80
        Appearance81.BorderColor = System.Drawing.Color.Silver
        Appearance81.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.WaitListGrid.DisplayLayout.Override.CellAppearance = Appearance81
        Me.WaitListGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.WaitListGrid.DisplayLayout.Override.CellPadding = 0
        Appearance82.BackColor = System.Drawing.SystemColors.Control
        Appearance82.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance82.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance82.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance82.BorderColor = System.Drawing.SystemColors.Window
        Me.WaitListGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance82
        Appearance83.TextHAlignAsString = "Left"
        Me.WaitListGrid.DisplayLayout.Override.HeaderAppearance = Appearance83
        Me.WaitListGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.WaitListGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance84.BackColor = System.Drawing.SystemColors.Window
        Appearance84.BorderColor = System.Drawing.Color.Silver
        Me.WaitListGrid.DisplayLayout.Override.RowAppearance = Appearance84
        Me.WaitListGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance85.BackColor = System.Drawing.SystemColors.ControlLight
        Me.WaitListGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance85
        Me.WaitListGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Both
        Me.WaitListGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.WaitListGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.WaitListGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.WaitListGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WaitListGrid.Location = New System.Drawing.Point(8, 8)
        Me.WaitListGrid.Name = "WaitListGrid"
        Me.WaitListGrid.Size = New System.Drawing.Size(752, 208)
        Me.WaitListGrid.TabIndex = 1
        Me.WaitListGrid.Text = "Class Wait List"
        'ClWaitListBindingSource
        Me.ClWaitListBindingSource.DataMember = "ClWaitList"
        Me.ClWaitListBindingSource.DataSource = Me.DB_Class
        'UltraTabPageControl3
        Me.UltraTabPageControl3.Controls.Add(Me.btnPrintNotes)
        Me.UltraTabPageControl3.Controls.Add(Me.btnInsertDate)
        Me.UltraTabPageControl3.Controls.Add(Me.Notes)
        Me.UltraTabPageControl3.Controls.Add(Me.Label20)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(764, 275)
        'btnPrintNotes
        Me.btnPrintNotes.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnPrintNotes.Location = New System.Drawing.Point(608, 56)
        Me.btnPrintNotes.Name = "btnPrintNotes"
        Me.btnPrintNotes.Size = New System.Drawing.Size(88, 27)
        Me.btnPrintNotes.TabIndex = 35
        Me.btnPrintNotes.Text = "Print Notes"
        Me.btnPrintNotes.UseVisualStyleBackColor = False
        'btnInsertDate
        Me.btnInsertDate.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnInsertDate.Location = New System.Drawing.Point(608, 24)
        Me.btnInsertDate.Name = "btnInsertDate"
        Me.btnInsertDate.Size = New System.Drawing.Size(88, 27)
        Me.btnInsertDate.TabIndex = 34
        Me.btnInsertDate.Text = "Insert Date"
        Me.btnInsertDate.UseVisualStyleBackColor = False
        'Notes
        Me.Notes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClassBindingSource, "Notes", True))
        Me.Notes.Location = New System.Drawing.Point(16, 24)
        Me.Notes.Multiline = True
        Me.Notes.Name = "Notes"
        Me.Notes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Notes.Size = New System.Drawing.Size(584, 216)
        Me.Notes.TabIndex = 33
        'ClassBindingSource
        Me.ClassBindingSource.DataMember = "Class"
        Me.ClassBindingSource.DataSource = Me.DB_Class
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(16, 8)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(83, 17)
        Me.Label20.TabIndex = 33
        Me.Label20.Text = "Class Notes"
        'UltraTabPageControl4
        Me.UltraTabPageControl4.Controls.Add(Me.btnPrintMeasurementList)
        Me.UltraTabPageControl4.Controls.Add(Me.MeasurementGrid)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(764, 275)
        'btnPrintMeasurementList
        Me.btnPrintMeasurementList.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnPrintMeasurementList.Location = New System.Drawing.Point(600, 224)
        Me.btnPrintMeasurementList.Name = "btnPrintMeasurementList"
        Me.btnPrintMeasurementList.Size = New System.Drawing.Size(128, 43)
        Me.btnPrintMeasurementList.TabIndex = 36
        Me.btnPrintMeasurementList.Text = "Print Measurement List"
        Me.btnPrintMeasurementList.UseVisualStyleBackColor = False
        'MeasurementGrid
        Me.MeasurementGrid.DataSource = Me.ClMeasurementsBindingSource
        Appearance86.BackColor = System.Drawing.SystemColors.Window
        Appearance86.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.MeasurementGrid.DisplayLayout.Appearance = Appearance86
        Me.MeasurementGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        StuID_2.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        StuID_2.Header.VisiblePosition = 0
        StuID_2.Hidden = True
        StuID_2.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        StuName_2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        StuName_2.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance87.TextHAlignAsString = "Center"
        StuName_2.Header.Appearance = Appearance87
        StuName_2.Header.Caption = "Student Name"
        StuName_2.Header.VisiblePosition = 2
        StuName_2.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        StuName_2.Width = 148
        Status79.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Status79.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance88.TextHAlignAsString = "Center"
        Status79.Header.Appearance = Appearance88
        Status79.Header.VisiblePosition = 3
        Status79.Hidden = True
        Status79.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Appearance89.TextHAlignAsString = "Right"
        Bust.CellAppearance = Appearance89
        Bust.Format = "#0.00"
        Appearance90.TextHAlignAsString = "Center"
        Bust.Header.Appearance = Appearance90
        Bust.Header.VisiblePosition = 5
        Bust.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Appearance91.TextHAlignAsString = "Right"
        Hips.CellAppearance = Appearance91
        Hips.Format = "#0.00"
        Appearance92.TextHAlignAsString = "Center"
        Hips.Header.Appearance = Appearance92
        Hips.Header.VisiblePosition = 7
        Hips.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Appearance93.TextHAlignAsString = "Right"
        Waist.CellAppearance = Appearance93
        Waist.Format = "#0.00"
        Appearance94.TextHAlignAsString = "Center"
        Waist.Header.Appearance = Appearance94
        Waist.Header.VisiblePosition = 6
        Waist.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Appearance95.TextHAlignAsString = "Right"
        Inseam.CellAppearance = Appearance95
        Inseam.Format = "#0.00"
        Appearance96.TextHAlignAsString = "Center"
        Inseam.Header.Appearance = Appearance96
        Inseam.Header.VisiblePosition = 8
        Inseam.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Appearance97.TextHAlignAsString = "Right"
        Girth.CellAppearance = Appearance97
        Girth.Format = "#0.00"
        Appearance98.TextHAlignAsString = "Center"
        Girth.Header.Appearance = Appearance98
        Girth.Header.VisiblePosition = 9
        Girth.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Update47.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        Update47.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance99.TextHAlignAsString = "Center"
        Update47.CellButtonAppearance = Appearance99
        Update47.Header.Caption = ""
        Update47.Header.VisiblePosition = 1
        Update47.Hidden = True
        Update47.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        Update47.NullText = "Update"
        Update47.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Update47.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        Update47.Width = 60
        SStatus.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance100.TextVAlignAsString = "Middle"
        SStatus.CellAppearance = Appearance100
        SStatus.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance101.TextHAlignAsString = "Center"
        SStatus.Header.Appearance = Appearance101
        SStatus.Header.Caption = "Status"
        SStatus.Header.VisiblePosition = 4
        SStatus.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        SStatus.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        SStatus.Width = 68
        UltraGridBand17.Columns.AddRange(New Object() {StuID_2, StuName_2, Status79, Bust, Hips, Waist, Inseam, Girth, Update47, SStatus})
        Me.MeasurementGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand17)
        Me.MeasurementGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.MeasurementGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.MeasurementGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance102.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance102.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance102.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance102.BorderColor = System.Drawing.SystemColors.Window
        Me.MeasurementGrid.DisplayLayout.GroupByBox.Appearance = Appearance102
        Appearance103.ForeColor = System.Drawing.SystemColors.GrayText
        Me.MeasurementGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance103
        Me.MeasurementGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.MeasurementGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance104.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance104.BackColor2 = System.Drawing.SystemColors.Control
        Appearance104.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance104.ForeColor = System.Drawing.SystemColors.GrayText
        Me.MeasurementGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance104
        Me.MeasurementGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.MeasurementGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance105.BackColor = System.Drawing.SystemColors.Window
        Appearance105.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MeasurementGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance105
        Appearance106.BackColor = System.Drawing.SystemColors.Highlight
        Appearance106.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.MeasurementGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance106
        Me.MeasurementGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.WithinBand
        Me.MeasurementGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.MeasurementGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.MeasurementGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance107.BackColor = System.Drawing.SystemColors.Window
        Me.MeasurementGrid.DisplayLayout.Override.CardAreaAppearance = Appearance107
        Appearance108.BorderColor = System.Drawing.Color.Silver
        Appearance108.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.MeasurementGrid.DisplayLayout.Override.CellAppearance = Appearance108
        Me.MeasurementGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.MeasurementGrid.DisplayLayout.Override.CellPadding = 0
        Appearance109.BackColor = System.Drawing.SystemColors.Control
        Appearance109.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance109.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance109.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance109.BorderColor = System.Drawing.SystemColors.Window
        Me.MeasurementGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance109
        Appearance110.TextHAlignAsString = "Left"
        Me.MeasurementGrid.DisplayLayout.Override.HeaderAppearance = Appearance110
        Me.MeasurementGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.MeasurementGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance111.BackColor = System.Drawing.SystemColors.Window
        Appearance111.BorderColor = System.Drawing.Color.Silver
        Me.MeasurementGrid.DisplayLayout.Override.RowAppearance = Appearance111
        Me.MeasurementGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance112.BackColor = System.Drawing.SystemColors.ControlLight
        Me.MeasurementGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance112
        Me.MeasurementGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Both
        Me.MeasurementGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.MeasurementGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.MeasurementGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.MeasurementGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MeasurementGrid.Location = New System.Drawing.Point(8, 8)
        Me.MeasurementGrid.Name = "MeasurementGrid"
        Me.MeasurementGrid.Size = New System.Drawing.Size(576, 256)
        Me.MeasurementGrid.TabIndex = 11
        Me.MeasurementGrid.Text = "Student Measurements"
        'ClMeasurementsBindingSource
        Me.ClMeasurementsBindingSource.DataMember = "ClMeasurements"
        Me.ClMeasurementsBindingSource.DataSource = Me.DB_Class
        'UltraTabPageControl5
        Me.UltraTabPageControl5.Controls.Add(Me.btnUpdateSizes)
        Me.UltraTabPageControl5.Controls.Add(Me.btnAddCostume)
        Me.UltraTabPageControl5.Controls.Add(Me.ClCostumeGrid)
        Me.UltraTabPageControl5.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl5.Name = "UltraTabPageControl5"
        Me.UltraTabPageControl5.Size = New System.Drawing.Size(764, 275)
        'btnUpdateSizes
        Me.btnUpdateSizes.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnUpdateSizes.Location = New System.Drawing.Point(568, 232)
        Me.btnUpdateSizes.Name = "btnUpdateSizes"
        Me.btnUpdateSizes.Size = New System.Drawing.Size(168, 27)
        Me.btnUpdateSizes.TabIndex = 42
        Me.btnUpdateSizes.Text = "Update Costume Sizes"
        Me.btnUpdateSizes.UseVisualStyleBackColor = False
        'btnAddCostume
        Me.btnAddCostume.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnAddCostume.Location = New System.Drawing.Point(376, 232)
        Me.btnAddCostume.Name = "btnAddCostume"
        Me.btnAddCostume.Size = New System.Drawing.Size(184, 27)
        Me.btnAddCostume.TabIndex = 41
        Me.btnAddCostume.Text = "Assign Costume to Class"
        Me.btnAddCostume.UseVisualStyleBackColor = False
        'ClCostumeGrid
        Me.ClCostumeGrid.DataSource = Me.ClCostumeBindingSource
        Appearance113.BackColor = System.Drawing.SystemColors.Window
        Appearance113.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClCostumeGrid.DisplayLayout.Appearance = Appearance113
        Me.ClCostumeGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        CostID.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        CostID.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        CostID.Header.VisiblePosition = 0
        CostID.Hidden = True
        CostID.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        StuID_3.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        StuID_3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        StuID_3.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance114.TextHAlignAsString = "Center"
        StuID_3.Header.Appearance = Appearance114
        StuID_3.Header.VisiblePosition = 1
        StuID_3.Hidden = True
        StuID_3.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        AcctID_3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        AcctID_3.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        AcctID_3.Header.VisiblePosition = 2
        AcctID_3.Hidden = True
        AcctID_3.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        VName.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        VName.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance115.TextHAlignAsString = "Center"
        VName.Header.Appearance = Appearance115
        VName.Header.Caption = "Vendor Name"
        VName.Header.VisiblePosition = 4
        VName.Width = 180
        CatalogNo.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        CatalogNo.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance116.TextHAlignAsString = "Center"
        CatalogNo.Header.Appearance = Appearance116
        CatalogNo.Header.Caption = "Catalog No."
        CatalogNo.Header.VisiblePosition = 6
        CatalogNo.Width = 96
        CostumeName.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        CostumeName.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance117.TextHAlignAsString = "Center"
        CostumeName.Header.Appearance = Appearance117
        CostumeName.Header.Caption = "Costume Name"
        CostumeName.Header.VisiblePosition = 7
        CostumeName.Width = 180
        Color.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Color.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance118.TextHAlignAsString = "Center"
        Color.Header.Appearance = Appearance118
        Color.Header.VisiblePosition = 8
        Color.Width = 72
        VID.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        VID.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        VID.Header.VisiblePosition = 9
        VID.Hidden = True
        PageNo.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance119.TextHAlignAsString = "Center"
        PageNo.CellAppearance = Appearance119
        PageNo.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance120.FontData.SizeInPoints = 9.0!
        Appearance120.TextHAlignAsString = "Center"
        PageNo.Header.Appearance = Appearance120
        PageNo.Header.Caption = "Page"
        PageNo.Header.VisiblePosition = 5
        PageNo.Width = 40
        Remove.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        Remove.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance121.TextHAlignAsString = "Center"
        Remove.CellButtonAppearance = Appearance121
        Remove.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance122.TextHAlignAsString = "Center"
        Remove.Header.Appearance = Appearance122
        Remove.Header.Caption = ""
        Remove.Header.VisiblePosition = 3
        Remove.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        Remove.NullText = "Remove"
        Remove.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Remove.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        Remove.Width = 63
        AssignedTo.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        AssignedTo.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance123.TextHAlignAsString = "Center"
        AssignedTo.Header.Appearance = Appearance123
        AssignedTo.Header.Caption = "Assigned To"
        AssignedTo.Header.VisiblePosition = 10
        AssignedTo.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        AssignedTo.Width = 94
        UltraGridBand18.Columns.AddRange(New Object() {CostID, StuID_3, AcctID_3, VName, CatalogNo, CostumeName, Color, VID, PageNo, Remove, AssignedTo})
        Me.ClCostumeGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand18)
        Me.ClCostumeGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ClCostumeGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.ClCostumeGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance124.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance124.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance124.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance124.BorderColor = System.Drawing.SystemColors.Window
        Me.ClCostumeGrid.DisplayLayout.GroupByBox.Appearance = Appearance124
        Appearance125.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ClCostumeGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance125
        Me.ClCostumeGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ClCostumeGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance126.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance126.BackColor2 = System.Drawing.SystemColors.Control
        Appearance126.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance126.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ClCostumeGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance126
        Me.ClCostumeGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ClCostumeGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance127.BackColor = System.Drawing.SystemColors.Window
        Appearance127.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ClCostumeGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance127
        Appearance128.BackColor = System.Drawing.SystemColors.Highlight
        Appearance128.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ClCostumeGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance128
        Me.ClCostumeGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.WithinBand
        Me.ClCostumeGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.ClCostumeGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ClCostumeGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance129.BackColor = System.Drawing.SystemColors.Window
        Me.ClCostumeGrid.DisplayLayout.Override.CardAreaAppearance = Appearance129
        Appearance130.BorderColor = System.Drawing.Color.Silver
        Appearance130.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ClCostumeGrid.DisplayLayout.Override.CellAppearance = Appearance130
        Me.ClCostumeGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ClCostumeGrid.DisplayLayout.Override.CellPadding = 0
        Appearance131.BackColor = System.Drawing.SystemColors.Control
        Appearance131.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance131.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance131.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance131.BorderColor = System.Drawing.SystemColors.Window
        Me.ClCostumeGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance131
        Appearance132.TextHAlignAsString = "Left"
        Me.ClCostumeGrid.DisplayLayout.Override.HeaderAppearance = Appearance132
        Me.ClCostumeGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ClCostumeGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance133.BackColor = System.Drawing.SystemColors.Window
        Appearance133.BorderColor = System.Drawing.Color.Silver
        Me.ClCostumeGrid.DisplayLayout.Override.RowAppearance = Appearance133
        Me.ClCostumeGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance134.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClCostumeGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance134
        Me.ClCostumeGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Both
        Me.ClCostumeGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ClCostumeGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ClCostumeGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ClCostumeGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClCostumeGrid.Location = New System.Drawing.Point(8, 8)
        Me.ClCostumeGrid.Name = "ClCostumeGrid"
        Me.ClCostumeGrid.Size = New System.Drawing.Size(744, 208)
        Me.ClCostumeGrid.TabIndex = 40
        Me.ClCostumeGrid.Text = "Class Costumes"
        'ClCostumeBindingSource
        Me.ClCostumeBindingSource.DataMember = "ClCostume"
        Me.ClCostumeBindingSource.DataSource = Me.DB_Class
        'UltraTabPageControl6
        Me.UltraTabPageControl6.Controls.Add(Me.ClSLen4)
        Me.UltraTabPageControl6.Controls.Add(Me.ClSong4)
        Me.UltraTabPageControl6.Controls.Add(Me.ClSLen3)
        Me.UltraTabPageControl6.Controls.Add(Me.ClSong3)
        Me.UltraTabPageControl6.Controls.Add(Me.ClSLen2)
        Me.UltraTabPageControl6.Controls.Add(Me.ClSong2)
        Me.UltraTabPageControl6.Controls.Add(Me.ClSLen1)
        Me.UltraTabPageControl6.Controls.Add(Me.ClSong1)
        Me.UltraTabPageControl6.Controls.Add(Me.Label16)
        Me.UltraTabPageControl6.Controls.Add(Me.Label14)
        Me.UltraTabPageControl6.Controls.Add(Me.RecitalGrid)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(764, 275)
        'ClSLen4
        Me.ClSLen4.Location = New System.Drawing.Point(496, 96)
        Me.ClSLen4.MaxLength = 5
        Me.ClSLen4.Name = "ClSLen4"
        Me.ClSLen4.Size = New System.Drawing.Size(56, 23)
        Me.ClSLen4.TabIndex = 9
        Me.ClSLen4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'ClSong4
        Me.ClSong4.Location = New System.Drawing.Point(32, 96)
        Me.ClSong4.MaxLength = 60
        Me.ClSong4.Name = "ClSong4"
        Me.ClSong4.Size = New System.Drawing.Size(456, 23)
        Me.ClSong4.TabIndex = 8
        'ClSLen3
        Me.ClSLen3.Location = New System.Drawing.Point(496, 72)
        Me.ClSLen3.MaxLength = 5
        Me.ClSLen3.Name = "ClSLen3"
        Me.ClSLen3.Size = New System.Drawing.Size(56, 23)
        Me.ClSLen3.TabIndex = 7
        Me.ClSLen3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'ClSong3
        Me.ClSong3.Location = New System.Drawing.Point(32, 72)
        Me.ClSong3.MaxLength = 60
        Me.ClSong3.Name = "ClSong3"
        Me.ClSong3.Size = New System.Drawing.Size(456, 23)
        Me.ClSong3.TabIndex = 6
        'ClSLen2
        Me.ClSLen2.Location = New System.Drawing.Point(496, 48)
        Me.ClSLen2.MaxLength = 5
        Me.ClSLen2.Name = "ClSLen2"
        Me.ClSLen2.Size = New System.Drawing.Size(56, 23)
        Me.ClSLen2.TabIndex = 5
        Me.ClSLen2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'ClSong2
        Me.ClSong2.Location = New System.Drawing.Point(32, 48)
        Me.ClSong2.MaxLength = 60
        Me.ClSong2.Name = "ClSong2"
        Me.ClSong2.Size = New System.Drawing.Size(456, 23)
        Me.ClSong2.TabIndex = 4
        'ClSLen1
        Me.ClSLen1.Location = New System.Drawing.Point(496, 24)
        Me.ClSLen1.MaxLength = 5
        Me.ClSLen1.Name = "ClSLen1"
        Me.ClSLen1.Size = New System.Drawing.Size(56, 23)
        Me.ClSLen1.TabIndex = 3
        Me.ClSLen1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'ClSong1
        Me.ClSong1.Location = New System.Drawing.Point(32, 24)
        Me.ClSong1.MaxLength = 60
        Me.ClSong1.Name = "ClSong1"
        Me.ClSong1.Size = New System.Drawing.Size(456, 23)
        Me.ClSong1.TabIndex = 2
        'Label16
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Location = New System.Drawing.Point(496, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 24)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "mm:ss"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'Label14
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Location = New System.Drawing.Point(32, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(456, 24)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Recital Song Titles"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'RecitalGrid
        Me.RecitalGrid.DataSource = Me.ClRecitalBindingSource
        Appearance135.BackColor = System.Drawing.SystemColors.Window
        Appearance135.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.RecitalGrid.DisplayLayout.Appearance = Appearance135
        Me.RecitalGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        RecitalName.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        RecitalName.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance136.TextHAlignAsString = "Center"
        RecitalName.Header.Appearance = Appearance136
        RecitalName.Header.Caption = "Recital Name"
        RecitalName.Header.VisiblePosition = 0
        RecitalName.Width = 153
        RecitalDate.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance137.TextHAlignAsString = "Right"
        RecitalDate.CellAppearance = Appearance137
        RecitalDate.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance138.TextHAlignAsString = "Center"
        RecitalDate.Header.Appearance = Appearance138
        RecitalDate.Header.Caption = "Date"
        RecitalDate.Header.VisiblePosition = 1
        RecitalDate.Width = 76
        LineNo.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance139.TextHAlignAsString = "Center"
        LineNo.CellAppearance = Appearance139
        LineNo.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance140.TextHAlignAsString = "Center"
        LineNo.Header.Appearance = Appearance140
        LineNo.Header.Caption = "Seq."
        LineNo.Header.VisiblePosition = 2
        LineNo.Width = 40
        SongTitle.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        SongTitle.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance141.TextHAlignAsString = "Center"
        SongTitle.Header.Appearance = Appearance141
        SongTitle.Header.Caption = "Song Title"
        SongTitle.Header.VisiblePosition = 3
        SongTitle.Width = 181
        SongNo.Header.VisiblePosition = 4
        SongNo.Hidden = True
        SongNo.Width = 68
        Picture.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Picture.Format = "g"
        Appearance142.TextHAlignAsString = "Center"
        Picture.Header.Appearance = Appearance142
        Picture.Header.VisiblePosition = 5
        Picture.Width = 130
        Rehearsal.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Rehearsal.Format = "g"
        Appearance143.TextHAlignAsString = "Center"
        Rehearsal.Header.Appearance = Appearance143
        Rehearsal.Header.VisiblePosition = 6
        Rehearsal.Width = 130
        UltraGridBand19.Columns.AddRange(New Object() {RecitalName, RecitalDate, LineNo, SongTitle, SongNo, Picture, Rehearsal})
        Me.RecitalGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand19)
        Me.RecitalGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RecitalGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.RecitalGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance144.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance144.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance144.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance144.BorderColor = System.Drawing.SystemColors.Window
        Me.RecitalGrid.DisplayLayout.GroupByBox.Appearance = Appearance144
        Appearance145.ForeColor = System.Drawing.SystemColors.GrayText
        Me.RecitalGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance145
        Me.RecitalGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RecitalGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance146.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance146.BackColor2 = System.Drawing.SystemColors.Control
        Appearance146.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance146.ForeColor = System.Drawing.SystemColors.GrayText
        Me.RecitalGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance146
        Me.RecitalGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.RecitalGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance147.BackColor = System.Drawing.SystemColors.Window
        Appearance147.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RecitalGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance147
        Appearance148.BackColor = System.Drawing.SystemColors.Highlight
        Appearance148.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.RecitalGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance148
        Me.RecitalGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.WithinBand
        Me.RecitalGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.RecitalGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.RecitalGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance149.BackColor = System.Drawing.SystemColors.Window
        Me.RecitalGrid.DisplayLayout.Override.CardAreaAppearance = Appearance149
        Appearance150.BorderColor = System.Drawing.Color.Silver
        Appearance150.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.RecitalGrid.DisplayLayout.Override.CellAppearance = Appearance150
        Me.RecitalGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.RecitalGrid.DisplayLayout.Override.CellPadding = 0
        Appearance151.BackColor = System.Drawing.SystemColors.Control
        Appearance151.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance151.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance151.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance151.BorderColor = System.Drawing.SystemColors.Window
        Me.RecitalGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance151
        Appearance152.TextHAlignAsString = "Left"
        Me.RecitalGrid.DisplayLayout.Override.HeaderAppearance = Appearance152
        Me.RecitalGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.RecitalGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance153.BackColor = System.Drawing.SystemColors.Window
        Appearance153.BorderColor = System.Drawing.Color.Silver
        Me.RecitalGrid.DisplayLayout.Override.RowAppearance = Appearance153
        Me.RecitalGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance154.BackColor = System.Drawing.SystemColors.ControlLight
        Me.RecitalGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance154
        Me.RecitalGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Both
        Me.RecitalGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.RecitalGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.RecitalGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.RecitalGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecitalGrid.Location = New System.Drawing.Point(16, 128)
        Me.RecitalGrid.Name = "RecitalGrid"
        Me.RecitalGrid.Size = New System.Drawing.Size(729, 128)
        Me.RecitalGrid.TabIndex = 10
        Me.RecitalGrid.Text = "Class Recitals"
        'ClRecitalBindingSource
        Me.ClRecitalBindingSource.DataMember = "ClRecital"
        Me.ClRecitalBindingSource.DataSource = Me.DB_Class
        'UltraTabPageControl7
        Me.UltraTabPageControl7.Controls.Add(Me.ClRequirements)
        Me.UltraTabPageControl7.Controls.Add(Me.Label21)
        Me.UltraTabPageControl7.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl7.Name = "UltraTabPageControl7"
        Me.UltraTabPageControl7.Size = New System.Drawing.Size(764, 275)
        'ClRequirements
        Me.ClRequirements.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClassBindingSource, "ClRequirements", True))
        Me.ClRequirements.Location = New System.Drawing.Point(8, 24)
        Me.ClRequirements.MaxLength = 1000
        Me.ClRequirements.Multiline = True
        Me.ClRequirements.Name = "ClRequirements"
        Me.ClRequirements.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ClRequirements.Size = New System.Drawing.Size(592, 208)
        Me.ClRequirements.TabIndex = 35
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(8, 8)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(134, 17)
        Me.Label21.TabIndex = 34
        Me.Label21.Text = "Class Requirements"
        'UltraTabPageControl8
        Me.UltraTabPageControl8.Controls.Add(Me.btnPrintClassAttend)
        Me.UltraTabPageControl8.Controls.Add(Me.AttendFrame)
        Me.UltraTabPageControl8.Controls.Add(Me.StuAttendGrid)
        Me.UltraTabPageControl8.Controls.Add(Me.AttendGrid)
        Me.UltraTabPageControl8.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl8.Name = "UltraTabPageControl8"
        Me.UltraTabPageControl8.Size = New System.Drawing.Size(764, 275)
        'btnPrintClassAttend
        Me.btnPrintClassAttend.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnPrintClassAttend.Location = New System.Drawing.Point(480, 232)
        Me.btnPrintClassAttend.Name = "btnPrintClassAttend"
        Me.btnPrintClassAttend.Size = New System.Drawing.Size(161, 27)
        Me.btnPrintClassAttend.TabIndex = 3
        Me.btnPrintClassAttend.Text = "Print Class Attendance"
        Me.btnPrintClassAttend.UseVisualStyleBackColor = False
        'AttendFrame
        Me.AttendFrame.Controls.Add(Me.btnAttendMakeup)
        Me.AttendFrame.Controls.Add(Me.Label18)
        Me.AttendFrame.Controls.Add(Me.Label17)
        Me.AttendFrame.Controls.Add(Me.Present)
        Me.AttendFrame.Controls.Add(Me.btnAttendSave)
        Me.AttendFrame.Controls.Add(Me.btnSetAttendDate)
        Me.AttendFrame.Controls.Add(Me.btnClassDateNext)
        Me.AttendFrame.Controls.Add(Me.btnClassDatePrev)
        Me.AttendFrame.Controls.Add(Me.ADate)
        Me.AttendFrame.Location = New System.Drawing.Point(472, 8)
        Me.AttendFrame.Name = "AttendFrame"
        Me.AttendFrame.Size = New System.Drawing.Size(280, 208)
        Me.AttendFrame.TabIndex = 2
        Me.AttendFrame.TabStop = False
        Me.AttendFrame.Text = "Record Attendance"
        'btnAttendMakeup
        Me.btnAttendMakeup.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnAttendMakeup.Location = New System.Drawing.Point(152, 176)
        Me.btnAttendMakeup.Name = "btnAttendMakeup"
        Me.btnAttendMakeup.Size = New System.Drawing.Size(120, 27)
        Me.btnAttendMakeup.TabIndex = 8
        Me.btnAttendMakeup.TabStop = False
        Me.btnAttendMakeup.Text = "Record Makeup"
        Me.btnAttendMakeup.UseVisualStyleBackColor = False
        'Label18
        Me.Label18.Location = New System.Drawing.Point(8, 112)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(184, 24)
        Me.Label18.TabIndex = 5
        Me.Label18.Text = "Default Attendance Value"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label17
        Me.Label17.Location = New System.Drawing.Point(8, 24)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(136, 24)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Attendance Date"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Present
        Me.Present.DisplayMember = "ClID"
        Me.Present.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Present.FormattingEnabled = True
        Me.Present.Items.AddRange(New Object() {"Present", "Absent", "Cancelled", "Excused", "Holiday", "Illness", "Late", "Makeup", "Non Compliant", "Out of Town", "School Closed", "Watching"})
        Me.Present.Location = New System.Drawing.Point(8, 144)
        Me.Present.Name = "Present"
        Me.Present.Size = New System.Drawing.Size(184, 24)
        Me.Present.TabIndex = 6
        Me.Present.TabStop = False
        Me.Present.ValueMember = "ClID"
        'btnAttendSave
        Me.btnAttendSave.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnAttendSave.Location = New System.Drawing.Point(8, 176)
        Me.btnAttendSave.Name = "btnAttendSave"
        Me.btnAttendSave.Size = New System.Drawing.Size(128, 27)
        Me.btnAttendSave.TabIndex = 7
        Me.btnAttendSave.TabStop = False
        Me.btnAttendSave.Text = "Enter Attendance"
        Me.btnAttendSave.UseVisualStyleBackColor = False
        'btnSetAttendDate
        Me.btnSetAttendDate.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSetAttendDate.Location = New System.Drawing.Point(160, 48)
        Me.btnSetAttendDate.Name = "btnSetAttendDate"
        Me.btnSetAttendDate.Size = New System.Drawing.Size(112, 27)
        Me.btnSetAttendDate.TabIndex = 4
        Me.btnSetAttendDate.TabStop = False
        Me.btnSetAttendDate.Text = "Set Class Date"
        Me.btnSetAttendDate.UseVisualStyleBackColor = False
        'btnClassDateNext
        Me.btnClassDateNext.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnClassDateNext.Location = New System.Drawing.Point(80, 80)
        Me.btnClassDateNext.Name = "btnClassDateNext"
        Me.btnClassDateNext.Size = New System.Drawing.Size(64, 27)
        Me.btnClassDateNext.TabIndex = 3
        Me.btnClassDateNext.Text = "Next >"
        Me.btnClassDateNext.UseVisualStyleBackColor = False
        'btnClassDatePrev
        Me.btnClassDatePrev.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnClassDatePrev.Location = New System.Drawing.Point(8, 80)
        Me.btnClassDatePrev.Name = "btnClassDatePrev"
        Me.btnClassDatePrev.Size = New System.Drawing.Size(64, 27)
        Me.btnClassDatePrev.TabIndex = 2
        Me.btnClassDatePrev.Text = "< Prev"
        Me.btnClassDatePrev.UseVisualStyleBackColor = False
        'ADate
        Me.ADate.BackColor = System.Drawing.SystemColors.Window
        Me.ADate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ADate.Location = New System.Drawing.Point(8, 48)
        Me.ADate.Name = "ADate"
        Me.ADate.Size = New System.Drawing.Size(136, 24)
        Me.ADate.TabIndex = 1
        Me.ADate.Text = "ADate"
        Me.ADate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'StuAttendGrid
        Me.StuAttendGrid.DataSource = Me.ClAttendBindingSource
        Appearance155.BackColor = System.Drawing.SystemColors.Window
        Appearance155.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.StuAttendGrid.DisplayLayout.Appearance = Appearance155
        Me.StuAttendGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        StudentName.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        StudentName.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance156.TextHAlignAsString = "Center"
        StudentName.Header.Appearance = Appearance156
        StudentName.Header.Caption = "Student Name"
        StudentName.Header.VisiblePosition = 0
        StudentName.Width = 158
        Present.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Present.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance157.TextHAlignAsString = "Center"
        Present.Header.Appearance = Appearance157
        Present.Header.VisiblePosition = 1
        Present.Hidden = True
        Present.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Present.Width = 32
        StuID_4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        StuID_4.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        StuID_4.Header.VisiblePosition = 2
        StuID_4.Hidden = True
        StuID_4.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Attend.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.Edit
        Appearance158.TextHAlignAsString = "Center"
        Attend.Header.Appearance = Appearance158
        Attend.Header.Caption = "Attendance"
        Attend.Header.VisiblePosition = 3
        Attend.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Attend.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
        Attend.Width = 103
        UltraGridBand20.Columns.AddRange(New Object() {StudentName, Present, StuID_4, Attend})
        Me.StuAttendGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand20)
        Me.StuAttendGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StuAttendGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.StuAttendGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance159.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance159.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance159.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance159.BorderColor = System.Drawing.SystemColors.Window
        Me.StuAttendGrid.DisplayLayout.GroupByBox.Appearance = Appearance159
        Appearance160.ForeColor = System.Drawing.SystemColors.GrayText
        Me.StuAttendGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance160
        Me.StuAttendGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StuAttendGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance161.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance161.BackColor2 = System.Drawing.SystemColors.Control
        Appearance161.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance161.ForeColor = System.Drawing.SystemColors.GrayText
        Me.StuAttendGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance161
        Me.StuAttendGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.StuAttendGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance162.BackColor = System.Drawing.SystemColors.Window
        Appearance162.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StuAttendGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance162
        Appearance163.BackColor = System.Drawing.SystemColors.Highlight
        Appearance163.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.StuAttendGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance163
        Me.StuAttendGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.WithinBand
        Me.StuAttendGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.StuAttendGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.StuAttendGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance164.BackColor = System.Drawing.SystemColors.Window
        Me.StuAttendGrid.DisplayLayout.Override.CardAreaAppearance = Appearance164
        Appearance165.BorderColor = System.Drawing.Color.Silver
        Appearance165.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.StuAttendGrid.DisplayLayout.Override.CellAppearance = Appearance165
        Me.StuAttendGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.StuAttendGrid.DisplayLayout.Override.CellPadding = 0
        Appearance166.BackColor = System.Drawing.SystemColors.Control
        Appearance166.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance166.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance166.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance166.BorderColor = System.Drawing.SystemColors.Window
        Me.StuAttendGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance166
        Appearance167.TextHAlignAsString = "Left"
        Me.StuAttendGrid.DisplayLayout.Override.HeaderAppearance = Appearance167
        Me.StuAttendGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.StuAttendGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance168.BackColor = System.Drawing.SystemColors.Window
        Appearance168.BorderColor = System.Drawing.Color.Silver
        Me.StuAttendGrid.DisplayLayout.Override.RowAppearance = Appearance168
        Me.StuAttendGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance169.BackColor = System.Drawing.SystemColors.ControlLight
        Me.StuAttendGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance169
        Me.StuAttendGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Both
        Me.StuAttendGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.StuAttendGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.StuAttendGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.StuAttendGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StuAttendGrid.Location = New System.Drawing.Point(184, 8)
        Me.StuAttendGrid.Name = "StuAttendGrid"
        Me.StuAttendGrid.Size = New System.Drawing.Size(280, 248)
        Me.StuAttendGrid.TabIndex = 1
        Me.StuAttendGrid.Text = "Student Attendance"
        Me.StuAttendGrid.Visible = False
        'ClAttendBindingSource
        Me.ClAttendBindingSource.DataMember = "ClAttend"
        Me.ClAttendBindingSource.DataSource = Me.DB_Class
        'AttendGrid
        Me.AttendGrid.DataSource = Me.ClAttend1BindingSource
        Appearance170.BackColor = System.Drawing.SystemColors.Window
        Appearance170.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.AttendGrid.DisplayLayout.Appearance = Appearance170
        Me.AttendGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        ADate.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance171.TextHAlignAsString = "Right"
        ADate.CellAppearance = Appearance171
        ADate.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance172.TextHAlignAsString = "Center"
        ADate.Header.Appearance = Appearance172
        ADate.Header.Caption = "Date"
        ADate.Header.VisiblePosition = 0
        ADate.Width = 86
        Delete63.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        Delete63.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance173.TextHAlignAsString = "Center"
        Delete63.CellButtonAppearance = Appearance173
        Delete63.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Delete63.Header.Caption = ""
        Delete63.Header.VisiblePosition = 1
        Delete63.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        Delete63.NullText = "Delete"
        Delete63.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Delete63.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        Delete63.Width = 63
        UltraGridBand21.Columns.AddRange(New Object() {ADate, Delete63})
        Me.AttendGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand21)
        Me.AttendGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AttendGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.AttendGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance174.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance174.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance174.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance174.BorderColor = System.Drawing.SystemColors.Window
        Me.AttendGrid.DisplayLayout.GroupByBox.Appearance = Appearance174
        Appearance175.ForeColor = System.Drawing.SystemColors.GrayText
        Me.AttendGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance175
        Me.AttendGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AttendGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance176.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance176.BackColor2 = System.Drawing.SystemColors.Control
        Appearance176.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance176.ForeColor = System.Drawing.SystemColors.GrayText
        Me.AttendGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance176
        Me.AttendGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.AttendGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance177.BackColor = System.Drawing.SystemColors.Window
        Appearance177.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AttendGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance177
        Appearance178.BackColor = System.Drawing.SystemColors.Highlight
        Appearance178.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.AttendGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance178
        Me.AttendGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.WithinBand
        Me.AttendGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.AttendGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.AttendGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance179.BackColor = System.Drawing.SystemColors.Window
        Me.AttendGrid.DisplayLayout.Override.CardAreaAppearance = Appearance179
        Appearance180.BorderColor = System.Drawing.Color.Silver
        Appearance180.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.AttendGrid.DisplayLayout.Override.CellAppearance = Appearance180
        Me.AttendGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.AttendGrid.DisplayLayout.Override.CellPadding = 0
        Appearance181.BackColor = System.Drawing.SystemColors.Control
        Appearance181.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance181.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance181.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance181.BorderColor = System.Drawing.SystemColors.Window
        Me.AttendGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance181
        Appearance182.TextHAlignAsString = "Left"
        Me.AttendGrid.DisplayLayout.Override.HeaderAppearance = Appearance182
        Me.AttendGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.AttendGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance183.BackColor = System.Drawing.SystemColors.Window
        Appearance183.BorderColor = System.Drawing.Color.Silver
        Me.AttendGrid.DisplayLayout.Override.RowAppearance = Appearance183
        Me.AttendGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance184.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AttendGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance184
        Me.AttendGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Both
        Me.AttendGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.AttendGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.AttendGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.AttendGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AttendGrid.Location = New System.Drawing.Point(8, 8)
        Me.AttendGrid.Name = "AttendGrid"
        Me.AttendGrid.Size = New System.Drawing.Size(168, 248)
        Me.AttendGrid.TabIndex = 0
        Me.AttendGrid.Text = "Attendance Recorded On"
        'ClAttend1BindingSource
        Me.ClAttend1BindingSource.DataMember = "ClAttend1"
        Me.ClAttend1BindingSource.DataSource = Me.DB_Class
        'btnEditClass
        Me.btnEditClass.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnEditClass.Location = New System.Drawing.Point(8, 180)
        Me.btnEditClass.Name = "btnEditClass"
        Me.btnEditClass.Size = New System.Drawing.Size(80, 27)
        Me.btnEditClass.TabIndex = 17
        Me.btnEditClass.Text = "Edit Class"
        Me.btnEditClass.UseVisualStyleBackColor = False
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(680, 64)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(90, 17)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "Average Age"
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(312, 8)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 17)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Day"
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(592, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(66, 17)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Maximum"
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(456, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(68, 17)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "End Time"
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(528, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 17)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Enrolled"
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(376, 8)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 17)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Start Time"
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(248, 8)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 17)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Room"
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(160, 8)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 17)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Age Range"
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Class"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(104, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Level"
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(656, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(51, 17)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Tuition"
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(712, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(70, 17)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Class Key"
        'Label12
        Me.Label12.Location = New System.Drawing.Point(8, 64)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(79, 24)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Description"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label15
        Me.Label15.Location = New System.Drawing.Point(8, 128)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 24)
        Me.Label15.TabIndex = 16
        Me.Label15.Text = "Assistants"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'StuIDToolStripLabel
        Me.StuIDToolStripLabel.Name = "StuIDToolStripLabel"
        Me.StuIDToolStripLabel.Size = New System.Drawing.Size(23, 23)
        'StuIDToolStripTextBox
        Me.StuIDToolStripTextBox.Name = "StuIDToolStripTextBox"
        Me.StuIDToolStripTextBox.Size = New System.Drawing.Size(100, 23)
        'FillToolStripButton
        Me.FillToolStripButton.Name = "FillToolStripButton"
        Me.FillToolStripButton.Size = New System.Drawing.Size(23, 23)
        'ReSize1
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = 562.0R
        Me.ReSize1.InitialHostContainerWidth = 784.0R
        Me.ReSize1.Tag = Nothing
        'ClStart
        Me.ClStart.Checked = False
        Me.ClStart.CustomFormat = "h:mm t"
        Me.ClStart.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClassBindingSource, "ClStart", True))
        Me.ClStart.Enabled = False
        Me.ClStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.ClStart.Location = New System.Drawing.Point(376, 32)
        Me.ClStart.Name = "ClStart"
        Me.ClStart.ShowUpDown = True
        Me.ClStart.Size = New System.Drawing.Size(76, 23)
        Me.ClStart.TabIndex = 26
        'ClStop
        Me.ClStop.Checked = False
        Me.ClStop.CustomFormat = "h:mm t"
        Me.ClStop.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClassBindingSource, "ClStop", True))
        Me.ClStop.Enabled = False
        Me.ClStop.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.ClStop.Location = New System.Drawing.Point(456, 32)
        Me.ClStop.Name = "ClStop"
        Me.ClStop.ShowUpDown = True
        Me.ClStop.Size = New System.Drawing.Size(76, 23)
        Me.ClStop.TabIndex = 27
        'ClCur
        Me.ClCur.BackColor = System.Drawing.SystemColors.Window
        Me.ClCur.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClassBindingSource, "ClCur", True))
        Me.ClCur.Enabled = False
        Me.ClCur.Location = New System.Drawing.Point(536, 32)
        Me.ClCur.Name = "ClCur"
        Me.ClCur.Size = New System.Drawing.Size(48, 23)
        Me.ClCur.TabIndex = 28
        Me.ClCur.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'ClDescription
        Me.ClDescription.BackColor = System.Drawing.SystemColors.Window
        Me.ClDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClassBindingSource, "ClDescription", True))
        Me.ClDescription.Enabled = False
        Me.ClDescription.Location = New System.Drawing.Point(88, 64)
        Me.ClDescription.MaxLength = 35
        Me.ClDescription.Name = "ClDescription"
        Me.ClDescription.Size = New System.Drawing.Size(280, 23)
        Me.ClDescription.TabIndex = 32
        'ClAvgAge
        Me.ClAvgAge.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClAvgAge.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClAvgAge.Location = New System.Drawing.Point(664, 88)
        Me.ClAvgAge.Name = "ClAvgAge"
        Me.ClAvgAge.Size = New System.Drawing.Size(112, 19)
        Me.ClAvgAge.TabIndex = 14
        Me.ClAvgAge.Text = "ClAvgAge"
        Me.ClAvgAge.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'ClLAge
        Me.ClLAge.BackColor = System.Drawing.SystemColors.Window
        Me.ClLAge.Enabled = False
        Me.ClLAge.Location = New System.Drawing.Point(160, 32)
        Me.ClLAge.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.ClLAge.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ClLAge.Name = "ClLAge"
        Me.ClLAge.ReadOnly = True
        Me.ClLAge.Size = New System.Drawing.Size(40, 23)
        Me.ClLAge.TabIndex = 22
        Me.ClLAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ClLAge.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'ClUAge
        Me.ClUAge.BackColor = System.Drawing.SystemColors.Window
        Me.ClUAge.Enabled = False
        Me.ClUAge.Location = New System.Drawing.Point(200, 32)
        Me.ClUAge.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.ClUAge.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ClUAge.Name = "ClUAge"
        Me.ClUAge.ReadOnly = True
        Me.ClUAge.Size = New System.Drawing.Size(40, 23)
        Me.ClUAge.TabIndex = 23
        Me.ClUAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ClUAge.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'ClDay
        Me.ClDay.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ClDay.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ClDay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ClDay.Enabled = False
        Me.ClDay.Items.AddRange(New Object() {"Mon", "Tue", "Wed", "Thr", "Fri", "Sat", "Sun"})
        Me.ClDay.Location = New System.Drawing.Point(312, 32)
        Me.ClDay.Name = "ClDay"
        Me.ClDay.Size = New System.Drawing.Size(56, 24)
        Me.ClDay.TabIndex = 25
        'ClTch
        Me.ClTch.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ClTch.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ClTch.BackColor = System.Drawing.SystemColors.Window
        Me.ClTch.DisplayMember = "StaffID"
        Me.ClTch.Enabled = False
        Me.ClTch.FormattingEnabled = True
        Me.ClTch.Location = New System.Drawing.Point(88, 96)
        Me.ClTch.Name = "ClTch"
        Me.ClTch.Size = New System.Drawing.Size(280, 24)
        Me.ClTch.TabIndex = 33
        Me.ClTch.ValueMember = "StaffID"
        'ClAst1
        Me.ClAst1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ClAst1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ClAst1.BackColor = System.Drawing.SystemColors.Window
        Me.ClAst1.DisplayMember = "StaffID"
        Me.ClAst1.Enabled = False
        Me.ClAst1.FormattingEnabled = True
        Me.ClAst1.Location = New System.Drawing.Point(88, 128)
        Me.ClAst1.Name = "ClAst1"
        Me.ClAst1.Size = New System.Drawing.Size(280, 24)
        Me.ClAst1.TabIndex = 34
        Me.ClAst1.ValueMember = "StaffID"
        'ClAst2
        Me.ClAst2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ClAst2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ClAst2.BackColor = System.Drawing.SystemColors.Window
        Me.ClAst2.DisplayMember = "StaffID"
        Me.ClAst2.Enabled = False
        Me.ClAst2.FormattingEnabled = True
        Me.ClAst2.Location = New System.Drawing.Point(376, 128)
        Me.ClAst2.Name = "ClAst2"
        Me.ClAst2.Size = New System.Drawing.Size(280, 24)
        Me.ClAst2.TabIndex = 35
        Me.ClAst2.ValueMember = "StaffID"
        'ClAst3
        Me.ClAst3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ClAst3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ClAst3.BackColor = System.Drawing.SystemColors.Window
        Me.ClAst3.DisplayMember = "StaffID"
        Me.ClAst3.Enabled = False
        Me.ClAst3.FormattingEnabled = True
        Me.ClAst3.Location = New System.Drawing.Point(88, 152)
        Me.ClAst3.Name = "ClAst3"
        Me.ClAst3.Size = New System.Drawing.Size(280, 24)
        Me.ClAst3.TabIndex = 36
        Me.ClAst3.ValueMember = "StaffID"
        'ClAst4
        Me.ClAst4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ClAst4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ClAst4.BackColor = System.Drawing.SystemColors.Window
        Me.ClAst4.DisplayMember = "StaffID"
        Me.ClAst4.Enabled = False
        Me.ClAst4.FormattingEnabled = True
        Me.ClAst4.Location = New System.Drawing.Point(376, 152)
        Me.ClAst4.Name = "ClAst4"
        Me.ClAst4.Size = New System.Drawing.Size(280, 24)
        Me.ClAst4.TabIndex = 37
        Me.ClAst4.ValueMember = "StaffID"
        'btnEditSave
        Me.btnEditSave.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnEditSave.Location = New System.Drawing.Point(688, 144)
        Me.btnEditSave.Name = "btnEditSave"
        Me.btnEditSave.Size = New System.Drawing.Size(80, 27)
        Me.btnEditSave.TabIndex = 19
        Me.btnEditSave.Text = "Save"
        Me.btnEditSave.UseVisualStyleBackColor = False
        Me.btnEditSave.Visible = False
        'btnEditCancel
        Me.btnEditCancel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnEditCancel.Location = New System.Drawing.Point(688, 112)
        Me.btnEditCancel.Name = "btnEditCancel"
        Me.btnEditCancel.Size = New System.Drawing.Size(80, 27)
        Me.btnEditCancel.TabIndex = 18
        Me.btnEditCancel.Text = "Cancel"
        Me.btnEditCancel.UseVisualStyleBackColor = False
        Me.btnEditCancel.Visible = False
        'ClLevel
        Me.ClLevel.BackColor = System.Drawing.SystemColors.Window
        Me.ClLevel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClassBindingSource, "ClLevel", True))
        Me.ClLevel.Enabled = False
        Me.ClLevel.HidePromptOnLeave = True
        Me.ClLevel.Location = New System.Drawing.Point(104, 32)
        Me.ClLevel.Mask = ">&&&"
        Me.ClLevel.Name = "ClLevel"
        Me.ClLevel.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ClLevel.Size = New System.Drawing.Size(48, 23)
        Me.ClLevel.TabIndex = 21
        Me.ClLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'ClType
        Me.ClType.BackColor = System.Drawing.SystemColors.Window
        Me.ClType.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClassBindingSource, "ClType", True))
        Me.ClType.Enabled = False
        Me.ClType.HidePromptOnLeave = True
        Me.ClType.Location = New System.Drawing.Point(8, 32)
        Me.ClType.Mask = ">&&&&&&&&"
        Me.ClType.Name = "ClType"
        Me.ClType.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ClType.Size = New System.Drawing.Size(88, 23)
        Me.ClType.TabIndex = 20
        Me.ClType.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'ClKey
        Me.ClKey.BackColor = System.Drawing.SystemColors.Window
        Me.ClKey.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClassBindingSource, "ClKey", True))
        Me.ClKey.Enabled = False
        Me.ClKey.HidePromptOnLeave = True
        Me.ClKey.Location = New System.Drawing.Point(712, 32)
        Me.ClKey.Mask = ">&&&&&"
        Me.ClKey.Name = "ClKey"
        Me.ClKey.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ClKey.Size = New System.Drawing.Size(64, 23)
        Me.ClKey.TabIndex = 31
        Me.ClKey.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'ClRoom
        Me.ClRoom.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ClRoom.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ClRoom.DataSource = Me.ClRoomBindingSource
        Me.ClRoom.DisplayMember = "RoomName"
        Me.ClRoom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ClRoom.Enabled = False
        Me.ClRoom.Location = New System.Drawing.Point(248, 32)
        Me.ClRoom.Name = "ClRoom"
        Me.ClRoom.Size = New System.Drawing.Size(56, 24)
        Me.ClRoom.TabIndex = 24
        'ClRoomBindingSource
        Me.ClRoomBindingSource.DataMember = "ClRoom"
        Me.ClRoomBindingSource.DataSource = Me.DB_Class
        'btnDeleteClass
        Me.btnDeleteClass.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnDeleteClass.Location = New System.Drawing.Point(96, 180)
        Me.btnDeleteClass.Name = "btnDeleteClass"
        Me.btnDeleteClass.Size = New System.Drawing.Size(97, 27)
        Me.btnDeleteClass.TabIndex = 167
        Me.btnDeleteClass.Text = "Delete Class"
        Me.btnDeleteClass.UseVisualStyleBackColor = False
        'btnChargeClass
        Me.btnChargeClass.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnChargeClass.Location = New System.Drawing.Point(200, 180)
        Me.btnChargeClass.Name = "btnChargeClass"
        Me.btnChargeClass.Size = New System.Drawing.Size(104, 27)
        Me.btnChargeClass.TabIndex = 168
        Me.btnChargeClass.Text = "Charge Class"
        Me.btnChargeClass.UseVisualStyleBackColor = False
        'btnCreditClass
        Me.btnCreditClass.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnCreditClass.Location = New System.Drawing.Point(312, 180)
        Me.btnCreditClass.Name = "btnCreditClass"
        Me.btnCreditClass.Size = New System.Drawing.Size(96, 27)
        Me.btnCreditClass.TabIndex = 169
        Me.btnCreditClass.Text = "Credit Class"
        Me.btnCreditClass.UseVisualStyleBackColor = False
        'btnAddGroup
        Me.btnAddGroup.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnAddGroup.Location = New System.Drawing.Point(416, 180)
        Me.btnAddGroup.Name = "btnAddGroup"
        Me.btnAddGroup.Size = New System.Drawing.Size(112, 27)
        Me.btnAddGroup.TabIndex = 170
        Me.btnAddGroup.Text = "Add Mail Code"
        Me.btnAddGroup.UseVisualStyleBackColor = False
        'btnTeacher
        Me.btnTeacher.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnTeacher.Location = New System.Drawing.Point(8, 96)
        Me.btnTeacher.Name = "btnTeacher"
        Me.btnTeacher.Size = New System.Drawing.Size(72, 27)
        Me.btnTeacher.TabIndex = 15
        Me.btnTeacher.Text = "Teacher"
        Me.btnTeacher.UseVisualStyleBackColor = False
        'ClMax
        Me.ClMax.BackColor = System.Drawing.SystemColors.Window
        Me.ClMax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClassBindingSource, "ClMax", True))
        Me.ClMax.Enabled = False
        Me.ClMax.Location = New System.Drawing.Point(592, 32)
        Me.ClMax.Name = "ClMax"
        Me.ClMax.Size = New System.Drawing.Size(48, 23)
        Me.ClMax.TabIndex = 29
        Me.ClMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'ClTuition
        Me.ClTuition.BackColor = System.Drawing.SystemColors.Window
        Me.ClTuition.Enabled = False
        Me.ClTuition.Location = New System.Drawing.Point(648, 32)
        Me.ClTuition.Name = "ClTuition"
        Me.ClTuition.Size = New System.Drawing.Size(56, 23)
        Me.ClTuition.TabIndex = 30
        Me.ClTuition.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'ClRosterTableAdapter
        Me.ClRosterTableAdapter.ClearBeforeFill = True
        'btnMainMenu
        Me.btnMainMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnMainMenu.Location = New System.Drawing.Point(680, 510)
        Me.btnMainMenu.Name = "btnMainMenu"
        Me.btnMainMenu.Size = New System.Drawing.Size(96, 27)
        Me.btnMainMenu.TabIndex = 173
        Me.btnMainMenu.TabStop = False
        Me.btnMainMenu.Text = "Main Menu"
        Me.btnMainMenu.UseVisualStyleBackColor = False
        'ClassTableAdapter
        Me.ClassTableAdapter.ClearBeforeFill = True
        'ClWaitListTableAdapter
        Me.ClWaitListTableAdapter.ClearBeforeFill = True
        'ClMeasurementsTableAdapter
        Me.ClMeasurementsTableAdapter.ClearBeforeFill = True
        'TeacherTableAdapter
        Me.TeacherTableAdapter.ClearBeforeFill = True
        'ClRoomTableAdapter
        Me.ClRoomTableAdapter.ClearBeforeFill = True
        'ClAttendTableAdapter
        Me.ClAttendTableAdapter.ClearBeforeFill = True
        'ClCostumeTableAdapter
        Me.ClCostumeTableAdapter.ClearBeforeFill = True
        'StudentTableAdapter
        Me.StudentTableAdapter.ClearBeforeFill = True
        'MailCodeTableAdapter
        Me.MailCodeTableAdapter.ClearBeforeFill = True
        'ClRecitalTableAdapter
        Me.ClRecitalTableAdapter.ClearBeforeFill = True
        'ClAttend1TableAdapter
        Me.ClAttend1TableAdapter.ClearBeforeFill = True
        'btnPrintAttend
        Me.btnPrintAttend.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnPrintAttend.Location = New System.Drawing.Point(536, 180)
        Me.btnPrintAttend.Name = "btnPrintAttend"
        Me.btnPrintAttend.Size = New System.Drawing.Size(176, 27)
        Me.btnPrintAttend.TabIndex = 174
        Me.btnPrintAttend.Text = "Print Attendance Sheets"
        Me.btnPrintAttend.UseVisualStyleBackColor = False
        'btnFindClass
        Me.btnFindClass.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnFindClass.Location = New System.Drawing.Point(560, 510)
        Me.btnFindClass.Name = "btnFindClass"
        Me.btnFindClass.Size = New System.Drawing.Size(88, 27)
        Me.btnFindClass.TabIndex = 175
        Me.btnFindClass.Text = "Find Class"
        Me.btnFindClass.UseVisualStyleBackColor = False
        'btnClPrev
        Me.btnClPrev.AutoSize = True
        Me.btnClPrev.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnClPrev.Image = CType(resources.GetObject("btnClPrev.Image"), System.Drawing.Image)
        Me.btnClPrev.Location = New System.Drawing.Point(536, 510)
        Me.btnClPrev.Name = "btnClPrev"
        Me.btnClPrev.Size = New System.Drawing.Size(26, 27)
        Me.btnClPrev.TabIndex = 176
        Me.btnClPrev.Text = "<"
        Me.btnClPrev.UseVisualStyleBackColor = False
        'btnClNext
        Me.btnClNext.AutoSize = True
        Me.btnClNext.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnClNext.Image = CType(resources.GetObject("btnClNext.Image"), System.Drawing.Image)
        Me.btnClNext.Location = New System.Drawing.Point(648, 510)
        Me.btnClNext.Name = "btnClNext"
        Me.btnClNext.Size = New System.Drawing.Size(26, 27)
        Me.btnClNext.TabIndex = 177
        Me.btnClNext.Text = ">"
        Me.btnClNext.UseVisualStyleBackColor = False
        'StatusStrip1
        Me.StatusStrip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SchSession, Me.SchUserName, Me.SchDate, Me.SchTime})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 538)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(784, 24)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 178
        Me.StatusStrip1.Text = "StatusStrip"
        'SchSession
        Me.SchSession.AutoSize = False
        Me.SchSession.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SchSession.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.SchSession.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.SchSession.Name = "SchSession"
        Me.SchSession.Size = New System.Drawing.Size(441, 19)
        Me.SchSession.Spring = True
        Me.SchSession.Text = "Session Name: "
        Me.SchSession.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'SchUserName
        Me.SchUserName.AutoSize = False
        Me.SchUserName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SchUserName.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.SchUserName.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.SchUserName.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SchUserName.Name = "SchUserName"
        Me.SchUserName.Size = New System.Drawing.Size(152, 19)
        Me.SchUserName.Text = "UserName"
        Me.SchUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'SchDate
        Me.SchDate.AutoSize = False
        Me.SchDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SchDate.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.SchDate.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.SchDate.Name = "SchDate"
        Me.SchDate.Size = New System.Drawing.Size(88, 19)
        Me.SchDate.Text = "Date"
        'SchTime
        Me.SchTime.AutoSize = False
        Me.SchTime.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SchTime.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.SchTime.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.SchTime.Name = "SchTime"
        Me.SchTime.Size = New System.Drawing.Size(88, 19)
        Me.SchTime.Text = "Time"
        'ChkRecital
        Me.ChkRecital.AutoSize = True
        Me.ChkRecital.Checked = True
        Me.ChkRecital.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkRecital.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ClassBindingSource, "Recital", True))
        Me.ChkRecital.Enabled = False
        Me.ChkRecital.Location = New System.Drawing.Point(392, 64)
        Me.ChkRecital.Name = "ChkRecital"
        Me.ChkRecital.Size = New System.Drawing.Size(162, 21)
        Me.ChkRecital.TabIndex = 179
        Me.ChkRecital.Text = "Participating in recital"
        Me.ChkRecital.UseVisualStyleBackColor = True
        'ClassOptionsTab
        Appearance185.BackColor = System.Drawing.SystemColors.Control
        Me.ClassOptionsTab.Appearance = Appearance185
        Me.ClassOptionsTab.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.ClassOptionsTab.Controls.Add(Me.UltraTabPageControl1)
        Me.ClassOptionsTab.Controls.Add(Me.UltraTabPageControl2)
        Me.ClassOptionsTab.Controls.Add(Me.UltraTabPageControl3)
        Me.ClassOptionsTab.Controls.Add(Me.UltraTabPageControl4)
        Me.ClassOptionsTab.Controls.Add(Me.UltraTabPageControl5)
        Me.ClassOptionsTab.Controls.Add(Me.UltraTabPageControl6)
        Me.ClassOptionsTab.Controls.Add(Me.UltraTabPageControl7)
        Me.ClassOptionsTab.Controls.Add(Me.UltraTabPageControl8)
        Me.ClassOptionsTab.Location = New System.Drawing.Point(8, 208)
        Me.ClassOptionsTab.Name = "ClassOptionsTab"
        Me.ClassOptionsTab.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.ClassOptionsTab.Size = New System.Drawing.Size(768, 302)
        Me.ClassOptionsTab.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.Flat
        Me.ClassOptionsTab.TabIndex = 38
        Me.ClassOptionsTab.TabOrientation = Infragistics.Win.UltraWinTabs.TabOrientation.TopLeft
        UltraTab1.Key = "Roster"
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Class Roster"
        Appearance258.Image = CType(resources.GetObject("Appearance258.Image"), Object)
        UltraTab2.Appearance = Appearance258
        UltraTab2.Key = "WaitList"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Wait List"
        Appearance259.Image = CType(resources.GetObject("Appearance259.Image"), Object)
        UltraTab3.Appearance = Appearance259
        UltraTab3.Key = "Notes"
        UltraTab3.TabPage = Me.UltraTabPageControl3
        UltraTab3.Text = "Notes"
        UltraTab4.Key = "Measurements"
        UltraTab4.TabPage = Me.UltraTabPageControl4
        UltraTab4.Text = "Measurements"
        UltraTab5.Key = "Costumes"
        UltraTab5.TabPage = Me.UltraTabPageControl5
        UltraTab5.Text = "Costumes"
        UltraTab6.Key = "Recital"
        UltraTab6.TabPage = Me.UltraTabPageControl6
        UltraTab6.Text = "Recital"
        UltraTab7.Key = "Requirements"
        UltraTab7.TabPage = Me.UltraTabPageControl7
        UltraTab7.Text = "Requirements"
        UltraTab8.Key = "Attendance"
        UltraTab8.TabPage = Me.UltraTabPageControl8
        UltraTab8.Text = "Attendance"
        Me.ClassOptionsTab.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5, UltraTab6, UltraTab7, UltraTab8})
        Me.ClassOptionsTab.UseHotTracking = Infragistics.Win.DefaultableBoolean.[False]
        Me.ClassOptionsTab.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        'UltraTabSharedControlsPage1
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(764, 275)
        'Classes
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.ClassOptionsTab)
        Me.Controls.Add(Me.ChkRecital)
        Me.Controls.Add(Me.btnClPrev)
        Me.Controls.Add(Me.btnClNext)
        Me.Controls.Add(Me.btnFindClass)
        Me.Controls.Add(Me.btnPrintAttend)
        Me.Controls.Add(Me.btnMainMenu)
        Me.Controls.Add(Me.ClTuition)
        Me.Controls.Add(Me.ClMax)
        Me.Controls.Add(Me.btnTeacher)
        Me.Controls.Add(Me.btnAddGroup)
        Me.Controls.Add(Me.btnCreditClass)
        Me.Controls.Add(Me.btnChargeClass)
        Me.Controls.Add(Me.btnDeleteClass)
        Me.Controls.Add(Me.ClRoom)
        Me.Controls.Add(Me.ClKey)
        Me.Controls.Add(Me.ClType)
        Me.Controls.Add(Me.ClLevel)
        Me.Controls.Add(Me.btnEditCancel)
        Me.Controls.Add(Me.btnEditSave)
        Me.Controls.Add(Me.ClAst4)
        Me.Controls.Add(Me.ClAst3)
        Me.Controls.Add(Me.ClAst2)
        Me.Controls.Add(Me.ClAst1)
        Me.Controls.Add(Me.ClTch)
        Me.Controls.Add(Me.ClDay)
        Me.Controls.Add(Me.ClUAge)
        Me.Controls.Add(Me.ClLAge)
        Me.Controls.Add(Me.ClAvgAge)
        Me.Controls.Add(Me.ClDescription)
        Me.Controls.Add(Me.ClCur)
        Me.Controls.Add(Me.ClStop)
        Me.Controls.Add(Me.ClStart)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnEditClass)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "Classes"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Class"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.StudentGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StudentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_Class, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClRosterGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClRosterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailCodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        CType(Me.WaitListGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClWaitListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        CType(Me.ClassBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl4.ResumeLayout(False)
        CType(Me.MeasurementGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClMeasurementsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl5.ResumeLayout(False)
        CType(Me.ClCostumeGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClCostumeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl6.ResumeLayout(False)
        Me.UltraTabPageControl6.PerformLayout()
        CType(Me.RecitalGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClRecitalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl7.ResumeLayout(False)
        Me.UltraTabPageControl7.PerformLayout()
        Me.UltraTabPageControl8.ResumeLayout(False)
        Me.AttendFrame.ResumeLayout(False)
        CType(Me.StuAttendGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClAttendBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AttendGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClAttend1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClLAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClUAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClRoomBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TeacherBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.ClassOptionsTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClassOptionsTab.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
