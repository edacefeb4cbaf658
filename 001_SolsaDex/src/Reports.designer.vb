Partial Class Reports
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ValueListItem35 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem36 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem37 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem38 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem39 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem40 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem41 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem42 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem43 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem44 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem45 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem46 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem47 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem48 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem49 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem50 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem51 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem52 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.ClassListOpts = New System.Windows.Forms.GroupBox()
        Me.StuLastFirst1 = New System.Windows.Forms.CheckBox()
        Me.ClOptPageBrk = New System.Windows.Forms.CheckBox()
        Me.ClOptCLNames = New System.Windows.Forms.CheckBox()
        Me.ClOptWait = New System.Windows.Forms.CheckBox()
        Me.ClOptGrade = New System.Windows.Forms.CheckBox()
        Me.ClOptPhone = New System.Windows.Forms.CheckBox()
        Me.ClOptTuition = New System.Windows.Forms.CheckBox()
        Me.ClassSchedGroup = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ClSchedEnd = New System.Windows.Forms.ComboBox()
        Me.ClSchedStart = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ClassListType = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.AttendPrintOptGroup = New System.Windows.Forms.GroupBox()
        Me.AttendChk15 = New System.Windows.Forms.CheckBox()
        Me.AttendChk14 = New System.Windows.Forms.CheckBox()
        Me.AttendChk13 = New System.Windows.Forms.CheckBox()
        Me.AttendChk12 = New System.Windows.Forms.CheckBox()
        Me.AttendChk11 = New System.Windows.Forms.CheckBox()
        Me.AttendChk10 = New System.Windows.Forms.CheckBox()
        Me.AttendChk9 = New System.Windows.Forms.CheckBox()
        Me.AttendChk8 = New System.Windows.Forms.CheckBox()
        Me.AttendChk7 = New System.Windows.Forms.CheckBox()
        Me.AttendChk6 = New System.Windows.Forms.CheckBox()
        Me.AttendChk5 = New System.Windows.Forms.CheckBox()
        Me.AttendChk4 = New System.Windows.Forms.CheckBox()
        Me.AttendChk3 = New System.Windows.Forms.CheckBox()
        Me.AttendChk2 = New System.Windows.Forms.CheckBox()
        Me.AttendChk1 = New System.Windows.Forms.CheckBox()
        Me.AttendPrintGroup = New System.Windows.Forms.GroupBox()
        Me.AttendPrintTeacher = New System.Windows.Forms.RadioButton()
        Me.AttendPrintClasses = New System.Windows.Forms.RadioButton()
        Me.AttendPrintAll = New System.Windows.Forms.RadioButton()
        Me.AttendDateGroup = New System.Windows.Forms.GroupBox()
        Me.AttendDateChk = New System.Windows.Forms.CheckBox()
        Me.lblADateFrom = New System.Windows.Forms.Label()
        Me.lblADateTo = New System.Windows.Forms.Label()
        Me.ADateFrom = New System.Windows.Forms.DateTimePicker()
        Me.ADateTo = New System.Windows.Forms.DateTimePicker()
        Me.AttendSortGroup = New System.Windows.Forms.GroupBox()
        Me.AttendSortOpt = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.AttendListTypeGroup = New System.Windows.Forms.GroupBox()
        Me.AttendListChk = New System.Windows.Forms.CheckBox()
        Me.AttendListTypeOpt = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.AttendOptionsGroup = New System.Windows.Forms.GroupBox()
        Me.AttendOptions = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.AcctListOptGroup = New System.Windows.Forms.GroupBox()
        Me.AcctChk9 = New System.Windows.Forms.CheckBox()
        Me.AcctChk8 = New System.Windows.Forms.CheckBox()
        Me.AcctChk7 = New System.Windows.Forms.CheckBox()
        Me.AcctChk6 = New System.Windows.Forms.CheckBox()
        Me.AcctChk5 = New System.Windows.Forms.CheckBox()
        Me.AcctChk4 = New System.Windows.Forms.CheckBox()
        Me.AcctChk3 = New System.Windows.Forms.CheckBox()
        Me.AcctChk2 = New System.Windows.Forms.CheckBox()
        Me.AcctChk1 = New System.Windows.Forms.CheckBox()
        Me.AcctRegGroup = New System.Windows.Forms.GroupBox()
        Me.RegFormList = New System.Windows.Forms.ComboBox()
        Me.RDate = New System.Windows.Forms.DateTimePicker()
        Me.RegDateChk = New System.Windows.Forms.CheckBox()
        Me.AcctReportSelectionGroup = New System.Windows.Forms.GroupBox()
        Me.lblTaxTo = New System.Windows.Forms.Label()
        Me.lblTaxFrom = New System.Windows.Forms.Label()
        Me.TaxTDate = New System.Windows.Forms.DateTimePicker()
        Me.TaxFDate = New System.Windows.Forms.DateTimePicker()
        Me.AcctStatusList = New System.Windows.Forms.ComboBox()
        Me.AcctSelOpt3 = New System.Windows.Forms.RadioButton()
        Me.AcctSelOpt2 = New System.Windows.Forms.RadioButton()
        Me.AcctSelOpt1 = New System.Windows.Forms.RadioButton()
        Me.AcctReportGroup = New System.Windows.Forms.GroupBox()
        Me.AcctRepOpt16 = New System.Windows.Forms.RadioButton()
        Me.AcctRepOpt15 = New System.Windows.Forms.RadioButton()
        Me.AcctRepOpt14 = New System.Windows.Forms.RadioButton()
        Me.AcctRepOpt13 = New System.Windows.Forms.RadioButton()
        Me.AcctRepOpt12 = New System.Windows.Forms.RadioButton()
        Me.AcctRepOpt11 = New System.Windows.Forms.RadioButton()
        Me.AcctRepOpt10 = New System.Windows.Forms.RadioButton()
        Me.AcctRepOpt9 = New System.Windows.Forms.RadioButton()
        Me.AcctRepOpt8 = New System.Windows.Forms.RadioButton()
        Me.AcctRepOpt7 = New System.Windows.Forms.RadioButton()
        Me.AcctRepOpt6 = New System.Windows.Forms.RadioButton()
        Me.AcctRepOpt5 = New System.Windows.Forms.RadioButton()
        Me.AcctRepOpt4 = New System.Windows.Forms.RadioButton()
        Me.AcctRepOpt3 = New System.Windows.Forms.RadioButton()
        Me.AcctRepOpt2 = New System.Windows.Forms.RadioButton()
        Me.AcctRepOpt1 = New System.Windows.Forms.RadioButton()
        Me.AcctRepOpt0 = New System.Windows.Forms.RadioButton()
        Me.AcctReportOptGroup = New System.Windows.Forms.GroupBox()
        Me.ConfChk2 = New System.Windows.Forms.CheckBox()
        Me.ConfChk3 = New System.Windows.Forms.CheckBox()
        Me.ConfChk1 = New System.Windows.Forms.CheckBox()
        Me.lblTuitionCalc = New System.Windows.Forms.Label()
        Me.TuitionCalc = New System.Windows.Forms.ComboBox()
        Me.ConfOption = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.ConfChk4 = New System.Windows.Forms.CheckBox()
        Me.ZeroChk = New System.Windows.Forms.CheckBox()
        Me.ChgCodeGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ChgCodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_ChgCode = New DB_ChgCode()
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.StuPhoneGroup = New System.Windows.Forms.GroupBox()
        Me.StuChk14 = New System.Windows.Forms.CheckBox()
        Me.StuChk10 = New System.Windows.Forms.CheckBox()
        Me.StuChk9 = New System.Windows.Forms.CheckBox()
        Me.StuChk8 = New System.Windows.Forms.CheckBox()
        Me.StuChk7 = New System.Windows.Forms.CheckBox()
        Me.StuChk6 = New System.Windows.Forms.CheckBox()
        Me.StuChk12 = New System.Windows.Forms.CheckBox()
        Me.StuChk11 = New System.Windows.Forms.CheckBox()
        Me.StuChk13 = New System.Windows.Forms.CheckBox()
        Me.StuChk2 = New System.Windows.Forms.CheckBox()
        Me.StuChk5 = New System.Windows.Forms.CheckBox()
        Me.StuChk4 = New System.Windows.Forms.CheckBox()
        Me.StuChk3 = New System.Windows.Forms.CheckBox()
        Me.StuChk1 = New System.Windows.Forms.CheckBox()
        Me.StuSelectionGroup = New System.Windows.Forms.GroupBox()
        Me.StuSelOpt5 = New System.Windows.Forms.RadioButton()
        Me.chkStuMale = New System.Windows.Forms.CheckBox()
        Me.chkStuFemale = New System.Windows.Forms.CheckBox()
        Me.StuSelOpt2 = New System.Windows.Forms.RadioButton()
        Me.StuStatusList = New System.Windows.Forms.ComboBox()
        Me.StuSelOpt4 = New System.Windows.Forms.RadioButton()
        Me.StuSelOpt3 = New System.Windows.Forms.RadioButton()
        Me.StuSelOpt1 = New System.Windows.Forms.RadioButton()
        Me.StuSelChk1 = New System.Windows.Forms.CheckBox()
        Me.StuLastFirst2 = New System.Windows.Forms.CheckBox()
        Me.StuReportGroup = New System.Windows.Forms.GroupBox()
        Me.StuReportOpt = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraTabPageControl5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.MLStatus = New System.Windows.Forms.ComboBox()
        Me.MLStatusLbl = New System.Windows.Forms.Label()
        Me.MLTypeFrame = New System.Windows.Forms.GroupBox()
        Me.MLType3 = New System.Windows.Forms.RadioButton()
        Me.MLType2 = New System.Windows.Forms.RadioButton()
        Me.MLType1 = New System.Windows.Forms.RadioButton()
        Me.MLType0 = New System.Windows.Forms.RadioButton()
        Me.MLSortFrame = New System.Windows.Forms.GroupBox()
        Me.MLSort = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.MLOptionsFrame = New System.Windows.Forms.GroupBox()
        Me.MLOpt2 = New System.Windows.Forms.CheckBox()
        Me.MLOpt1 = New System.Windows.Forms.CheckBox()
        Me.MLOpt0 = New System.Windows.Forms.CheckBox()
        Me.LblFrame = New System.Windows.Forms.GroupBox()
        Me.LblCol = New System.Windows.Forms.NumericUpDown()
        Me.LblRow = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LabelTab = New System.Windows.Forms.TabControl()
        Me.StuidentLabels = New System.Windows.Forms.TabPage()
        Me.MLStudents = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.AccountLabels = New System.Windows.Forms.TabPage()
        Me.MLAccounts = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.ReturnLabels = New System.Windows.Forms.TabPage()
        Me.MLReturn = New System.Windows.Forms.RadioButton()
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ARSelOpt2 = New System.Windows.Forms.RadioButton()
        Me.ARBillingFreqList = New System.Windows.Forms.ComboBox()
        Me.ARSelOpt4 = New System.Windows.Forms.RadioButton()
        Me.ARSelOpt3 = New System.Windows.Forms.RadioButton()
        Me.ARSelOpt1 = New System.Windows.Forms.RadioButton()
        Me.ARReportGroup = New System.Windows.Forms.GroupBox()
        Me.chkARIncludeLate = New System.Windows.Forms.CheckBox()
        Me.ARMonthList = New System.Windows.Forms.ComboBox()
        Me.ARReportOpt = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraTabPageControl7 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.StmtTab = New System.Windows.Forms.TabControl()
        Me.StmtNotePage = New System.Windows.Forms.TabPage()
        Me.StmtNote = New System.Windows.Forms.TextBox()
        Me.PmtTermsPage = New System.Windows.Forms.TabPage()
        Me.PayTerms = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.StmtEDate = New System.Windows.Forms.DateTimePicker()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.StmtSDate = New System.Windows.Forms.DateTimePicker()
        Me.StmtSelGroup = New System.Windows.Forms.GroupBox()
        Me.StmtSelOpt7 = New System.Windows.Forms.RadioButton()
        Me.StmtSelOpt4 = New System.Windows.Forms.RadioButton()
        Me.StmtSelOpt2 = New System.Windows.Forms.RadioButton()
        Me.StmtSelOpt5 = New System.Windows.Forms.RadioButton()
        Me.StmtSelOpt6 = New System.Windows.Forms.RadioButton()
        Me.StmtSelOpt3 = New System.Windows.Forms.RadioButton()
        Me.StmtSelOpt1 = New System.Windows.Forms.RadioButton()
        Me.StmtReportGroup = New System.Windows.Forms.GroupBox()
        Me.StmtChkLateFee = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.StmtFmtList = New System.Windows.Forms.ComboBox()
        Me.StmtChk3 = New System.Windows.Forms.CheckBox()
        Me.StmtChk1 = New System.Windows.Forms.CheckBox()
        Me.StmtChk2 = New System.Windows.Forms.CheckBox()
        Me.StmtChargeList = New System.Windows.Forms.ComboBox()
        Me.StmtOpt = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraTabPageControl8 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.chkPmtDesc = New System.Windows.Forms.CheckBox()
        Me.PmtSortGroup = New System.Windows.Forms.GroupBox()
        Me.PmtSortOpt = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.PmtTypeGroup = New System.Windows.Forms.GroupBox()
        Me.PmtChk5 = New System.Windows.Forms.CheckBox()
        Me.PmtChk4 = New System.Windows.Forms.CheckBox()
        Me.PmtChk3 = New System.Windows.Forms.CheckBox()
        Me.PmtChk2 = New System.Windows.Forms.CheckBox()
        Me.PmtChk1 = New System.Windows.Forms.CheckBox()
        Me.PmtChk0 = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.PmtReportType = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraTabPageControl9 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.IncOpt4 = New System.Windows.Forms.RadioButton()
        Me.IncOpt3 = New System.Windows.Forms.RadioButton()
        Me.chkIncludeCredits = New System.Windows.Forms.CheckBox()
        Me.ChgCodes2 = New System.Windows.Forms.ComboBox()
        Me.IncOpt2 = New System.Windows.Forms.RadioButton()
        Me.IncOpt1 = New System.Windows.Forms.RadioButton()
        Me.IncOpt0 = New System.Windows.Forms.RadioButton()
        Me.ChgCodes1 = New System.Windows.Forms.ComboBox()
        Me.ChgOpt5 = New System.Windows.Forms.RadioButton()
        Me.ChgOpt4 = New System.Windows.Forms.RadioButton()
        Me.ChgOpt3 = New System.Windows.Forms.RadioButton()
        Me.ChgCodes0 = New System.Windows.Forms.ComboBox()
        Me.ChgOpt2 = New System.Windows.Forms.RadioButton()
        Me.ChgOpt1 = New System.Windows.Forms.RadioButton()
        Me.ChgOpt0 = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.OptionsTab = New System.Windows.Forms.TabControl()
        Me.ClassList = New System.Windows.Forms.TabPage()
        Me.ClassKeys = New System.Windows.Forms.Label()
        Me.btnSelectClass = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ClassGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ClassesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_MainMenu = New DB_MainMenu()
        Me.ClSortOpt = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.AccountList = New System.Windows.Forms.TabPage()
        Me.AcctKeys = New System.Windows.Forms.Label()
        Me.AcctSortOpt = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.AccountGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.AccountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StudentList = New System.Windows.Forms.TabPage()
        Me.StuKeys = New System.Windows.Forms.Label()
        Me.StuSortOpt = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.StudentGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.StudentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StaffList = New System.Windows.Forms.TabPage()
        Me.StaffKeys = New System.Windows.Forms.Label()
        Me.StaffGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.StaffBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MailCodeList = New System.Windows.Forms.TabPage()
        Me.MailCodeGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.MailCodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MonthList = New System.Windows.Forms.TabPage()
        Me.MonthListBox = New System.Windows.Forms.ListBox()
        Me.DayList = New System.Windows.Forms.TabPage()
        Me.DayListBox = New System.Windows.Forms.ListBox()
        Me.AcctBillingList = New System.Windows.Forms.TabPage()
        Me.AcctBillingListBox = New System.Windows.Forms.ListBox()
        Me.Dates = New System.Windows.Forms.TabPage()
        Me.chkIncludePOS = New System.Windows.Forms.CheckBox()
        Me.DateGroup = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TDate = New System.Windows.Forms.DateTimePicker()
        Me.FDate = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnDisplay = New System.Windows.Forms.Button()
        Me.btnMainMenu = New System.Windows.Forms.Button()
        Me.ChgCodeTableAdapter = New SolsaDex.DB_ChgCodeTableAdapters.ChgCodeTableAdapter()
        Me.btnEMail = New System.Windows.Forms.Button()
        Me.EmailStatus = New System.Windows.Forms.Panel()
        Me.Processing = New System.Windows.Forms.Label()
        Me.AcctsProcessed = New System.Windows.Forms.ProgressBar()
        Me.PrintCount = New System.Windows.Forms.Label()
        Me.EMailCount = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.lblLoading = New System.Windows.Forms.Label()
        Me.ClassesTableAdapter = New SolsaDex.DB_MainMenuTableAdapters.ClassesTableAdapter()
        Me.AccountTableAdapter = New SolsaDex.DB_MainMenuTableAdapters.AccountTableAdapter()
        Me.StudentTableAdapter = New SolsaDex.DB_MainMenuTableAdapters.StudentTableAdapter()
        Me.StaffTableAdapter = New SolsaDex.DB_MainMenuTableAdapters.StaffTableAdapter()
        Me.MailCodeTableAdapter = New SolsaDex.DB_MainMenuTableAdapters.MailCodeTableAdapter()
        Me.AccountMCBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccountMCTableAdapter = New SolsaDex.DB_MainMenuTableAdapters.AccountMCTableAdapter()
        Me.CouponFrame = New System.Windows.Forms.GroupBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.SDate = New System.Windows.Forms.DateTimePicker()
        Me.Interval = New System.Windows.Forms.NumericUpDown()
        Me.Coupons = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.chkBackCover = New System.Windows.Forms.CheckBox()
        Me.chkFrontCover = New System.Windows.Forms.CheckBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.CouponNote = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ReportTab = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.ClassListOpts.SuspendLayout()
        Me.ClassSchedGroup.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ClassListType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.AttendPrintOptGroup.SuspendLayout()
        Me.AttendPrintGroup.SuspendLayout()
        Me.AttendDateGroup.SuspendLayout()
        Me.AttendSortGroup.SuspendLayout()
        CType(Me.AttendSortOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AttendListTypeGroup.SuspendLayout()
        CType(Me.AttendListTypeOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AttendOptionsGroup.SuspendLayout()
        CType(Me.AttendOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.AcctListOptGroup.SuspendLayout()
        Me.AcctRegGroup.SuspendLayout()
        Me.AcctReportSelectionGroup.SuspendLayout()
        Me.AcctReportGroup.SuspendLayout()
        Me.AcctReportOptGroup.SuspendLayout()
        CType(Me.ConfOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChgCodeGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChgCodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_ChgCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl4.SuspendLayout()
        Me.StuPhoneGroup.SuspendLayout()
        Me.StuSelectionGroup.SuspendLayout()
        Me.StuReportGroup.SuspendLayout()
        CType(Me.StuReportOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl5.SuspendLayout()
        Me.MLTypeFrame.SuspendLayout()
        Me.MLSortFrame.SuspendLayout()
        CType(Me.MLSort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MLOptionsFrame.SuspendLayout()
        Me.LblFrame.SuspendLayout()
        CType(Me.LblCol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LblRow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LabelTab.SuspendLayout()
        Me.StuidentLabels.SuspendLayout()
        CType(Me.MLStudents, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AccountLabels.SuspendLayout()
        CType(Me.MLAccounts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ReturnLabels.SuspendLayout()
        Me.UltraTabPageControl6.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.ARReportGroup.SuspendLayout()
        CType(Me.ARReportOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl7.SuspendLayout()
        Me.StmtTab.SuspendLayout()
        Me.StmtNotePage.SuspendLayout()
        Me.PmtTermsPage.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.StmtSelGroup.SuspendLayout()
        Me.StmtReportGroup.SuspendLayout()
        CType(Me.StmtOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl8.SuspendLayout()
        Me.PmtSortGroup.SuspendLayout()
        CType(Me.PmtSortOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PmtTypeGroup.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PmtReportType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl9.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.OptionsTab.SuspendLayout()
        Me.ClassList.SuspendLayout()
        CType(Me.ClassGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_MainMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClSortOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AccountList.SuspendLayout()
        CType(Me.AcctSortOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StudentList.SuspendLayout()
        CType(Me.StuSortOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StudentGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StudentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StaffList.SuspendLayout()
        CType(Me.StaffGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaffBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MailCodeList.SuspendLayout()
        CType(Me.MailCodeGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailCodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MonthList.SuspendLayout()
        Me.DayList.SuspendLayout()
        Me.AcctBillingList.SuspendLayout()
        Me.Dates.SuspendLayout()
        Me.DateGroup.SuspendLayout()
        Me.EmailStatus.SuspendLayout()
        CType(Me.AccountMCBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CouponFrame.SuspendLayout()
        CType(Me.Interval, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Coupons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ReportTab.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.ClassListOpts)
        Me.UltraTabPageControl1.Controls.Add(Me.ClassSchedGroup)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(2, 67)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(392, 491)
        '
        'ClassListOpts
        '
        Me.ClassListOpts.Controls.Add(Me.StuLastFirst1)
        Me.ClassListOpts.Controls.Add(Me.ClOptPageBrk)
        Me.ClassListOpts.Controls.Add(Me.ClOptCLNames)
        Me.ClassListOpts.Controls.Add(Me.ClOptWait)
        Me.ClassListOpts.Controls.Add(Me.ClOptGrade)
        Me.ClassListOpts.Controls.Add(Me.ClOptPhone)
        Me.ClassListOpts.Controls.Add(Me.ClOptTuition)
        Me.ClassListOpts.Location = New System.Drawing.Point(8, 240)
        Me.ClassListOpts.Name = "ClassListOpts"
        Me.ClassListOpts.Size = New System.Drawing.Size(376, 120)
        Me.ClassListOpts.TabIndex = 1
        Me.ClassListOpts.TabStop = False
        Me.ClassListOpts.Text = "Report Options"
        '
        'StuLastFirst1
        '
        Me.StuLastFirst1.Location = New System.Drawing.Point(8, 88)
        Me.StuLastFirst1.Name = "StuLastFirst1"
        Me.StuLastFirst1.Size = New System.Drawing.Size(232, 24)
        Me.StuLastFirst1.TabIndex = 6
        Me.StuLastFirst1.Text = "Print LastName, FirstName"
        Me.StuLastFirst1.UseVisualStyleBackColor = True
        '
        'ClOptPageBrk
        '
        Me.ClOptPageBrk.Location = New System.Drawing.Point(160, 64)
        Me.ClOptPageBrk.Name = "ClOptPageBrk"
        Me.ClOptPageBrk.Size = New System.Drawing.Size(216, 24)
        Me.ClOptPageBrk.TabIndex = 5
        Me.ClOptPageBrk.Text = "Page Breaks between Groups"
        Me.ClOptPageBrk.UseVisualStyleBackColor = True
        '
        'ClOptCLNames
        '
        Me.ClOptCLNames.Location = New System.Drawing.Point(160, 40)
        Me.ClOptCLNames.Name = "ClOptCLNames"
        Me.ClOptCLNames.Size = New System.Drawing.Size(208, 24)
        Me.ClOptCLNames.TabIndex = 3
        Me.ClOptCLNames.Text = "Class Names Only"
        Me.ClOptCLNames.UseVisualStyleBackColor = True
        '
        'ClOptWait
        '
        Me.ClOptWait.Location = New System.Drawing.Point(8, 40)
        Me.ClOptWait.Name = "ClOptWait"
        Me.ClOptWait.Size = New System.Drawing.Size(144, 24)
        Me.ClOptWait.TabIndex = 2
        Me.ClOptWait.Text = "Include Wait List"
        Me.ClOptWait.UseVisualStyleBackColor = True
        '
        'ClOptGrade
        '
        Me.ClOptGrade.Location = New System.Drawing.Point(160, 16)
        Me.ClOptGrade.Name = "ClOptGrade"
        Me.ClOptGrade.Size = New System.Drawing.Size(208, 24)
        Me.ClOptGrade.TabIndex = 1
        Me.ClOptGrade.Text = "Include Grade"
        Me.ClOptGrade.UseVisualStyleBackColor = True
        '
        'ClOptPhone
        '
        Me.ClOptPhone.Location = New System.Drawing.Point(8, 16)
        Me.ClOptPhone.Name = "ClOptPhone"
        Me.ClOptPhone.Size = New System.Drawing.Size(144, 24)
        Me.ClOptPhone.TabIndex = 0
        Me.ClOptPhone.Text = "Include Phone"
        Me.ClOptPhone.UseVisualStyleBackColor = True
        '
        'ClOptTuition
        '
        Me.ClOptTuition.Location = New System.Drawing.Point(8, 64)
        Me.ClOptTuition.Name = "ClOptTuition"
        Me.ClOptTuition.Size = New System.Drawing.Size(160, 24)
        Me.ClOptTuition.TabIndex = 4
        Me.ClOptTuition.Text = "Include Class Tuition"
        Me.ClOptTuition.UseVisualStyleBackColor = True
        '
        'ClassSchedGroup
        '
        Me.ClassSchedGroup.Controls.Add(Me.Label8)
        Me.ClassSchedGroup.Controls.Add(Me.Label5)
        Me.ClassSchedGroup.Controls.Add(Me.ClSchedEnd)
        Me.ClassSchedGroup.Controls.Add(Me.ClSchedStart)
        Me.ClassSchedGroup.Location = New System.Drawing.Point(8, 360)
        Me.ClassSchedGroup.Name = "ClassSchedGroup"
        Me.ClassSchedGroup.Size = New System.Drawing.Size(336, 100)
        Me.ClassSchedGroup.TabIndex = 2
        Me.ClassSchedGroup.TabStop = False
        Me.ClassSchedGroup.Text = "Class Room Schedule"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(32, 56)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 24)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Stop Time"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(32, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 24)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Start Time"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClSchedEnd
        '
        Me.ClSchedEnd.FormattingEnabled = True
        Me.ClSchedEnd.Items.AddRange(New Object() {"8:00am", "9:00am", "10:00am", "11:00am", "12:00pm", "1:00pm", "2:00pm", "3:00pm", "4:00pm", "5:00pm", "6:00pm", "7:00pm", "8:00pm", "9:00pm", "10:00pm", "11:00pm"})
        Me.ClSchedEnd.Location = New System.Drawing.Point(104, 56)
        Me.ClSchedEnd.Name = "ClSchedEnd"
        Me.ClSchedEnd.Size = New System.Drawing.Size(96, 24)
        Me.ClSchedEnd.TabIndex = 1
        '
        'ClSchedStart
        '
        Me.ClSchedStart.FormattingEnabled = True
        Me.ClSchedStart.Items.AddRange(New Object() {"8:00am", "9:00am", "10:00am", "11:00am", "12:00pm", "1:00pm", "2:00pm", "3:00pm", "4:00pm", "5:00pm", "6:00pm", "7:00pm", "8:00pm", "9:00pm", "10:00pm", "11:00pm"})
        Me.ClSchedStart.Location = New System.Drawing.Point(104, 24)
        Me.ClSchedStart.Name = "ClSchedStart"
        Me.ClSchedStart.Size = New System.Drawing.Size(96, 24)
        Me.ClSchedStart.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ClassListType)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(376, 224)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select Report Type"
        '
        'ClassListType
        '
        Me.ClassListType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem35.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem35.DataValue = 0
        ValueListItem35.DisplayText = "Classroom Schedule - By Room"
        ValueListItem36.DataValue = 1
        ValueListItem36.DisplayText = "Classroom Schedule - By Day"
        ValueListItem37.DataValue = 2
        ValueListItem37.DisplayText = "Class List - Selected Classes"
        ValueListItem38.DataValue = 3
        ValueListItem38.DisplayText = "Class List - Open Classes"
        ValueListItem39.DataValue = 4
        ValueListItem39.DisplayText = "Class Wait List"
        ValueListItem40.DataValue = 5
        ValueListItem40.DisplayText = "Class Roster"
        ValueListItem41.DataValue = 6
        ValueListItem41.DisplayText = "Class Roster with other Classes"
        ValueListItem42.DataValue = 7
        ValueListItem42.DisplayText = "Class Roster with Siblings Classes"
        Me.ClassListType.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem35, ValueListItem36, ValueListItem37, ValueListItem38, ValueListItem39, ValueListItem40, ValueListItem41, ValueListItem42})
        Me.ClassListType.ItemSpacingVertical = 8
        Me.ClassListType.Location = New System.Drawing.Point(8, 16)
        Me.ClassListType.Name = "ClassListType"
        Me.ClassListType.Size = New System.Drawing.Size(352, 208)
        Me.ClassListType.TabIndex = 8
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.AttendPrintOptGroup)
        Me.UltraTabPageControl2.Controls.Add(Me.AttendPrintGroup)
        Me.UltraTabPageControl2.Controls.Add(Me.AttendDateGroup)
        Me.UltraTabPageControl2.Controls.Add(Me.AttendSortGroup)
        Me.UltraTabPageControl2.Controls.Add(Me.AttendListTypeGroup)
        Me.UltraTabPageControl2.Controls.Add(Me.AttendOptionsGroup)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(392, 491)
        '
        'AttendPrintOptGroup
        '
        Me.AttendPrintOptGroup.Controls.Add(Me.AttendChk15)
        Me.AttendPrintOptGroup.Controls.Add(Me.AttendChk14)
        Me.AttendPrintOptGroup.Controls.Add(Me.AttendChk13)
        Me.AttendPrintOptGroup.Controls.Add(Me.AttendChk12)
        Me.AttendPrintOptGroup.Controls.Add(Me.AttendChk11)
        Me.AttendPrintOptGroup.Controls.Add(Me.AttendChk10)
        Me.AttendPrintOptGroup.Controls.Add(Me.AttendChk9)
        Me.AttendPrintOptGroup.Controls.Add(Me.AttendChk8)
        Me.AttendPrintOptGroup.Controls.Add(Me.AttendChk7)
        Me.AttendPrintOptGroup.Controls.Add(Me.AttendChk6)
        Me.AttendPrintOptGroup.Controls.Add(Me.AttendChk5)
        Me.AttendPrintOptGroup.Controls.Add(Me.AttendChk4)
        Me.AttendPrintOptGroup.Controls.Add(Me.AttendChk3)
        Me.AttendPrintOptGroup.Controls.Add(Me.AttendChk2)
        Me.AttendPrintOptGroup.Controls.Add(Me.AttendChk1)
        Me.AttendPrintOptGroup.Location = New System.Drawing.Point(8, 168)
        Me.AttendPrintOptGroup.Name = "AttendPrintOptGroup"
        Me.AttendPrintOptGroup.Size = New System.Drawing.Size(368, 184)
        Me.AttendPrintOptGroup.TabIndex = 6
        Me.AttendPrintOptGroup.TabStop = False
        Me.AttendPrintOptGroup.Text = "Print Options"
        '
        'AttendChk15
        '
        Me.AttendChk15.Location = New System.Drawing.Point(8, 136)
        Me.AttendChk15.Name = "AttendChk15"
        Me.AttendChk15.Size = New System.Drawing.Size(160, 20)
        Me.AttendChk15.TabIndex = 5
        Me.AttendChk15.Text = "Account Cell"
        Me.AttendChk15.UseVisualStyleBackColor = True
        '
        'AttendChk14
        '
        Me.AttendChk14.Location = New System.Drawing.Point(176, 156)
        Me.AttendChk14.Name = "AttendChk14"
        Me.AttendChk14.Size = New System.Drawing.Size(160, 20)
        Me.AttendChk14.TabIndex = 14
        Me.AttendChk14.Text = "No Maximum"
        Me.AttendChk14.UseVisualStyleBackColor = True
        '
        'AttendChk13
        '
        Me.AttendChk13.Location = New System.Drawing.Point(176, 136)
        Me.AttendChk13.Name = "AttendChk13"
        Me.AttendChk13.Size = New System.Drawing.Size(160, 20)
        Me.AttendChk13.TabIndex = 13
        Me.AttendChk13.Text = "Class Notes"
        Me.AttendChk13.UseVisualStyleBackColor = True
        '
        'AttendChk12
        '
        Me.AttendChk12.Location = New System.Drawing.Point(176, 96)
        Me.AttendChk12.Name = "AttendChk12"
        Me.AttendChk12.Size = New System.Drawing.Size(160, 20)
        Me.AttendChk12.TabIndex = 11
        Me.AttendChk12.Text = "Account Number"
        Me.AttendChk12.UseVisualStyleBackColor = True
        '
        'AttendChk11
        '
        Me.AttendChk11.Location = New System.Drawing.Point(176, 76)
        Me.AttendChk11.Name = "AttendChk11"
        Me.AttendChk11.Size = New System.Drawing.Size(160, 20)
        Me.AttendChk11.TabIndex = 10
        Me.AttendChk11.Text = "Account Name"
        Me.AttendChk11.UseVisualStyleBackColor = True
        '
        'AttendChk10
        '
        Me.AttendChk10.Location = New System.Drawing.Point(176, 56)
        Me.AttendChk10.Name = "AttendChk10"
        Me.AttendChk10.Size = New System.Drawing.Size(160, 20)
        Me.AttendChk10.TabIndex = 9
        Me.AttendChk10.Text = "Allergy / Medical"
        Me.AttendChk10.UseVisualStyleBackColor = True
        '
        'AttendChk9
        '
        Me.AttendChk9.Location = New System.Drawing.Point(176, 36)
        Me.AttendChk9.Name = "AttendChk9"
        Me.AttendChk9.Size = New System.Drawing.Size(160, 20)
        Me.AttendChk9.TabIndex = 8
        Me.AttendChk9.Text = "Student Grade"
        Me.AttendChk9.UseVisualStyleBackColor = True
        '
        'AttendChk8
        '
        Me.AttendChk8.Location = New System.Drawing.Point(176, 16)
        Me.AttendChk8.Name = "AttendChk8"
        Me.AttendChk8.Size = New System.Drawing.Size(160, 20)
        Me.AttendChk8.TabIndex = 7
        Me.AttendChk8.Text = "Student Birthday"
        Me.AttendChk8.UseVisualStyleBackColor = True
        '
        'AttendChk7
        '
        Me.AttendChk7.Checked = True
        Me.AttendChk7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AttendChk7.Location = New System.Drawing.Point(8, 160)
        Me.AttendChk7.Name = "AttendChk7"
        Me.AttendChk7.Size = New System.Drawing.Size(160, 20)
        Me.AttendChk7.TabIndex = 6
        Me.AttendChk7.Text = "No Blank Lines"
        Me.AttendChk7.UseVisualStyleBackColor = True
        '
        'AttendChk6
        '
        Me.AttendChk6.Location = New System.Drawing.Point(176, 116)
        Me.AttendChk6.Name = "AttendChk6"
        Me.AttendChk6.Size = New System.Drawing.Size(160, 20)
        Me.AttendChk6.TabIndex = 12
        Me.AttendChk6.Text = "Student Notes"
        Me.AttendChk6.UseVisualStyleBackColor = True
        '
        'AttendChk5
        '
        Me.AttendChk5.Location = New System.Drawing.Point(8, 112)
        Me.AttendChk5.Name = "AttendChk5"
        Me.AttendChk5.Size = New System.Drawing.Size(160, 20)
        Me.AttendChk5.TabIndex = 4
        Me.AttendChk5.Text = "Account Phone"
        Me.AttendChk5.UseVisualStyleBackColor = True
        '
        'AttendChk4
        '
        Me.AttendChk4.Location = New System.Drawing.Point(8, 88)
        Me.AttendChk4.Name = "AttendChk4"
        Me.AttendChk4.Size = New System.Drawing.Size(160, 20)
        Me.AttendChk4.TabIndex = 3
        Me.AttendChk4.Text = "Account Balance"
        Me.AttendChk4.UseVisualStyleBackColor = True
        '
        'AttendChk3
        '
        Me.AttendChk3.Location = New System.Drawing.Point(8, 64)
        Me.AttendChk3.Name = "AttendChk3"
        Me.AttendChk3.Size = New System.Drawing.Size(160, 20)
        Me.AttendChk3.TabIndex = 2
        Me.AttendChk3.Text = "Student Attendance"
        Me.AttendChk3.UseVisualStyleBackColor = True
        '
        'AttendChk2
        '
        Me.AttendChk2.Location = New System.Drawing.Point(8, 40)
        Me.AttendChk2.Name = "AttendChk2"
        Me.AttendChk2.Size = New System.Drawing.Size(160, 20)
        Me.AttendChk2.TabIndex = 1
        Me.AttendChk2.Text = "Student Age"
        Me.AttendChk2.UseVisualStyleBackColor = True
        '
        'AttendChk1
        '
        Me.AttendChk1.Location = New System.Drawing.Point(8, 16)
        Me.AttendChk1.Name = "AttendChk1"
        Me.AttendChk1.Size = New System.Drawing.Size(160, 20)
        Me.AttendChk1.TabIndex = 0
        Me.AttendChk1.Text = "Student Phone"
        Me.AttendChk1.UseVisualStyleBackColor = True
        '
        'AttendPrintGroup
        '
        Me.AttendPrintGroup.Controls.Add(Me.AttendPrintTeacher)
        Me.AttendPrintGroup.Controls.Add(Me.AttendPrintClasses)
        Me.AttendPrintGroup.Controls.Add(Me.AttendPrintAll)
        Me.AttendPrintGroup.Location = New System.Drawing.Point(8, 104)
        Me.AttendPrintGroup.Name = "AttendPrintGroup"
        Me.AttendPrintGroup.Size = New System.Drawing.Size(368, 64)
        Me.AttendPrintGroup.TabIndex = 5
        Me.AttendPrintGroup.TabStop = False
        Me.AttendPrintGroup.Text = "Print By"
        '
        'AttendPrintTeacher
        '
        Me.AttendPrintTeacher.Location = New System.Drawing.Point(176, 40)
        Me.AttendPrintTeacher.Name = "AttendPrintTeacher"
        Me.AttendPrintTeacher.Size = New System.Drawing.Size(176, 20)
        Me.AttendPrintTeacher.TabIndex = 4
        Me.AttendPrintTeacher.Text = "Individual Teacher"
        Me.AttendPrintTeacher.UseVisualStyleBackColor = True
        '
        'AttendPrintClasses
        '
        Me.AttendPrintClasses.Location = New System.Drawing.Point(8, 40)
        Me.AttendPrintClasses.Name = "AttendPrintClasses"
        Me.AttendPrintClasses.Size = New System.Drawing.Size(168, 20)
        Me.AttendPrintClasses.TabIndex = 3
        Me.AttendPrintClasses.Text = "Selected Classes"
        Me.AttendPrintClasses.UseVisualStyleBackColor = True
        '
        'AttendPrintAll
        '
        Me.AttendPrintAll.Checked = True
        Me.AttendPrintAll.Location = New System.Drawing.Point(8, 16)
        Me.AttendPrintAll.Name = "AttendPrintAll"
        Me.AttendPrintAll.Size = New System.Drawing.Size(288, 20)
        Me.AttendPrintAll.TabIndex = 2
        Me.AttendPrintAll.TabStop = True
        Me.AttendPrintAll.Text = "All Classes with Students"
        Me.AttendPrintAll.UseVisualStyleBackColor = True
        '
        'AttendDateGroup
        '
        Me.AttendDateGroup.Controls.Add(Me.AttendDateChk)
        Me.AttendDateGroup.Controls.Add(Me.lblADateFrom)
        Me.AttendDateGroup.Controls.Add(Me.lblADateTo)
        Me.AttendDateGroup.Controls.Add(Me.ADateFrom)
        Me.AttendDateGroup.Controls.Add(Me.ADateTo)
        Me.AttendDateGroup.Location = New System.Drawing.Point(8, 56)
        Me.AttendDateGroup.Name = "AttendDateGroup"
        Me.AttendDateGroup.Size = New System.Drawing.Size(368, 48)
        Me.AttendDateGroup.TabIndex = 4
        Me.AttendDateGroup.TabStop = False
        Me.AttendDateGroup.Text = "Attendance Dates"
        '
        'AttendDateChk
        '
        Me.AttendDateChk.Checked = True
        Me.AttendDateChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AttendDateChk.Location = New System.Drawing.Point(16, 16)
        Me.AttendDateChk.Name = "AttendDateChk"
        Me.AttendDateChk.Size = New System.Drawing.Size(248, 24)
        Me.AttendDateChk.TabIndex = 23
        Me.AttendDateChk.Text = "Print Attendance Dates Begining With"
        Me.AttendDateChk.UseVisualStyleBackColor = True
        '
        'lblADateFrom
        '
        Me.lblADateFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblADateFrom.Location = New System.Drawing.Point(64, 16)
        Me.lblADateFrom.Name = "lblADateFrom"
        Me.lblADateFrom.Size = New System.Drawing.Size(48, 20)
        Me.lblADateFrom.TabIndex = 25
        Me.lblADateFrom.Text = "From"
        Me.lblADateFrom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblADateFrom.Visible = False
        '
        'lblADateTo
        '
        Me.lblADateTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblADateTo.Location = New System.Drawing.Point(224, 16)
        Me.lblADateTo.Name = "lblADateTo"
        Me.lblADateTo.Size = New System.Drawing.Size(40, 20)
        Me.lblADateTo.TabIndex = 24
        Me.lblADateTo.Text = "To"
        Me.lblADateTo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblADateTo.Visible = False
        '
        'ADateFrom
        '
        Me.ADateFrom.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ADateFrom.Location = New System.Drawing.Point(112, 16)
        Me.ADateFrom.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.ADateFrom.Name = "ADateFrom"
        Me.ADateFrom.Size = New System.Drawing.Size(96, 23)
        Me.ADateFrom.TabIndex = 23
        Me.ADateFrom.Visible = False
        '
        'ADateTo
        '
        Me.ADateTo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ADateTo.Location = New System.Drawing.Point(264, 16)
        Me.ADateTo.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.ADateTo.Name = "ADateTo"
        Me.ADateTo.Size = New System.Drawing.Size(96, 23)
        Me.ADateTo.TabIndex = 22
        '
        'AttendSortGroup
        '
        Me.AttendSortGroup.Controls.Add(Me.AttendSortOpt)
        Me.AttendSortGroup.Location = New System.Drawing.Point(8, 412)
        Me.AttendSortGroup.Name = "AttendSortGroup"
        Me.AttendSortGroup.Size = New System.Drawing.Size(368, 64)
        Me.AttendSortGroup.TabIndex = 3
        Me.AttendSortGroup.TabStop = False
        Me.AttendSortGroup.Text = "Sort Classes By"
        '
        'AttendSortOpt
        '
        Me.AttendSortOpt.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.AttendSortOpt.CheckedIndex = 0
        ValueListItem43.DataValue = 0
        ValueListItem43.DisplayText = "Teacher / Day / Time"
        ValueListItem44.DataValue = 1
        ValueListItem44.DisplayText = "Day / Time"
        ValueListItem45.DataValue = 2
        ValueListItem45.DisplayText = "Day / Room / Time"
        ValueListItem46.DataValue = 3
        ValueListItem46.DisplayText = "Room / Day / Time"
        Me.AttendSortOpt.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem43, ValueListItem44, ValueListItem45, ValueListItem46})
        Me.AttendSortOpt.ItemSpacingHorizontal = 8
        Me.AttendSortOpt.ItemSpacingVertical = 4
        Me.AttendSortOpt.Location = New System.Drawing.Point(8, 12)
        Me.AttendSortOpt.Name = "AttendSortOpt"
        Me.AttendSortOpt.Size = New System.Drawing.Size(344, 40)
        Me.AttendSortOpt.TabIndex = 8
        Me.AttendSortOpt.Text = "Teacher / Day / Time"
        '
        'AttendListTypeGroup
        '
        Me.AttendListTypeGroup.Controls.Add(Me.AttendListChk)
        Me.AttendListTypeGroup.Controls.Add(Me.AttendListTypeOpt)
        Me.AttendListTypeGroup.Location = New System.Drawing.Point(8, 352)
        Me.AttendListTypeGroup.Name = "AttendListTypeGroup"
        Me.AttendListTypeGroup.Size = New System.Drawing.Size(368, 64)
        Me.AttendListTypeGroup.TabIndex = 2
        Me.AttendListTypeGroup.TabStop = False
        Me.AttendListTypeGroup.Text = "Attendance List Type"
        '
        'AttendListChk
        '
        Me.AttendListChk.Location = New System.Drawing.Point(256, 16)
        Me.AttendListChk.Name = "AttendListChk"
        Me.AttendListChk.Size = New System.Drawing.Size(104, 48)
        Me.AttendListChk.TabIndex = 9
        Me.AttendListChk.Text = "Blank Sheet"
        Me.AttendListChk.UseVisualStyleBackColor = True
        '
        'AttendListTypeOpt
        '
        Me.AttendListTypeOpt.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.AttendListTypeOpt.CheckedIndex = 0
        ValueListItem47.DataValue = 0
        ValueListItem47.DisplayText = "10 Column"
        ValueListItem48.DataValue = 1
        ValueListItem48.DisplayText = " 6 Column"
        ValueListItem49.DataValue = 2
        ValueListItem49.DisplayText = "17 Column"
        ValueListItem50.DataValue = 3
        ValueListItem50.DisplayText = " 1 Column"
        Me.AttendListTypeOpt.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem47, ValueListItem48, ValueListItem49, ValueListItem50})
        Me.AttendListTypeOpt.ItemSpacingHorizontal = 16
        Me.AttendListTypeOpt.ItemSpacingVertical = 4
        Me.AttendListTypeOpt.Location = New System.Drawing.Point(8, 16)
        Me.AttendListTypeOpt.Name = "AttendListTypeOpt"
        Me.AttendListTypeOpt.Size = New System.Drawing.Size(240, 48)
        Me.AttendListTypeOpt.TabIndex = 8
        Me.AttendListTypeOpt.Text = "10 Column"
        '
        'AttendOptionsGroup
        '
        Me.AttendOptionsGroup.Controls.Add(Me.AttendOptions)
        Me.AttendOptionsGroup.Location = New System.Drawing.Point(8, 8)
        Me.AttendOptionsGroup.Name = "AttendOptionsGroup"
        Me.AttendOptionsGroup.Size = New System.Drawing.Size(368, 48)
        Me.AttendOptionsGroup.TabIndex = 0
        Me.AttendOptionsGroup.TabStop = False
        Me.AttendOptionsGroup.Text = "Select Attendance Options"
        '
        'AttendOptions
        '
        Me.AttendOptions.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.AttendOptions.CheckedIndex = 0
        ValueListItem51.DataValue = 0
        ValueListItem51.DisplayText = "Attendance List"
        ValueListItem52.DataValue = 1
        ValueListItem52.DisplayText = "Attendance Report"
        Me.AttendOptions.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem51, ValueListItem52})
        Me.AttendOptions.ItemSpacingHorizontal = 24
        Me.AttendOptions.ItemSpacingVertical = 4
        Me.AttendOptions.Location = New System.Drawing.Point(8, 16)
        Me.AttendOptions.Name = "AttendOptions"
        Me.AttendOptions.Size = New System.Drawing.Size(352, 24)
        Me.AttendOptions.TabIndex = 9
        Me.AttendOptions.Text = "Attendance List"
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.AcctListOptGroup)
        Me.UltraTabPageControl3.Controls.Add(Me.AcctRegGroup)
        Me.UltraTabPageControl3.Controls.Add(Me.AcctReportSelectionGroup)
        Me.UltraTabPageControl3.Controls.Add(Me.AcctReportGroup)
        Me.UltraTabPageControl3.Controls.Add(Me.AcctReportOptGroup)
        Me.UltraTabPageControl3.Controls.Add(Me.ChgCodeGrid)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(392, 491)
        '
        'AcctListOptGroup
        '
        Me.AcctListOptGroup.Controls.Add(Me.AcctChk9)
        Me.AcctListOptGroup.Controls.Add(Me.AcctChk8)
        Me.AcctListOptGroup.Controls.Add(Me.AcctChk7)
        Me.AcctListOptGroup.Controls.Add(Me.AcctChk6)
        Me.AcctListOptGroup.Controls.Add(Me.AcctChk5)
        Me.AcctListOptGroup.Controls.Add(Me.AcctChk4)
        Me.AcctListOptGroup.Controls.Add(Me.AcctChk3)
        Me.AcctListOptGroup.Controls.Add(Me.AcctChk2)
        Me.AcctListOptGroup.Controls.Add(Me.AcctChk1)
        Me.AcctListOptGroup.Location = New System.Drawing.Point(8, 312)
        Me.AcctListOptGroup.Name = "AcctListOptGroup"
        Me.AcctListOptGroup.Size = New System.Drawing.Size(368, 112)
        Me.AcctListOptGroup.TabIndex = 12
        Me.AcctListOptGroup.TabStop = False
        Me.AcctListOptGroup.Text = "Account List Options"
        '
        'AcctChk9
        '
        Me.AcctChk9.Location = New System.Drawing.Point(240, 16)
        Me.AcctChk9.Name = "AcctChk9"
        Me.AcctChk9.Size = New System.Drawing.Size(128, 24)
        Me.AcctChk9.TabIndex = 9
        Me.AcctChk9.Text = "Student Names"
        Me.AcctChk9.UseVisualStyleBackColor = True
        '
        'AcctChk8
        '
        Me.AcctChk8.Location = New System.Drawing.Point(128, 88)
        Me.AcctChk8.Name = "AcctChk8"
        Me.AcctChk8.Size = New System.Drawing.Size(112, 24)
        Me.AcctChk8.TabIndex = 8
        Me.AcctChk8.Text = "Cell Phones"
        Me.AcctChk8.UseVisualStyleBackColor = True
        '
        'AcctChk7
        '
        Me.AcctChk7.Location = New System.Drawing.Point(128, 64)
        Me.AcctChk7.Name = "AcctChk7"
        Me.AcctChk7.Size = New System.Drawing.Size(112, 24)
        Me.AcctChk7.TabIndex = 7
        Me.AcctChk7.Text = "Email"
        Me.AcctChk7.UseVisualStyleBackColor = True
        '
        'AcctChk6
        '
        Me.AcctChk6.Location = New System.Drawing.Point(128, 40)
        Me.AcctChk6.Name = "AcctChk6"
        Me.AcctChk6.Size = New System.Drawing.Size(152, 24)
        Me.AcctChk6.TabIndex = 6
        Me.AcctChk6.Text = "Emergency Phones"
        Me.AcctChk6.UseVisualStyleBackColor = True
        '
        'AcctChk5
        '
        Me.AcctChk5.Location = New System.Drawing.Point(128, 16)
        Me.AcctChk5.Name = "AcctChk5"
        Me.AcctChk5.Size = New System.Drawing.Size(112, 24)
        Me.AcctChk5.TabIndex = 5
        Me.AcctChk5.Text = "Work Phones"
        Me.AcctChk5.UseVisualStyleBackColor = True
        '
        'AcctChk4
        '
        Me.AcctChk4.Location = New System.Drawing.Point(8, 88)
        Me.AcctChk4.Name = "AcctChk4"
        Me.AcctChk4.Size = New System.Drawing.Size(120, 24)
        Me.AcctChk4.TabIndex = 4
        Me.AcctChk4.Text = "Parent Names"
        Me.AcctChk4.UseVisualStyleBackColor = True
        '
        'AcctChk3
        '
        Me.AcctChk3.Location = New System.Drawing.Point(8, 64)
        Me.AcctChk3.Name = "AcctChk3"
        Me.AcctChk3.Size = New System.Drawing.Size(120, 24)
        Me.AcctChk3.TabIndex = 3
        Me.AcctChk3.Text = "City, State Zip"
        Me.AcctChk3.UseVisualStyleBackColor = True
        '
        'AcctChk2
        '
        Me.AcctChk2.Location = New System.Drawing.Point(8, 40)
        Me.AcctChk2.Name = "AcctChk2"
        Me.AcctChk2.Size = New System.Drawing.Size(120, 24)
        Me.AcctChk2.TabIndex = 2
        Me.AcctChk2.Text = "Address"
        Me.AcctChk2.UseVisualStyleBackColor = True
        '
        'AcctChk1
        '
        Me.AcctChk1.Location = New System.Drawing.Point(8, 16)
        Me.AcctChk1.Name = "AcctChk1"
        Me.AcctChk1.Size = New System.Drawing.Size(120, 24)
        Me.AcctChk1.TabIndex = 1
        Me.AcctChk1.Text = "Phone Number"
        Me.AcctChk1.UseVisualStyleBackColor = True
        '
        'AcctRegGroup
        '
        Me.AcctRegGroup.Controls.Add(Me.RegFormList)
        Me.AcctRegGroup.Controls.Add(Me.RDate)
        Me.AcctRegGroup.Controls.Add(Me.RegDateChk)
        Me.AcctRegGroup.Location = New System.Drawing.Point(8, 424)
        Me.AcctRegGroup.Name = "AcctRegGroup"
        Me.AcctRegGroup.Size = New System.Drawing.Size(376, 48)
        Me.AcctRegGroup.TabIndex = 8
        Me.AcctRegGroup.TabStop = False
        Me.AcctRegGroup.Text = "Registration Options"
        Me.AcctRegGroup.Visible = False
        '
        'RegFormList
        '
        Me.RegFormList.FormattingEnabled = True
        Me.RegFormList.Items.AddRange(New Object() {"Full Form", "No Classes", "Blank Form"})
        Me.RegFormList.Location = New System.Drawing.Point(232, 16)
        Me.RegFormList.Name = "RegFormList"
        Me.RegFormList.Size = New System.Drawing.Size(136, 24)
        Me.RegFormList.TabIndex = 2
        '
        'RDate
        '
        Me.RDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.RDate.Location = New System.Drawing.Point(120, 16)
        Me.RDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.RDate.Name = "RDate"
        Me.RDate.Size = New System.Drawing.Size(104, 23)
        Me.RDate.TabIndex = 1
        '
        'RegDateChk
        '
        Me.RegDateChk.AutoSize = True
        Me.RegDateChk.Checked = True
        Me.RegDateChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.RegDateChk.Location = New System.Drawing.Point(8, 16)
        Me.RegDateChk.Name = "RegDateChk"
        Me.RegDateChk.Size = New System.Drawing.Size(106, 21)
        Me.RegDateChk.TabIndex = 0
        Me.RegDateChk.Text = "Include Date"
        Me.RegDateChk.UseVisualStyleBackColor = True
        '
        'AcctReportSelectionGroup
        '
        Me.AcctReportSelectionGroup.Controls.Add(Me.lblTaxTo)
        Me.AcctReportSelectionGroup.Controls.Add(Me.lblTaxFrom)
        Me.AcctReportSelectionGroup.Controls.Add(Me.TaxTDate)
        Me.AcctReportSelectionGroup.Controls.Add(Me.TaxFDate)
        Me.AcctReportSelectionGroup.Controls.Add(Me.AcctStatusList)
        Me.AcctReportSelectionGroup.Controls.Add(Me.AcctSelOpt3)
        Me.AcctReportSelectionGroup.Controls.Add(Me.AcctSelOpt2)
        Me.AcctReportSelectionGroup.Controls.Add(Me.AcctSelOpt1)
        Me.AcctReportSelectionGroup.Location = New System.Drawing.Point(8, 216)
        Me.AcctReportSelectionGroup.Name = "AcctReportSelectionGroup"
        Me.AcctReportSelectionGroup.Size = New System.Drawing.Size(368, 88)
        Me.AcctReportSelectionGroup.TabIndex = 1
        Me.AcctReportSelectionGroup.TabStop = False
        Me.AcctReportSelectionGroup.Text = "Report Selection"
        '
        'lblTaxTo
        '
        Me.lblTaxTo.Location = New System.Drawing.Point(216, 64)
        Me.lblTaxTo.Name = "lblTaxTo"
        Me.lblTaxTo.Size = New System.Drawing.Size(25, 24)
        Me.lblTaxTo.TabIndex = 5
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
