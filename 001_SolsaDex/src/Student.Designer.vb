Partial Class Student
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ClRoster", -1)
        Dim ClType As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClType")
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ClLevel As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClLevel")
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ClRoom As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClRoom")
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ClDay As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDay")
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ClStart As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClStart")
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ClStop As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClStop")
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ClInstructor As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClInstructor")
        Dim Appearance311 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Tuition As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tuition")
        Dim Appearance313 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance312 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Recital As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recital")
        Dim Appearance314 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance315 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Edit As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit")
        Dim ClID As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClID")
        Dim ClRID As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClRID")
        Dim ClDescription As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDescription")
        Dim View As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("View", 0)
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Drop As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Drop", 1)
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance195 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance191 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance190 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance189 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance187 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance186 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance192 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance188 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance148 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance650 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.StuFeeAmount = New System.Windows.Forms.TextBox()
        Me.btnRecalcTuition = New System.Windows.Forms.Button()
        Me.btnEnroll = New System.Windows.Forms.Button()
        Me.StuTuitionTotal = New System.Windows.Forms.Label()
        Me.StuTimeTotal = New System.Windows.Forms.Label()
        Me.StuClassTotal = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.StuFee = New System.Windows.Forms.ComboBox()
        Me.AcctStuFeeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_Student = New SolsaDex.DB_Student()
        Me.ClassGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ClRosterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.btnWaitList = New System.Windows.Forms.Button()
        Me.WaitListGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.StuWaitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.btnGroupAdd = New System.Windows.Forms.Button()
        Me.btnGroupDone = New System.Windows.Forms.Button()
        Me.AvailableMCGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.MailCodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StuMCGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.StuMailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.btnPrintNotes = New System.Windows.Forms.Button()
        Me.btnInsertDate = New System.Windows.Forms.Button()
        Me.Notes = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.UltraTabPageControl5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.E4Name = New System.Windows.Forms.TextBox()
        Me.AccountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.E3Name = New System.Windows.Forms.TextBox()
        Me.E2Name = New System.Windows.Forms.TextBox()
        Me.E1Name = New System.Windows.Forms.TextBox()
        Me.E4Phone = New System.Windows.Forms.MaskedTextBox()
        Me.E3Phone = New System.Windows.Forms.MaskedTextBox()
        Me.E2Phone = New System.Windows.Forms.MaskedTextBox()
        Me.E1Phone = New System.Windows.Forms.MaskedTextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.OtherMed = New System.Windows.Forms.TextBox()
        Me.StudentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Allergies = New System.Windows.Forms.TextBox()
        Me.DrPhone = New System.Windows.Forms.MaskedTextBox()
        Me.DrName = New System.Windows.Forms.ComboBox()
        Me.StuDoctorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.UltraTabPageControl7 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.btnSkillPrint = New System.Windows.Forms.Button()
        Me.btnSkillAdd = New System.Windows.Forms.Button()
        Me.SkillFrame = New System.Windows.Forms.GroupBox()
        Me.btnSkillCancel = New System.Windows.Forms.Button()
        Me.btnSkillSave = New System.Windows.Forms.Button()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.SkillComment = New System.Windows.Forms.TextBox()
        Me.SkillDate = New System.Windows.Forms.DateTimePicker()
        Me.SkillList = New System.Windows.Forms.ComboBox()
        Me.SkillsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StuSkillsGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.StuSkillBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UltraTabPageControl8 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.HistoryFrame = New System.Windows.Forms.GroupBox()
        Me.StartDate = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.StopDate = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.HistID = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.btnHistoryCancel = New System.Windows.Forms.Button()
        Me.btnHistorySave = New System.Windows.Forms.Button()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.HistoryClass = New System.Windows.Forms.TextBox()
        Me.HistoryComment = New System.Windows.Forms.TextBox()
        Me.StuHistoryGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.StuHistoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UltraTabPageControl9 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.CardDateFrame = New System.Windows.Forms.GroupBox()
        Me.btnCardRecordCancel = New System.Windows.Forms.Button()
        Me.btnCardRecordAttend = New System.Windows.Forms.Button()
        Me.btnCardDateNext = New System.Windows.Forms.Button()
        Me.btnCardDatePrev = New System.Windows.Forms.Button()
        Me.CardAttendDate = New System.Windows.Forms.Label()
        Me.CardFrame = New System.Windows.Forms.GroupBox()
        Me.chkNoClass2 = New System.Windows.Forms.CheckBox()
        Me.chkNoClass1 = New System.Windows.Forms.CheckBox()
        Me.chkNoExpire = New System.Windows.Forms.CheckBox()
        Me.CardExpire = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.btnCardSave = New System.Windows.Forms.Button()
        Me.btnCardCancel = New System.Windows.Forms.Button()
        Me.btnCard2Use = New System.Windows.Forms.Button()
        Me.btnCardSetup = New System.Windows.Forms.Button()
        Me.btnCard1Use = New System.Windows.Forms.Button()
        Me.CardUses = New System.Windows.Forms.NumericUpDown()
        Me.CardClass2 = New System.Windows.Forms.ComboBox()
        Me.ClassCard2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CardClass1 = New System.Windows.Forms.ComboBox()
        Me.ClassCard1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.UltraTabPageControl10 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.SizeFrame = New System.Windows.Forms.GroupBox()
        Me.btnCostumeCancel = New System.Windows.Forms.Button()
        Me.btnCostumeSave = New System.Windows.Forms.Button()
        Me.SizeList = New System.Windows.Forms.ComboBox()
        Me.CCost = New System.Windows.Forms.TextBox()
        Me.CPrice = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Girth = New System.Windows.Forms.TextBox()
        Me.Inseam = New System.Windows.Forms.TextBox()
        Me.Hips = New System.Windows.Forms.TextBox()
        Me.Waist = New System.Windows.Forms.TextBox()
        Me.Bust = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ClCostumeGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.POReportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UltraTabPageControl11 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.AttendFrame = New System.Windows.Forms.GroupBox()
        Me.Present = New System.Windows.Forms.ComboBox()
        Me.btnAttendCancel = New System.Windows.Forms.Button()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.StuClassesList = New System.Windows.Forms.ComboBox()
        Me.btnAttendSave = New System.Windows.Forms.Button()
        Me.btnClassDateNext = New System.Windows.Forms.Button()
        Me.btnClassDatePrev = New System.Windows.Forms.Button()
        Me.AttendDate = New System.Windows.Forms.Label()
        Me.btnAttendAdd = New System.Windows.Forms.Button()
        Me.AttendGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ClAttendBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnPrintStuAttendance = New System.Windows.Forms.Button()
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.P2Cell = New System.Windows.Forms.MaskedTextBox()
        Me.P2Phone = New System.Windows.Forms.MaskedTextBox()
        Me.P2Name = New System.Windows.Forms.TextBox()
        Me.P1Cell = New System.Windows.Forms.MaskedTextBox()
        Me.P1Phone = New System.Windows.Forms.MaskedTextBox()
        Me.P1Name = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.LName = New System.Windows.Forms.TextBox()
        Me.Phone = New System.Windows.Forms.MaskedTextBox()
        Me.EMail = New System.Windows.Forms.TextBox()
        Me.btnEMail = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.StuStat = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.AcctNo = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.AcctDate = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.City = New System.Windows.Forms.TextBox()
        Me.Address = New System.Windows.Forms.TextBox()
        Me.FName = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Cell = New System.Windows.Forms.MaskedTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.StuNo = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.StuAge = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.StuGender = New System.Windows.Forms.ComboBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TuitionCalc = New System.Windows.Forms.ComboBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.StuSchool = New System.Windows.Forms.ComboBox()
        Me.StuSchoolBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Grade = New System.Windows.Forms.MaskedTextBox()
        Me.YearStarted = New System.Windows.Forms.MaskedTextBox()
        Me.StuIDToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.StuIDToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.AcctName = New System.Windows.Forms.Label()
        Me.BirthDate = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.chkDiscount = New System.Windows.Forms.CheckBox()
        Me.btnAccount = New System.Windows.Forms.LinkLabel()
        Me.AccountTableAdapter = New SolsaDex.DB_StudentTableAdapters.AccountTableAdapter()
        Me.StudentTableAdapter = New SolsaDex.DB_StudentTableAdapters.StudentTableAdapter()
        Me.StuSchoolTableAdapter = New SolsaDex.DB_StudentTableAdapters.StuSchoolTableAdapter()
        Me.MailCodeTableAdapter = New SolsaDex.DB_StudentTableAdapters.MailCodeTableAdapter()
        Me.StuMailTableAdapter = New SolsaDex.DB_StudentTableAdapters.StuMailTableAdapter()
        Me.StuDoctorTableAdapter = New SolsaDex.DB_StudentTableAdapters.StuDoctorTableAdapter()
        Me.StuSkillTableAdapter = New SolsaDex.DB_StudentTableAdapters.StuSkillTableAdapter()
        Me.SkillsTableAdapter = New SolsaDex.DB_StudentTableAdapters.SkillsTableAdapter()
        Me.AcctStuFeeTableAdapter = New SolsaDex.DB_StudentTableAdapters.AcctStuFeeTableAdapter()
        Me.ClassCard1TableAdapter = New SolsaDex.DB_StudentTableAdapters.ClassCard1TableAdapter()
        Me.ClassCard2TableAdapter = New SolsaDex.DB_StudentTableAdapters.ClassCard2TableAdapter()
        Me.ClRosterTableAdapter = New SolsaDex.DB_StudentTableAdapters.ClRosterTableAdapter()
        Me.POReportTableAdapter = New SolsaDex.DB_StudentTableAdapters.POReportTableAdapter()
        Me.ClAttendTableAdapter = New SolsaDex.DB_StudentTableAdapters.ClAttendTableAdapter()
        Me.StuWaitTableAdapter = New SolsaDex.DB_StudentTableAdapters.StuWaitTableAdapter()
        Me.StuHistoryTableAdapter = New SolsaDex.DB_StudentTableAdapters.StuHistoryTableAdapter()
        Me.InactiveDate = New System.Windows.Forms.DateTimePicker()
        Me.btnMainMenu = New System.Windows.Forms.Button()
        Me.Privacy = New System.Windows.Forms.CheckBox()
        Me.btnFindStudent = New System.Windows.Forms.Button()
        Me.btnFindAccount = New System.Windows.Forms.Button()
        Me.btnStuPrev = New System.Windows.Forms.Button()
        Me.btnStuNext = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.SchSession = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SchUserName = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SchDate = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SchTime = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ScanKey = New System.Windows.Forms.MaskedTextBox()
        Me.YearsAtSchool = New System.Windows.Forms.TextBox()
        Me.StudentTab = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.Zip = New System.Windows.Forms.TextBox()
        Me.State = New System.Windows.Forms.TextBox()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.AcctStuFeeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_Student, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClRosterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.WaitListGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StuWaitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.AvailableMCGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailCodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StuMCGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StuMailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl4.SuspendLayout()
        Me.UltraTabPageControl5.SuspendLayout()
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl6.SuspendLayout()
        CType(Me.StudentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StuDoctorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl7.SuspendLayout()
        Me.SkillFrame.SuspendLayout()
        CType(Me.SkillsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StuSkillsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StuSkillBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl8.SuspendLayout()
        Me.HistoryFrame.SuspendLayout()
        CType(Me.StartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StuHistoryGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StuHistoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl9.SuspendLayout()
        Me.CardDateFrame.SuspendLayout()
        Me.CardFrame.SuspendLayout()
        CType(Me.CardExpire, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardUses, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassCard2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassCard1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl10.SuspendLayout()
        Me.SizeFrame.SuspendLayout()
        CType(Me.ClCostumeGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POReportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl11.SuspendLayout()
        Me.AttendFrame.SuspendLayout()
        CType(Me.AttendGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClAttendBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StuSchoolBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BirthDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.StudentTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StudentTab.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.StuFeeAmount)
        Me.UltraTabPageControl1.Controls.Add(Me.btnRecalcTuition)
        Me.UltraTabPageControl1.Controls.Add(Me.btnEnroll)
        Me.UltraTabPageControl1.Controls.Add(Me.StuTuitionTotal)
        Me.UltraTabPageControl1.Controls.Add(Me.StuTimeTotal)
        Me.UltraTabPageControl1.Controls.Add(Me.StuClassTotal)
        Me.UltraTabPageControl1.Controls.Add(Me.Label32)
        Me.UltraTabPageControl1.Controls.Add(Me.Label56)
        Me.UltraTabPageControl1.Controls.Add(Me.StuFee)
        Me.UltraTabPageControl1.Controls.Add(Me.ClassGrid)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(760, 221)
        '
        'StuFeeAmount
        '
        Me.StuFeeAmount.Location = New System.Drawing.Point(560, 184)
        Me.StuFeeAmount.Name = "StuFeeAmount"
        Me.StuFeeAmount.Size = New System.Drawing.Size(64, 23)
        Me.StuFeeAmount.TabIndex = 7
        Me.StuFeeAmount.TabStop = False
        Me.StuFeeAmount.Text = "0.00"
        Me.StuFeeAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnRecalcTuition
        '
        Me.btnRecalcTuition.BackColor = System.Drawing.SystemColors.Control
        Me.btnRecalcTuition.Location = New System.Drawing.Point(8, 184)
        Me.btnRecalcTuition.Name = "btnRecalcTuition"
        Me.btnRecalcTuition.Size = New System.Drawing.Size(144, 27)
        Me.btnRecalcTuition.TabIndex = 9
        Me.btnRecalcTuition.TabStop = False
        Me.btnRecalcTuition.Text = "Recalculate Tuition"
        Me.btnRecalcTuition.UseVisualStyleBackColor = False
        '
        'btnEnroll
        '
        Me.btnEnroll.BackColor = System.Drawing.SystemColors.Control
        Me.btnEnroll.Location = New System.Drawing.Point(8, 152)
        Me.btnEnroll.Name = "btnEnroll"
        Me.btnEnroll.Size = New System.Drawing.Size(112, 27)
        Me.btnEnroll.TabIndex = 8
        Me.btnEnroll.TabStop = False
        Me.btnEnroll.Text = "Enroll Student"
        Me.btnEnroll.UseVisualStyleBackColor = False
        '
        'StuTuitionTotal
        '
        Me.StuTuitionTotal.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.StuTuitionTotal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StuTuitionTotal.Location = New System.Drawing.Point(560, 152)
        Me.StuTuitionTotal.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StuTuitionTotal.Name = "StuTuitionTotal"
        Me.StuTuitionTotal.Size = New System.Drawing.Size(64, 24)
        Me.StuTuitionTotal.TabIndex = 4
        Me.StuTuitionTotal.Text = "0"
        Me.StuTuitionTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'StuTimeTotal
        '
        Me.StuTimeTotal.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.StuTimeTotal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StuTimeTotal.Location = New System.Drawing.Point(296, 152)
        Me.StuTimeTotal.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StuTimeTotal.Name = "StuTimeTotal"
        Me.StuTimeTotal.Size = New System.Drawing.Size(64, 24)
        Me.StuTimeTotal.TabIndex = 3
        Me.StuTimeTotal.Text = "0"
        Me.StuTimeTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'StuClassTotal
        '
        Me.StuClassTotal.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.StuClassTotal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StuClassTotal.Location = New System.Drawing.Point(248, 152)
        Me.StuClassTotal.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StuClassTotal.Name = "StuClassTotal"
        Me.StuClassTotal.Size = New System.Drawing.Size(40, 24)
        Me.StuClassTotal.TabIndex = 2
        Me.StuClassTotal.Text = "0"
        Me.StuClassTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label32.Location = New System.Drawing.Point(144, 152)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(104, 24)
        Me.Label32.TabIndex = 1
        Me.Label32.Text = "Student Totals"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.SystemColors.Control
        Me.Label56.Location = New System.Drawing.Point(200, 184)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(88, 24)
        Me.Label56.TabIndex = 5
        Me.Label56.Text = "Student Fee"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'StuFee
        '
        Me.StuFee.DataSource = Me.AcctStuFeeBindingSource
        Me.StuFee.DisplayMember = "FeeDesc"
        Me.StuFee.FormattingEnabled = True
        Me.StuFee.Location = New System.Drawing.Point(288, 184)
        Me.StuFee.Name = "StuFee"
        Me.StuFee.Size = New System.Drawing.Size(272, 24)
        Me.StuFee.TabIndex = 6
        Me.StuFee.TabStop = False
        Me.StuFee.ValueMember = "Amount"
        '
        'AcctStuFeeBindingSource
        '
        Me.AcctStuFeeBindingSource.DataMember = "AcctStuFee"
        Me.AcctStuFeeBindingSource.DataSource = Me.DB_Student
        '
        'DB_Student
        '
        Me.DB_Student.DataSetName = "DB_Student"
        Me.DB_Student.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ClassGrid
        '
        Me.ClassGrid.DataSource = Me.ClRosterBindingSource
        Appearance25.BackColor = System.Drawing.SystemColors.Window
        Appearance25.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClassGrid.DisplayLayout.Appearance = Appearance25
        Me.ClassGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        ClType.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        ClType.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance53.TextHAlignAsString = "Center"
        ClType.Header.Appearance = Appearance53
        ClType.Header.Caption = "Class"
        ClType.Header.VisiblePosition = 1
        ClType.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        ClType.TabStop = False
        ClType.Width = 92
        ClLevel.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance56.TextHAlignAsString = "Center"
        ClLevel.CellAppearance = Appearance56
        ClLevel.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance55.TextHAlignAsString = "Center"
        ClLevel.Header.Appearance = Appearance55
        ClLevel.Header.Caption = "Level"
        ClLevel.Header.VisiblePosition = 2
        ClLevel.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        ClLevel.TabStop = False
        ClLevel.Width = 48
        ClRoom.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance58.TextHAlignAsString = "Center"
        ClRoom.CellAppearance = Appearance58
        ClRoom.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance57.TextHAlignAsString = "Center"
        ClRoom.Header.Appearance = Appearance57
        ClRoom.Header.Caption = "Room"
        ClRoom.Header.VisiblePosition = 3
        ClRoom.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        ClRoom.TabStop = False
        ClRoom.Width = 48
        ClDay.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance60.TextHAlignAsString = "Center"
        ClDay.CellAppearance = Appearance60
        ClDay.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance59.TextHAlignAsString = "Center"
        ClDay.Header.Appearance = Appearance59
        ClDay.Header.Caption = "Day"
        ClDay.Header.VisiblePosition = 4
        ClDay.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        ClDay.TabStop = False
        ClDay.Width = 48
        ClStart.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance62.TextHAlignAsString = "Right"
        ClStart.CellAppearance = Appearance62
        ClStart.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance61.TextHAlignAsString = "Center"
        ClStart.Header.Appearance = Appearance61
        ClStart.Header.Caption = "Start"
        ClStart.Header.VisiblePosition = 5
        ClStart.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        ClStart.TabStop = False
        ClStart.Width = 72
        ClStop.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance64.TextHAlignAsString = "Right"
        ClStop.CellAppearance = Appearance64
        ClStop.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance63.TextHAlignAsString = "Center"
        ClStop.Header.Appearance = Appearance63
        ClStop.Header.Caption = "End"
        ClStop.Header.VisiblePosition = 6
        ClStop.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        ClStop.TabStop = False
        ClStop.Width = 72
        ClInstructor.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        ClInstructor.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance311.TextHAlignAsString = "Center"
        ClInstructor.Header.Appearance = Appearance311
        ClInstructor.Header.Caption = "Teacher"
        ClInstructor.Header.VisiblePosition = 7
        ClInstructor.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        ClInstructor.TabStop = False
        ClInstructor.Width = 136
        Appearance313.TextHAlignAsString = "Right"
        Tuition.CellAppearance = Appearance313
        Tuition.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Tuition.Format = "#,##0.00"
        Appearance312.TextHAlignAsString = "Center"
        Tuition.Header.Appearance = Appearance312
        Tuition.Header.VisiblePosition = 8
        Tuition.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        Tuition.Width = 57
        Appearance314.TextHAlignAsString = "Center"
        Recital.CellAppearance = Appearance314
        Recital.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance315.TextHAlignAsString = "Center"
        Recital.Header.Appearance = Appearance315
        Recital.Header.VisiblePosition = 9
        Recital.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        Recital.TabStop = False
        Recital.Width = 57
        Edit.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Edit.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Edit.Header.VisiblePosition = 10
        Edit.Hidden = True
        Edit.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        Edit.TabStop = False
        Edit.Width = 27
        ClID.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        ClID.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        ClID.Header.VisiblePosition = 11
        ClID.Hidden = True
        ClID.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        ClID.TabStop = False
        ClID.Width = 37
        ClRID.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        ClRID.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        ClRID.Header.VisiblePosition = 12
        ClRID.Hidden = True
        ClRID.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        ClRID.TabStop = False
        ClRID.Width = 32
        ClDescription.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        ClDescription.Header.VisiblePosition = 13
        ClDescription.Hidden = True
        ClDescription.TabStop = False
        ClDescription.Width = 102
        View.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        View.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance54.TextHAlignAsString = "Center"
        View.CellButtonAppearance = Appearance54
        View.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        View.Header.Caption = ""
        View.Header.VisiblePosition = 0
        View.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        View.NullText = "View"
        View.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        View.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        View.TabStop = False
        View.Width = 44
        Drop.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        Drop.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance8.TextHAlignAsString = "Center"
        Drop.CellButtonAppearance = Appearance8
        Drop.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Drop.Header.Caption = ""
        Drop.Header.VisiblePosition = 14
        Drop.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        Drop.NullText = "Drop"
        Drop.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        Drop.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        Drop.TabStop = False
        Drop.Width = 51
        UltraGridBand2.Columns.AddRange(New Object() {ClType, ClLevel, ClRoom, ClDay, ClStart, ClStop, ClInstructor, Tuition, Recital, Edit, ClID, ClRID, ClDescription, View, Drop})
        Me.ClassGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.ClassGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ClassGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.ClassGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance6.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance6.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance6.BorderColor = System.Drawing.SystemColors.Window
        Me.ClassGrid.DisplayLayout.GroupByBox.Appearance = Appearance6
        Appearance68.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ClassGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance68
        Me.ClassGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ClassGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance195.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance195.BackColor2 = System.Drawing.SystemColors.Control
        Appearance195.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance195.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ClassGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance195
        Me.ClassGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ClassGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance191.BackColor = System.Drawing.SystemColors.Window
        Appearance191.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ClassGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance191
        Appearance190.BackColor = System.Drawing.SystemColors.Highlight
        Appearance190.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ClassGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance190
        Me.ClassGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.ClassGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.ClassGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Appearance189.BackColor = System.Drawing.SystemColors.Window
        Me.ClassGrid.DisplayLayout.Override.CardAreaAppearance = Appearance189
        Appearance187.BorderColor = System.Drawing.Color.Silver
        Appearance187.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ClassGrid.DisplayLayout.Override.CellAppearance = Appearance187
        Me.ClassGrid.DisplayLayout.Override.CellPadding = 0
        Appearance186.BackColor = System.Drawing.SystemColors.Control
        Appearance186.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance186.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance186.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance186.BorderColor = System.Drawing.SystemColors.Window
        Me.ClassGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance186
        Appearance192.TextHAlignAsString = "Left"
        Me.ClassGrid.DisplayLayout.Override.HeaderAppearance = Appearance192
        Me.ClassGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ClassGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance188.BackColor = System.Drawing.SystemColors.Window
        Appearance188.BorderColor = System.Drawing.Color.Silver
        Me.ClassGrid.DisplayLayout.Override.RowAppearance = Appearance188
        Me.ClassGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance148.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClassGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance148
        Me.ClassGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.ClassGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ClassGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ClassGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ClassGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClassGrid.Location = New System.Drawing.Point(8, 8)
        Me.ClassGrid.Name = "ClassGrid"
        Me.ClassGrid.Size = New System.Drawing.Size(744, 144)
        Me.ClassGrid.TabIndex = 0
        Me.ClassGrid.TabStop = False
        Me.ClassGrid.Text = "Classes"
        Me.ClassGrid.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnUpdate
        '
        'ClRosterBindingSource
        '
        Me.ClRosterBindingSource.DataMember = "ClRoster"
        Me.ClRosterBindingSource.DataSource = Me.DB_Student
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.btnWaitList)
        Me.UltraTabPageControl2.Controls.Add(Me.WaitListGrid)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(760, 221)
        '
        'btnWaitList
        '
        Me.btnWaitList.BackColor = System.Drawing.SystemColors.Control
        Me.btnWaitList.Location = New System.Drawing.Point(624, 188)
        Me.btnWaitList.Name = "btnWaitList"
        Me.btnWaitList.Size = New System.Drawing.Size(112, 27)
        Me.btnWaitList.TabIndex = 1
        Me.btnWaitList.Text = "Wait List Class"
        Me.btnWaitList.UseVisualStyleBackColor = False
        '
        'WaitListGrid
        '
        Me.WaitListGrid.DataSource = Me.StuWaitBindingSource
        Appearance650.BackColor = System.Drawing.SystemColors.Window
        Appearance650.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.WaitListGrid.DisplayLayout.Appearance = Appearance650
        Me.WaitListGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
