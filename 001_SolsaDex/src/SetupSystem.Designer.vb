Partial Class SetupSystem
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.btnRestore = New System.Windows.Forms.Button()
        Me.btnMainMenu = New System.Windows.Forms.Button()
        Me.SetupTab = New System.Windows.Forms.TabControl()
        Me.TabPage0 = New System.Windows.Forms.TabPage()
        Me.btnUpdateAccountBalance = New System.Windows.Forms.Button()
        Me.ProgressBar3 = New System.Windows.Forms.ProgressBar()
        Me.btnSetupDisplay = New System.Windows.Forms.Button()
        Me.btnSetupPrint = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.btnSetupEMail = New System.Windows.Forms.Button()
        Me.ScreenSizeList = New System.Windows.Forms.ComboBox()
        Me.lblScreenSize = New System.Windows.Forms.Label()
        Me.BackGroundColor = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btnSetColor = New System.Windows.Forms.Button()
        Me.STaxID = New System.Windows.Forms.TextBox()
        Me.SchoolBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_Setup = New SolsaDex.DB_Setup()
        Me.SessionName = New System.Windows.Forms.TextBox()
        Me.SWebSite = New System.Windows.Forms.TextBox()
        Me.SEMail = New System.Windows.Forms.TextBox()
        Me.SContact = New System.Windows.Forms.TextBox()
        Me.AddressTab = New System.Windows.Forms.TabControl()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.SZip = New System.Windows.Forms.MaskedTextBox()
        Me.SState = New System.Windows.Forms.MaskedTextBox()
        Me.SFax = New System.Windows.Forms.MaskedTextBox()
        Me.SPhone = New System.Windows.Forms.MaskedTextBox()
        Me.SCity = New System.Windows.Forms.TextBox()
        Me.SAddress2 = New System.Windows.Forms.TextBox()
        Me.SAddress = New System.Windows.Forms.TextBox()
        Me.SName = New System.Windows.Forms.TextBox()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.ShipZip = New System.Windows.Forms.MaskedTextBox()
        Me.ShipState = New System.Windows.Forms.MaskedTextBox()
        Me.ShipPhone = New System.Windows.Forms.MaskedTextBox()
        Me.ShipCity = New System.Windows.Forms.TextBox()
        Me.ShipAddr2 = New System.Windows.Forms.TextBox()
        Me.ShipAddr = New System.Windows.Forms.TextBox()
        Me.ShipName = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.EMailTab = New System.Windows.Forms.TabControl()
        Me.TabPage20 = New System.Windows.Forms.TabPage()
        Me.EMailSig = New System.Windows.Forms.TextBox()
        Me.TabPage21 = New System.Windows.Forms.TabPage()
        Me.EMailCon = New System.Windows.Forms.TextBox()
        Me.TabPage22 = New System.Windows.Forms.TabPage()
        Me.EMailReg = New System.Windows.Forms.TextBox()
        Me.TabPage23 = New System.Windows.Forms.TabPage()
        Me.EMailRec = New System.Windows.Forms.TextBox()
        Me.TabPage24 = New System.Windows.Forms.TabPage()
        Me.EMailStm = New System.Windows.Forms.TextBox()
        Me.NoteTab = New System.Windows.Forms.TabControl()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.StatementNote = New System.Windows.Forms.TextBox()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.PaymentTerms = New System.Windows.Forms.TextBox()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.ConfirmNote = New System.Windows.Forms.TextBox()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.RegistrationNote = New System.Windows.Forms.TextBox()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.ReceiptNote = New System.Windows.Forms.TextBox()
        Me.TabPage16 = New System.Windows.Forms.TabPage()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.CouponNote = New System.Windows.Forms.TextBox()
        Me.TabPage17 = New System.Windows.Forms.TabPage()
        Me.CostumeNote = New System.Windows.Forms.TextBox()
        Me.TabPage18 = New System.Windows.Forms.TabPage()
        Me.RComfirmNote = New System.Windows.Forms.TextBox()
        Me.TabPage19 = New System.Windows.Forms.TabPage()
        Me.TaxCreditNote = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.DefaultTab = New System.Windows.Forms.TabControl()
        Me.TabPage25 = New System.Windows.Forms.TabPage()
        Me.AcctAlertFrame = New System.Windows.Forms.GroupBox()
        Me.btnAlertColor = New System.Windows.Forms.Button()
        Me.chkAlertPopup = New System.Windows.Forms.CheckBox()
        Me.AlertID = New System.Windows.Forms.Label()
        Me.btnAlertCancel = New System.Windows.Forms.Button()
        Me.btnAlertSave = New System.Windows.Forms.Button()
        Me.AcctAlert = New System.Windows.Forms.TextBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.AcctBillFrame = New System.Windows.Forms.GroupBox()
        Me.BFDiscountValue = New System.Windows.Forms.Label()
        Me.CycleNo = New System.Windows.Forms.Label()
        Me.BFDiscType = New System.Windows.Forms.ComboBox()
        Me.BFDiscAmount = New System.Windows.Forms.TextBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.lblDiscAmount = New System.Windows.Forms.Label()
        Me.btnBFSave = New System.Windows.Forms.Button()
        Me.btnBFCancel = New System.Windows.Forms.Button()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.CycleName = New System.Windows.Forms.TextBox()
        Me.Multiply = New System.Windows.Forms.TextBox()
        Me.btnSourceNew = New System.Windows.Forms.Button()
        Me.btnAlertNew = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PhoneMaskList = New System.Windows.Forms.ComboBox()
        Me.DefaultAreaCode = New System.Windows.Forms.MaskedTextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DefaultZip = New System.Windows.Forms.MaskedTextBox()
        Me.DefaultState = New System.Windows.Forms.MaskedTextBox()
        Me.DefaultCity = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.AcctBillingGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.AcctBillingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcctAlertGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.AcctAlertBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label22 = New System.Windows.Forms.Label()
        Me.AcctSourceGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.AcctSourceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage26 = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.StmtTitle = New System.Windows.Forms.TextBox()
        Me.StmtTypeList = New System.Windows.Forms.ComboBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.StmtSNames = New System.Windows.Forms.CheckBox()
        Me.StmtFmtList = New System.Windows.Forms.ComboBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.chkHideAcct = New System.Windows.Forms.CheckBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.chkBalFwd = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.LateChgAmt = New System.Windows.Forms.TextBox()
        Me.LateChgType = New System.Windows.Forms.ComboBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.DiscAmount = New System.Windows.Forms.TextBox()
        Me.DiscType = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RegStu06 = New System.Windows.Forms.TextBox()
        Me.RegStu05 = New System.Windows.Forms.TextBox()
        Me.RegStu04 = New System.Windows.Forms.TextBox()
        Me.RegStu03 = New System.Windows.Forms.TextBox()
        Me.RegStu02 = New System.Windows.Forms.TextBox()
        Me.RegStu01 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TabPage27 = New System.Windows.Forms.TabPage()
        Me.btnClRoomNew = New System.Windows.Forms.Button()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.ClSortOpt = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.btnUpdateStudentYears = New System.Windows.Forms.Button()
        Me.btnUpdateStudentGrade = New System.Windows.Forms.Button()
        Me.YearUpdate = New System.Windows.Forms.TextBox()
        Me.StudentGradeUpdate = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.chkClassConflicts = New System.Windows.Forms.CheckBox()
        Me.ClassSizeMax = New System.Windows.Forms.NumericUpDown()
        Me.ClassLength = New System.Windows.Forms.TextBox()
        Me.ClassTuition = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.ClRoomFrame = New System.Windows.Forms.GroupBox()
        Me.RoomID = New System.Windows.Forms.Label()
        Me.RoomName = New System.Windows.Forms.TextBox()
        Me.btnClRoomCancel = New System.Windows.Forms.Button()
        Me.btnClRoomSave = New System.Windows.Forms.Button()
        Me.RoomDesc = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.ClRoomGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ClRoomBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage28 = New System.Windows.Forms.TabPage()
        Me.DoctorFrame = New System.Windows.Forms.GroupBox()
        Me.DRPhone = New System.Windows.Forms.MaskedTextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.DoctorID = New System.Windows.Forms.Label()
        Me.btnDoctorCancel = New System.Windows.Forms.Button()
        Me.btnDoctorSave = New System.Windows.Forms.Button()
        Me.Doctor = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.FeeFrame = New System.Windows.Forms.GroupBox()
        Me.FeeAmount = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.FeeID = New System.Windows.Forms.Label()
        Me.btnFeeCancel = New System.Windows.Forms.Button()
        Me.btnFeeSave = New System.Windows.Forms.Button()
        Me.FeeDesc = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.btnFeeNew = New System.Windows.Forms.Button()
        Me.btnDoctorNew = New System.Windows.Forms.Button()
        Me.btnSkillNew = New System.Windows.Forms.Button()
        Me.btnSchoolNew = New System.Windows.Forms.Button()
        Me.SkillFrame = New System.Windows.Forms.GroupBox()
        Me.SkillID = New System.Windows.Forms.Label()
        Me.btnSkillCancel = New System.Windows.Forms.Button()
        Me.btnSkillSave = New System.Windows.Forms.Button()
        Me.SkillName = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.SchoolFrame = New System.Windows.Forms.GroupBox()
        Me.SchoolID = New System.Windows.Forms.Label()
        Me.btnSchoolCancel = New System.Windows.Forms.Button()
        Me.btnSchoolSave = New System.Windows.Forms.Button()
        Me.School = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.AcctStuFeeGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.AcctStuFeeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StuDoctorGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.StuDoctorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SkillsGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.SkillsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StuSchoolGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.StuSchoolBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TCFrame = New System.Windows.Forms.GroupBox()
        Me.btnTCCancel = New System.Windows.Forms.Button()
        Me.btnTCSave = New System.Windows.Forms.Button()
        Me.TCTuition = New System.Windows.Forms.TextBox()
        Me.TCClNo = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.btnTCClear = New System.Windows.Forms.Button()
        Me.btnTCAdd = New System.Windows.Forms.Button()
        Me.TTFrame = New System.Windows.Forms.GroupBox()
        Me.TTStop = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.btnTTCancel = New System.Windows.Forms.Button()
        Me.btnTTSave = New System.Windows.Forms.Button()
        Me.TTTuition = New System.Windows.Forms.TextBox()
        Me.TTStart = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.btnRecalculateTuition = New System.Windows.Forms.Button()
        Me.TuitionTimeGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.TuitionTimeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TuitionClassGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.TuitionClassBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.TuitionSelect = New System.Windows.Forms.ComboBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.btnTTAdd = New System.Windows.Forms.Button()
        Me.btnTTClear = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.btnMCNew = New System.Windows.Forms.Button()
        Me.MCFrame = New System.Windows.Forms.GroupBox()
        Me.btnMCSave = New System.Windows.Forms.Button()
        Me.btnMCCancel = New System.Windows.Forms.Button()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.MCDescription = New System.Windows.Forms.TextBox()
        Me.MailCode = New System.Windows.Forms.TextBox()
        Me.GroupGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.MailCodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.btnChgCodeNew = New System.Windows.Forms.Button()
        Me.ChgCodeFrame = New System.Windows.Forms.GroupBox()
        Me.OldGLNo = New System.Windows.Forms.Label()
        Me.ChgCodeID = New System.Windows.Forms.Label()
        Me.ChgSalesTax = New System.Windows.Forms.ComboBox()
        Me.ChgKind = New System.Windows.Forms.ComboBox()
        Me.ChgAmount = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.btnChgCodeSave = New System.Windows.Forms.Button()
        Me.btnChgCodeCancel = New System.Windows.Forms.Button()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.ChgDesc = New System.Windows.Forms.TextBox()
        Me.GLNo = New System.Windows.Forms.TextBox()
        Me.ST2Rate = New System.Windows.Forms.TextBox()
        Me.ST1Rate = New System.Windows.Forms.TextBox()
        Me.ST2Desc = New System.Windows.Forms.TextBox()
        Me.ST1Desc = New System.Windows.Forms.TextBox()
        Me.ST2Acct = New System.Windows.Forms.MaskedTextBox()
        Me.ST1Acct = New System.Windows.Forms.MaskedTextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.ChgCodeGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ChgCodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.btnDisplayGLAccts = New System.Windows.Forms.Button()
        Me.btnPrintGLAccts = New System.Windows.Forms.Button()
        Me.AcctLinkPath = New System.Windows.Forms.Label()
        Me.btnAcctLinkPath = New System.Windows.Forms.Button()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.DiscountAcct = New System.Windows.Forms.MaskedTextBox()
        Me.ARAcct = New System.Windows.Forms.MaskedTextBox()
        Me.RefundAcct = New System.Windows.Forms.MaskedTextBox()
        Me.CustDepAcct = New System.Windows.Forms.MaskedTextBox()
        Me.BankAcct = New System.Windows.Forms.MaskedTextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.lblAcctLinkPath = New System.Windows.Forms.Label()
        Me.AcctProg = New System.Windows.Forms.ComboBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.PassWordFrame = New System.Windows.Forms.GroupBox()
        Me.btnUserNew = New System.Windows.Forms.Button()
        Me.UserOptionsFrame = New System.Windows.Forms.GroupBox()
        Me.CheckBox29 = New System.Windows.Forms.CheckBox()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.CheckBox26 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0 = New System.Windows.Forms.CheckBox()
        Me.UserFrame = New System.Windows.Forms.GroupBox()
        Me.UserID = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.btnUserCancel = New System.Windows.Forms.Button()
        Me.btnUserSave = New System.Windows.Forms.Button()
        Me.User_Email = New System.Windows.Forms.TextBox()
        Me.User_Password = New System.Windows.Forms.TextBox()
        Me.User_UserName = New System.Windows.Forms.TextBox()
        Me.PaymentPassword = New System.Windows.Forms.TextBox()
        Me.SystemPassword = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.UserGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.UsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label87 = New System.Windows.Forms.Label()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.lblConvertComplete = New System.Windows.Forms.Label()
        Me.CCardFrame = New System.Windows.Forms.GroupBox()
        Me.btnCCEdit = New System.Windows.Forms.Button()
        Me.LblDBase = New System.Windows.Forms.Label()
        Me.Lblof = New System.Windows.Forms.Label()
        Me.LblMax = New System.Windows.Forms.Label()
        Me.LblCount = New System.Windows.Forms.Label()
        Me.btnCCSnapConvert = New System.Windows.Forms.Button()
        Me.ConvertProgress = New System.Windows.Forms.ProgressBar()
        Me.btnCCTest = New System.Windows.Forms.Button()
        Me.btnCConvert = New System.Windows.Forms.Button()
        Me.CCPassword = New System.Windows.Forms.TextBox()
        Me.CCUserName = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.CCProcessorList = New System.Windows.Forms.ComboBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.chkTearBar = New System.Windows.Forms.CheckBox()
        Me.ReceiptCopies = New System.Windows.Forms.NumericUpDown()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.PmtReceiptPrinter = New System.Windows.Forms.ComboBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.PmtReceiptType = New System.Windows.Forms.ComboBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.ComputerName1 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.EMailPanel = New System.Windows.Forms.Panel()
        Me.EMailAuthentication = New System.Windows.Forms.ComboBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.EMailChr = New System.Windows.Forms.ComboBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.btnEMailSave = New System.Windows.Forms.Button()
        Me.btnEMailOff = New System.Windows.Forms.Button()
        Me.btnEMailTest = New System.Windows.Forms.Button()
        Me.EMailNotify = New System.Windows.Forms.ComboBox()
        Me.EMailSize = New System.Windows.Forms.MaskedTextBox()
        Me.EMailPort = New System.Windows.Forms.MaskedTextBox()
        Me.EMailPwrd = New System.Windows.Forms.TextBox()
        Me.EMailAcct = New System.Windows.Forms.TextBox()
        Me.EMailSrvr = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.SchoolTableAdapter = New SolsaDex.DB_SetupTableAdapters.SchoolTableAdapter()
        Me.AcctAlertTableAdapter = New SolsaDex.DB_SetupTableAdapters.AcctAlertTableAdapter()
        Me.AcctSourceTableAdapter = New SolsaDex.DB_SetupTableAdapters.AcctSourceTableAdapter()
        Me.AcctBillingTableAdapter = New SolsaDex.DB_SetupTableAdapters.AcctBillingTableAdapter()
        Me.ClRoomTableAdapter = New SolsaDex.DB_SetupTableAdapters.ClRoomTableAdapter()
        Me.AcctStuFeeTableAdapter = New SolsaDex.DB_SetupTableAdapters.AcctStuFeeTableAdapter()
        Me.SkillsTableAdapter = New SolsaDex.DB_SetupTableAdapters.SkillsTableAdapter()
        Me.StuDoctorTableAdapter = New SolsaDex.DB_SetupTableAdapters.StuDoctorTableAdapter()
        Me.StuSchoolTableAdapter = New SolsaDex.DB_SetupTableAdapters.StuSchoolTableAdapter()
        Me.MailCodeTableAdapter = New SolsaDex.DB_SetupTableAdapters.MailCodeTableAdapter()
        Me.TuitionClassTableAdapter = New SolsaDex.DB_SetupTableAdapters.TuitionClassTableAdapter()
        Me.TuitionTimeTableAdapter = New SolsaDex.DB_SetupTableAdapters.TuitionTimeTableAdapter()
        Me.ChgCodeTableAdapter = New SolsaDex.DB_SetupTableAdapters.ChgCodeTableAdapter()
        Me.UsersTableAdapter = New SolsaDex.DB_SetupTableAdapters.UsersTableAdapter()
        Me.StudentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StudentTableAdapter = New SolsaDex.DB_SetupTableAdapters.StudentTableAdapter()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.AccountTableAdapter = New SolsaDex.DB_AccountTableAdapters.AccountTableAdapter()
        Me.DB_Account = New SolsaDex.DB_Account()
        Me.SetupTab.SuspendLayout()
        Me.TabPage0.SuspendLayout()
        Me.BackGroundColor.SuspendLayout()
        CType(Me.SchoolBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_Setup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AddressTab.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.EMailTab.SuspendLayout()
        Me.TabPage20.SuspendLayout()
        Me.TabPage21.SuspendLayout()
        Me.TabPage22.SuspendLayout()
        Me.TabPage23.SuspendLayout()
        Me.TabPage24.SuspendLayout()
        Me.NoteTab.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.TabPage19.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.DefaultTab.SuspendLayout()
        Me.TabPage25.SuspendLayout()
        Me.AcctAlertFrame.SuspendLayout()
        Me.AcctBillFrame.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.AcctBillingGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcctBillingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcctAlertGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcctAlertBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcctSourceGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcctSourceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage26.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage27.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.ClSortOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.ClassSizeMax, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClRoomFrame.SuspendLayout()
        CType(Me.ClRoomGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClRoomBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage28.SuspendLayout()
        Me.DoctorFrame.SuspendLayout()
        Me.FeeFrame.SuspendLayout()
        Me.SkillFrame.SuspendLayout()
        Me.SchoolFrame.SuspendLayout()
        CType(Me.AcctStuFeeGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcctStuFeeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StuDoctorGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StuDoctorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SkillsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SkillsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StuSchoolGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StuSchoolBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.TCFrame.SuspendLayout()
        Me.TTFrame.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        CType(Me.TuitionTimeGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TuitionTimeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TuitionClassGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TuitionClassBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.MCFrame.SuspendLayout()
        CType(Me.GroupGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailCodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.ChgCodeFrame.SuspendLayout()
        CType(Me.ChgCodeGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChgCodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.PassWordFrame.SuspendLayout()
        Me.UserOptionsFrame.SuspendLayout()
        Me.UserFrame.SuspendLayout()
        CType(Me.UserGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        Me.CCardFrame.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.ReceiptCopies, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EMailPanel.SuspendLayout()
        CType(Me.StudentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_Account, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'btnRestore
        '
        Me.btnRestore.AutoSize = True
        Me.btnRestore.Location = New System.Drawing.Point(592, 536)
        Me.btnRestore.Name = "btnRestore"
        Me.btnRestore.Size = New System.Drawing.Size(88, 27)
        Me.btnRestore.TabIndex = 2
        Me.btnRestore.Text = "Restore"
        Me.btnRestore.UseVisualStyleBackColor = True
        Me.btnRestore.Visible = False
        '
        'btnMainMenu
        '
        Me.btnMainMenu.AutoSize = True
        Me.btnMainMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnMainMenu.Location = New System.Drawing.Point(688, 536)
        Me.btnMainMenu.Name = "btnMainMenu"
        Me.btnMainMenu.Size = New System.Drawing.Size(88, 27)
        Me.btnMainMenu.TabIndex = 1
        Me.btnMainMenu.Text = "Main Menu"
        Me.btnMainMenu.UseVisualStyleBackColor = False
        '
        'SetupTab
        '
        Me.SetupTab.Controls.Add(Me.TabPage0)
        Me.SetupTab.Controls.Add(Me.TabPage1)
        Me.SetupTab.Controls.Add(Me.TabPage2)
        Me.SetupTab.Controls.Add(Me.TabPage3)
        Me.SetupTab.Controls.Add(Me.TabPage4)
        Me.SetupTab.Controls.Add(Me.TabPage5)
        Me.SetupTab.Controls.Add(Me.TabPage6)
        Me.SetupTab.Controls.Add(Me.TabPage7)
        Me.SetupTab.Controls.Add(Me.TabPage8)
        Me.SetupTab.Location = New System.Drawing.Point(0, 0)
        Me.SetupTab.Name = "SetupTab"
        Me.SetupTab.SelectedIndex = 0
        Me.SetupTab.Size = New System.Drawing.Size(784, 536)
        Me.SetupTab.TabIndex = 0
        '
        'TabPage0
        '
        Me.TabPage0.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage0.Controls.Add(Me.btnUpdateAccountBalance)
        Me.TabPage0.Controls.Add(Me.ProgressBar3)
        Me.TabPage0.Controls.Add(Me.btnSetupDisplay)
        Me.TabPage0.Controls.Add(Me.btnSetupPrint)
        Me.TabPage0.Controls.Add(Me.Label19)
        Me.TabPage0.Controls.Add(Me.btnSetupEMail)
        Me.TabPage0.Controls.Add(Me.ScreenSizeList)
        Me.TabPage0.Controls.Add(Me.lblScreenSize)
        Me.TabPage0.Controls.Add(Me.BackGroundColor)
        Me.TabPage0.Controls.Add(Me.STaxID)
        Me.TabPage0.Controls.Add(Me.SessionName)
        Me.TabPage0.Controls.Add(Me.SWebSite)
        Me.TabPage0.Controls.Add(Me.SEMail)
        Me.TabPage0.Controls.Add(Me.SContact)
        Me.TabPage0.Controls.Add(Me.AddressTab)
        Me.TabPage0.Controls.Add(Me.Label9)
        Me.TabPage0.Controls.Add(Me.Label8)
        Me.TabPage0.Controls.Add(Me.Label7)
        Me.TabPage0.Controls.Add(Me.Label6)
        Me.TabPage0.Controls.Add(Me.Label5)
        Me.TabPage0.Controls.Add(Me.Label4)
        Me.TabPage0.Controls.Add(Me.Label3)
        Me.TabPage0.Controls.Add(Me.Label2)
        Me.TabPage0.Controls.Add(Me.Label1)
        Me.TabPage0.Controls.Add(Me.Label20)
        Me.TabPage0.Location = New System.Drawing.Point(4, 25)
        Me.TabPage0.Name = "TabPage0"
        Me.TabPage0.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage0.Size = New System.Drawing.Size(776, 507)
        Me.TabPage0.TabIndex = 0
        Me.TabPage0.Text = "My School"
        '
        'btnUpdateAccountBalance
        '
        Me.btnUpdateAccountBalance.AutoSize = True
        Me.btnUpdateAccountBalance.Location = New System.Drawing.Point(528, 408)
        Me.btnUpdateAccountBalance.Name = "btnUpdateAccountBalance"
        Me.btnUpdateAccountBalance.Size = New System.Drawing.Size(184, 27)
        Me.btnUpdateAccountBalance.TabIndex = 25
        Me.btnUpdateAccountBalance.Text = "Update Account Balances"
        Me.btnUpdateAccountBalance.UseVisualStyleBackColor = True
        '
        'ProgressBar3
        '
        Me.ProgressBar3.Location = New System.Drawing.Point(472, 440)
        Me.ProgressBar3.Name = "ProgressBar3"
        Me.ProgressBar3.Size = New System.Drawing.Size(296, 27)
        Me.ProgressBar3.TabIndex = 24
        Me.ProgressBar3.Visible = False
        '
        'btnSetupDisplay
        '
        Me.btnSetupDisplay.AutoSize = True
        Me.btnSetupDisplay.Location = New System.Drawing.Point(128, 440)
        Me.btnSetupDisplay.Name = "btnSetupDisplay"
        Me.btnSetupDisplay.Size = New System.Drawing.Size(168, 27)
        Me.btnSetupDisplay.TabIndex = 23
        Me.btnSetupDisplay.Text = "Display Setup Report"
        Me.btnSetupDisplay.UseVisualStyleBackColor = True
        '
        'btnSetupPrint
        '
        Me.btnSetupPrint.AutoSize = True
        Me.btnSetupPrint.Location = New System.Drawing.Point(128, 408)
        Me.btnSetupPrint.Name = "btnSetupPrint"
        Me.btnSetupPrint.Size = New System.Drawing.Size(168, 27)
        Me.btnSetupPrint.TabIndex = 22
        Me.btnSetupPrint.Text = "Print Setup Report"
        Me.btnSetupPrint.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(8, 208)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(110, 17)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "Registration No."
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSetupEMail
        '
        Me.btnSetupEMail.AutoSize = True
        Me.btnSetupEMail.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnSetupEMail.Location = New System.Drawing.Point(568, 192)
        Me.btnSetupEMail.Name = "btnSetupEMail"
        Me.btnSetupEMail.Size = New System.Drawing.Size(115, 28)
        Me.btnSetupEMail.TabIndex = 20
        Me.btnSetupEMail.Text = "Setup Email"
        Me.btnSetupEMail.UseVisualStyleBackColor = False
        '
        'ScreenSizeList
        '
        Me.ScreenSizeList.FormattingEnabled = True
        Me.ScreenSizeList.Items.AddRange(New Object() {"  640 x 480", "  800 x 600", "1024 x 768", "1280 x 960"})
        Me.ScreenSizeList.Location = New System.Drawing.Point(512, 160)
        Me.ScreenSizeList.Name = "ScreenSizeList"
        Me.ScreenSizeList.Size = New System.Drawing.Size(232, 24)
        Me.ScreenSizeList.TabIndex = 19
        '
        'lblScreenSize
        '
        Me.lblScreenSize.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScreenSize.Location = New System.Drawing.Point(512, 136)
        Me.lblScreenSize.Name = "lblScreenSize"
        Me.lblScreenSize.Size = New System.Drawing.Size(232, 24)
        Me.lblScreenSize.TabIndex = 18
        Me.lblScreenSize.Text = "Screen Size for this Computer"
        Me.lblScreenSize.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BackGroundColor
        '
        Me.BackGroundColor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BackGroundColor.Controls.Add(Me.Label10)
        Me.BackGroundColor.Controls.Add(Me.btnSetColor)
        Me.BackGroundColor.Location = New System.Drawing.Point(512, 8)
        Me.BackGroundColor.Name = "BackGroundColor"
        Me.BackGroundColor.Size = New System.Drawing.Size(232, 96)
        Me.BackGroundColor.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Location = New System.Drawing.Point(24, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(176, 24)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Current Background Color"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnSetColor
        '
        Me.btnSetColor.AutoSize = True
        Me.btnSetColor.Location = New System.Drawing.Point(32, 48)
        Me.btnSetColor.Name = "btnSetColor"
        Me.btnSetColor.Size = New System.Drawing.Size(160, 32)
        Me.btnSetColor.TabIndex = 1
        Me.btnSetColor.Text = "Set Background Color"
        Me.btnSetColor.UseVisualStyleBackColor = True
        '
        'STaxID
        '
        Me.STaxID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "STaxID", True))
        Me.STaxID.Location = New System.Drawing.Point(128, 368)
        Me.STaxID.MaxLength = 14
        Me.STaxID.Name = "STaxID"
        Me.STaxID.Size = New System.Drawing.Size(336, 23)
        Me.STaxID.TabIndex = 16
        '
        'SchoolBindingSource
        '
        Me.SchoolBindingSource.DataMember = "School"
        Me.SchoolBindingSource.DataSource = Me.DB_Setup
        '
        'DB_Setup
        '
        Me.DB_Setup.DataSetName = "DB_Setup"
        Me.DB_Setup.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SessionName
        '
        Me.SessionName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "SessionName", True))
        Me.SessionName.ForeColor = System.Drawing.Color.Blue
        Me.SessionName.Location = New System.Drawing.Point(128, 272)
        Me.SessionName.MaxLength = 50
        Me.SessionName.Name = "SessionName"
        Me.SessionName.Size = New System.Drawing.Size(336, 23)
        Me.SessionName.TabIndex = 13
        '
        'SWebSite
        '
        Me.SWebSite.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "SWebSite", True))
        Me.SWebSite.Location = New System.Drawing.Point(128, 336)
        Me.SWebSite.MaxLength = 255
        Me.SWebSite.Name = "SWebSite"
        Me.SWebSite.Size = New System.Drawing.Size(336, 23)
        Me.SWebSite.TabIndex = 15
        '
        'SEMail
        '
        Me.SEMail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "SEMail", True))
        Me.SEMail.Location = New System.Drawing.Point(128, 304)
        Me.SEMail.MaxLength = 255
        Me.SEMail.Name = "SEMail"
        Me.SEMail.Size = New System.Drawing.Size(336, 23)
        Me.SEMail.TabIndex = 14
        '
        'SContact
        '
        Me.SContact.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "SContact", True))
        Me.SContact.Location = New System.Drawing.Point(128, 240)
        Me.SContact.MaxLength = 35
        Me.SContact.Name = "SContact"
        Me.SContact.Size = New System.Drawing.Size(336, 23)
        Me.SContact.TabIndex = 12
        '
        'AddressTab
        '
        Me.AddressTab.Controls.Add(Me.TabPage9)
        Me.AddressTab.Controls.Add(Me.TabPage10)
        Me.AddressTab.Location = New System.Drawing.Point(120, 0)
        Me.AddressTab.Name = "AddressTab"
        Me.AddressTab.SelectedIndex = 0
        Me.AddressTab.Size = New System.Drawing.Size(360, 200)
        Me.AddressTab.TabIndex = 10
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.SZip)
        Me.TabPage9.Controls.Add(Me.SState)
        Me.TabPage9.Controls.Add(Me.SFax)
        Me.TabPage9.Controls.Add(Me.SPhone)
        Me.TabPage9.Controls.Add(Me.SCity)
        Me.TabPage9.Controls.Add(Me.SAddress2)
        Me.TabPage9.Controls.Add(Me.SAddress)
        Me.TabPage9.Controls.Add(Me.SName)
        Me.TabPage9.Location = New System.Drawing.Point(4, 25)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(352, 171)
        Me.TabPage9.TabIndex = 0
        Me.TabPage9.Text = "School Address"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'SZip
        '
        Me.SZip.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "SZip", True))
        Me.SZip.HidePromptOnLeave = True
        Me.SZip.Location = New System.Drawing.Point(256, 104)
        Me.SZip.Margin = New System.Windows.Forms.Padding(4)
        Me.SZip.Mask = ">aaaaaaaaaa"
        Me.SZip.Name = "SZip"
        Me.SZip.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.SZip.Size = New System.Drawing.Size(88, 23)
        Me.SZip.TabIndex = 5
        '
        'SState
        '
        Me.SState.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "SState", True))
        Me.SState.HidePromptOnLeave = True
        Me.SState.Location = New System.Drawing.Point(208, 104)
        Me.SState.Margin = New System.Windows.Forms.Padding(4)
        Me.SState.Mask = ">AAA"
        Me.SState.Name = "SState"
        Me.SState.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.SState.Size = New System.Drawing.Size(40, 23)
        Me.SState.TabIndex = 4
        '
        'SFax
        '
        Me.SFax.HidePromptOnLeave = True
        Me.SFax.Location = New System.Drawing.Point(240, 136)
        Me.SFax.Margin = New System.Windows.Forms.Padding(4)
        Me.SFax.Mask = "999-000-0000"
        Me.SFax.Name = "SFax"
        Me.SFax.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.SFax.Size = New System.Drawing.Size(104, 23)
        Me.SFax.TabIndex = 7
        '
        'SPhone
        '
        Me.SPhone.HidePromptOnLeave = True
        Me.SPhone.Location = New System.Drawing.Point(8, 136)
        Me.SPhone.Margin = New System.Windows.Forms.Padding(4)
        Me.SPhone.Mask = "999-000-0000"
        Me.SPhone.Name = "SPhone"
        Me.SPhone.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.SPhone.Size = New System.Drawing.Size(104, 23)
        Me.SPhone.TabIndex = 6
        '
        'SCity
        '
        Me.SCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "SCity", True))
        Me.SCity.Location = New System.Drawing.Point(8, 104)
        Me.SCity.MaxLength = 20
        Me.SCity.Name = "SCity"
        Me.SCity.Size = New System.Drawing.Size(192, 23)
        Me.SCity.TabIndex = 3
        '
        'SAddress2
        '
        Me.SAddress2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "SAddress2", True))
        Me.SAddress2.Location = New System.Drawing.Point(8, 72)
        Me.SAddress2.MaxLength = 35
        Me.SAddress2.Name = "SAddress2"
        Me.SAddress2.Size = New System.Drawing.Size(336, 23)
        Me.SAddress2.TabIndex = 2
        '
        'SAddress
        '
        Me.SAddress.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "SAddress", True))
        Me.SAddress.Location = New System.Drawing.Point(8, 40)
        Me.SAddress.MaxLength = 35
        Me.SAddress.Name = "SAddress"
        Me.SAddress.Size = New System.Drawing.Size(336, 23)
        Me.SAddress.TabIndex = 1
        '
        'SName
        '
        Me.SName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "SName", True))
        Me.SName.Location = New System.Drawing.Point(8, 8)
        Me.SName.MaxLength = 45
        Me.SName.Name = "SName"
        Me.SName.Size = New System.Drawing.Size(336, 23)
        Me.SName.TabIndex = 0
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.ShipZip)
        Me.TabPage10.Controls.Add(Me.ShipState)
        Me.TabPage10.Controls.Add(Me.ShipPhone)
        Me.TabPage10.Controls.Add(Me.ShipCity)
        Me.TabPage10.Controls.Add(Me.ShipAddr2)
        Me.TabPage10.Controls.Add(Me.ShipAddr)
        Me.TabPage10.Controls.Add(Me.ShipName)
        Me.TabPage10.Location = New System.Drawing.Point(4, 25)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(352, 171)
        Me.TabPage10.TabIndex = 1
        Me.TabPage10.Text = "Shipping Address"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'ShipZip
        '
        Me.ShipZip.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "ShipZip", True))
        Me.ShipZip.HidePromptOnLeave = True
        Me.ShipZip.Location = New System.Drawing.Point(256, 104)
        Me.ShipZip.Margin = New System.Windows.Forms.Padding(4)
        Me.ShipZip.Mask = ">aaaaaaaaaa"
        Me.ShipZip.Name = "ShipZip"
        Me.ShipZip.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ShipZip.Size = New System.Drawing.Size(88, 23)
        Me.ShipZip.TabIndex = 5
        '
        'ShipState
        '
        Me.ShipState.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "ShipState", True))
        Me.ShipState.HidePromptOnLeave = True
        Me.ShipState.Location = New System.Drawing.Point(208, 104)
        Me.ShipState.Margin = New System.Windows.Forms.Padding(4)
        Me.ShipState.Mask = ">AAA"
        Me.ShipState.Name = "ShipState"
        Me.ShipState.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ShipState.Size = New System.Drawing.Size(40, 23)
        Me.ShipState.TabIndex = 4
        '
        'ShipPhone
        '
        Me.ShipPhone.HidePromptOnLeave = True
        Me.ShipPhone.Location = New System.Drawing.Point(8, 136)
        Me.ShipPhone.Margin = New System.Windows.Forms.Padding(4)
        Me.ShipPhone.Mask = "999-000-0000"
        Me.ShipPhone.Name = "ShipPhone"
        Me.ShipPhone.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ShipPhone.Size = New System.Drawing.Size(104, 23)
        Me.ShipPhone.TabIndex = 6
        '
        'ShipCity
        '
        Me.ShipCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "ShipCity", True))
        Me.ShipCity.Location = New System.Drawing.Point(8, 104)
        Me.ShipCity.MaxLength = 20
        Me.ShipCity.Name = "ShipCity"
        Me.ShipCity.Size = New System.Drawing.Size(192, 23)
        Me.ShipCity.TabIndex = 3
        '
        'ShipAddr2
        '
        Me.ShipAddr2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "ShipAddr2", True))
        Me.ShipAddr2.Location = New System.Drawing.Point(8, 72)
        Me.ShipAddr2.MaxLength = 35
        Me.ShipAddr2.Name = "ShipAddr2"
        Me.ShipAddr2.Size = New System.Drawing.Size(336, 23)
        Me.ShipAddr2.TabIndex = 2
        '
        'ShipAddr
        '
        Me.ShipAddr.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "ShipAddr", True))
        Me.ShipAddr.Location = New System.Drawing.Point(8, 40)
        Me.ShipAddr.MaxLength = 35
        Me.ShipAddr.Name = "ShipAddr"
        Me.ShipAddr.Size = New System.Drawing.Size(336, 23)
        Me.ShipAddr.TabIndex = 1
        '
        'ShipName
        '
        Me.ShipName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "ShipName", True))
        Me.ShipName.Location = New System.Drawing.Point(8, 8)
        Me.ShipName.MaxLength = 45
        Me.ShipName.Name = "ShipName"
        Me.ShipName.Size = New System.Drawing.Size(336, 23)
        Me.ShipName.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 368)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(102, 17)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Tax ID Number"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(8, 272)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(99, 17)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Session Name"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 336)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 17)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Web Site"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 304)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(89, 17)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "School EMail"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 240)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 17)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Contact"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 168)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(76, 17)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Telephone"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 17)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "City, State Zip"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 17)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Address"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "School Name"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.Window
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "SRegNo", True))
        Me.Label20.Location = New System.Drawing.Point(128, 208)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(336, 23)
        Me.Label20.TabIndex = 11
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.EMailTab)
        Me.TabPage1.Controls.Add(Me.NoteTab)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(776, 507)
        Me.TabPage1.TabIndex = 8
        Me.TabPage1.Text = "Notes"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'EMailTab
        '
        Me.EMailTab.Controls.Add(Me.TabPage20)
        Me.EMailTab.Controls.Add(Me.TabPage21)
        Me.EMailTab.Controls.Add(Me.TabPage22)
        Me.EMailTab.Controls.Add(Me.TabPage23)
        Me.EMailTab.Controls.Add(Me.TabPage24)
        Me.EMailTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EMailTab.Location = New System.Drawing.Point(8, 312)
        Me.EMailTab.Name = "EMailTab"
        Me.EMailTab.SelectedIndex = 0
        Me.EMailTab.Size = New System.Drawing.Size(760, 192)
        Me.EMailTab.TabIndex = 1
        '
        'TabPage20
        '
        Me.TabPage20.Controls.Add(Me.EMailSig)
        Me.TabPage20.Location = New System.Drawing.Point(4, 24)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage20.Size = New System.Drawing.Size(752, 164)
        Me.TabPage20.TabIndex = 0
        Me.TabPage20.Text = "Email Signature"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'EMailSig
        '
        Me.EMailSig.AcceptsReturn = True
        Me.EMailSig.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "EMailSig", True))
        Me.EMailSig.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EMailSig.Location = New System.Drawing.Point(16, 16)
        Me.EMailSig.MaxLength = 255
        Me.EMailSig.Multiline = True
        Me.EMailSig.Name = "EMailSig"
        Me.EMailSig.Size = New System.Drawing.Size(720, 136)
        Me.EMailSig.TabIndex = 0
        '
        'TabPage21
        '
        Me.TabPage21.Controls.Add(Me.EMailCon)
        Me.TabPage21.Location = New System.Drawing.Point(4, 24)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage21.Size = New System.Drawing.Size(752, 164)
        Me.TabPage21.TabIndex = 1
        Me.TabPage21.Text = "Email Confirmation Message"
        Me.TabPage21.UseVisualStyleBackColor = True
        '
        'EMailCon
        '
        Me.EMailCon.AcceptsReturn = True
        Me.EMailCon.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "EMailCon", True))
        Me.EMailCon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EMailCon.Location = New System.Drawing.Point(16, 14)
        Me.EMailCon.MaxLength = 255
        Me.EMailCon.Multiline = True
        Me.EMailCon.Name = "EMailCon"
        Me.EMailCon.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.EMailCon.Size = New System.Drawing.Size(720, 136)
        Me.EMailCon.TabIndex = 0
        '
        'TabPage22
        '
        Me.TabPage22.Controls.Add(Me.EMailReg)
        Me.TabPage22.Location = New System.Drawing.Point(4, 24)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Size = New System.Drawing.Size(752, 164)
        Me.TabPage22.TabIndex = 2
        Me.TabPage22.Text = "Email Registration Message"
        Me.TabPage22.UseVisualStyleBackColor = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub
End Class
