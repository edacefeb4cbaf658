Partial Class EMailScrn
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Account", -1)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AcctName", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn78 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AcctID")
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Phone")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Status")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DateReg")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EMail")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FName")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LName")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AStatus", 0)
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Student", -1)
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StuID")
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StuName", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Phone")
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AcctID")
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Status")
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("BirthDate")
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EMail")
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn74 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DateReg")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn66 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AcctName")
        Dim UltraGridColumn67 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Age", 0)
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn68 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AStatus", 1)
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Classes", -1)
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClID")
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClType")
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClLevel")
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClLAge")
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClUAge")
        Dim Appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClRoom")
        Dim Appearance123 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDay")
        Dim Appearance130 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance181 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClStart")
        Dim Appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance180 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClStop")
        Dim Appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance176 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClInstructor")
        Dim Appearance182 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClCur")
        Dim Appearance164 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClMax")
        Dim Appearance161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClWait")
        Dim Appearance162 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClKey")
        Dim Appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDescription")
        Dim Appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDayNo")
        Dim Appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClTime")
        Dim Appearance158 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("MailCode", -1)
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MailCode", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Description")
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Staff", -1)
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SchId")
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StaffID")
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StaffName", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Phone")
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Teach")
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Assist")
        Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StaffType")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EMail", 0)
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn69 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Type", 1)
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance125 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EMailScrn))
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SelectAddr = New System.Windows.Forms.Panel()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnCopy = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.EMailAddrTab = New System.Windows.Forms.TabControl()
        Me.Tab0 = New System.Windows.Forms.TabPage()
        Me.AcctKeys = New System.Windows.Forms.Label()
        Me.AcctRegSort = New System.Windows.Forms.CheckBox()
        Me.btnSelectAccounts = New System.Windows.Forms.Button()
        Me.TotalAccounts = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.AcctAll = New System.Windows.Forms.RadioButton()
        Me.AcctProspect = New System.Windows.Forms.RadioButton()
        Me.AcctInactive = New System.Windows.Forms.RadioButton()
        Me.AcctActive = New System.Windows.Forms.RadioButton()
        Me.AccountGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.Tab1 = New System.Windows.Forms.TabPage()
        Me.StuKeys = New System.Windows.Forms.Label()
        Me.StuRegSort = New System.Windows.Forms.CheckBox()
        Me.btnSelectStudents = New System.Windows.Forms.Button()
        Me.TotalStudents = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.StuAll = New System.Windows.Forms.RadioButton()
        Me.StuProspect = New System.Windows.Forms.RadioButton()
        Me.StuInactive = New System.Windows.Forms.RadioButton()
        Me.StuActive = New System.Windows.Forms.RadioButton()
        Me.StudentGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.Tab2 = New System.Windows.Forms.TabPage()
        Me.ClassKeys = New System.Windows.Forms.Label()
        Me.AcctEMails = New System.Windows.Forms.CheckBox()
        Me.btnSelectClasses = New System.Windows.Forms.Button()
        Me.TotalClasses = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ClDayTime = New System.Windows.Forms.RadioButton()
        Me.ClClass = New System.Windows.Forms.RadioButton()
        Me.ClassGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.Tab3 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.rbStuProspectByGroup = New System.Windows.Forms.RadioButton()
        Me.rbStuInactiveByGroup = New System.Windows.Forms.RadioButton()
        Me.rbStuActiveByGroup = New System.Windows.Forms.RadioButton()
        Me.rbAcctProspectByGroup = New System.Windows.Forms.RadioButton()
        Me.rbAcctInactiveByGroup = New System.Windows.Forms.RadioButton()
        Me.rbAcctActiveByGroup = New System.Windows.Forms.RadioButton()
        Me.AvailableGroupGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.Tab4 = New System.Windows.Forms.TabPage()
        Me.StaffKeys = New System.Windows.Forms.Label()
        Me.TotalStaff = New System.Windows.Forms.Label()
        Me.btnAddStaff = New System.Windows.Forms.Button()
        Me.StaffGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.Compose = New System.Windows.Forms.Panel()
        Me.GroupSize = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Message = New System.Windows.Forms.TextBox()
        Me.AttachList = New System.Windows.Forms.ListBox()
        Me.Subject = New System.Windows.Forms.TextBox()
        Me.btnLoadMessage = New System.Windows.Forms.Button()
        Me.btnSend = New System.Windows.Forms.Button()
        Me.btnMainMenu = New System.Windows.Forms.Button()
        Me.btnSignature = New System.Windows.Forms.Button()
        Me.btnSaveMessage = New System.Windows.Forms.Button()
        Me.btnRemove = New System.Windows.Forms.Button()
        Me.btnAttach = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.FromAddr = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnSelectAddresses = New System.Windows.Forms.Button()
        Me.ToList = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AccountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_MainMenu = New SolsaDex.DB_MainMenu()
        Me.StudentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClassesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MailCodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StaffBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccountTableAdapter = New SolsaDex.DB_MainMenuTableAdapters.AccountTableAdapter()
        Me.StudentTableAdapter = New SolsaDex.DB_MainMenuTableAdapters.StudentTableAdapter()
        Me.ClassesTableAdapter = New SolsaDex.DB_MainMenuTableAdapters.ClassesTableAdapter()
        Me.StaffTableAdapter = New SolsaDex.DB_MainMenuTableAdapters.StaffTableAdapter()
        Me.MailCodeTableAdapter = New SolsaDex.DB_MainMenuTableAdapters.MailCodeTableAdapter()
        Me.SelectAddr.SuspendLayout()
        Me.EMailAddrTab.SuspendLayout()
        Me.Tab0.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.AccountGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.StudentGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.ClassGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.AvailableGroupGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab4.SuspendLayout()
        CType(Me.StaffGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Compose.SuspendLayout()
        CType(Me.GroupSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_MainMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StudentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailCodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaffBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'SelectAddr
        '
        Me.SelectAddr.BackColor = System.Drawing.Color.MistyRose
        Me.SelectAddr.Controls.Add(Me.btnCancel)
        Me.SelectAddr.Controls.Add(Me.btnCopy)
        Me.SelectAddr.Controls.Add(Me.Label6)
        Me.SelectAddr.Controls.Add(Me.EMailAddrTab)
        Me.SelectAddr.Location = New System.Drawing.Point(88, 4)
        Me.SelectAddr.Name = "SelectAddr"
        Me.SelectAddr.Size = New System.Drawing.Size(600, 544)
        Me.SelectAddr.TabIndex = 1
        Me.SelectAddr.Visible = False
        '
        'btnCancel
        '
        Me.btnCancel.AutoSize = True
        Me.btnCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnCancel.Location = New System.Drawing.Point(480, 512)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.TabStop = False
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnCopy
        '
        Me.btnCopy.AutoSize = True
        Me.btnCopy.BackColor = System.Drawing.SystemColors.Control
        Me.btnCopy.Location = New System.Drawing.Point(248, 512)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(224, 27)
        Me.btnCopy.TabIndex = 2
        Me.btnCopy.TabStop = False
        Me.btnCopy.Text = "Copy Selected Email Addresses"
        Me.btnCopy.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Location = New System.Drawing.Point(160, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(296, 24)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Select Email Addresses"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EMailAddrTab
        '
        Me.EMailAddrTab.Controls.Add(Me.Tab0)
        Me.EMailAddrTab.Controls.Add(Me.Tab1)
        Me.EMailAddrTab.Controls.Add(Me.Tab2)
        Me.EMailAddrTab.Controls.Add(Me.Tab3)
        Me.EMailAddrTab.Controls.Add(Me.Tab4)
        Me.EMailAddrTab.Location = New System.Drawing.Point(40, 40)
        Me.EMailAddrTab.Name = "EMailAddrTab"
        Me.EMailAddrTab.SelectedIndex = 0
        Me.EMailAddrTab.Size = New System.Drawing.Size(520, 464)
        Me.EMailAddrTab.TabIndex = 0
        '
        'Tab0
        '
        Me.Tab0.BackColor = System.Drawing.SystemColors.Control
        Me.Tab0.Controls.Add(Me.AcctKeys)
        Me.Tab0.Controls.Add(Me.AcctRegSort)
        Me.Tab0.Controls.Add(Me.btnSelectAccounts)
        Me.Tab0.Controls.Add(Me.TotalAccounts)
        Me.Tab0.Controls.Add(Me.GroupBox2)
        Me.Tab0.Controls.Add(Me.AccountGrid)
        Me.Tab0.Location = New System.Drawing.Point(4, 25)
        Me.Tab0.Name = "Tab0"
        Me.Tab0.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab0.Size = New System.Drawing.Size(512, 435)
        Me.Tab0.TabIndex = 1
        Me.Tab0.Text = "Accounts"
        '
        'AcctKeys
        '
        Me.AcctKeys.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AcctKeys.Location = New System.Drawing.Point(32, 352)
        Me.AcctKeys.Name = "AcctKeys"
        Me.AcctKeys.Size = New System.Drawing.Size(88, 24)
        Me.AcctKeys.TabIndex = 6
        Me.AcctKeys.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AcctRegSort
        '
        Me.AcctRegSort.AutoSize = True
        Me.AcctRegSort.Location = New System.Drawing.Point(368, 392)
        Me.AcctRegSort.Name = "AcctRegSort"
        Me.AcctRegSort.Size = New System.Drawing.Size(137, 38)
        Me.AcctRegSort.TabIndex = 4
        Me.AcctRegSort.TabStop = False
        Me.AcctRegSort.Text = "Sort By" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registration Date"
        Me.AcctRegSort.UseVisualStyleBackColor = True
        '
        'btnSelectAccounts
        '
        Me.btnSelectAccounts.AutoSize = True
        Me.btnSelectAccounts.Location = New System.Drawing.Point(216, 352)
        Me.btnSelectAccounts.Name = "btnSelectAccounts"
        Me.btnSelectAccounts.Size = New System.Drawing.Size(96, 27)
        Me.btnSelectAccounts.TabIndex = 2
        Me.btnSelectAccounts.Text = "Select All"
        Me.btnSelectAccounts.UseVisualStyleBackColor = True
        '
        'TotalAccounts
        '
        Me.TotalAccounts.BackColor = System.Drawing.Color.White
        Me.TotalAccounts.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TotalAccounts.Location = New System.Drawing.Point(368, 352)
        Me.TotalAccounts.Name = "TotalAccounts"
        Me.TotalAccounts.Size = New System.Drawing.Size(128, 24)
        Me.TotalAccounts.TabIndex = 3
        Me.TotalAccounts.Text = "Selected: 0"
        Me.TotalAccounts.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.AcctAll)
        Me.GroupBox2.Controls.Add(Me.AcctProspect)
        Me.GroupBox2.Controls.Add(Me.AcctInactive)
        Me.GroupBox2.Controls.Add(Me.AcctActive)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 384)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(352, 40)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Display Accounts"
        '
        'AcctAll
        '
        Me.AcctAll.AutoSize = True
        Me.AcctAll.Location = New System.Drawing.Point(8, 16)
        Me.AcctAll.Name = "AcctAll"
        Me.AcctAll.Size = New System.Drawing.Size(41, 21)
        Me.AcctAll.TabIndex = 0
        Me.AcctAll.Text = "All"
        Me.AcctAll.UseMnemonic = False
        Me.AcctAll.UseVisualStyleBackColor = True
        '
        'AcctProspect
        '
        Me.AcctProspect.AutoSize = True
        Me.AcctProspect.ForeColor = System.Drawing.Color.Purple
        Me.AcctProspect.Location = New System.Drawing.Point(264, 16)
        Me.AcctProspect.Name = "AcctProspect"
        Me.AcctProspect.Size = New System.Drawing.Size(82, 21)
        Me.AcctProspect.TabIndex = 3
        Me.AcctProspect.Text = "Prospect"
        Me.AcctProspect.UseMnemonic = False
        Me.AcctProspect.UseVisualStyleBackColor = True
        '
        'AcctInactive
        '
        Me.AcctInactive.AutoSize = True
        Me.AcctInactive.ForeColor = System.Drawing.Color.Red
        Me.AcctInactive.Location = New System.Drawing.Point(168, 16)
        Me.AcctInactive.Name = "AcctInactive"
        Me.AcctInactive.Size = New System.Drawing.Size(74, 21)
        Me.AcctInactive.TabIndex = 2
        Me.AcctInactive.Text = "Inactive"
        Me.AcctInactive.UseMnemonic = False
        Me.AcctInactive.UseVisualStyleBackColor = True
        '
        'AcctActive
        '
        Me.AcctActive.AutoSize = True
        Me.AcctActive.Checked = True
        Me.AcctActive.ForeColor = System.Drawing.Color.Green
        Me.AcctActive.Location = New System.Drawing.Point(80, 16)
        Me.AcctActive.Name = "AcctActive"
        Me.AcctActive.Size = New System.Drawing.Size(64, 21)
        Me.AcctActive.TabIndex = 1
        Me.AcctActive.TabStop = True
        Me.AcctActive.Text = "Active"
        Me.AcctActive.UseMnemonic = False
        Me.AcctActive.UseVisualStyleBackColor = True
        '
        'AccountGrid
        '
        Me.AccountGrid.DataSource = Me.AccountBindingSource
        Appearance9.BackColor = System.Drawing.SystemColors.Window
        Appearance9.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.AccountGrid.DisplayLayout.Appearance = Appearance9
        Me.AccountGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn4.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance18.TextHAlignAsString = "Center"
        UltraGridColumn4.Header.Appearance = Appearance18
        UltraGridColumn4.Header.Caption = "Account Name"
        UltraGridColumn4.Header.VisiblePosition = 0
        UltraGridColumn4.Width = 150
        UltraGridColumn78.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance22.TextHAlignAsString = "Center"
        UltraGridColumn78.CellAppearance = Appearance22
        UltraGridColumn78.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance23.TextHAlignAsString = "Center"
        UltraGridColumn78.Header.Appearance = Appearance23
        UltraGridColumn78.Header.Caption = "Acct No"
        UltraGridColumn78.Header.VisiblePosition = 3
        UltraGridColumn78.Hidden = True
        UltraGridColumn78.Width = 67
        UltraGridColumn36.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance13.TextHAlignAsString = "Right"
        UltraGridColumn36.CellAppearance = Appearance13
        UltraGridColumn36.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance15.TextHAlignAsString = "Center"
        UltraGridColumn36.Header.Appearance = Appearance15
        UltraGridColumn36.Header.VisiblePosition = 4
        UltraGridColumn36.Hidden = True
        UltraGridColumn36.Width = 97
        UltraGridColumn37.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn37.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance14.TextHAlignAsString = "Center"
        UltraGridColumn37.Header.Appearance = Appearance14
        UltraGridColumn37.Header.VisiblePosition = 6
        UltraGridColumn37.Hidden = True
        UltraGridColumn38.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance2.TextHAlignAsString = "Right"
        UltraGridColumn38.CellAppearance = Appearance2
        UltraGridColumn38.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance6.TextHAlignAsString = "Center"
        UltraGridColumn38.Header.Appearance = Appearance6
        UltraGridColumn38.Header.Caption = "Registration"
        UltraGridColumn38.Header.VisiblePosition = 2
        UltraGridColumn38.Width = 90
        UltraGridColumn10.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn10.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance7.TextHAlignAsString = "Center"
        UltraGridColumn10.Header.Appearance = Appearance7
        UltraGridColumn10.Header.Caption = "EMail Address"
        UltraGridColumn10.Header.VisiblePosition = 1
        UltraGridColumn10.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn10.Width = 218
        UltraGridColumn11.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn11.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn11.Header.VisiblePosition = 7
        UltraGridColumn11.Hidden = True
        UltraGridColumn11.Width = 78
        UltraGridColumn12.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn12.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn12.Header.VisiblePosition = 8
        UltraGridColumn12.Hidden = True
        UltraGridColumn12.Width = 78
        UltraGridColumn13.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance8.TextHAlignAsString = "Center"
        UltraGridColumn13.CellAppearance = Appearance8
        UltraGridColumn13.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance5.TextHAlignAsString = "Center"
        UltraGridColumn13.Header.Appearance = Appearance5
        UltraGridColumn13.Header.Caption = "Status"
        UltraGridColumn13.Header.VisiblePosition = 5
        UltraGridColumn13.Hidden = True
        UltraGridColumn13.Width = 60
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn4, UltraGridColumn78, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13})
        Me.AccountGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.AccountGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AccountGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.AccountGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance3.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance3.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.BorderColor = System.Drawing.SystemColors.Window
        Me.AccountGrid.DisplayLayout.GroupByBox.Appearance = Appearance3
        Appearance11.ForeColor = System.Drawing.SystemColors.GrayText
        Me.AccountGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance11
        Me.AccountGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AccountGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance17.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance17.BackColor2 = System.Drawing.SystemColors.Control
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance17.ForeColor = System.Drawing.SystemColors.GrayText
        Me.AccountGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance17
        Me.AccountGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.AccountGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance21.BackColor = System.Drawing.SystemColors.Window
        Appearance21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AccountGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance21
        Appearance20.BackColor = System.Drawing.SystemColors.Highlight
        Appearance20.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.AccountGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance20
        Me.AccountGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.AccountGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.AccountGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.AccountGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance12.BackColor = System.Drawing.SystemColors.Window
        Me.AccountGrid.DisplayLayout.Override.CardAreaAppearance = Appearance12
        Appearance19.BorderColor = System.Drawing.Color.Silver
        Appearance19.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.AccountGrid.DisplayLayout.Override.CellAppearance = Appearance19
        Me.AccountGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.AccountGrid.DisplayLayout.Override.CellPadding = 0
        Appearance24.BackColor = System.Drawing.SystemColors.Control
        Appearance24.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance24.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance24.BorderColor = System.Drawing.SystemColors.Window
        Me.AccountGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance24
        Appearance26.TextHAlignAsString = "Left"
        Me.AccountGrid.DisplayLayout.Override.HeaderAppearance = Appearance26
        Me.AccountGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.AccountGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        Appearance27.BackColor = System.Drawing.SystemColors.Window
        Appearance27.BorderColor = System.Drawing.Color.Silver
        Me.AccountGrid.DisplayLayout.Override.RowAppearance = Appearance27
        Me.AccountGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[True]
        Appearance25.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AccountGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance25
        Me.AccountGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.AccountGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.AccountGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.AccountGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.AccountGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountGrid.Location = New System.Drawing.Point(8, 8)
        Me.AccountGrid.Name = "AccountGrid"
        Me.AccountGrid.Size = New System.Drawing.Size(496, 344)
        Me.AccountGrid.TabIndex = 0
        Me.AccountGrid.Text = "Account List"
        '
        'Tab1
        '
        Me.Tab1.BackColor = System.Drawing.SystemColors.Control
        Me.Tab1.Controls.Add(Me.StuKeys)
        Me.Tab1.Controls.Add(Me.StuRegSort)
        Me.Tab1.Controls.Add(Me.btnSelectStudents)
        Me.Tab1.Controls.Add(Me.TotalStudents)
        Me.Tab1.Controls.Add(Me.GroupBox1)
        Me.Tab1.Controls.Add(Me.StudentGrid)
        Me.Tab1.Location = New System.Drawing.Point(4, 25)
        Me.Tab1.Name = "Tab1"
        Me.Tab1.Size = New System.Drawing.Size(512, 435)
        Me.Tab1.TabIndex = 2
        Me.Tab1.Text = "Students"
        '
        'StuKeys
        '
        Me.StuKeys.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StuKeys.Location = New System.Drawing.Point(32, 352)
        Me.StuKeys.Name = "StuKeys"
        Me.StuKeys.Size = New System.Drawing.Size(88, 24)
        Me.StuKeys.TabIndex = 5
        Me.StuKeys.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StuRegSort
        '
        Me.StuRegSort.AutoSize = True
        Me.StuRegSort.Location = New System.Drawing.Point(368, 392)
        Me.StuRegSort.Name = "StuRegSort"
        Me.StuRegSort.Size = New System.Drawing.Size(137, 38)
        Me.StuRegSort.TabIndex = 4
        Me.StuRegSort.TabStop = False
        Me.StuRegSort.Text = "Sort By" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registration Date"
        Me.StuRegSort.UseVisualStyleBackColor = True
        '
        'btnSelectStudents
        '
        Me.btnSelectStudents.AutoSize = True
        Me.btnSelectStudents.Location = New System.Drawing.Point(208, 352)
        Me.btnSelectStudents.Name = "btnSelectStudents"
        Me.btnSelectStudents.Size = New System.Drawing.Size(96, 27)
        Me.btnSelectStudents.TabIndex = 2
        Me.btnSelectStudents.Text = "Select All"
        Me.btnSelectStudents.UseVisualStyleBackColor = True
        '
        'TotalStudents
        '
        Me.TotalStudents.BackColor = System.Drawing.Color.White
        Me.TotalStudents.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TotalStudents.Location = New System.Drawing.Point(360, 352)
        Me.TotalStudents.Name = "TotalStudents"
        Me.TotalStudents.Size = New System.Drawing.Size(128, 24)
        Me.TotalStudents.TabIndex = 3
        Me.TotalStudents.Text = "Selected: 0"
        Me.TotalStudents.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.StuAll)
        Me.GroupBox1.Controls.Add(Me.StuProspect)
        Me.GroupBox1.Controls.Add(Me.StuInactive)
        Me.GroupBox1.Controls.Add(Me.StuActive)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 384)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(352, 40)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Display Students"
        '
        'StuAll
        '
        Me.StuAll.AutoSize = True
        Me.StuAll.Location = New System.Drawing.Point(8, 16)
        Me.StuAll.Name = "StuAll"
        Me.StuAll.Size = New System.Drawing.Size(41, 21)
        Me.StuAll.TabIndex = 0
        Me.StuAll.Text = "All"
        Me.StuAll.UseMnemonic = False
        Me.StuAll.UseVisualStyleBackColor = True
        '
        'StuProspect
        '
        Me.StuProspect.AutoSize = True
        Me.StuProspect.ForeColor = System.Drawing.Color.Purple
        Me.StuProspect.Location = New System.Drawing.Point(264, 16)
        Me.StuProspect.Name = "StuProspect"
        Me.StuProspect.Size = New System.Drawing.Size(82, 21)
        Me.StuProspect.TabIndex = 3
        Me.StuProspect.Text = "Prospect"
        Me.StuProspect.UseMnemonic = False
        Me.StuProspect.UseVisualStyleBackColor = True
        '
        'StuInactive
        '
        Me.StuInactive.AutoSize = True
        Me.StuInactive.ForeColor = System.Drawing.Color.Red
        Me.StuInactive.Location = New System.Drawing.Point(168, 16)
        Me.StuInactive.Name = "StuInactive"
        Me.StuInactive.Size = New System.Drawing.Size(74, 21)
        Me.StuInactive.TabIndex = 2
        Me.StuInactive.Text = "Inactive"
        Me.StuInactive.UseMnemonic = False
        Me.StuInactive.UseVisualStyleBackColor = True
        '
        'StuActive
        '
        Me.StuActive.AutoSize = True
        Me.StuActive.Checked = True
        Me.StuActive.ForeColor = System.Drawing.Color.Green
        Me.StuActive.Location = New System.Drawing.Point(80, 16)
        Me.StuActive.Name = "StuActive"
        Me.StuActive.Size = New System.Drawing.Size(64, 21)
        Me.StuActive.TabIndex = 1
        Me.StuActive.TabStop = True
        Me.StuActive.Text = "Active"
        Me.StuActive.UseMnemonic = False
        Me.StuActive.UseVisualStyleBackColor = True
        '
        'StudentGrid
        '
        Me.StudentGrid.DataSource = Me.StudentBindingSource
        Appearance63.BackColor = System.Drawing.SystemColors.Window
        Appearance63.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.StudentGrid.DisplayLayout.Appearance = Appearance63
        Me.StudentGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn39.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn39.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance32.TextHAlignAsString = "Center"
        UltraGridColumn39.Header.Appearance = Appearance32
        UltraGridColumn39.Header.VisiblePosition = 3
        UltraGridColumn39.Hidden = True
        UltraGridColumn39.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn40.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn40.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance31.TextHAlignAsString = "Center"
        UltraGridColumn40.Header.Appearance = Appearance31
        UltraGridColumn40.Header.Caption = "Student Name"
        UltraGridColumn40.Header.VisiblePosition = 0
        UltraGridColumn40.Width = 152
        UltraGridColumn41.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance28.TextHAlignAsString = "Right"
        UltraGridColumn41.CellAppearance = Appearance28
        UltraGridColumn41.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance33.TextHAlignAsString = "Center"
        UltraGridColumn41.Header.Appearance = Appearance33
        UltraGridColumn41.Header.VisiblePosition = 5
        UltraGridColumn41.Hidden = True
        UltraGridColumn41.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn41.Width = 85
        UltraGridColumn42.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance62.TextHAlignAsString = "Center"
        UltraGridColumn42.CellAppearance = Appearance62
        UltraGridColumn42.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance30.TextHAlignAsString = "Center"
        UltraGridColumn42.Header.Appearance = Appearance30
        UltraGridColumn42.Header.Caption = "Acct No"
        UltraGridColumn42.Header.VisiblePosition = 6
        UltraGridColumn42.Hidden = True
        UltraGridColumn42.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn42.Width = 65
        UltraGridColumn43.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn43.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance35.TextHAlignAsString = "Center"
        UltraGridColumn43.Header.Appearance = Appearance35
        UltraGridColumn43.Header.VisiblePosition = 7
        UltraGridColumn43.Hidden = True
        UltraGridColumn43.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn44.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn44.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance51.TextHAlignAsString = "Center"
        UltraGridColumn44.Header.Appearance = Appearance51
        UltraGridColumn44.Header.VisiblePosition = 10
        UltraGridColumn44.Hidden = True
        UltraGridColumn44.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn45.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn45.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance50.TextHAlignAsString = "Center"
        UltraGridColumn45.Header.Appearance = Appearance50
        UltraGridColumn45.Header.Caption = "EMail Address"
        UltraGridColumn45.Header.VisiblePosition = 1
        UltraGridColumn45.Width = 216
        UltraGridColumn74.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance1.TextHAlignAsString = "Right"
        UltraGridColumn74.CellAppearance = Appearance1
        UltraGridColumn74.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance10.TextHAlignAsString = "Center"
        UltraGridColumn74.Header.Appearance = Appearance10
        UltraGridColumn74.Header.Caption = "Registration"
        UltraGridColumn74.Header.VisiblePosition = 2
        UltraGridColumn74.Width = 90
        UltraGridColumn66.Header.VisiblePosition = 8
        UltraGridColumn66.Hidden = True
        UltraGridColumn66.Width = 94
        UltraGridColumn67.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance58.TextHAlignAsString = "Center"
        UltraGridColumn67.CellAppearance = Appearance58
        UltraGridColumn67.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance59.TextHAlignAsString = "Center"
        UltraGridColumn67.Header.Appearance = Appearance59
        UltraGridColumn67.Header.VisiblePosition = 4
        UltraGridColumn67.Hidden = True
        UltraGridColumn67.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn67.Width = 54
        UltraGridColumn68.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance56.TextHAlignAsString = "Center"
        UltraGridColumn68.CellAppearance = Appearance56
        UltraGridColumn68.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance53.TextHAlignAsString = "Center"
        UltraGridColumn68.Header.Appearance = Appearance53
        UltraGridColumn68.Header.Caption = "Status"
        UltraGridColumn68.Header.VisiblePosition = 9
        UltraGridColumn68.Hidden = True
        UltraGridColumn68.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn68.Width = 65
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn74, UltraGridColumn66, UltraGridColumn67, UltraGridColumn68})
        Me.StudentGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.StudentGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StudentGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.StudentGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance34.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance34.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance34.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance34.BorderColor = System.Drawing.SystemColors.Window
        Me.StudentGrid.DisplayLayout.GroupByBox.Appearance = Appearance34
        Appearance36.ForeColor = System.Drawing.SystemColors.GrayText
        Me.StudentGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance36
        Me.StudentGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StudentGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance49.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance49.BackColor2 = System.Drawing.SystemColors.Control
        Appearance49.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance49.ForeColor = System.Drawing.SystemColors.GrayText
        Me.StudentGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance49
        Me.StudentGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.StudentGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance60.BackColor = System.Drawing.SystemColors.Window
        Appearance60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StudentGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance60
        Appearance61.BackColor = System.Drawing.SystemColors.Highlight
        Appearance61.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.StudentGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance61
        Me.StudentGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.StudentGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.StudentGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.StudentGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance57.BackColor = System.Drawing.SystemColors.Window
        Me.StudentGrid.DisplayLayout.Override.CardAreaAppearance = Appearance57
        Appearance39.BorderColor = System.Drawing.Color.Silver
        Appearance39.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.StudentGrid.DisplayLayout.Override.CellAppearance = Appearance39
        Me.StudentGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.StudentGrid.DisplayLayout.Override.CellPadding = 0
        Appearance40.BackColor = System.Drawing.SystemColors.Control
        Appearance40.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance40.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance40.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance40.BorderColor = System.Drawing.SystemColors.Window
        Me.StudentGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance40
        Appearance38.TextHAlignAsString = "Left"
        Me.StudentGrid.DisplayLayout.Override.HeaderAppearance = Appearance38
        Me.StudentGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.StudentGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        Appearance47.BackColor = System.Drawing.SystemColors.Window
        Appearance47.BorderColor = System.Drawing.Color.Silver
        Me.StudentGrid.DisplayLayout.Override.RowAppearance = Appearance47
        Me.StudentGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[True]
        Appearance46.BackColor = System.Drawing.SystemColors.ControlLight
        Me.StudentGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance46
        Me.StudentGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.StudentGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.StudentGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.StudentGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.StudentGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StudentGrid.Location = New System.Drawing.Point(8, 8)
        Me.StudentGrid.Name = "StudentGrid"
        Me.StudentGrid.Size = New System.Drawing.Size(496, 344)
        Me.StudentGrid.TabIndex = 0
        Me.StudentGrid.Text = "Student List"
        '
        'Tab2
        '
        Me.Tab2.BackColor = System.Drawing.SystemColors.Control
        Me.Tab2.Controls.Add(Me.ClassKeys)
        Me.Tab2.Controls.Add(Me.AcctEMails)
        Me.Tab2.Controls.Add(Me.btnSelectClasses)
        Me.Tab2.Controls.Add(Me.TotalClasses)
        Me.Tab2.Controls.Add(Me.GroupBox3)
        Me.Tab2.Controls.Add(Me.ClassGrid)
        Me.Tab2.Location = New System.Drawing.Point(4, 25)
        Me.Tab2.Name = "Tab2"
        Me.Tab2.Size = New System.Drawing.Size(512, 435)
        Me.Tab2.TabIndex = 3
        Me.Tab2.Text = "Classes"
        '
        'ClassKeys
        '
        Me.ClassKeys.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClassKeys.Location = New System.Drawing.Point(32, 360)
        Me.ClassKeys.Name = "ClassKeys"
        Me.ClassKeys.Size = New System.Drawing.Size(88, 24)
        Me.ClassKeys.TabIndex = 5
        Me.ClassKeys.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AcctEMails
        '
        Me.AcctEMails.Location = New System.Drawing.Point(280, 392)
        Me.AcctEMails.Name = "AcctEMails"
        Me.AcctEMails.Size = New System.Drawing.Size(224, 32)
        Me.AcctEMails.TabIndex = 4
        Me.AcctEMails.Text = "Use Account Email Addresses"
        Me.AcctEMails.UseVisualStyleBackColor = True
        '
        'btnSelectClasses
        '
        Me.btnSelectClasses.AutoSize = True
        Me.btnSelectClasses.Location = New System.Drawing.Point(216, 360)
        Me.btnSelectClasses.Name = "btnSelectClasses"
        Me.btnSelectClasses.Size = New System.Drawing.Size(96, 27)
        Me.btnSelectClasses.TabIndex = 2
        Me.btnSelectClasses.Text = "Select All"
        Me.btnSelectClasses.UseVisualStyleBackColor = True
        '
        'TotalClasses
        '
        Me.TotalClasses.BackColor = System.Drawing.Color.White
        Me.TotalClasses.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TotalClasses.Location = New System.Drawing.Point(360, 360)
        Me.TotalClasses.Name = "TotalClasses"
        Me.TotalClasses.Size = New System.Drawing.Size(128, 24)
        Me.TotalClasses.TabIndex = 3
        Me.TotalClasses.Text = "Selected: 0"
        Me.TotalClasses.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ClDayTime)
        Me.GroupBox3.Controls.Add(Me.ClClass)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 384)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(256, 40)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Class Sort Order"
        '
        'ClDayTime
        '
        Me.ClDayTime.AutoSize = True
        Me.ClDayTime.Location = New System.Drawing.Point(136, 16)
        Me.ClDayTime.Name = "ClDayTime"
        Me.ClDayTime.Size = New System.Drawing.Size(94, 21)
        Me.ClDayTime.TabIndex = 2
        Me.ClDayTime.Text = "Day / Time"
        Me.ClDayTime.UseVisualStyleBackColor = True
        '
        'ClClass
        '
        Me.ClClass.AutoSize = True
        Me.ClClass.Checked = True
        Me.ClClass.Location = New System.Drawing.Point(16, 16)
        Me.ClClass.Name = "ClClass"
        Me.ClClass.Size = New System.Drawing.Size(60, 21)
        Me.ClClass.TabIndex = 0
        Me.ClClass.TabStop = True
        Me.ClClass.Text = "Class"
        Me.ClClass.UseVisualStyleBackColor = True
        '
        'ClassGrid
        '
        Me.ClassGrid.DataSource = Me.ClassesBindingSource
        Appearance116.BackColor = System.Drawing.SystemColors.Window
        Appearance116.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClassGrid.DisplayLayout.Appearance = Appearance116
        UltraGridColumn16.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn16.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance118.TextHAlignAsString = "Center"
        UltraGridColumn16.Header.Appearance = Appearance118
        UltraGridColumn16.Header.VisiblePosition = 0
        UltraGridColumn16.Hidden = True
        UltraGridColumn16.Width = 14
        UltraGridColumn17.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn17.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance120.TextHAlignAsString = "Center"
        UltraGridColumn17.Header.Appearance = Appearance120
        UltraGridColumn17.Header.Caption = "Class"
        UltraGridColumn17.Header.VisiblePosition = 1
        UltraGridColumn17.Width = 82
        UltraGridColumn18.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance119.TextHAlignAsString = "Center"
        UltraGridColumn18.CellAppearance = Appearance119
        UltraGridColumn18.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance121.TextHAlignAsString = "Center"
        UltraGridColumn18.Header.Appearance = Appearance121
        UltraGridColumn18.Header.Caption = "Level"
        UltraGridColumn18.Header.VisiblePosition = 2
        UltraGridColumn18.Width = 46
        UltraGridColumn19.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn19.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance122.TextHAlignAsString = "Center"
        UltraGridColumn19.Header.Appearance = Appearance122
        UltraGridColumn19.Header.VisiblePosition = 3
        UltraGridColumn19.Hidden = True
        UltraGridColumn19.Width = 19
        UltraGridColumn20.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn20.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance124.TextHAlignAsString = "Center"
        UltraGridColumn20.Header.Appearance = Appearance124
        UltraGridColumn20.Header.VisiblePosition = 4
        UltraGridColumn20.Hidden = True
        UltraGridColumn20.Width = 20
        UltraGridColumn21.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance123.TextHAlignAsString = "Center"
        UltraGridColumn21.CellAppearance = Appearance123
        UltraGridColumn21.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance131.TextHAlignAsString = "Center"
        UltraGridColumn21.Header.Appearance = Appearance131
        UltraGridColumn21.Header.Caption = "Room"
        UltraGridColumn21.Header.VisiblePosition = 5
        UltraGridColumn21.Width = 48
        UltraGridColumn22.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance130.TextHAlignAsString = "Center"
        UltraGridColumn22.CellAppearance = Appearance130
        UltraGridColumn22.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance181.TextHAlignAsString = "Center"
        UltraGridColumn22.Header.Appearance = Appearance181
        UltraGridColumn22.Header.Caption = "Day"
        UltraGridColumn22.Header.VisiblePosition = 6
        UltraGridColumn22.Width = 40
        UltraGridColumn23.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance129.TextHAlignAsString = "Right"
        UltraGridColumn23.CellAppearance = Appearance129
        UltraGridColumn23.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance180.TextHAlignAsString = "Center"
        UltraGridColumn23.Header.Appearance = Appearance180
        UltraGridColumn23.Header.Caption = "Start"
        UltraGridColumn23.Header.VisiblePosition = 7
        UltraGridColumn23.Width = 64
        UltraGridColumn24.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance172.TextHAlignAsString = "Right"
        UltraGridColumn24.CellAppearance = Appearance172
        UltraGridColumn24.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance176.TextHAlignAsString = "Center"
        UltraGridColumn24.Header.Appearance = Appearance176
        UltraGridColumn24.Header.Caption = "End"
        UltraGridColumn24.Header.VisiblePosition = 8
        UltraGridColumn24.Width = 64
        UltraGridColumn25.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn25.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance182.TextHAlignAsString = "Center"
        UltraGridColumn25.Header.Appearance = Appearance182
        UltraGridColumn25.Header.Caption = "Teacher"
        UltraGridColumn25.Header.VisiblePosition = 9
        UltraGridColumn25.Width = 116
        UltraGridColumn26.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn26.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance164.TextHAlignAsString = "Center"
        UltraGridColumn26.Header.Appearance = Appearance164
        UltraGridColumn26.Header.VisiblePosition = 10
        UltraGridColumn26.Hidden = True
        UltraGridColumn26.Width = 16
        UltraGridColumn27.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn27.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance161.TextHAlignAsString = "Center"
        UltraGridColumn27.Header.Appearance = Appearance161
        UltraGridColumn27.Header.VisiblePosition = 11
        UltraGridColumn27.Hidden = True
        UltraGridColumn27.Width = 18
        UltraGridColumn28.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn28.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance162.TextHAlignAsString = "Center"
        UltraGridColumn28.Header.Appearance = Appearance162
        UltraGridColumn28.Header.VisiblePosition = 12
        UltraGridColumn28.Hidden = True
        UltraGridColumn28.Width = 19
        UltraGridColumn29.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn29.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance163.TextHAlignAsString = "Center"
        UltraGridColumn29.Header.Appearance = Appearance163
        UltraGridColumn29.Header.VisiblePosition = 13
        UltraGridColumn29.Hidden = True
        UltraGridColumn29.Width = 32
        UltraGridColumn30.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn30.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance169.TextHAlignAsString = "Center"
        UltraGridColumn30.Header.Appearance = Appearance169
        UltraGridColumn30.Header.VisiblePosition = 14
        UltraGridColumn30.Hidden = True
        UltraGridColumn30.Width = 32
        UltraGridColumn31.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn31.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance170.TextHAlignAsString = "Center"
        UltraGridColumn31.Header.Appearance = Appearance170
        UltraGridColumn31.Header.VisiblePosition = 15
        UltraGridColumn31.Hidden = True
        UltraGridColumn31.Width = 32
        UltraGridColumn32.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn32.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance158.TextHAlignAsString = "Center"
        UltraGridColumn32.Header.Appearance = Appearance158
        UltraGridColumn32.Header.VisiblePosition = 16
        UltraGridColumn32.Hidden = True
        UltraGridColumn32.Width = 32
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32})
        Me.ClassGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ClassGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ClassGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.ClassGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance95.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance95.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance95.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance95.BorderColor = System.Drawing.SystemColors.Window
        Me.ClassGrid.DisplayLayout.GroupByBox.Appearance = Appearance95
        Appearance97.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ClassGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance97
        Me.ClassGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ClassGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance104.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance104.BackColor2 = System.Drawing.SystemColors.Control
        Appearance104.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance104.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ClassGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance104
        Me.ClassGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ClassGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance106.BackColor = System.Drawing.SystemColors.Window
        Appearance106.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ClassGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance106
        Appearance105.BackColor = System.Drawing.SystemColors.Highlight
        Appearance105.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ClassGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance105
        Me.ClassGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.ClassGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.ClassGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ClassGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance96.BackColor = System.Drawing.SystemColors.Window
        Me.ClassGrid.DisplayLayout.Override.CardAreaAppearance = Appearance96
        Appearance98.BorderColor = System.Drawing.Color.Silver
        Appearance98.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ClassGrid.DisplayLayout.Override.CellAppearance = Appearance98
        Me.ClassGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ClassGrid.DisplayLayout.Override.CellPadding = 0
        Appearance99.BackColor = System.Drawing.SystemColors.Control
        Appearance99.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance99.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance99.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance99.BorderColor = System.Drawing.SystemColors.Window
        Me.ClassGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance99
        Appearance112.TextHAlignAsString = "Left"
        Me.ClassGrid.DisplayLayout.Override.HeaderAppearance = Appearance112
        Me.ClassGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ClassGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        Appearance114.BackColor = System.Drawing.SystemColors.Window
        Appearance114.BorderColor = System.Drawing.Color.Silver
        Me.ClassGrid.DisplayLayout.Override.RowAppearance = Appearance114
        Me.ClassGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[True]
        Appearance108.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClassGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance108
        Me.ClassGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.ClassGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ClassGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ClassGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ClassGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClassGrid.Location = New System.Drawing.Point(8, 8)
        Me.ClassGrid.Name = "ClassGrid"
        Me.ClassGrid.Size = New System.Drawing.Size(496, 352)
        Me.ClassGrid.TabIndex = 0
        Me.ClassGrid.Text = "Class List"
        '
        'Tab3
        '
        Me.Tab3.AutoScroll = True
        Me.Tab3.BackColor = System.Drawing.SystemColors.Control
        Me.Tab3.Controls.Add(Me.GroupBox4)
        Me.Tab3.Controls.Add(Me.AvailableGroupGrid)
        Me.Tab3.Location = New System.Drawing.Point(4, 25)
        Me.Tab3.Name = "Tab3"
        Me.Tab3.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab3.Size = New System.Drawing.Size(512, 435)
        Me.Tab3.TabIndex = 0
        Me.Tab3.Text = "Groups"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.rbStuProspectByGroup)
        Me.GroupBox4.Controls.Add(Me.rbStuInactiveByGroup)
        Me.GroupBox4.Controls.Add(Me.rbStuActiveByGroup)
        Me.GroupBox4.Controls.Add(Me.rbAcctProspectByGroup)
        Me.GroupBox4.Controls.Add(Me.rbAcctInactiveByGroup)
        Me.GroupBox4.Controls.Add(Me.rbAcctActiveByGroup)
        Me.GroupBox4.Location = New System.Drawing.Point(296, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(200, 184)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Select Accounts / Students "
        '
        'rbStuProspectByGroup
        '
        Me.rbStuProspectByGroup.ForeColor = System.Drawing.Color.Purple
        Me.rbStuProspectByGroup.Location = New System.Drawing.Point(16, 152)
        Me.rbStuProspectByGroup.Name = "rbStuProspectByGroup"
        Me.rbStuProspectByGroup.Size = New System.Drawing.Size(176, 24)
        Me.rbStuProspectByGroup.TabIndex = 6
        Me.rbStuProspectByGroup.Text = "Prospect Students"
        Me.rbStuProspectByGroup.UseMnemonic = False
        Me.rbStuProspectByGroup.UseVisualStyleBackColor = True
        '
        'rbStuInactiveByGroup
        '
        Me.rbStuInactiveByGroup.ForeColor = System.Drawing.Color.Red
        Me.rbStuInactiveByGroup.Location = New System.Drawing.Point(16, 128)
        Me.rbStuInactiveByGroup.Name = "rbStuInactiveByGroup"
        Me.rbStuInactiveByGroup.Size = New System.Drawing.Size(176, 24)
        Me.rbStuInactiveByGroup.TabIndex = 5
        Me.rbStuInactiveByGroup.Text = "Inactive Students"
        Me.rbStuInactiveByGroup.UseMnemonic = False
        Me.rbStuInactiveByGroup.UseVisualStyleBackColor = True
        '
        'rbStuActiveByGroup
        '
        Me.rbStuActiveByGroup.ForeColor = System.Drawing.Color.Green
        Me.rbStuActiveByGroup.Location = New System.Drawing.Point(16, 104)
        Me.rbStuActiveByGroup.Name = "rbStuActiveByGroup"
        Me.rbStuActiveByGroup.Size = New System.Drawing.Size(176, 24)
        Me.rbStuActiveByGroup.TabIndex = 4
        Me.rbStuActiveByGroup.Text = "Active Students"
        Me.rbStuActiveByGroup.UseMnemonic = False
        Me.rbStuActiveByGroup.UseVisualStyleBackColor = True
        '
        'rbAcctProspectByGroup
        '
        Me.rbAcctProspectByGroup.ForeColor = System.Drawing.Color.Purple
        Me.rbAcctProspectByGroup.Location = New System.Drawing.Point(16, 72)
        Me.rbAcctProspectByGroup.Name = "rbAcctProspectByGroup"
        Me.rbAcctProspectByGroup.Size = New System.Drawing.Size(176, 24)
        Me.rbAcctProspectByGroup.TabIndex = 3
        Me.rbAcctProspectByGroup.Text = "Prospect Accounts"
        Me.rbAcctProspectByGroup.UseMnemonic = False
        Me.rbAcctProspectByGroup.UseVisualStyleBackColor = True
        '
        'rbAcctInactiveByGroup
        '
        Me.rbAcctInactiveByGroup.ForeColor = System.Drawing.Color.Red
        Me.rbAcctInactiveByGroup.Location = New System.Drawing.Point(16, 48)
        Me.rbAcctInactiveByGroup.Name = "rbAcctInactiveByGroup"
        Me.rbAcctInactiveByGroup.Size = New System.Drawing.Size(176, 24)
        Me.rbAcctInactiveByGroup.TabIndex = 1
        Me.rbAcctInactiveByGroup.Text = "Inactive Accounts"
        Me.rbAcctInactiveByGroup.UseMnemonic = False
        Me.rbAcctInactiveByGroup.UseVisualStyleBackColor = True
        '
        'rbAcctActiveByGroup
        '
        Me.rbAcctActiveByGroup.Checked = True
        Me.rbAcctActiveByGroup.ForeColor = System.Drawing.Color.Green
        Me.rbAcctActiveByGroup.Location = New System.Drawing.Point(16, 24)
        Me.rbAcctActiveByGroup.Name = "rbAcctActiveByGroup"
        Me.rbAcctActiveByGroup.Size = New System.Drawing.Size(176, 24)
        Me.rbAcctActiveByGroup.TabIndex = 0
        Me.rbAcctActiveByGroup.TabStop = True
        Me.rbAcctActiveByGroup.Text = "Active Accounts"
        Me.rbAcctActiveByGroup.UseMnemonic = False
        Me.rbAcctActiveByGroup.UseVisualStyleBackColor = True
        '
        'AvailableGroupGrid
        '
        Me.AvailableGroupGrid.DataSource = Me.MailCodeBindingSource
        Appearance83.BackColor = System.Drawing.SystemColors.Window
        Appearance83.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.AvailableGroupGrid.DisplayLayout.Appearance = Appearance83
        Me.AvailableGroupGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn33.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance74.TextHAlignAsString = "Center"
        UltraGridColumn33.CellAppearance = Appearance74
        UltraGridColumn33.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance75.TextHAlignAsString = "Center"
        UltraGridColumn33.Header.Appearance = Appearance75
        UltraGridColumn33.Header.Caption = "Code"
        UltraGridColumn33.Header.VisiblePosition = 0
        UltraGridColumn33.Width = 79
        UltraGridColumn34.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn34.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance73.TextHAlignAsString = "Center"
        UltraGridColumn34.Header.Appearance = Appearance73
        UltraGridColumn34.Header.VisiblePosition = 1
        UltraGridColumn34.Width = 160
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn33, UltraGridColumn34})
        UltraGridBand4.MaxRows = 6
        Me.AvailableGroupGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.AvailableGroupGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AvailableGroupGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.AvailableGroupGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance77.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance77.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance77.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance77.BorderColor = System.Drawing.SystemColors.Window
        Me.AvailableGroupGrid.DisplayLayout.GroupByBox.Appearance = Appearance77
        Appearance79.ForeColor = System.Drawing.SystemColors.GrayText
        Me.AvailableGroupGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance79
        Me.AvailableGroupGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AvailableGroupGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance80.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance80.BackColor2 = System.Drawing.SystemColors.Control
        Appearance80.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance80.ForeColor = System.Drawing.SystemColors.GrayText
        Me.AvailableGroupGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance80
        Me.AvailableGroupGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.AvailableGroupGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance78.BackColor = System.Drawing.SystemColors.Window
        Appearance78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AvailableGroupGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance78
        Appearance82.BackColor = System.Drawing.SystemColors.Highlight
        Appearance82.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.AvailableGroupGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance82
        Me.AvailableGroupGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.AvailableGroupGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.AvailableGroupGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.AvailableGroupGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance52.BackColor = System.Drawing.SystemColors.Window
        Me.AvailableGroupGrid.DisplayLayout.Override.CardAreaAppearance = Appearance52
        Appearance37.BorderColor = System.Drawing.Color.Silver
        Appearance37.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.AvailableGroupGrid.DisplayLayout.Override.CellAppearance = Appearance37
        Me.AvailableGroupGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.AvailableGroupGrid.DisplayLayout.Override.CellPadding = 0
        Appearance65.BackColor = System.Drawing.SystemColors.Control
        Appearance65.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance65.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance65.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance65.BorderColor = System.Drawing.SystemColors.Window
        Me.AvailableGroupGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance65
        Appearance76.TextHAlignAsString = "Left"
        Me.AvailableGroupGrid.DisplayLayout.Override.HeaderAppearance = Appearance76
        Me.AvailableGroupGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.AvailableGroupGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        Appearance54.BackColor = System.Drawing.SystemColors.Window
        Appearance54.BorderColor = System.Drawing.Color.Silver
        Me.AvailableGroupGrid.DisplayLayout.Override.RowAppearance = Appearance54
        Me.AvailableGroupGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance55.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AvailableGroupGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance55
        Me.AvailableGroupGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.AvailableGroupGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.AvailableGroupGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.AvailableGroupGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.AvailableGroupGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvailableGroupGrid.Location = New System.Drawing.Point(8, 16)
        Me.AvailableGroupGrid.Name = "AvailableGroupGrid"
        Me.AvailableGroupGrid.Size = New System.Drawing.Size(258, 264)
        Me.AvailableGroupGrid.TabIndex = 0
        Me.AvailableGroupGrid.Text = "Available Groups"
        '
        'Tab4
        '
        Me.Tab4.BackColor = System.Drawing.SystemColors.Control
        Me.Tab4.Controls.Add(Me.StaffKeys)
        Me.Tab4.Controls.Add(Me.TotalStaff)
        Me.Tab4.Controls.Add(Me.btnAddStaff)
        Me.Tab4.Controls.Add(Me.StaffGrid)
        Me.Tab4.Location = New System.Drawing.Point(4, 25)
        Me.Tab4.Name = "Tab4"
        Me.Tab4.Size = New System.Drawing.Size(512, 435)
        Me.Tab4.TabIndex = 4
        Me.Tab4.Text = "Staff"
        '
        'StaffKeys
        '
        Me.StaffKeys.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StaffKeys.Location = New System.Drawing.Point(32, 352)
        Me.StaffKeys.Name = "StaffKeys"
        Me.StaffKeys.Size = New System.Drawing.Size(88, 24)
        Me.StaffKeys.TabIndex = 3
        Me.StaffKeys.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalStaff
        '
        Me.TotalStaff.BackColor = System.Drawing.Color.White
        Me.TotalStaff.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TotalStaff.Location = New System.Drawing.Point(360, 352)
        Me.TotalStaff.Name = "TotalStaff"
        Me.TotalStaff.Size = New System.Drawing.Size(128, 24)
        Me.TotalStaff.TabIndex = 2
        Me.TotalStaff.Text = "Selected: 0"
        Me.TotalStaff.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnAddStaff
        '
        Me.btnAddStaff.AutoSize = True
        Me.btnAddStaff.Location = New System.Drawing.Point(208, 352)
        Me.btnAddStaff.Name = "btnAddStaff"
        Me.btnAddStaff.Size = New System.Drawing.Size(96, 27)
        Me.btnAddStaff.TabIndex = 1
        Me.btnAddStaff.Text = "Select All"
        Me.btnAddStaff.UseVisualStyleBackColor = True
        '
        'StaffGrid
        '
        Me.StaffGrid.DataSource = Me.StaffBindingSource
        Appearance64.BackColor = System.Drawing.SystemColors.Window
        Appearance64.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.StaffGrid.DisplayLayout.Appearance = Appearance64
        Me.StaffGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn46.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn46.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance81.TextHAlignAsString = "Center"
        UltraGridColumn46.Header.Appearance = Appearance81
        UltraGridColumn46.Header.VisiblePosition = 3
        UltraGridColumn46.Hidden = True
        UltraGridColumn47.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn47.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn47.Header.VisiblePosition = 4
        UltraGridColumn47.Hidden = True
        UltraGridColumn48.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn48.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn48.Header.Caption = "Staff Name"
        UltraGridColumn48.Header.VisiblePosition = 0
        UltraGridColumn48.Width = 150
        UltraGridColumn49.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance44.TextHAlignAsString = "Right"
        UltraGridColumn49.CellAppearance = Appearance44
        UltraGridColumn49.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn49.Header.VisiblePosition = 5
        UltraGridColumn49.Hidden = True
        UltraGridColumn49.Width = 100
        UltraGridColumn51.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn51.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn51.Header.VisiblePosition = 6
        UltraGridColumn51.Hidden = True
        UltraGridColumn52.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn52.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn52.Header.VisiblePosition = 7
        UltraGridColumn52.Hidden = True
        UltraGridColumn53.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn53.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn53.Header.VisiblePosition = 8
        UltraGridColumn53.Hidden = True
        UltraGridColumn50.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn50.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance16.TextHAlignAsString = "Center"
        UltraGridColumn50.Header.Appearance = Appearance16
        UltraGridColumn50.Header.Caption = "EMail Address"
        UltraGridColumn50.Header.VisiblePosition = 1
        UltraGridColumn50.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn50.Width = 215
        UltraGridColumn69.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn69.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance117.TextHAlignAsString = "Center"
        UltraGridColumn69.Header.Appearance = Appearance117
        UltraGridColumn69.Header.VisiblePosition = 2
        UltraGridColumn69.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn69.Width = 90
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn50, UltraGridColumn69})
        UltraGridBand5.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.StaffGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.StaffGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StaffGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.StaffGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance126.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance126.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance126.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance126.BorderColor = System.Drawing.SystemColors.Window
        Me.StaffGrid.DisplayLayout.GroupByBox.Appearance = Appearance126
        Appearance127.ForeColor = System.Drawing.SystemColors.GrayText
        Me.StaffGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance127
        Me.StaffGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StaffGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance128.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance128.BackColor2 = System.Drawing.SystemColors.Control
        Appearance128.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance128.ForeColor = System.Drawing.SystemColors.GrayText
        Me.StaffGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance128
        Me.StaffGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.StaffGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance133.BackColor = System.Drawing.SystemColors.Window
        Appearance133.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StaffGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance133
        Appearance132.BackColor = System.Drawing.SystemColors.Highlight
        Appearance132.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.StaffGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance132
        Me.StaffGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.StaffGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.StaffGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.StaffGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance125.BackColor = System.Drawing.SystemColors.Window
        Me.StaffGrid.DisplayLayout.Override.CardAreaAppearance = Appearance125
        Appearance41.BorderColor = System.Drawing.Color.Silver
        Appearance41.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.StaffGrid.DisplayLayout.Override.CellAppearance = Appearance41
        Me.StaffGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.StaffGrid.DisplayLayout.Override.CellPadding = 0
        Appearance42.BackColor = System.Drawing.SystemColors.Control
        Appearance42.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance42.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance42.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance42.BorderColor = System.Drawing.SystemColors.Window
        Me.StaffGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance42
        Appearance48.TextHAlignAsString = "Left"
        Me.StaffGrid.DisplayLayout.Override.HeaderAppearance = Appearance48
        Me.StaffGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.StaffGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        Appearance66.BackColor = System.Drawing.SystemColors.Window
        Appearance66.BorderColor = System.Drawing.Color.Silver
        Me.StaffGrid.DisplayLayout.Override.RowAppearance = Appearance66
        Me.StaffGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[True]
        Appearance43.BackColor = System.Drawing.SystemColors.ControlLight
        Me.StaffGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance43
        Me.StaffGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.StaffGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.StaffGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.StaffGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.StaffGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StaffGrid.Location = New System.Drawing.Point(8, 8)
        Me.StaffGrid.Name = "StaffGrid"
        Me.StaffGrid.Size = New System.Drawing.Size(496, 344)
        Me.StaffGrid.TabIndex = 0
        Me.StaffGrid.Text = "Staff List"
        '
        'Compose
        '
        Me.Compose.Controls.Add(Me.GroupSize)
        Me.Compose.Controls.Add(Me.Label5)
        Me.Compose.Controls.Add(Me.Message)
        Me.Compose.Controls.Add(Me.AttachList)
        Me.Compose.Controls.Add(Me.Subject)
        Me.Compose.Controls.Add(Me.btnLoadMessage)
        Me.Compose.Controls.Add(Me.btnSend)
        Me.Compose.Controls.Add(Me.btnMainMenu)
        Me.Compose.Controls.Add(Me.btnSignature)
        Me.Compose.Controls.Add(Me.btnSaveMessage)
        Me.Compose.Controls.Add(Me.btnRemove)
        Me.Compose.Controls.Add(Me.btnAttach)
        Me.Compose.Controls.Add(Me.Label4)
        Me.Compose.Controls.Add(Me.Label3)
        Me.Compose.Controls.Add(Me.FromAddr)
        Me.Compose.Controls.Add(Me.Label2)
        Me.Compose.Controls.Add(Me.btnSelectAddresses)
        Me.Compose.Controls.Add(Me.ToList)
        Me.Compose.Controls.Add(Me.Label1)
        Me.Compose.Location = New System.Drawing.Point(8, 0)
        Me.Compose.Name = "Compose"
        Me.Compose.Size = New System.Drawing.Size(768, 552)
        Me.Compose.TabIndex = 2
        '
        'GroupSize
        '
        Me.GroupSize.Location = New System.Drawing.Point(528, 208)
        Me.GroupSize.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.GroupSize.Name = "GroupSize"
        Me.GroupSize.Size = New System.Drawing.Size(56, 23)
        Me.GroupSize.TabIndex = 9
        Me.GroupSize.TabStop = False
        Me.GroupSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GroupSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Location = New System.Drawing.Point(328, 208)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(203, 19)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Emails will be sent in groups of"
        '
        'Message
        '
        Me.Message.Location = New System.Drawing.Point(16, 232)
        Me.Message.Multiline = True
        Me.Message.Name = "Message"
        Me.Message.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Message.Size = New System.Drawing.Size(744, 312)
        Me.Message.TabIndex = 8
        '
        'AttachList
        '
        Me.AttachList.FormattingEnabled = True
        Me.AttachList.ItemHeight = 16
        Me.AttachList.Location = New System.Drawing.Point(96, 152)
        Me.AttachList.Name = "AttachList"
        Me.AttachList.Size = New System.Drawing.Size(224, 68)
        Me.AttachList.TabIndex = 9
        Me.AttachList.TabStop = False
        '
        'Subject
        '
        Me.Subject.Location = New System.Drawing.Point(72, 120)
        Me.Subject.Name = "Subject"
        Me.Subject.Size = New System.Drawing.Size(672, 23)
        Me.Subject.TabIndex = 7
        '
        'btnLoadMessage
        '
        Me.btnLoadMessage.Location = New System.Drawing.Point(328, 152)
        Me.btnLoadMessage.Name = "btnLoadMessage"
        Me.btnLoadMessage.Size = New System.Drawing.Size(75, 48)
        Me.btnLoadMessage.TabIndex = 9
        Me.btnLoadMessage.TabStop = False
        Me.btnLoadMessage.Text = "Load Message"
        Me.btnLoadMessage.UseVisualStyleBackColor = True
        '
        'btnSend
        '
        Me.btnSend.AutoSize = True
        Me.btnSend.Location = New System.Drawing.Point(672, 152)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(89, 27)
        Me.btnSend.TabIndex = 9
        Me.btnSend.TabStop = False
        Me.btnSend.Text = "Send EMail"
        Me.btnSend.UseVisualStyleBackColor = True
        '
        'btnMainMenu
        '
        Me.btnMainMenu.AutoSize = True
        Me.btnMainMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnMainMenu.Location = New System.Drawing.Point(672, 176)
        Me.btnMainMenu.Name = "btnMainMenu"
        Me.btnMainMenu.Size = New System.Drawing.Size(88, 27)
        Me.btnMainMenu.TabIndex = 9
        Me.btnMainMenu.TabStop = False
        Me.btnMainMenu.Text = "Main Menu"
        Me.btnMainMenu.UseVisualStyleBackColor = False
        '
        'btnSignature
        '
        Me.btnSignature.Location = New System.Drawing.Point(488, 152)
        Me.btnSignature.Name = "btnSignature"
        Me.btnSignature.Size = New System.Drawing.Size(80, 48)
        Me.btnSignature.TabIndex = 9
        Me.btnSignature.TabStop = False
        Me.btnSignature.Text = "Insert Signature"
        Me.btnSignature.UseVisualStyleBackColor = True
        '
        'btnSaveMessage
        '
        Me.btnSaveMessage.Location = New System.Drawing.Point(408, 152)
        Me.btnSaveMessage.Name = "btnSaveMessage"
        Me.btnSaveMessage.Size = New System.Drawing.Size(75, 48)
        Me.btnSaveMessage.TabIndex = 9
        Me.btnSaveMessage.TabStop = False
        Me.btnSaveMessage.Text = "Save Message"
        Me.btnSaveMessage.UseVisualStyleBackColor = True
        '
        'btnRemove
        '
        Me.btnRemove.AutoSize = True
        Me.btnRemove.Enabled = False
        Me.btnRemove.Location = New System.Drawing.Point(8, 192)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(75, 27)
        Me.btnRemove.TabIndex = 9
        Me.btnRemove.TabStop = False
        Me.btnRemove.Text = "Remove"
        Me.btnRemove.UseVisualStyleBackColor = True
        '
        'btnAttach
        '
        Me.btnAttach.AutoSize = True
        Me.btnAttach.Location = New System.Drawing.Point(8, 168)
        Me.btnAttach.Name = "btnAttach"
        Me.btnAttach.Size = New System.Drawing.Size(75, 27)
        Me.btnAttach.TabIndex = 9
        Me.btnAttach.TabStop = False
        Me.btnAttach.Text = "Attach"
        Me.btnAttach.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 144)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(86, 17)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Attachments"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 17)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Subject"
        '
        'FromAddr
        '
        Me.FromAddr.FormattingEnabled = True
        Me.FromAddr.Location = New System.Drawing.Point(72, 8)
        Me.FromAddr.Name = "FromAddr"
        Me.FromAddr.Size = New System.Drawing.Size(688, 24)
        Me.FromAddr.TabIndex = 4
        Me.FromAddr.TabStop = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(72, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(688, 16)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "All Emails are sent as ""Blind Carbon Copy"" so that your customer's email addresse" & _
            "s are protected."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnSelectAddresses
        '
        Me.btnSelectAddresses.Image = CType(Resources.GetObject("btnSelectAddresses.Image"), System.Drawing.Image)
        Me.btnSelectAddresses.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSelectAddresses.Location = New System.Drawing.Point(8, 48)
        Me.btnSelectAddresses.Name = "btnSelectAddresses"
        Me.btnSelectAddresses.Size = New System.Drawing.Size(56, 32)
        Me.btnSelectAddresses.TabIndex = 1
        Me.btnSelectAddresses.TabStop = False
        Me.btnSelectAddresses.Text = "To"
        Me.btnSelectAddresses.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSelectAddresses.UseVisualStyleBackColor = True
        '
        'ToList
        '
        Me.ToList.Location = New System.Drawing.Point(72, 48)
        Me.ToList.Multiline = True
        Me.ToList.Name = "ToList"
        Me.ToList.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ToList.Size = New System.Drawing.Size(688, 64)
        Me.ToList.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "From"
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
        'StudentBindingSource
        '
        Me.StudentBindingSource.DataMember = "Student"
        Me.StudentBindingSource.DataSource = Me.DB_MainMenu
        '
        'ClassesBindingSource
        '
        Me.ClassesBindingSource.DataMember = "Classes"
        Me.ClassesBindingSource.DataSource = Me.DB_MainMenu
        '
        'MailCodeBindingSource
        '
        Me.MailCodeBindingSource.DataMember = "MailCode"
        Me.MailCodeBindingSource.DataSource = Me.DB_MainMenu
        '
        'StaffBindingSource
        '
        Me.StaffBindingSource.DataMember = "Staff"
        Me.StaffBindingSource.DataSource = Me.DB_MainMenu
        '
        'AccountTableAdapter
        '
        Me.AccountTableAdapter.ClearBeforeFill = True
        '
        'StudentTableAdapter
        '
        Me.StudentTableAdapter.ClearBeforeFill = True
        '
        'ClassesTableAdapter
        '
        Me.ClassesTableAdapter.ClearBeforeFill = True
        '
        'StaffTableAdapter
        '
        Me.StaffTableAdapter.ClearBeforeFill = True
        '
        'MailCodeTableAdapter
        '
        Me.MailCodeTableAdapter.ClearBeforeFill = True
        '
        'EMailScrn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.SelectAddr)
        Me.Controls.Add(Me.Compose)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(Resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "EMailScrn"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "EMail"
        Me.SelectAddr.ResumeLayout(False)
        Me.SelectAddr.PerformLayout()
        Me.EMailAddrTab.ResumeLayout(False)
        Me.Tab0.ResumeLayout(False)
        Me.Tab0.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.AccountGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab1.ResumeLayout(False)
        Me.Tab1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.StudentGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab2.ResumeLayout(False)
        Me.Tab2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.ClassGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.AvailableGroupGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab4.ResumeLayout(False)
        Me.Tab4.PerformLayout()
        CType(Me.StaffGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Compose.ResumeLayout(False)
        Me.Compose.PerformLayout()
        CType(Me.GroupSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_MainMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StudentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailCodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaffBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
