Partial Class MainMenu
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainMenu))
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Account", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AcctName", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AcctID")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Phone")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Status")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DateReg")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EMail")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FName")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LName")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AStatus", 0)
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GoToAcct", 1)
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AcctNo", 2)
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Student", -1)
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StuID")
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StuName", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Phone")
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AcctID")
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Status")
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("BirthDate")
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EMail")
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DateReg")
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AcctName")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Age", 0)
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AStatus", 1)
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GoToStu", 2)
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FName", 3)
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AcctNo", 4)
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
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem13 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem14 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem15 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem16 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Classes", -1)
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClID")
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClType")
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClLevel")
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClLAge")
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClUAge")
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClRoom")
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDay")
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClStart")
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClStop")
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClInstructor")
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClCur")
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClMax")
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClWait")
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClKey")
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDescription")
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDayNo")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClTime")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("View", 0)
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Age", 1)
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Staff", -1)
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SchId")
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StaffID")
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StaffName", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Phone")
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Teach")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Assist")
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StaffType")
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GoToStaff", 0)
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Classes", 1)
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SType", 2)
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.MainMenuTabs = New System.Windows.Forms.TabControl()
        Me.TabPelsaLor = New System.Windows.Forms.TabPage()
        Me.lblSession = New System.Windows.Forms.Label()
        Me.lblSchool = New System.Windows.Forms.Label()
        Me.lblPhone = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.lblPoweredby = New System.Windows.Forms.Label()
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.TabAcct = New System.Windows.Forms.TabPage()
        Me.btnAcctEMail = New System.Windows.Forms.Button()
        Me.btnAcctMailCode = New System.Windows.Forms.Button()
        Me.AcctSortFrame = New System.Windows.Forms.GroupBox()
        Me.AcctSortOpt = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.btnGoToAccount = New System.Windows.Forms.Button()
        Me.AcctKeys = New System.Windows.Forms.Label()
        Me.TotalAccounts = New System.Windows.Forms.Label()
        Me.btnAddAccount = New System.Windows.Forms.Button()
        Me.AcctSelectFrame = New System.Windows.Forms.GroupBox()
        Me.AcctAll = New System.Windows.Forms.RadioButton()
        Me.AcctProspect = New System.Windows.Forms.RadioButton()
        Me.AcctActiveInactive = New System.Windows.Forms.RadioButton()
        Me.AcctInactive = New System.Windows.Forms.RadioButton()
        Me.AcctActive = New System.Windows.Forms.RadioButton()
        Me.AccountGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.AccountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_MainMenu = New SolsaDex.DB_MainMenu()
        Me.TabStu = New System.Windows.Forms.TabPage()
        Me.btnStuEMail = New System.Windows.Forms.Button()
        Me.btnStuMailCode = New System.Windows.Forms.Button()
        Me.StuSortFrame = New System.Windows.Forms.GroupBox()
        Me.StuSortOpt = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.btnGoToStudent = New System.Windows.Forms.Button()
        Me.StuKeys = New System.Windows.Forms.Label()
        Me.TotalStudents = New System.Windows.Forms.Label()
        Me.StuSelectFrame = New System.Windows.Forms.GroupBox()
        Me.StuAll = New System.Windows.Forms.RadioButton()
        Me.StuProspect = New System.Windows.Forms.RadioButton()
        Me.StuActiveInactive = New System.Windows.Forms.RadioButton()
        Me.StuInactive = New System.Windows.Forms.RadioButton()
        Me.StuActive = New System.Windows.Forms.RadioButton()
        Me.StudentGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.StudentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabClass = New System.Windows.Forms.TabPage()
        Me.btnClCurUpdate = New System.Windows.Forms.Button()
        Me.lblProcessing = New System.Windows.Forms.Label()
        Me.btnGoToClass = New System.Windows.Forms.Button()
        Me.ClassKeys = New System.Windows.Forms.Label()
        Me.btnAddClass = New System.Windows.Forms.Button()
        Me.TotalClasses = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ClSortOpt = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.ClassGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ClassBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabStf = New System.Windows.Forms.TabPage()
        Me.btnGoToStaff = New System.Windows.Forms.Button()
        Me.StaffKeys = New System.Windows.Forms.Label()
        Me.TotalStaff = New System.Windows.Forms.Label()
        Me.btnAddStaff = New System.Windows.Forms.Button()
        Me.StaffGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.StaffBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.MMenu = New System.Windows.Forms.MenuStrip()
        Me.File = New System.Windows.Forms.ToolStripMenuItem()
        Me.MMRegister = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MMAddDeleteSession = New System.Windows.Forms.ToolStripMenuItem()
        Me.MMChangeSession = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MMEMail = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.MMQuickBooks = New System.Windows.Forms.ToolStripMenuItem()
        Me.MMCCCloseout = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.MMSchoolStatistics = New System.Windows.Forms.ToolStripMenuItem()
        Me.MMDailyPayments = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.MMClearSession = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.MMCompact = New System.Windows.Forms.ToolStripMenuItem()
        Me.MMBackup = New System.Windows.Forms.ToolStripMenuItem()
        Me.MMRestore = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.MMImportData = New System.Windows.Forms.ToolStripMenuItem()
        Me.MMExportData = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.MMOnlineRegistration = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.MMExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.MMSetupSystem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PostCharges = New System.Windows.Forms.ToolStripMenuItem()
        Me.MMPostTuition = New System.Windows.Forms.ToolStripMenuItem()
        Me.MMPostLateFees = New System.Windows.Forms.ToolStripMenuItem()
        Me.MMPostAccount = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator0 = New System.Windows.Forms.ToolStripSeparator()
        Me.MMProcessCCards = New System.Windows.Forms.ToolStripMenuItem()
        Me.MMReports = New System.Windows.Forms.ToolStripMenuItem()
        Me.MMRecital = New System.Windows.Forms.ToolStripMenuItem()
        Me.MMCostumes = New System.Windows.Forms.ToolStripMenuItem()
        Me.MMCalendar = New System.Windows.Forms.ToolStripMenuItem()
        Me.MMInventory = New System.Windows.Forms.ToolStripMenuItem()
        Me.MMPOS = New System.Windows.Forms.ToolStripMenuItem()
        Me.Help = New System.Windows.Forms.ToolStripMenuItem()
        Me.PelsaLorUpdates = New System.Windows.Forms.ToolStripMenuItem()
        Me.PelsaLorHistory = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.PelsaLorKBase = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.PelsaLorSupportTicket = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.PelsaLorTechnician = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutDW = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnPOS = New System.Windows.Forms.Button()
        Me.btnChangeSession = New System.Windows.Forms.Button()
        Me.btnOLReg = New System.Windows.Forms.Button()
        Me.PowerPayOn = New System.Windows.Forms.PictureBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.SchSession = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SchUserName = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SchDate = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SchTime = New System.Windows.Forms.ToolStripStatusLabel()
        Me.UltraMessageBoxManager1 = New Infragistics.Win.UltraMessageBox.UltraMessageBoxManager(Me.components)
        Me.PowerPayOff = New System.Windows.Forms.PictureBox()
        Me.AccountTableAdapter = New SolsaDex.DB_MainMenuTableAdapters.AccountTableAdapter()
        Me.StudentTableAdapter = New SolsaDex.DB_MainMenuTableAdapters.StudentTableAdapter()
        Me.ClassTableAdapter = New SolsaDex.DB_MainMenuTableAdapters.ClassesTableAdapter()
        Me.StaffTableAdapter = New SolsaDex.DB_MainMenuTableAdapters.StaffTableAdapter()
        Me.SchoolBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SchoolTableAdapter = New SolsaDex.DB_MainMenuTableAdapters.SchoolTableAdapter()
        Me.CDataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CDataTableAdapter = New SolsaDex.DB_MainMenuTableAdapters.CDataTableAdapter()
        Me.MainMenuTabs.SuspendLayout()
        Me.TabPelsaLor.SuspendLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabAcct.SuspendLayout()
        Me.AcctSortFrame.SuspendLayout()
        CType(Me.AcctSortOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AcctSelectFrame.SuspendLayout()
        CType(Me.AccountGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_MainMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabStu.SuspendLayout()
        Me.StuSortFrame.SuspendLayout()
        CType(Me.StuSortOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StuSelectFrame.SuspendLayout()
        CType(Me.StudentGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StudentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabClass.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.ClSortOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabStf.SuspendLayout()
        CType(Me.StaffGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaffBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MMenu.SuspendLayout()
        CType(Me.PowerPayOn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.PowerPayOff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SchoolBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenuTabs
        '
        Me.MainMenuTabs.Controls.Add(Me.TabPelsaLor)
        Me.MainMenuTabs.Controls.Add(Me.TabAcct)
        Me.MainMenuTabs.Controls.Add(Me.TabStu)
        Me.MainMenuTabs.Controls.Add(Me.TabClass)
        Me.MainMenuTabs.Controls.Add(Me.TabStf)
        Me.MainMenuTabs.Location = New System.Drawing.Point(8, 24)
        Me.MainMenuTabs.Name = "MainMenuTabs"
        Me.MainMenuTabs.SelectedIndex = 0
        Me.MainMenuTabs.Size = New System.Drawing.Size(768, 480)
        Me.MainMenuTabs.TabIndex = 0
        '
        'TabPelsaLor
        '
        Me.TabPelsaLor.AccessibleName = "&D"
        Me.TabPelsaLor.AutoScroll = True
        Me.TabPelsaLor.Controls.Add(Me.lblSession)
        Me.TabPelsaLor.Controls.Add(Me.lblSchool)
        Me.TabPelsaLor.Controls.Add(Me.lblPhone)
        Me.TabPelsaLor.Controls.Add(Me.lblVersion)
        Me.TabPelsaLor.Controls.Add(Me.lblPoweredby)
        Me.TabPelsaLor.Controls.Add(Me.LogoPictureBox)
        Me.TabPelsaLor.Location = New System.Drawing.Point(4, 25)
        Me.TabPelsaLor.Name = "TabPelsaLor"
        Me.TabPelsaLor.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPelsaLor.Size = New System.Drawing.Size(760, 451)
        Me.TabPelsaLor.TabIndex = 0
        Me.TabPelsaLor.Text = "DanceWorks"
        Me.TabPelsaLor.UseVisualStyleBackColor = True
        '
        'lblSession
        '
        Me.lblSession.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSession.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSession.Location = New System.Drawing.Point(140, 416)
        Me.lblSession.Name = "lblSession"
        Me.lblSession.Size = New System.Drawing.Size(480, 24)
        Me.lblSession.TabIndex = 15
        Me.lblSession.Text = "lblSession"
        Me.lblSession.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSession.UseMnemonic = False
        '
        'lblSchool
        '
        Me.lblSchool.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSchool.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSchool.Location = New System.Drawing.Point(140, 384)
        Me.lblSchool.Name = "lblSchool"
        Me.lblSchool.Size = New System.Drawing.Size(480, 24)
        Me.lblSchool.TabIndex = 14
        Me.lblSchool.Text = "lblSchool"
        Me.lblSchool.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSchool.UseMnemonic = False
        '
        'lblPhone
        '
        Me.lblPhone.BackColor = System.Drawing.Color.White
        Me.lblPhone.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPhone.Location = New System.Drawing.Point(500, 336)
        Me.lblPhone.Name = "lblPhone"
        Me.lblPhone.Size = New System.Drawing.Size(120, 24)
        Me.lblPhone.TabIndex = 13
        Me.lblPhone.Text = "800-555-0100"
        Me.lblPhone.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVersion
        '
        Me.lblVersion.BackColor = System.Drawing.Color.White
        Me.lblVersion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVersion.Location = New System.Drawing.Point(140, 336)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(120, 24)
        Me.lblVersion.TabIndex = 12
        Me.lblVersion.Text = "Version: 6.1.0"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPoweredby
        '
        Me.lblPoweredby.BackColor = System.Drawing.Color.White
        Me.lblPoweredby.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPoweredby.Location = New System.Drawing.Point(260, 336)
        Me.lblPoweredby.Name = "lblPoweredby"
        Me.lblPoweredby.Size = New System.Drawing.Size(240, 24)
        Me.lblPoweredby.TabIndex = 11
        Me.lblPoweredby.Text = "Powered by Ralrevo Software, Inc."
        Me.lblPoweredby.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Image = CType(resources.GetObject("LogoPictureBox.Image"), System.Drawing.Image)
        Me.LogoPictureBox.InitialImage = CType(resources.GetObject("LogoPictureBox.InitialImage"), System.Drawing.Image)
        Me.LogoPictureBox.Location = New System.Drawing.Point(140, 24)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(480, 312)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LogoPictureBox.TabIndex = 10
        Me.LogoPictureBox.TabStop = False
        '
        'TabAcct
        '
        Me.TabAcct.Controls.Add(Me.btnAcctEMail)
        Me.TabAcct.Controls.Add(Me.btnAcctMailCode)
        Me.TabAcct.Controls.Add(Me.AcctSortFrame)
        Me.TabAcct.Controls.Add(Me.btnGoToAccount)
        Me.TabAcct.Controls.Add(Me.AcctKeys)
        Me.TabAcct.Controls.Add(Me.TotalAccounts)
        Me.TabAcct.Controls.Add(Me.btnAddAccount)
        Me.TabAcct.Controls.Add(Me.AcctSelectFrame)
        Me.TabAcct.Controls.Add(Me.AccountGrid)
        Me.TabAcct.Location = New System.Drawing.Point(4, 22)
        Me.TabAcct.Name = "TabAcct"
        Me.TabAcct.Padding = New System.Windows.Forms.Padding(3)
        Me.TabAcct.Size = New System.Drawing.Size(760, 454)
        Me.TabAcct.TabIndex = 1
        Me.TabAcct.Text = "Account"
        Me.TabAcct.UseVisualStyleBackColor = True
        '
        'btnAcctEMail
        '
        Me.btnAcctEMail.Location = New System.Drawing.Point(168, 416)
        Me.btnAcctEMail.Name = "btnAcctEMail"
        Me.btnAcctEMail.Size = New System.Drawing.Size(168, 27)
        Me.btnAcctEMail.TabIndex = 8
        Me.btnAcctEMail.Text = "Lookup Account EMail"
        Me.btnAcctEMail.UseVisualStyleBackColor = True
        '
        'btnAcctMailCode
        '
        Me.btnAcctMailCode.Location = New System.Drawing.Point(600, 400)
        Me.btnAcctMailCode.Name = "btnAcctMailCode"
        Me.btnAcctMailCode.Size = New System.Drawing.Size(112, 27)
        Me.btnAcctMailCode.TabIndex = 7
        Me.btnAcctMailCode.Text = "Add Mail Code"
        Me.btnAcctMailCode.UseVisualStyleBackColor = True
        '
        'AcctSortFrame
        '
        Me.AcctSortFrame.Controls.Add(Me.AcctSortOpt)
        Me.AcctSortFrame.Location = New System.Drawing.Point(600, 24)
        Me.AcctSortFrame.Name = "AcctSortFrame"
        Me.AcctSortFrame.Size = New System.Drawing.Size(152, 136)
        Me.AcctSortFrame.TabIndex = 6
        Me.AcctSortFrame.TabStop = False
        Me.AcctSortFrame.Text = "Account Sort"
        '
        'AcctSortOpt
        '
        Me.AcctSortOpt.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.AcctSortOpt.CheckedIndex = 0
        ValueListItem1.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "Account Last Name"
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "Account First Name"
        ValueListItem3.DataValue = 2
        ValueListItem3.DisplayText = "Account Number"
        ValueListItem4.DataValue = 3
        ValueListItem4.DisplayText = "Account Phone"
        Me.AcctSortOpt.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem4})
        Me.AcctSortOpt.ItemSpacingVertical = 8
        Me.AcctSortOpt.Location = New System.Drawing.Point(8, 24)
        Me.AcctSortOpt.Name = "AcctSortOpt"
        Me.AcctSortOpt.Size = New System.Drawing.Size(144, 104)
        Me.AcctSortOpt.TabIndex = 0
        Me.AcctSortOpt.Text = "Account Last Name"
        '
        'btnGoToAccount
        '
        Me.btnGoToAccount.Location = New System.Drawing.Point(600, 336)
        Me.btnGoToAccount.Name = "btnGoToAccount"
        Me.btnGoToAccount.Size = New System.Drawing.Size(113, 27)
        Me.btnGoToAccount.TabIndex = 2
        Me.btnGoToAccount.Text = "Go To Account"
        Me.btnGoToAccount.UseVisualStyleBackColor = True
        '
        'AcctKeys
        '
        Me.AcctKeys.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AcctKeys.Location = New System.Drawing.Point(56, 392)
        Me.AcctKeys.Name = "AcctKeys"
        Me.AcctKeys.Size = New System.Drawing.Size(88, 24)
        Me.AcctKeys.TabIndex = 5
        Me.AcctKeys.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalAccounts
        '
        Me.TotalAccounts.BackColor = System.Drawing.Color.White
        Me.TotalAccounts.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TotalAccounts.Location = New System.Drawing.Point(368, 392)
        Me.TotalAccounts.Name = "TotalAccounts"
        Me.TotalAccounts.Size = New System.Drawing.Size(160, 24)
        Me.TotalAccounts.TabIndex = 4
        Me.TotalAccounts.Text = "Total Accounts:: 0"
        Me.TotalAccounts.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnAddAccount
        '
        Me.btnAddAccount.Location = New System.Drawing.Point(600, 368)
        Me.btnAddAccount.Name = "btnAddAccount"
        Me.btnAddAccount.Size = New System.Drawing.Size(112, 27)
        Me.btnAddAccount.TabIndex = 3
        Me.btnAddAccount.Text = "Add Account"
        Me.btnAddAccount.UseVisualStyleBackColor = True
        '
        'AcctSelectFrame
        '
        Me.AcctSelectFrame.Controls.Add(Me.AcctAll)
        Me.AcctSelectFrame.Controls.Add(Me.AcctProspect)
        Me.AcctSelectFrame.Controls.Add(Me.AcctActiveInactive)
        Me.AcctSelectFrame.Controls.Add(Me.AcctInactive)
        Me.AcctSelectFrame.Controls.Add(Me.AcctActive)
        Me.AcctSelectFrame.Location = New System.Drawing.Point(600, 168)
        Me.AcctSelectFrame.Name = "AcctSelectFrame"
        Me.AcctSelectFrame.Size = New System.Drawing.Size(152, 160)
        Me.AcctSelectFrame.TabIndex = 1
        Me.AcctSelectFrame.TabStop = False
        Me.AcctSelectFrame.Text = "Account Select"
        '
        'AcctAll
        '
        Me.AcctAll.Location = New System.Drawing.Point(8, 120)
        Me.AcctAll.Name = "AcctAll"
        Me.AcctAll.Size = New System.Drawing.Size(136, 24)
        Me.AcctAll.TabIndex = 4
        Me.AcctAll.Text = "All Accounts"
        Me.AcctAll.UseVisualStyleBackColor = True
        '
        'AcctProspect
        '
        Me.AcctProspect.ForeColor = System.Drawing.Color.Purple
        Me.AcctProspect.Location = New System.Drawing.Point(8, 96)
        Me.AcctProspect.Name = "AcctProspect"
        Me.AcctProspect.Size = New System.Drawing.Size(136, 24)
        Me.AcctProspect.TabIndex = 3
        Me.AcctProspect.Text = "Prospect"
        Me.AcctProspect.UseMnemonic = False
        Me.AcctProspect.UseVisualStyleBackColor = True
        '
        'AcctActiveInactive
        '
        Me.AcctActiveInactive.ForeColor = System.Drawing.Color.Black
        Me.AcctActiveInactive.Location = New System.Drawing.Point(8, 72)
        Me.AcctActiveInactive.Name = "AcctActiveInactive"
        Me.AcctActiveInactive.Size = New System.Drawing.Size(136, 24)
        Me.AcctActiveInactive.TabIndex = 2
        Me.AcctActiveInactive.Text = "Active & Inactive"
        Me.AcctActiveInactive.UseMnemonic = False
        Me.AcctActiveInactive.UseVisualStyleBackColor = True
        '
        'AcctInactive
        '
        Me.AcctInactive.ForeColor = System.Drawing.Color.Red
        Me.AcctInactive.Location = New System.Drawing.Point(8, 48)
        Me.AcctInactive.Name = "AcctInactive"
        Me.AcctInactive.Size = New System.Drawing.Size(136, 24)
        Me.AcctInactive.TabIndex = 1
        Me.AcctInactive.Text = "Inactive"
        Me.AcctInactive.UseMnemonic = False
        Me.AcctInactive.UseVisualStyleBackColor = True
        '
        'AcctActive
        '
        Me.AcctActive.Checked = True
        Me.AcctActive.ForeColor = System.Drawing.Color.Green
        Me.AcctActive.Location = New System.Drawing.Point(8, 24)
        Me.AcctActive.Name = "AcctActive"
        Me.AcctActive.Size = New System.Drawing.Size(136, 24)
        Me.AcctActive.TabIndex = 0
        Me.AcctActive.TabStop = True
        Me.AcctActive.Text = "Active"
        Me.AcctActive.UseMnemonic = False
        Me.AcctActive.UseVisualStyleBackColor = True
        '
        'AccountGrid
        '
        Me.AccountGrid.DataSource = Me.AccountBindingSource
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.AccountGrid.DisplayLayout.Appearance = Appearance1
        Me.AccountGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance2.TextHAlignAsString = "Center"
        UltraGridColumn1.Header.Appearance = Appearance2
        UltraGridColumn1.Header.Caption = "Account Name"
        UltraGridColumn1.Header.VisiblePosition = 1
        UltraGridColumn1.Width = 203
        UltraGridColumn2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance3.TextHAlignAsString = "Center"
        UltraGridColumn2.CellAppearance = Appearance3
        UltraGridColumn2.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance4.TextHAlignAsString = "Center"
        UltraGridColumn2.Header.Appearance = Appearance4
        UltraGridColumn2.Header.Caption = "Acct No"
        UltraGridColumn2.Header.VisiblePosition = 3
        UltraGridColumn2.Hidden = True
        UltraGridColumn2.Width = 72
        UltraGridColumn3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance5.TextHAlignAsString = "Right"
        UltraGridColumn3.CellAppearance = Appearance5
        UltraGridColumn3.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance6.TextHAlignAsString = "Center"
        UltraGridColumn3.Header.Appearance = Appearance6
        UltraGridColumn3.Header.VisiblePosition = 4
        UltraGridColumn3.Width = 112
        UltraGridColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn4.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance7.TextHAlignAsString = "Center"
        UltraGridColumn4.Header.Appearance = Appearance7
        UltraGridColumn4.Header.VisiblePosition = 6
        UltraGridColumn4.Hidden = True
        UltraGridColumn5.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn5.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance8.TextHAlignAsString = "Center"
        UltraGridColumn5.Header.Appearance = Appearance8
        UltraGridColumn5.Header.VisiblePosition = 7
        UltraGridColumn5.Hidden = True
        UltraGridColumn6.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn6.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance9.TextHAlignAsString = "Center"
        UltraGridColumn6.Header.Appearance = Appearance9
        UltraGridColumn6.Header.VisiblePosition = 9
        UltraGridColumn6.Hidden = True
        UltraGridColumn7.Header.VisiblePosition = 8
        UltraGridColumn7.Hidden = True
        UltraGridColumn7.Width = 82
        UltraGridColumn8.Header.VisiblePosition = 10
        UltraGridColumn8.Hidden = True
        UltraGridColumn8.Width = 82
        UltraGridColumn9.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance10.TextHAlignAsString = "Center"
        UltraGridColumn9.CellAppearance = Appearance10
        UltraGridColumn9.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance11.TextHAlignAsString = "Center"
        UltraGridColumn9.Header.Appearance = Appearance11
        UltraGridColumn9.Header.Caption = "Status"
        UltraGridColumn9.Header.VisiblePosition = 5
        UltraGridColumn9.Width = 80
        UltraGridColumn10.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn10.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance12.TextHAlignAsString = "Center"
        UltraGridColumn10.CellAppearance = Appearance12
        Appearance13.TextHAlignAsString = "Center"
        UltraGridColumn10.CellButtonAppearance = Appearance13
        UltraGridColumn10.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance14.TextHAlignAsString = "Center"
        UltraGridColumn10.Header.Appearance = Appearance14
        UltraGridColumn10.Header.Caption = ""
        UltraGridColumn10.Header.VisiblePosition = 0
        UltraGridColumn10.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn10.NullText = "View"
        UltraGridColumn10.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn10.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn10.Width = 50
        UltraGridColumn11.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance15.TextHAlignAsString = "Center"
        UltraGridColumn11.CellAppearance = Appearance15
        UltraGridColumn11.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance16.TextHAlignAsString = "Center"
        UltraGridColumn11.Header.Appearance = Appearance16
        UltraGridColumn11.Header.Caption = "Acct No"
        UltraGridColumn11.Header.VisiblePosition = 2
        UltraGridColumn11.Width = 72
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11})
        Me.AccountGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.AccountGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AccountGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.AccountGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance17.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance17.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance17.BorderColor = System.Drawing.SystemColors.Window
        Me.AccountGrid.DisplayLayout.GroupByBox.Appearance = Appearance17
        Appearance18.ForeColor = System.Drawing.SystemColors.GrayText
        Me.AccountGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance18
        Me.AccountGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AccountGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance19.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance19.BackColor2 = System.Drawing.SystemColors.Control
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance19.ForeColor = System.Drawing.SystemColors.GrayText
        Me.AccountGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance19
        Me.AccountGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.AccountGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance20.BackColor = System.Drawing.SystemColors.Window
        Appearance20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AccountGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance20
        Appearance21.BackColor = System.Drawing.SystemColors.Highlight
        Appearance21.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.AccountGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance21
        Me.AccountGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.AccountGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.AccountGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.AccountGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance22.BackColor = System.Drawing.SystemColors.Window
        Me.AccountGrid.DisplayLayout.Override.CardAreaAppearance = Appearance22
        Appearance23.BorderColor = System.Drawing.Color.Silver
        Appearance23.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.AccountGrid.DisplayLayout.Override.CellAppearance = Appearance23
        Me.AccountGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance24.BackColor = System.Drawing.SystemColors.Control
        Appearance24.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance24.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance24.BorderColor = System.Drawing.SystemColors.Window
        Me.AccountGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance24
        Appearance25.TextHAlignAsString = "Left"
        Me.AccountGrid.DisplayLayout.Override.HeaderAppearance = Appearance25
        Me.AccountGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.AccountGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance26.BackColor = System.Drawing.SystemColors.Window
        Appearance26.BorderColor = System.Drawing.Color.Silver
        Me.AccountGrid.DisplayLayout.Override.RowAppearance = Appearance26
        Me.AccountGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance27.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AccountGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance27
        Me.AccountGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.AccountGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.AccountGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.AccountGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.AccountGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountGrid.Location = New System.Drawing.Point(8, 8)
        Me.AccountGrid.Name = "AccountGrid"
        Me.AccountGrid.Size = New System.Drawing.Size(536, 384)
        Me.AccountGrid.TabIndex = 0
        Me.AccountGrid.Text = "Account List"
        '
        'AccountBindingSource
        '
        Me.AccountBindingSource.DataMember = "Account"
        Me.AccountBindingSource.DataSource = Me.DB_MainMenu
        '
        'DB_MainMenu
        '
        Me.DB_MainMenu.DataSetName = "DB_MainMenu"
        Me.DB_MainMenu.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabStu
        '
        Me.TabStu.Controls.Add(Me.btnStuEMail)
        Me.TabStu.Controls.Add(Me.btnStuMailCode)
        Me.TabStu.Controls.Add(Me.StuSortFrame)
        Me.TabStu.Controls.Add(Me.btnGoToStudent)
        Me.TabStu.Controls.Add(Me.StuKeys)
        Me.TabStu.Controls.Add(Me.TotalStudents)
        Me.TabStu.Controls.Add(Me.StuSelectFrame)
        Me.TabStu.Controls.Add(Me.StudentGrid)
        Me.TabStu.Location = New System.Drawing.Point(4, 22)
        Me.TabStu.Name = "TabStu"
        Me.TabStu.Size = New System.Drawing.Size(760, 454)
        Me.TabStu.TabIndex = 2
        Me.TabStu.Text = "Student"
        Me.TabStu.UseVisualStyleBackColor = True
        '
        'btnStuEMail
        '
        Me.btnStuEMail.Location = New System.Drawing.Point(168, 416)
        Me.btnStuEMail.Name = "btnStuEMail"
        Me.btnStuEMail.Size = New System.Drawing.Size(168, 27)
        Me.btnStuEMail.TabIndex = 9
        Me.btnStuEMail.Text = "Lookup Student EMail"
        Me.btnStuEMail.UseVisualStyleBackColor = True
        '
        'btnStuMailCode
        '
        Me.btnStuMailCode.Location = New System.Drawing.Point(600, 360)
        Me.btnStuMailCode.Name = "btnStuMailCode"
        Me.btnStuMailCode.Size = New System.Drawing.Size(112, 27)
        Me.btnStuMailCode.TabIndex = 8
        Me.btnStuMailCode.Text = "Add Mail Code"
        Me.btnStuMailCode.UseVisualStyleBackColor = True
        '
        'StuSortFrame
        '
        Me.StuSortFrame.Controls.Add(Me.StuSortOpt)
        Me.StuSortFrame.Location = New System.Drawing.Point(600, 24)
        Me.StuSortFrame.Name = "StuSortFrame"
        Me.StuSortFrame.Size = New System.Drawing.Size(152, 136)
        Me.StuSortFrame.TabIndex = 7
        Me.StuSortFrame.TabStop = False
        Me.StuSortFrame.Text = "Student Sort"
        '
        'StuSortOpt
        '
        Me.StuSortOpt.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.StuSortOpt.CheckedIndex = 0
        ValueListItem5.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem5.DataValue = 0
        ValueListItem5.DisplayText = "Student Last Name"
        ValueListItem6.DataValue = 1
        ValueListItem6.DisplayText = "Student First Name"
        ValueListItem7.DataValue = 2
        ValueListItem7.DisplayText = "Account Number"
        ValueListItem8.DataValue = 3
        ValueListItem8.DisplayText = "Student Phone"
        Me.StuSortOpt.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem5, ValueListItem6, ValueListItem7, ValueListItem8})
        Me.StuSortOpt.ItemSpacingVertical = 8
        Me.StuSortOpt.Location = New System.Drawing.Point(8, 24)
        Me.StuSortOpt.Name = "StuSortOpt"
        Me.StuSortOpt.Size = New System.Drawing.Size(144, 104)
        Me.StuSortOpt.TabIndex = 0
        Me.StuSortOpt.Text = "Student Last Name"
        '
        'btnGoToStudent
        '
        Me.btnGoToStudent.Location = New System.Drawing.Point(600, 328)
        Me.btnGoToStudent.Name = "btnGoToStudent"
        Me.btnGoToStudent.Size = New System.Drawing.Size(112, 27)
        Me.btnGoToStudent.TabIndex = 2
        Me.btnGoToStudent.Text = "Go To Student"
        Me.btnGoToStudent.UseVisualStyleBackColor = True
        '
        'StuKeys
        '
        Me.StuKeys.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StuKeys.Location = New System.Drawing.Point(72, 392)
        Me.StuKeys.Name = "StuKeys"
        Me.StuKeys.Size = New System.Drawing.Size(88, 24)
        Me.StuKeys.TabIndex = 4
        Me.StuKeys.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalStudents
        '
        Me.TotalStudents.BackColor = System.Drawing.Color.White
        Me.TotalStudents.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TotalStudents.Location = New System.Drawing.Point(384, 392)
        Me.TotalStudents.Name = "TotalStudents"
        Me.TotalStudents.Size = New System.Drawing.Size(160, 24)
        Me.TotalStudents.TabIndex = 3
        Me.TotalStudents.Text = "Total Students:: 0"
        Me.TotalStudents.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'StuSelectFrame
        '
        Me.StuSelectFrame.Controls.Add(Me.StuAll)
        Me.StuSelectFrame.Controls.Add(Me.StuProspect)
        Me.StuSelectFrame.Controls.Add(Me.StuActiveInactive)
        Me.StuSelectFrame.Controls.Add(Me.StuInactive)
        Me.StuSelectFrame.Controls.Add(Me.StuActive)
        Me.StuSelectFrame.Location = New System.Drawing.Point(600, 160)
        Me.StuSelectFrame.Name = "StuSelectFrame"
        Me.StuSelectFrame.Size = New System.Drawing.Size(152, 160)
        Me.StuSelectFrame.TabIndex = 1
        Me.StuSelectFrame.TabStop = False
        Me.StuSelectFrame.Text = "Student Select"
        '
        'StuAll
        '
        Me.StuAll.Location = New System.Drawing.Point(8, 120)
        Me.StuAll.Name = "StuAll"
        Me.StuAll.Size = New System.Drawing.Size(136, 24)
        Me.StuAll.TabIndex = 9
        Me.StuAll.Text = "All Students"
        Me.StuAll.UseVisualStyleBackColor = True
        '
        'StuProspect
        '
        Me.StuProspect.ForeColor = System.Drawing.Color.Purple
        Me.StuProspect.Location = New System.Drawing.Point(8, 96)
        Me.StuProspect.Name = "StuProspect"
        Me.StuProspect.Size = New System.Drawing.Size(136, 24)
        Me.StuProspect.TabIndex = 8
        Me.StuProspect.Text = "Prospect"
        Me.StuProspect.UseMnemonic = False
        Me.StuProspect.UseVisualStyleBackColor = True
        '
        'StuActiveInactive
        '
        Me.StuActiveInactive.ForeColor = System.Drawing.Color.Black
        Me.StuActiveInactive.Location = New System.Drawing.Point(8, 72)
        Me.StuActiveInactive.Name = "StuActiveInactive"
        Me.StuActiveInactive.Size = New System.Drawing.Size(136, 24)
        Me.StuActiveInactive.TabIndex = 7
        Me.StuActiveInactive.Text = "Active & Inactive"
        Me.StuActiveInactive.UseMnemonic = False
        Me.StuActiveInactive.UseVisualStyleBackColor = True
        '
        'StuInactive
        '
        Me.StuInactive.ForeColor = System.Drawing.Color.Red
        Me.StuInactive.Location = New System.Drawing.Point(8, 48)
        Me.StuInactive.Name = "StuInactive"
        Me.StuInactive.Size = New System.Drawing.Size(136, 24)
        Me.StuInactive.TabIndex = 6
        Me.StuInactive.Text = "Inactive"
        Me.StuInactive.UseMnemonic = False
        Me.StuInactive.UseVisualStyleBackColor = True
        '
        'StuActive
        '
        Me.StuActive.Checked = True
        Me.StuActive.ForeColor = System.Drawing.Color.Green
        Me.StuActive.Location = New System.Drawing.Point(8, 24)
        Me.StuActive.Name = "StuActive"
        Me.StuActive.Size = New System.Drawing.Size(136, 24)
        Me.StuActive.TabIndex = 5
        Me.StuActive.TabStop = True
        Me.StuActive.Text = "Active"
        Me.StuActive.UseMnemonic = False
        Me.StuActive.UseVisualStyleBackColor = True
        '
        'StudentGrid
        '
        Me.StudentGrid.DataSource = Me.StudentBindingSource
        Appearance28.BackColor = System.Drawing.SystemColors.Window
        Appearance28.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.StudentGrid.DisplayLayout.Appearance = Appearance28
        Me.StudentGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn12.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance29.TextHAlignAsString = "Center"
        UltraGridColumn12.Header.Appearance = Appearance29
        UltraGridColumn12.Header.VisiblePosition = 0
        UltraGridColumn12.Hidden = True
        UltraGridColumn12.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn13.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn13.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance30.TextHAlignAsString = "Center"
        UltraGridColumn13.Header.Appearance = Appearance30
        UltraGridColumn13.Header.Caption = "Student Name"
        UltraGridColumn13.Header.VisiblePosition = 2
        UltraGridColumn13.Width = 171
        UltraGridColumn14.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance31.TextHAlignAsString = "Right"
        UltraGridColumn14.CellAppearance = Appearance31
        UltraGridColumn14.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance32.TextHAlignAsString = "Center"
        UltraGridColumn14.Header.Appearance = Appearance32
        UltraGridColumn14.Header.VisiblePosition = 4
        UltraGridColumn14.Width = 113
        UltraGridColumn15.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance33.TextHAlignAsString = "Center"
        UltraGridColumn15.CellAppearance = Appearance33
        UltraGridColumn15.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance34.TextHAlignAsString = "Center"
        UltraGridColumn15.Header.Appearance = Appearance34
        UltraGridColumn15.Header.Caption = "Acct No"
        UltraGridColumn15.Header.VisiblePosition = 6
        UltraGridColumn15.Hidden = True
        UltraGridColumn15.Width = 73
        UltraGridColumn16.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance35.TextHAlignAsString = "Center"
        UltraGridColumn16.Header.Appearance = Appearance35
        UltraGridColumn16.Header.VisiblePosition = 7
        UltraGridColumn16.Hidden = True
        UltraGridColumn16.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn17.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance36.TextHAlignAsString = "Center"
        UltraGridColumn17.Header.Appearance = Appearance36
        UltraGridColumn17.Header.VisiblePosition = 9
        UltraGridColumn17.Hidden = True
        UltraGridColumn17.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn18.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance37.TextHAlignAsString = "Center"
        UltraGridColumn18.Header.Appearance = Appearance37
        UltraGridColumn18.Header.VisiblePosition = 11
        UltraGridColumn18.Hidden = True
        UltraGridColumn18.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn19.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance38.TextHAlignAsString = "Center"
        UltraGridColumn19.Header.Appearance = Appearance38
        UltraGridColumn19.Header.VisiblePosition = 12
        UltraGridColumn19.Hidden = True
        UltraGridColumn19.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn20.Header.VisiblePosition = 10
        UltraGridColumn20.Hidden = True
        UltraGridColumn20.Width = 97
        UltraGridColumn21.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance39.TextHAlignAsString = "Center"
        UltraGridColumn21.CellAppearance = Appearance39
        UltraGridColumn21.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance40.TextHAlignAsString = "Center"
        UltraGridColumn21.Header.Appearance = Appearance40
        UltraGridColumn21.Header.VisiblePosition = 3
        UltraGridColumn21.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn21.Width = 56
        UltraGridColumn22.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance41.TextHAlignAsString = "Center"
        UltraGridColumn22.CellAppearance = Appearance41
        UltraGridColumn22.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance42.TextHAlignAsString = "Center"
        UltraGridColumn22.Header.Appearance = Appearance42
        UltraGridColumn22.Header.Caption = "Status"
        UltraGridColumn22.Header.VisiblePosition = 8
        UltraGridColumn22.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn22.Width = 80
        UltraGridColumn23.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn23.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance43.TextHAlignAsString = "Center"
        UltraGridColumn23.CellAppearance = Appearance43
        Appearance44.TextHAlignAsString = "Center"
        UltraGridColumn23.CellButtonAppearance = Appearance44
        UltraGridColumn23.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance45.TextHAlignAsString = "Center"
        UltraGridColumn23.Header.Appearance = Appearance45
        UltraGridColumn23.Header.Caption = ""
        UltraGridColumn23.Header.VisiblePosition = 1
        UltraGridColumn23.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn23.NullText = "View"
        UltraGridColumn23.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn23.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn23.Width = 48
        UltraGridColumn24.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn24.Header.VisiblePosition = 13
        UltraGridColumn24.Hidden = True
        UltraGridColumn24.Width = 109
        UltraGridColumn25.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance46.TextHAlignAsString = "Center"
        UltraGridColumn25.CellAppearance = Appearance46
        UltraGridColumn25.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance47.TextHAlignAsString = "Center"
        UltraGridColumn25.Header.Appearance = Appearance47
        UltraGridColumn25.Header.Caption = "Acct No"
        UltraGridColumn25.Header.VisiblePosition = 5
        UltraGridColumn25.Width = 73
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25})
        Me.StudentGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.StudentGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StudentGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.StudentGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance48.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance48.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance48.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance48.BorderColor = System.Drawing.SystemColors.Window
        Me.StudentGrid.DisplayLayout.GroupByBox.Appearance = Appearance48
        Appearance49.ForeColor = System.Drawing.SystemColors.GrayText
        Me.StudentGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance49
        Me.StudentGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StudentGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance50.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance50.BackColor2 = System.Drawing.SystemColors.Control
        Appearance50.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance50.ForeColor = System.Drawing.SystemColors.GrayText
        Me.StudentGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance50
        Me.StudentGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.StudentGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance51.BackColor = System.Drawing.SystemColors.Window
        Appearance51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StudentGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance51
        Appearance52.BackColor = System.Drawing.SystemColors.Highlight
        Appearance52.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.StudentGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance52
        Me.StudentGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.StudentGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.StudentGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.StudentGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance53.BackColor = System.Drawing.SystemColors.Window
        Me.StudentGrid.DisplayLayout.Override.CardAreaAppearance = Appearance53
        Appearance54.BorderColor = System.Drawing.Color.Silver
        Appearance54.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.StudentGrid.DisplayLayout.Override.CellAppearance = Appearance54
        Me.StudentGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.StudentGrid.DisplayLayout.Override.CellPadding = 0
        Appearance55.BackColor = System.Drawing.SystemColors.Control
        Appearance55.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance55.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance55.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance55.BorderColor = System.Drawing.SystemColors.Window
        Me.StudentGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance55
        Appearance56.TextHAlignAsString = "Left"
        Me.StudentGrid.DisplayLayout.Override.HeaderAppearance = Appearance56
        Me.StudentGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.StudentGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance57.BackColor = System.Drawing.SystemColors.Window
        Appearance57.BorderColor = System.Drawing.Color.Silver
        Me.StudentGrid.DisplayLayout.Override.RowAppearance = Appearance57
        Me.StudentGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance58.BackColor = System.Drawing.SystemColors.ControlLight
        Me.StudentGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance58
        Me.StudentGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.StudentGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.StudentGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.StudentGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.StudentGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StudentGrid.Location = New System.Drawing.Point(8, 8)
        Me.StudentGrid.Name = "StudentGrid"
        Me.StudentGrid.Size = New System.Drawing.Size(560, 384)
        Me.StudentGrid.TabIndex = 0
        Me.StudentGrid.Text = "Student List"
        '
        'StudentBindingSource
        '
        Me.StudentBindingSource.DataMember = "Student"
        Me.StudentBindingSource.DataSource = Me.DB_MainMenu
        '
        'TabClass
        '
        Me.TabClass.Controls.Add(Me.btnClCurUpdate)
        Me.TabClass.Controls.Add(Me.lblProcessing)
        Me.TabClass.Controls.Add(Me.btnGoToClass)
        Me.TabClass.Controls.Add(Me.ClassKeys)
        Me.TabClass.Controls.Add(Me.btnAddClass)
        Me.TabClass.Controls.Add(Me.TotalClasses)
        Me.TabClass.Controls.Add(Me.GroupBox3)
        Me.TabClass.Controls.Add(Me.ClassGrid)
        Me.TabClass.Location = New System.Drawing.Point(4, 22)
        Me.TabClass.Name = "TabClass"
        Me.TabClass.Size = New System.Drawing.Size(760, 454)
        Me.TabClass.TabIndex = 3
        Me.TabClass.Text = "Class"
        Me.TabClass.UseVisualStyleBackColor = True
        '
        'btnClCurUpdate
        '
        Me.btnClCurUpdate.Location = New System.Drawing.Point(512, 368)
        Me.btnClCurUpdate.Name = "btnClCurUpdate"
        Me.btnClCurUpdate.Size = New System.Drawing.Size(128, 44)
        Me.btnClCurUpdate.TabIndex = 7
        Me.btnClCurUpdate.TabStop = False
        Me.btnClCurUpdate.Text = "Update Current" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enrollment Count"
        Me.btnClCurUpdate.UseVisualStyleBackColor = True
        '
        'lblProcessing
        '
        Me.lblProcessing.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblProcessing.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProcessing.Location = New System.Drawing.Point(136, 0)
        Me.lblProcessing.Name = "lblProcessing"
        Me.lblProcessing.Size = New System.Drawing.Size(176, 24)
        Me.lblProcessing.TabIndex = 6
        Me.lblProcessing.Text = "Processing . . ."
        Me.lblProcessing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblProcessing.Visible = False
        '
        'btnGoToClass
        '
        Me.btnGoToClass.Location = New System.Drawing.Point(648, 392)
        Me.btnGoToClass.Name = "btnGoToClass"
        Me.btnGoToClass.Size = New System.Drawing.Size(96, 27)
        Me.btnGoToClass.TabIndex = 3
        Me.btnGoToClass.TabStop = False
        Me.btnGoToClass.Text = "Go To Class"
        Me.btnGoToClass.UseVisualStyleBackColor = True
        '
        'ClassKeys
        '
        Me.ClassKeys.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClassKeys.Location = New System.Drawing.Point(56, 368)
        Me.ClassKeys.Name = "ClassKeys"
        Me.ClassKeys.Size = New System.Drawing.Size(88, 24)
        Me.ClassKeys.TabIndex = 5
        Me.ClassKeys.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnAddClass
        '
        Me.btnAddClass.Location = New System.Drawing.Point(648, 424)
        Me.btnAddClass.Name = "btnAddClass"
        Me.btnAddClass.Size = New System.Drawing.Size(96, 27)
        Me.btnAddClass.TabIndex = 2
        Me.btnAddClass.TabStop = False
        Me.btnAddClass.Text = "Add Class"
        Me.btnAddClass.UseVisualStyleBackColor = True
        '
        'TotalClasses
        '
        Me.TotalClasses.BackColor = System.Drawing.Color.White
        Me.TotalClasses.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TotalClasses.Location = New System.Drawing.Point(648, 368)
        Me.TotalClasses.Name = "TotalClasses"
        Me.TotalClasses.Size = New System.Drawing.Size(88, 24)
        Me.TotalClasses.TabIndex = 4
        Me.TotalClasses.Text = "Total: 0"
        Me.TotalClasses.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ClSortOpt)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 400)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(640, 48)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Class Sort Order"
        '
        'ClSortOpt
        '
        Me.ClSortOpt.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.ClSortOpt.CheckedIndex = 0
        Me.ClSortOpt.ItemOrigin = New System.Drawing.Point(2, 2)
        ValueListItem9.DataValue = 0
        ValueListItem9.DisplayText = "Class"
        ValueListItem10.DataValue = 1
        ValueListItem10.DisplayText = "Day / Class"
        ValueListItem11.DataValue = 2
        ValueListItem11.DisplayText = "Day / Time"
        ValueListItem12.DataValue = 3
        ValueListItem12.DisplayText = "Age"
        ValueListItem13.DataValue = 4
        ValueListItem13.DisplayText = "Key"
        ValueListItem14.DataValue = 5
        ValueListItem14.DisplayText = "Level"
        ValueListItem15.DataValue = 6
        ValueListItem15.DisplayText = "Teacher"
        ValueListItem16.DataValue = 7
        ValueListItem16.DisplayText = "Room"
        Me.ClSortOpt.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem9, ValueListItem10, ValueListItem11, ValueListItem12, ValueListItem13, ValueListItem14, ValueListItem15, ValueListItem16})
        Me.ClSortOpt.Location = New System.Drawing.Point(16, 20)
        Me.ClSortOpt.MaxColumnWidth = 160
        Me.ClSortOpt.MinColumnWidth = 48
        Me.ClSortOpt.Name = "ClSortOpt"
        Me.ClSortOpt.Size = New System.Drawing.Size(608, 24)
        Me.ClSortOpt.TabIndex = 0
        Me.ClSortOpt.Text = "Class"
        '
        'ClassGrid
        '
        Me.ClassGrid.DataSource = Me.ClassBindingSource
        Appearance59.BackColor = System.Drawing.SystemColors.Window
        Appearance59.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClassGrid.DisplayLayout.Appearance = Appearance59
        Me.ClassGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn26.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn26.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance60.TextHAlignAsString = "Center"
        UltraGridColumn26.Header.Appearance = Appearance60
        UltraGridColumn26.Header.VisiblePosition = 1
        UltraGridColumn26.Hidden = True
        UltraGridColumn26.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn27.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn27.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance61.TextHAlignAsString = "Center"
        UltraGridColumn27.Header.Appearance = Appearance61
        UltraGridColumn27.Header.Caption = "Class"
        UltraGridColumn27.Header.VisiblePosition = 2
        UltraGridColumn27.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn27.Width = 90
        UltraGridColumn28.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance62.TextHAlignAsString = "Center"
        UltraGridColumn28.CellAppearance = Appearance62
        UltraGridColumn28.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance63.TextHAlignAsString = "Center"
        UltraGridColumn28.Header.Appearance = Appearance63
        UltraGridColumn28.Header.Caption = "Level"
        UltraGridColumn28.Header.VisiblePosition = 3
        UltraGridColumn28.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn28.Width = 50
        UltraGridColumn29.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn29.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance64.TextHAlignAsString = "Center"
        UltraGridColumn29.Header.Appearance = Appearance64
        UltraGridColumn29.Header.VisiblePosition = 4
        UltraGridColumn29.Hidden = True
        UltraGridColumn29.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn30.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn30.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance65.TextHAlignAsString = "Center"
        UltraGridColumn30.Header.Appearance = Appearance65
        UltraGridColumn30.Header.VisiblePosition = 5
        UltraGridColumn30.Hidden = True
        UltraGridColumn30.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn31.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance66.TextHAlignAsString = "Center"
        UltraGridColumn31.CellAppearance = Appearance66
        UltraGridColumn31.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance67.TextHAlignAsString = "Center"
        UltraGridColumn31.Header.Appearance = Appearance67
        UltraGridColumn31.Header.Caption = "Room"
        UltraGridColumn31.Header.VisiblePosition = 7
        UltraGridColumn31.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn31.Width = 52
        UltraGridColumn32.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance68.TextHAlignAsString = "Center"
        UltraGridColumn32.CellAppearance = Appearance68
        UltraGridColumn32.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance69.TextHAlignAsString = "Center"
        UltraGridColumn32.Header.Appearance = Appearance69
        UltraGridColumn32.Header.Caption = "Day"
        UltraGridColumn32.Header.VisiblePosition = 8
        UltraGridColumn32.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn32.Width = 40
        UltraGridColumn33.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance70.TextHAlignAsString = "Right"
        UltraGridColumn33.CellAppearance = Appearance70
        UltraGridColumn33.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance71.TextHAlignAsString = "Center"
        UltraGridColumn33.Header.Appearance = Appearance71
        UltraGridColumn33.Header.Caption = "Start"
        UltraGridColumn33.Header.VisiblePosition = 9
        UltraGridColumn33.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn33.Width = 65
        UltraGridColumn34.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance72.TextHAlignAsString = "Right"
        UltraGridColumn34.CellAppearance = Appearance72
        UltraGridColumn34.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance73.TextHAlignAsString = "Center"
        UltraGridColumn34.Header.Appearance = Appearance73
        UltraGridColumn34.Header.Caption = "End"
        UltraGridColumn34.Header.VisiblePosition = 10
        UltraGridColumn34.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn34.Width = 65
        UltraGridColumn35.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn35.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance74.TextHAlignAsString = "Center"
        UltraGridColumn35.Header.Appearance = Appearance74
        UltraGridColumn35.Header.Caption = "Teacher"
        UltraGridColumn35.Header.VisiblePosition = 11
        UltraGridColumn35.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn35.Width = 105
        UltraGridColumn36.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance75.TextHAlignAsString = "Right"
        UltraGridColumn36.CellAppearance = Appearance75
        UltraGridColumn36.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance76.TextHAlignAsString = "Center"
        UltraGridColumn36.Header.Appearance = Appearance76
        UltraGridColumn36.Header.Caption = "Cur"
        UltraGridColumn36.Header.VisiblePosition = 12
        UltraGridColumn36.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn36.Width = 40
        UltraGridColumn37.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance77.TextHAlignAsString = "Right"
        UltraGridColumn37.CellAppearance = Appearance77
        UltraGridColumn37.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance78.TextHAlignAsString = "Center"
        UltraGridColumn37.Header.Appearance = Appearance78
        UltraGridColumn37.Header.Caption = "Max"
        UltraGridColumn37.Header.VisiblePosition = 13
        UltraGridColumn37.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn37.Width = 40
        UltraGridColumn38.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance79.TextHAlignAsString = "Right"
        UltraGridColumn38.CellAppearance = Appearance79
        UltraGridColumn38.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance80.TextHAlignAsString = "Center"
        UltraGridColumn38.Header.Appearance = Appearance80
        UltraGridColumn38.Header.Caption = "W/L"
        UltraGridColumn38.Header.VisiblePosition = 14
        UltraGridColumn38.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn38.Width = 40
        UltraGridColumn39.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn39.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance81.TextHAlignAsString = "Center"
        UltraGridColumn39.Header.Appearance = Appearance81
        UltraGridColumn39.Header.Caption = "Key"
        UltraGridColumn39.Header.VisiblePosition = 15
        UltraGridColumn39.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn39.Width = 51
        UltraGridColumn40.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn40.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance82.TextHAlignAsString = "Center"
        UltraGridColumn40.Header.Appearance = Appearance82
        UltraGridColumn40.Header.Caption = "Description"
        UltraGridColumn40.Header.VisiblePosition = 18
        UltraGridColumn40.Hidden = True
        UltraGridColumn40.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn40.Width = 100
        UltraGridColumn41.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn41.Header.VisiblePosition = 16
        UltraGridColumn41.Hidden = True
        UltraGridColumn41.Width = 43
        UltraGridColumn42.Header.VisiblePosition = 17
        UltraGridColumn42.Hidden = True
        UltraGridColumn42.Width = 102
        UltraGridColumn43.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn43.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance83.TextHAlignAsString = "Center"
        UltraGridColumn43.CellAppearance = Appearance83
        Appearance84.TextHAlignAsString = "Center"
        UltraGridColumn43.CellButtonAppearance = Appearance84
        UltraGridColumn43.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance85.TextHAlignAsString = "Center"
        UltraGridColumn43.Header.Appearance = Appearance85
        UltraGridColumn43.Header.Caption = ""
        UltraGridColumn43.Header.VisiblePosition = 0
        UltraGridColumn43.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn43.NullText = "View"
        UltraGridColumn43.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn43.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn43.Width = 49
        UltraGridColumn44.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance86.TextHAlignAsString = "Center"
        UltraGridColumn44.CellAppearance = Appearance86
        UltraGridColumn44.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance87.TextHAlignAsString = "Center"
        UltraGridColumn44.Header.Appearance = Appearance87
        UltraGridColumn44.Header.VisiblePosition = 6
        UltraGridColumn44.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn44.Width = 54
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44})
        Me.ClassGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.ClassGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ClassGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.ClassGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance88.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance88.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance88.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance88.BorderColor = System.Drawing.SystemColors.Window
        Me.ClassGrid.DisplayLayout.GroupByBox.Appearance = Appearance88
        Appearance89.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ClassGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance89
        Me.ClassGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ClassGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance90.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance90.BackColor2 = System.Drawing.SystemColors.Control
        Appearance90.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance90.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ClassGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance90
        Me.ClassGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ClassGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance91.BackColor = System.Drawing.SystemColors.Window
        Appearance91.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ClassGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance91
        Appearance92.BackColor = System.Drawing.SystemColors.Highlight
        Appearance92.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ClassGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance92
        Me.ClassGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.ClassGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.ClassGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ClassGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance93.BackColor = System.Drawing.SystemColors.Window
        Me.ClassGrid.DisplayLayout.Override.CardAreaAppearance = Appearance93
        Appearance94.BorderColor = System.Drawing.Color.Silver
        Appearance94.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ClassGrid.DisplayLayout.Override.CellAppearance = Appearance94
        Me.ClassGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ClassGrid.DisplayLayout.Override.CellPadding = 0
        Appearance95.BackColor = System.Drawing.SystemColors.Control
        Appearance95.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance95.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance95.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance95.BorderColor = System.Drawing.SystemColors.Window
        Me.ClassGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance95
        Appearance96.TextHAlignAsString = "Left"
        Me.ClassGrid.DisplayLayout.Override.HeaderAppearance = Appearance96
        Me.ClassGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ClassGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance97.BackColor = System.Drawing.SystemColors.Window
        Appearance97.BorderColor = System.Drawing.Color.Silver
        Me.ClassGrid.DisplayLayout.Override.RowAppearance = Appearance97
        Me.ClassGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance98.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClassGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance98
        Me.ClassGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.ClassGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ClassGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ClassGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ClassGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClassGrid.Location = New System.Drawing.Point(0, 8)
        Me.ClassGrid.Name = "ClassGrid"
        Me.ClassGrid.Size = New System.Drawing.Size(760, 360)
        Me.ClassGrid.TabIndex = 0
        Me.ClassGrid.Text = "Class List"
        '
        'ClassBindingSource
        '
        Me.ClassBindingSource.DataMember = "Classes"
        Me.ClassBindingSource.DataSource = Me.DB_MainMenu
        '
        'TabStf
        '
        Me.TabStf.Controls.Add(Me.btnGoToStaff)
        Me.TabStf.Controls.Add(Me.StaffKeys)
        Me.TabStf.Controls.Add(Me.TotalStaff)
        Me.TabStf.Controls.Add(Me.btnAddStaff)
        Me.TabStf.Controls.Add(Me.StaffGrid)
        Me.TabStf.Location = New System.Drawing.Point(4, 22)
        Me.TabStf.Name = "TabStf"
        Me.TabStf.Size = New System.Drawing.Size(760, 454)
        Me.TabStf.TabIndex = 4
        Me.TabStf.Text = "Staff"
        Me.TabStf.UseVisualStyleBackColor = True
        '
        'btnGoToStaff
        '
        Me.btnGoToStaff.Location = New System.Drawing.Point(544, 328)
        Me.btnGoToStaff.Name = "btnGoToStaff"
        Me.btnGoToStaff.Size = New System.Drawing.Size(104, 27)
        Me.btnGoToStaff.TabIndex = 64
        Me.btnGoToStaff.Text = "Go To Staff"
        Me.btnGoToStaff.UseVisualStyleBackColor = True
        '
        'StaffKeys
        '
        Me.StaffKeys.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StaffKeys.Location = New System.Drawing.Point(8, 392)
        Me.StaffKeys.Name = "StaffKeys"
        Me.StaffKeys.Size = New System.Drawing.Size(88, 24)
        Me.StaffKeys.TabIndex = 63
        Me.StaffKeys.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalStaff
        '
        Me.TotalStaff.BackColor = System.Drawing.Color.White
        Me.TotalStaff.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TotalStaff.Location = New System.Drawing.Point(352, 392)
        Me.TotalStaff.Name = "TotalStaff"
        Me.TotalStaff.Size = New System.Drawing.Size(160, 24)
        Me.TotalStaff.TabIndex = 2
        Me.TotalStaff.Text = "Total Staff: 0"
        Me.TotalStaff.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnAddStaff
        '
        Me.btnAddStaff.Location = New System.Drawing.Point(544, 360)
        Me.btnAddStaff.Name = "btnAddStaff"
        Me.btnAddStaff.Size = New System.Drawing.Size(104, 27)
        Me.btnAddStaff.TabIndex = 1
        Me.btnAddStaff.Text = "Add Staff"
        Me.btnAddStaff.UseVisualStyleBackColor = True
        '
        'StaffGrid
        '
        Me.StaffGrid.DataSource = Me.StaffBindingSource
        Appearance99.BackColor = System.Drawing.SystemColors.Window
        Appearance99.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.StaffGrid.DisplayLayout.Appearance = Appearance99
        Me.StaffGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn45.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn45.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance100.TextHAlignAsString = "Center"
        UltraGridColumn45.Header.Appearance = Appearance100
        UltraGridColumn45.Header.VisiblePosition = 0
        UltraGridColumn45.Hidden = True
        UltraGridColumn45.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn46.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn46.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn46.Header.VisiblePosition = 1
        UltraGridColumn46.Hidden = True
        UltraGridColumn46.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn47.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn47.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn47.Header.Caption = "Staff Name"
        UltraGridColumn47.Header.VisiblePosition = 3
        UltraGridColumn47.Width = 200
        UltraGridColumn48.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance101.TextHAlignAsString = "Right"
        UltraGridColumn48.CellAppearance = Appearance101
        UltraGridColumn48.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn48.Header.VisiblePosition = 4
        UltraGridColumn48.Width = 112
        UltraGridColumn49.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn49.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn49.Header.VisiblePosition = 7
        UltraGridColumn49.Hidden = True
        UltraGridColumn49.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn50.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn50.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn50.Header.VisiblePosition = 8
        UltraGridColumn50.Hidden = True
        UltraGridColumn50.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn51.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn51.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn51.Header.VisiblePosition = 9
        UltraGridColumn51.Hidden = True
        UltraGridColumn51.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn52.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn52.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance102.TextHAlignAsString = "Center"
        UltraGridColumn52.CellButtonAppearance = Appearance102
        UltraGridColumn52.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance103.TextHAlignAsString = "Center"
        UltraGridColumn52.Header.Appearance = Appearance103
        UltraGridColumn52.Header.Caption = ""
        UltraGridColumn52.Header.VisiblePosition = 2
        UltraGridColumn52.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn52.NullText = "View"
        UltraGridColumn52.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn52.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn52.Width = 48
        UltraGridColumn53.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance104.TextHAlignAsString = "Center"
        UltraGridColumn53.CellAppearance = Appearance104
        UltraGridColumn53.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance105.TextHAlignAsString = "Center"
        UltraGridColumn53.Header.Appearance = Appearance105
        UltraGridColumn53.Header.VisiblePosition = 5
        UltraGridColumn53.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn53.Width = 64
        UltraGridColumn54.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn54.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance106.TextHAlignAsString = "Center"
        UltraGridColumn54.Header.Appearance = Appearance106
        UltraGridColumn54.Header.Caption = "Type"
        UltraGridColumn54.Header.VisiblePosition = 6
        UltraGridColumn54.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn54.Width = 80
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn45, UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54})
        UltraGridBand4.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.None
        UltraGridBand4.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand4.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.StaffGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.StaffGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StaffGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.StaffGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance107.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance107.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance107.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance107.BorderColor = System.Drawing.SystemColors.Window
        Me.StaffGrid.DisplayLayout.GroupByBox.Appearance = Appearance107
        Appearance108.ForeColor = System.Drawing.SystemColors.GrayText
        Me.StaffGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance108
        Me.StaffGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StaffGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance109.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance109.BackColor2 = System.Drawing.SystemColors.Control
        Appearance109.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance109.ForeColor = System.Drawing.SystemColors.GrayText
        Me.StaffGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance109
        Me.StaffGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.StaffGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance110.BackColor = System.Drawing.SystemColors.Window
        Appearance110.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StaffGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance110
        Appearance111.BackColor = System.Drawing.SystemColors.Highlight
        Appearance111.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.StaffGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance111
        Me.StaffGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.StaffGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.StaffGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.StaffGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance112.BackColor = System.Drawing.SystemColors.Window
        Me.StaffGrid.DisplayLayout.Override.CardAreaAppearance = Appearance112
        Appearance113.BorderColor = System.Drawing.Color.Silver
        Appearance113.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.StaffGrid.DisplayLayout.Override.CellAppearance = Appearance113
        Me.StaffGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance114.BackColor = System.Drawing.SystemColors.Control
        Appearance114.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance114.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance114.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance114.BorderColor = System.Drawing.SystemColors.Window
        Me.StaffGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance114
        Appearance115.TextHAlignAsString = "Left"
        Me.StaffGrid.DisplayLayout.Override.HeaderAppearance = Appearance115
        Me.StaffGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.StaffGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance116.BackColor = System.Drawing.SystemColors.Window
        Appearance116.BorderColor = System.Drawing.Color.Silver
        Me.StaffGrid.DisplayLayout.Override.RowAppearance = Appearance116
        Me.StaffGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance117.BackColor = System.Drawing.SystemColors.ControlLight
        Me.StaffGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance117
        Me.StaffGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.StaffGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.StaffGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.StaffGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.StaffGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StaffGrid.Location = New System.Drawing.Point(8, 8)
        Me.StaffGrid.Name = "StaffGrid"
        Me.StaffGrid.Size = New System.Drawing.Size(520, 384)
        Me.StaffGrid.TabIndex = 0
        Me.StaffGrid.Text = "Staff List"
        '
        'StaffBindingSource
        '
        Me.StaffBindingSource.DataMember = "Staff"
        Me.StaffBindingSource.DataSource = Me.DB_MainMenu
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = 562.0R
        Me.ReSize1.InitialHostContainerWidth = 784.0R
        Me.ReSize1.Tag = Nothing
        '
        'MMenu
        '
        Me.MMenu.BackColor = System.Drawing.SystemColors.Control
        Me.MMenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.File, Me.MMSetupSystem, Me.PostCharges, Me.MMReports, Me.MMRecital, Me.MMCostumes, Me.MMCalendar, Me.MMInventory, Me.MMPOS, Me.Help})
        Me.MMenu.Location = New System.Drawing.Point(0, 0)
        Me.MMenu.Name = "MMenu"
        Me.MMenu.Size = New System.Drawing.Size(784, 24)
        Me.MMenu.TabIndex = 4
        Me.MMenu.Text = "MenuStrip1"
        '
        'File
        '
        Me.File.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MMRegister, Me.ToolStripSeparator1, Me.MMAddDeleteSession, Me.MMChangeSession, Me.ToolStripSeparator2, Me.MMEMail, Me.ToolStripSeparator3, Me.MMQuickBooks, Me.MMCCCloseout, Me.ToolStripSeparator4, Me.MMSchoolStatistics, Me.MMDailyPayments, Me.ToolStripSeparator5, Me.MMClearSession, Me.ToolStripSeparator6, Me.MMCompact, Me.MMBackup, Me.MMRestore, Me.ToolStripSeparator7, Me.MMImportData, Me.MMExportData, Me.ToolStripSeparator8, Me.MMOnlineRegistration, Me.ToolStripSeparator9, Me.MMExit})
        Me.File.Name = "File"
        Me.File.Size = New System.Drawing.Size(42, 20)
        Me.File.Text = "File"
        '
        'MMRegister
        '
        Me.MMRegister.Name = "MMRegister"
        Me.MMRegister.Size = New System.Drawing.Size(323, 22)
        Me.MMRegister.Text = "Register DanceWorks..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(320, 6)
        '
        'MMAddDeleteSession
        '
        Me.MMAddDeleteSession.Name = "MMAddDeleteSession"
        Me.MMAddDeleteSession.Size = New System.Drawing.Size(323, 22)
        Me.MMAddDeleteSession.Text = "Add / Delete Session..."
        '
        'MMChangeSession
        '
        Me.MMChangeSession.Name = "MMChangeSession"
        Me.MMChangeSession.Size = New System.Drawing.Size(323, 22)
        Me.MMChangeSession.Text = "Change Session"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(320, 6)
        '
        'MMEMail
        '
        Me.MMEMail.Name = "MMEMail"
        Me.MMEMail.Size = New System.Drawing.Size(323, 22)
        Me.MMEMail.Text = "EMail..."
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(320, 6)
        '
        'MMQuickBooks
        '
        Me.MMQuickBooks.Name = "MMQuickBooks"
        Me.MMQuickBooks.Size = New System.Drawing.Size(323, 22)
        Me.MMQuickBooks.Text = "Transfer to QuickBooks..."
        '
        'MMCCCloseout
        '
        Me.MMCCCloseout.Name = "MMCCCloseout"
        Me.MMCCCloseout.Size = New System.Drawing.Size(265, 22)
        Me.MMCCCloseout.Text = "View Credit Card Transactions..."
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(320, 6)
        '
        'MMSchoolStatistics
        '
        Me.MMSchoolStatistics.Name = "MMSchoolStatistics"
        Me.MMSchoolStatistics.Size = New System.Drawing.Size(323, 22)
        Me.MMSchoolStatistics.Text = "School Statistics..."
        '
        'MMDailyPayments
        '
        Me.MMDailyPayments.Name = "MMDailyPayments"
        Me.MMDailyPayments.Size = New System.Drawing.Size(323, 22)
        Me.MMDailyPayments.Text = "Daily Payments"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(320, 6)
        '
        'MMClearSession
        '
        Me.MMClearSession.Name = "MMClearSession"
        Me.MMClearSession.Size = New System.Drawing.Size(323, 22)
        Me.MMClearSession.Text = "Clear Session Data..."
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(320, 6)
        '
        'MMCompact
        '
        Me.MMCompact.Name = "MMCompact"
        Me.MMCompact.Size = New System.Drawing.Size(323, 22)
        Me.MMCompact.Text = "Compact Session Data..."
        '
        'MMBackup
        '
        Me.MMBackup.Name = "MMBackup"
        Me.MMBackup.Size = New System.Drawing.Size(323, 22)
        Me.MMBackup.Text = "Backup Data..."
        '
        'MMRestore
        '
        Me.MMRestore.Name = "MMRestore"
        Me.MMRestore.Size = New System.Drawing.Size(323, 22)
        Me.MMRestore.Text = "Restore Data..."
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(320, 6)
        '
        'MMImportData
        '
        Me.MMImportData.Enabled = False
        Me.MMImportData.Name = "MMImportData"
        Me.MMImportData.Size = New System.Drawing.Size(323, 22)
        Me.MMImportData.Text = "Import Data..."
        Me.MMImportData.Visible = False
        '
        'MMExportData
        '
        Me.MMExportData.Name = "MMExportData"
        Me.MMExportData.Size = New System.Drawing.Size(323, 22)
        Me.MMExportData.Text = "Export Data..."
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(320, 6)
        '
        'MMOnlineRegistration
        '
        Me.MMOnlineRegistration.Name = "MMOnlineRegistration"
        Me.MMOnlineRegistration.Size = New System.Drawing.Size(323, 22)
        Me.MMOnlineRegistration.Text = "Online Registration..."
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(320, 6)
        '
        'MMExit
        '
        Me.MMExit.Name = "MMExit"
        Me.MMExit.Size = New System.Drawing.Size(323, 22)
        Me.MMExit.Text = "Exit"
        '
        'MMSetupSystem
        '
        Me.MMSetupSystem.Name = "MMSetupSystem"
        Me.MMSetupSystem.Size = New System.Drawing.Size(103, 20)
        Me.MMSetupSystem.Text = "Setup System"
        '
        'PostCharges
        '
        Me.PostCharges.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MMPostTuition, Me.MMPostLateFees, Me.MMPostAccount, Me.ToolStripSeparator0, Me.MMProcessCCards})
        Me.PostCharges.Name = "PostCharges"
        Me.PostCharges.Size = New System.Drawing.Size(101, 20)
        Me.PostCharges.Text = "Post Charges"
        '
        'MMPostTuition
        '
        Me.MMPostTuition.Name = "MMPostTuition"
        Me.MMPostTuition.Size = New System.Drawing.Size(206, 22)
        Me.MMPostTuition.Text = "Tuition"
        '
        'MMPostLateFees
        '
        Me.MMPostLateFees.Name = "MMPostLateFees"
        Me.MMPostLateFees.Size = New System.Drawing.Size(206, 22)
        Me.MMPostLateFees.Text = "Late Charge"
        '
        'MMPostAccount
        '
        Me.MMPostAccount.Name = "MMPostAccount"
        Me.MMPostAccount.Size = New System.Drawing.Size(206, 22)
        Me.MMPostAccount.Text = "Account Charge"
        '
        'ToolStripSeparator0
        '
        Me.ToolStripSeparator0.Name = "ToolStripSeparator0"
        Me.ToolStripSeparator0.Size = New System.Drawing.Size(203, 6)
        '
        'MMProcessCCards
        '
        Me.MMProcessCCards.Name = "MMProcessCCards"
        Me.MMProcessCCards.Size = New System.Drawing.Size(206, 22)
        Me.MMProcessCCards.Text = "Credit Card Payments"
        '
        'MMReports
        '
        Me.MMReports.Name = "MMReports"
        Me.MMReports.Size = New System.Drawing.Size(68, 20)
        Me.MMReports.Text = "Reports"
        '
        'MMRecital
        '
        Me.MMRecital.Name = "MMRecital"
        Me.MMRecital.Size = New System.Drawing.Size(69, 20)
        Me.MMRecital.Text = "Recitals"
        '
        'MMCostumes
        '
        Me.MMCostumes.Name = "MMCostumes"
        Me.MMCostumes.Size = New System.Drawing.Size(80, 20)
        Me.MMCostumes.Text = "Costumes"
        '
        'MMCalendar
        '
        Me.MMCalendar.Name = "MMCalendar"
        Me.MMCalendar.Size = New System.Drawing.Size(75, 20)
        Me.MMCalendar.Text = "Calendar"
        Me.MMCalendar.Visible = False
        '
        'MMInventory
        '
        Me.MMInventory.Name = "MMInventory"
        Me.MMInventory.Size = New System.Drawing.Size(74, 20)
        Me.MMInventory.Text = "Inventory"
        '
        'MMPOS
        '
        Me.MMPOS.Name = "MMPOS"
        Me.MMPOS.Size = New System.Drawing.Size(95, 20)
        Me.MMPOS.Text = "Point of Sale"
        '
        'Help
        '
        Me.Help.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PelsaLorUpdates, Me.PelsaLorHistory, Me.ToolStripSeparator10, Me.PelsaLorKBase, Me.ToolStripSeparator11, Me.PelsaLorSupportTicket, Me.ToolStripSeparator12, Me.PelsaLorTechnician, Me.ToolStripSeparator13, Me.AboutDW})
        Me.Help.Name = "Help"
        Me.Help.Size = New System.Drawing.Size(49, 20)
        Me.Help.Text = "Help"
        '
        'PelsaLorUpdates
        '
        Me.PelsaLorUpdates.Name = "PelsaLorUpdates"
        Me.PelsaLorUpdates.Size = New System.Drawing.Size(257, 22)
        Me.PelsaLorUpdates.Text = "Check for Updates"
        '
        'PelsaLorHistory
        '
        Me.PelsaLorHistory.Name = "PelsaLorHistory"
        Me.PelsaLorHistory.Size = New System.Drawing.Size(257, 22)
        Me.PelsaLorHistory.Text = "View Update History"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(254, 6)
        '
        'PelsaLorKBase
        '
        Me.PelsaLorKBase.Name = "PelsaLorKBase"
        Me.PelsaLorKBase.Size = New System.Drawing.Size(257, 22)
        Me.PelsaLorKBase.Text = "DanceWorks KnowledgeBase"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(254, 6)
        '
        'PelsaLorSupportTicket
        '
        Me.PelsaLorSupportTicket.Name = "PelsaLorSupportTicket"
        Me.PelsaLorSupportTicket.Size = New System.Drawing.Size(257, 22)
        Me.PelsaLorSupportTicket.Text = "Submit Support Ticket"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(254, 6)
        '
        'PelsaLorTechnician
        '
        Me.PelsaLorTechnician.Name = "PelsaLorTechnician"
        Me.PelsaLorTechnician.Size = New System.Drawing.Size(257, 22)
        Me.PelsaLorTechnician.Text = "Connect to Technician"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(254, 6)
        '
        'AboutDW
        '
        Me.AboutDW.Name = "AboutDW"
        Me.AboutDW.Size = New System.Drawing.Size(257, 22)
        Me.AboutDW.Text = "About DanceWorks"
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnExit.Location = New System.Drawing.Point(640, 504)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(128, 32)
        Me.btnExit.TabIndex = 1
        Me.btnExit.Text = "E&xit DanceWorks"
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'btnPOS
        '
        Me.btnPOS.BackColor = System.Drawing.Color.White
        Me.btnPOS.Location = New System.Drawing.Point(488, 504)
        Me.btnPOS.Name = "btnPOS"
        Me.btnPOS.Size = New System.Drawing.Size(128, 32)
        Me.btnPOS.TabIndex = 2
        Me.btnPOS.Text = "Point of Sale"
        Me.btnPOS.UseVisualStyleBackColor = False
        '
        'btnChangeSession
        '
        Me.btnChangeSession.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnChangeSession.Location = New System.Drawing.Point(344, 504)
        Me.btnChangeSession.Name = "btnChangeSession"
        Me.btnChangeSession.Size = New System.Drawing.Size(128, 32)
        Me.btnChangeSession.TabIndex = 3
        Me.btnChangeSession.Text = "Change Session"
        Me.btnChangeSession.UseVisualStyleBackColor = False
        '
        'btnOLReg
        '
        Me.btnOLReg.BackColor = System.Drawing.Color.White
        Me.btnOLReg.Location = New System.Drawing.Point(192, 504)
        Me.btnOLReg.Name = "btnOLReg"
        Me.btnOLReg.Size = New System.Drawing.Size(140, 32)
        Me.btnOLReg.TabIndex = 5
        Me.btnOLReg.Text = "Online Registration"
        Me.btnOLReg.UseVisualStyleBackColor = False
        '
        'PowerPayOn
        '
        Me.PowerPayOn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PowerPayOn.Image = CType(resources.GetObject("PowerPayOn.Image"), System.Drawing.Image)
        Me.PowerPayOn.Location = New System.Drawing.Point(8, 504)
        Me.PowerPayOn.Name = "PowerPayOn"
        Me.PowerPayOn.Size = New System.Drawing.Size(120, 32)
        Me.PowerPayOn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PowerPayOn.TabIndex = 16
        Me.PowerPayOn.TabStop = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SchSession, Me.SchUserName, Me.SchDate, Me.SchTime})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 538)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(784, 24)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 17
        Me.StatusStrip1.Text = "StatusStrip"
        '
        'SchSession
        '
        Me.SchSession.AutoSize = False
        Me.SchSession.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SchSession.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.SchSession.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.SchSession.Name = "SchSession"
        Me.SchSession.Size = New System.Drawing.Size(441, 19)
        Me.SchSession.Spring = True
        Me.SchSession.Text = "Session Name: "
        Me.SchSession.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SchUserName
        '
        Me.SchUserName.AutoSize = False
        Me.SchUserName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SchUserName.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.SchUserName.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.SchUserName.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SchUserName.Name = "SchUserName"
        Me.SchUserName.Size = New System.Drawing.Size(152, 19)
        Me.SchUserName.Text = "UserName"
        Me.SchUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SchDate
        '
        Me.SchDate.AutoSize = False
        Me.SchDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SchDate.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.SchDate.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.SchDate.Name = "SchDate"
        Me.SchDate.Size = New System.Drawing.Size(88, 19)
        Me.SchDate.Text = "Date"
        '
        'SchTime
        '
        Me.SchTime.AutoSize = False
        Me.SchTime.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SchTime.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.SchTime.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.SchTime.Name = "SchTime"
        Me.SchTime.Size = New System.Drawing.Size(88, 19)
        Me.SchTime.Text = "Time"
        '
        'UltraMessageBoxManager1
        '
        Me.UltraMessageBoxManager1.ContainingControl = Me
        '
        'PowerPayOff
        '
        Me.PowerPayOff.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PowerPayOff.Image = CType(resources.GetObject("PowerPayOff.Image"), System.Drawing.Image)
        Me.PowerPayOff.Location = New System.Drawing.Point(8, 504)
        Me.PowerPayOff.Name = "PowerPayOff"
        Me.PowerPayOff.Size = New System.Drawing.Size(120, 32)
        Me.PowerPayOff.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PowerPayOff.TabIndex = 18
        Me.PowerPayOff.TabStop = False
        Me.PowerPayOff.Visible = False
        '
        'AccountTableAdapter
        '
        Me.AccountTableAdapter.ClearBeforeFill = True
        '
        'StudentTableAdapter
        '
        Me.StudentTableAdapter.ClearBeforeFill = True
        '
        'ClassTableAdapter
        '
        Me.ClassTableAdapter.ClearBeforeFill = True
        '
        'StaffTableAdapter
        '
        Me.StaffTableAdapter.ClearBeforeFill = True
        '
        'SchoolBindingSource
        '
        Me.SchoolBindingSource.DataMember = "School"
        Me.SchoolBindingSource.DataSource = Me.DB_MainMenu
        '
        'SchoolTableAdapter
        '
        Me.SchoolTableAdapter.ClearBeforeFill = True
        '
        'CDataBindingSource
        '
        Me.CDataBindingSource.DataMember = "CData"
        Me.CDataBindingSource.DataSource = Me.DB_MainMenu
        '
        'CDataTableAdapter
        '
        Me.CDataTableAdapter.ClearBeforeFill = True
        '
        'MainMenu
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnOLReg)
        Me.Controls.Add(Me.btnChangeSession)
        Me.Controls.Add(Me.btnPOS)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.MainMenuTabs)
        Me.Controls.Add(Me.MMenu)
        Me.Controls.Add(Me.PowerPayOn)
        Me.Controls.Add(Me.PowerPayOff)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MMenu
        Me.MinimumSize = New System.Drawing.Size(640, 480)
        Me.Name = "MainMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DanceWorks Main Menu"
        Me.MainMenuTabs.ResumeLayout(False)
        Me.TabPelsaLor.ResumeLayout(False)
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabAcct.ResumeLayout(False)
        Me.AcctSortFrame.ResumeLayout(False)
        CType(Me.AcctSortOpt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AcctSelectFrame.ResumeLayout(False)
        CType(Me.AccountGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_MainMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabStu.ResumeLayout(False)
        Me.StuSortFrame.ResumeLayout(False)
        CType(Me.StuSortOpt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StuSelectFrame.ResumeLayout(False)
        CType(Me.StudentGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StudentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabClass.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.ClSortOpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabStf.ResumeLayout(False)
        CType(Me.StaffGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaffBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MMenu.ResumeLayout(False)
        Me.MMenu.PerformLayout()
        CType(Me.PowerPayOn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.PowerPayOff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SchoolBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
