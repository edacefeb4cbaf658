Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTabControl

Partial Class Account
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' The account page holds the account's fields, its buttons, the print frame and the option tabs (students, mail
    ''' codes, notes, emergency contacts, custom tuition, card on file); the transactions page holds the transaction grid
    ''' and its buttons. The dataset, its binding sources and adapters are components; Load fills them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DB_Account = New SolsaDex.DB_Account()
        Me.AccountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcctTransBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcctBillingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcctMailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MailCodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StudentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcctStuFeeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcctAlertBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcctSourceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccountTableAdapter = New SolsaDex.DB_AccountTableAdapters.AccountTableAdapter()
        Me.AcctTransTableAdapter = New SolsaDex.DB_AccountTableAdapters.AcctTransTableAdapter()
        Me.AcctBillingTableAdapter = New SolsaDex.DB_AccountTableAdapters.AcctBillingTableAdapter()
        Me.AcctMailTableAdapter = New SolsaDex.DB_AccountTableAdapters.AcctMailTableAdapter()
        Me.MailCodeTableAdapter = New SolsaDex.DB_AccountTableAdapters.MailCodeTableAdapter()
        Me.StudentTableAdapter = New SolsaDex.DB_AccountTableAdapters.StudentTableAdapter()
        Me.AcctStuFeeTableAdapter = New SolsaDex.DB_AccountTableAdapters.AcctStuFeeTableAdapter()
        Me.AcctAlertTableAdapter = New SolsaDex.DB_AccountTableAdapters.AcctAlertTableAdapter()
        Me.AcctSourceTableAdapter = New SolsaDex.DB_AccountTableAdapters.AcctSourceTableAdapter()
        Me.AcctTab = New System.Windows.Forms.TabControl()
        Me.AcctInfo = New System.Windows.Forms.TabPage()
        Me.AcctTrans = New System.Windows.Forms.TabPage()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.SchSession = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SchUserName = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SchDate = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SchTime = New System.Windows.Forms.ToolStripStatusLabel()
        ' Account page
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FName = New System.Windows.Forms.TextBox()
        Me.LName = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Address = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.City = New System.Windows.Forms.TextBox()
        Me.State = New System.Windows.Forms.TextBox()
        Me.Zip = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Phone = New System.Windows.Forms.MaskedTextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.EMail = New System.Windows.Forms.TextBox()
        Me.btnEMail = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.AcctNo = New System.Windows.Forms.Label()
        Me.Privacy = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.AcctStat = New System.Windows.Forms.ComboBox()
        Me.InactiveDate = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.AcctDate = New System.Windows.Forms.DateTimePicker()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.AcctSSN = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.P1Name = New System.Windows.Forms.TextBox()
        Me.P1Phone = New System.Windows.Forms.MaskedTextBox()
        Me.P1Cell = New System.Windows.Forms.MaskedTextBox()
        Me.P1Work = New System.Windows.Forms.MaskedTextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.P2Name = New System.Windows.Forms.TextBox()
        Me.P2Phone = New System.Windows.Forms.MaskedTextBox()
        Me.P2Cell = New System.Windows.Forms.MaskedTextBox()
        Me.P2Work = New System.Windows.Forms.MaskedTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.AcctBalance = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LastPmtAmt = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.LastPmtDate = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.AcctAlert = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.AcctSource = New System.Windows.Forms.ComboBox()
        Me.Label0 = New System.Windows.Forms.Label()
        Me.AcctBilling = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TuitionCalc = New System.Windows.Forms.ComboBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.AcctFee = New System.Windows.Forms.ComboBox()
        Me.AcctFeeAmount = New System.Windows.Forms.TextBox()
        Me.btnAcctPrev = New System.Windows.Forms.Button()
        Me.btnAcctNext = New System.Windows.Forms.Button()
        Me.btnFindAccount = New System.Windows.Forms.Button()
        Me.btnFindStudent = New System.Windows.Forms.Button()
        Me.btnAddAccount = New System.Windows.Forms.Button()
        Me.btnDeleteAccount = New System.Windows.Forms.Button()
        Me.btnViewTransactions = New System.Windows.Forms.Button()
        Me.btnMainMenu = New System.Windows.Forms.Button()
        Me.btnEnterPayment1 = New System.Windows.Forms.Button()
        Me.btnEnterCharge1 = New System.Windows.Forms.Button()
        Me.btnRegistrationChg = New System.Windows.Forms.Button()
        Me.btnTuitionChg = New System.Windows.Forms.Button()
        Me.btnRecalculateTuition = New System.Windows.Forms.Button()
        Me.PrintFrame = New System.Windows.Forms.GroupBox()
        Me.btnPrintStmt = New System.Windows.Forms.Button()
        Me.btnPrintConf = New System.Windows.Forms.Button()
        Me.btnPrintReg = New System.Windows.Forms.Button()
        Me.btnPrintCoupon = New System.Windows.Forms.Button()
        Me.btnPrintEnvelope = New System.Windows.Forms.Button()
        Me.AcctOptionsTab = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraTabPageControl5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        ' Students tab
        Me.StudentGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.btnAddStudent = New System.Windows.Forms.Button()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.StuClassTotal = New System.Windows.Forms.Label()
        Me.StuTimeTotal = New System.Windows.Forms.Label()
        Me.StuTuitionTotal = New System.Windows.Forms.Label()
        ' Mail codes tab
        Me.AcctMCGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.AvailableMCGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.btnGroupAdd = New System.Windows.Forms.Button()
        Me.btnGroupDone = New System.Windows.Forms.Button()
        ' Notes tab
        Me.Notes = New System.Windows.Forms.TextBox()
        Me.btnInsertDate = New System.Windows.Forms.Button()
        Me.btnPrintNotes = New System.Windows.Forms.Button()
        ' Emergency tab
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.E1Name = New System.Windows.Forms.TextBox()
        Me.E1Phone = New System.Windows.Forms.MaskedTextBox()
        Me.E2Name = New System.Windows.Forms.TextBox()
        Me.E2Phone = New System.Windows.Forms.MaskedTextBox()
        Me.E3Name = New System.Windows.Forms.TextBox()
        Me.E3Phone = New System.Windows.Forms.MaskedTextBox()
        Me.E4Name = New System.Windows.Forms.TextBox()
        Me.E4Phone = New System.Windows.Forms.MaskedTextBox()
        ' Custom tuition tab
        Me.CustomTuition = New System.Windows.Forms.Panel()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.CT01 = New System.Windows.Forms.TextBox()
        Me.CT02 = New System.Windows.Forms.TextBox()
        Me.CT03 = New System.Windows.Forms.TextBox()
        Me.CT04 = New System.Windows.Forms.TextBox()
        Me.CT05 = New System.Windows.Forms.TextBox()
        Me.CT06 = New System.Windows.Forms.TextBox()
        Me.CT07 = New System.Windows.Forms.TextBox()
        Me.CT08 = New System.Windows.Forms.TextBox()
        Me.CT09 = New System.Windows.Forms.TextBox()
        Me.CT10 = New System.Windows.Forms.TextBox()
        Me.CT11 = New System.Windows.Forms.TextBox()
        Me.CT12 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.CTuition = New System.Windows.Forms.TextBox()
        Me.btnCTClear = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.AnnualTuition = New System.Windows.Forms.TextBox()
        Me.DiscountType = New System.Windows.Forms.ComboBox()
        Me.DiscountAmount = New System.Windows.Forms.TextBox()
        Me.NetTuition = New System.Windows.Forms.TextBox()
        Me.StartingMonth = New System.Windows.Forms.ComboBox()
        Me.NoofPayments = New System.Windows.Forms.ComboBox()
        Me.PaymentInterval = New System.Windows.Forms.ComboBox()
        Me.btnCTDistribute = New System.Windows.Forms.Button()
        ' Card on file tab
        Me.Label28 = New System.Windows.Forms.Label()
        Me.CCCard = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.CCCardNo = New System.Windows.Forms.TextBox()
        Me.CCTrail = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.CCMonth = New System.Windows.Forms.ComboBox()
        Me.CCYear = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.CCCVV = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.CCName = New System.Windows.Forms.TextBox()
        Me.CCFName = New System.Windows.Forms.TextBox()
        Me.CCLName = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.CCAddress = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.CCCity = New System.Windows.Forms.TextBox()
        Me.CCState = New System.Windows.Forms.MaskedTextBox()
        Me.CCZip = New System.Windows.Forms.MaskedTextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.CCRecurr = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.CCRDate = New System.Windows.Forms.ComboBox()
        Me.btnCardNew = New System.Windows.Forms.Button()
        Me.btnCardSave = New System.Windows.Forms.Button()
        Me.btnCardCancel = New System.Windows.Forms.Button()
        Me.btnCardClear = New System.Windows.Forms.Button()
        ' Transactions page
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TAcctName = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TAcctNo = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.TAcctDate = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TAcctStat = New System.Windows.Forms.Label()
        Me.Labe52 = New System.Windows.Forms.Label()
        Me.TAcctBalance = New System.Windows.Forms.Label()
        Me.TransGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.chkDisplayDeleted = New System.Windows.Forms.CheckBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TransBalance = New System.Windows.Forms.Label()
        Me.btnEnterPayment = New System.Windows.Forms.Button()
        Me.btnEnterCharge = New System.Windows.Forms.Button()
        Me.btnEnterCredit = New System.Windows.Forms.Button()
        Me.btnEnterRefund = New System.Windows.Forms.Button()
        Me.btnPrintTrans = New System.Windows.Forms.Button()
        Me.btnPrintRecpt = New System.Windows.Forms.Button()
        Me.btnPrintStmt1 = New System.Windows.Forms.Button()
        Me.btnAcctNote = New System.Windows.Forms.Button()
        Me.btnAcctPrev1 = New System.Windows.Forms.Button()
        Me.btnAcctNext1 = New System.Windows.Forms.Button()
        Me.btnFindAccount1 = New System.Windows.Forms.Button()
        Me.btnAccountScreen = New System.Windows.Forms.Button()
        Me.btnMainMenu1 = New System.Windows.Forms.Button()
        CType(Me.DB_Account, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StudentGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcctMCGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AvailableMCGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcctOptionsTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AcctTab.SuspendLayout()
        Me.SuspendLayout()
        '
        'DB_Account, binding sources and adapters
        '
        Me.DB_Account.DataSetName = "DB_Account"
        Me.AccountBindingSource.DataMember = "Account"
        Me.AccountBindingSource.DataSource = Me.DB_Account
        Me.AcctTransBindingSource.DataMember = "AcctTrans"
        Me.AcctTransBindingSource.DataSource = Me.DB_Account
        Me.AcctBillingBindingSource.DataMember = "AcctBilling"
        Me.AcctBillingBindingSource.DataSource = Me.DB_Account
        Me.AcctMailBindingSource.DataMember = "AcctMail"
        Me.AcctMailBindingSource.DataSource = Me.DB_Account
        Me.MailCodeBindingSource.DataMember = "MailCode"
        Me.MailCodeBindingSource.DataSource = Me.DB_Account
        Me.StudentBindingSource.DataMember = "Student"
        Me.StudentBindingSource.DataSource = Me.DB_Account
        Me.AcctStuFeeBindingSource.DataMember = "AcctStuFee"
        Me.AcctStuFeeBindingSource.DataSource = Me.DB_Account
        Me.AcctAlertBindingSource.DataMember = "AcctAlert"
        Me.AcctAlertBindingSource.DataSource = Me.DB_Account
        Me.AcctSourceBindingSource.DataMember = "AcctSource"
        Me.AcctSourceBindingSource.DataSource = Me.DB_Account
        Me.AccountTableAdapter.ClearBeforeFill = True
        Me.AcctTransTableAdapter.ClearBeforeFill = True
        Me.AcctBillingTableAdapter.ClearBeforeFill = True
        Me.AcctMailTableAdapter.ClearBeforeFill = True
        Me.MailCodeTableAdapter.ClearBeforeFill = True
        Me.StudentTableAdapter.ClearBeforeFill = True
        Me.AcctStuFeeTableAdapter.ClearBeforeFill = True
        Me.AcctAlertTableAdapter.ClearBeforeFill = True
        Me.AcctSourceTableAdapter.ClearBeforeFill = True
        '
        'AcctInfo: name, address, phone and e-mail (left); number, status, dates and SSN (right)
        '
        Lay(Me.AcctInfo, Me.Label1, "Label1", 8, 7, 80, 18, "Name")
        Lay(Me.AcctInfo, Me.FName, "FName", 90, 4, 130, 20)
        Lay(Me.AcctInfo, Me.LName, "LName", 224, 4, 240, 20)
        Lay(Me.AcctInfo, Me.Label3, "Label3", 8, 33, 80, 18, "Address")
        Lay(Me.AcctInfo, Me.Address, "Address", 90, 30, 374, 20)
        Lay(Me.AcctInfo, Me.Label4, "Label4", 8, 59, 80, 18, "City, St, Zip")
        Lay(Me.AcctInfo, Me.City, "City", 90, 56, 200, 20)
        Lay(Me.AcctInfo, Me.State, "State", 294, 56, 50, 20)
        Lay(Me.AcctInfo, Me.Zip, "Zip", 348, 56, 116, 20)
        Lay(Me.AcctInfo, Me.Label10, "Label10", 8, 85, 80, 18, "Phone")
        Lay(Me.AcctInfo, Me.Phone, "Phone", 90, 82, 120, 20)
        Lay(Me.AcctInfo, Me.Label17, "Label17", 214, 85, 50, 18, "E-Mail")
        Lay(Me.AcctInfo, Me.EMail, "EMail", 266, 82, 150, 20)
        Lay(Me.AcctInfo, Me.btnEMail, "btnEMail", 420, 80, 44, 24, "Send")
        Lay(Me.AcctInfo, Me.Label9, "Label9", 480, 7, 100, 18, "Account No.")
        Lay(Me.AcctInfo, Me.AcctNo, "AcctNo", 584, 7, 80, 18)
        Lay(Me.AcctInfo, Me.Privacy, "Privacy", 670, 4, 106, 22, "Private")
        Lay(Me.AcctInfo, Me.Label8, "Label8", 480, 33, 100, 18, "Status")
        Lay(Me.AcctInfo, Me.AcctStat, "AcctStat", 584, 30, 96, 21)
        Lay(Me.AcctInfo, Me.InactiveDate, "InactiveDate", 684, 30, 92, 20)
        Lay(Me.AcctInfo, Me.Label7, "Label7", 480, 59, 100, 18, "Registered")
        Lay(Me.AcctInfo, Me.AcctDate, "AcctDate", 584, 56, 120, 20)
        Lay(Me.AcctInfo, Me.Label26, "Label26", 480, 85, 100, 18, "SSN")
        Lay(Me.AcctInfo, Me.AcctSSN, "AcctSSN", 584, 82, 120, 20)
        Me.AcctStat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InactiveDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.AcctDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "FName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "LName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Address.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "Address", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.City.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "City", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.State.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "State", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Zip.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "ZipCode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.EMail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "EMail", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AcctSSN.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "AcctSSN", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AcctNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "AcctID", True))
        Me.AcctDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AccountBindingSource, "DateReg", True))
        Me.Privacy.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.AccountBindingSource, "PrivateF", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        '
        'AcctInfo: parents (names bound as on the Student form; phones are filled and saved by Load and SaveAccount) and the balance
        '
        Lay(Me.AcctInfo, Me.Label39, "Label39", 90, 112, 200, 18, "Parent / Guardian")
        Lay(Me.AcctInfo, Me.Label40, "Label40", 296, 112, 110, 18, "Home Phone")
        Lay(Me.AcctInfo, Me.Label41, "Label41", 410, 112, 110, 18, "Cell Phone")
        Lay(Me.AcctInfo, Me.Label44, "Label44", 524, 112, 110, 18, "Work Phone")
        Lay(Me.AcctInfo, Me.Label45, "Label45", 8, 133, 80, 18, "Parent 1")
        Lay(Me.AcctInfo, Me.P1Name, "P1Name", 90, 130, 200, 20)
        Lay(Me.AcctInfo, Me.P1Phone, "P1Phone", 296, 130, 110, 20)
        Lay(Me.AcctInfo, Me.P1Cell, "P1Cell", 410, 130, 110, 20)
        Lay(Me.AcctInfo, Me.P1Work, "P1Work", 524, 130, 110, 20)
        Lay(Me.AcctInfo, Me.Label46, "Label46", 8, 159, 80, 18, "Parent 2")
        Lay(Me.AcctInfo, Me.P2Name, "P2Name", 90, 156, 200, 20)
        Lay(Me.AcctInfo, Me.P2Phone, "P2Phone", 296, 156, 110, 20)
        Lay(Me.AcctInfo, Me.P2Cell, "P2Cell", 410, 156, 110, 20)
        Lay(Me.AcctInfo, Me.P2Work, "P2Work", 524, 156, 110, 20)
        Lay(Me.AcctInfo, Me.Label13, "Label13", 644, 112, 60, 18, "Balance")
        Lay(Me.AcctInfo, Me.AcctBalance, "AcctBalance", 704, 112, 72, 18)
        Lay(Me.AcctInfo, Me.Label14, "Label14", 644, 136, 60, 18, "Last Pmt")
        Lay(Me.AcctInfo, Me.LastPmtAmt, "LastPmtAmt", 704, 136, 72, 18)
        Lay(Me.AcctInfo, Me.Label15, "Label15", 644, 160, 60, 18, "Pmt Date")
        Lay(Me.AcctInfo, Me.LastPmtDate, "LastPmtDate", 704, 160, 72, 18)
        Me.P1Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "P1Name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.P2Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "P2Name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AcctBalance.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LastPmtAmt.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LastPmtDate.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'AcctInfo: alert, source, billing, tuition and fee
        '
        Lay(Me.AcctInfo, Me.Label16, "Label16", 8, 191, 80, 18, "Alert")
        Lay(Me.AcctInfo, Me.AcctAlert, "AcctAlert", 90, 188, 150, 21)
        Lay(Me.AcctInfo, Me.Label12, "Label12", 250, 191, 60, 18, "Source")
        Lay(Me.AcctInfo, Me.AcctSource, "AcctSource", 312, 188, 152, 21)
        Lay(Me.AcctInfo, Me.Label0, "Label0", 480, 191, 100, 18, "Billing")
        Lay(Me.AcctInfo, Me.AcctBilling, "AcctBilling", 584, 188, 192, 21)
        Lay(Me.AcctInfo, Me.Label6, "Label6", 8, 217, 80, 18, "Tuition")
        Lay(Me.AcctInfo, Me.TuitionCalc, "TuitionCalc", 90, 214, 150, 21)
        Lay(Me.AcctInfo, Me.Label56, "Label56", 250, 217, 60, 18, "Fee")
        Lay(Me.AcctInfo, Me.AcctFee, "AcctFee", 312, 214, 152, 21)
        Lay(Me.AcctInfo, Me.AcctFeeAmount, "AcctFeeAmount", 468, 214, 80, 20)
        Me.AcctAlert.DataSource = Me.AcctAlertBindingSource
        Me.AcctAlert.DisplayMember = "Alert"
        Me.AcctAlert.ValueMember = "Color"
        Me.AcctAlert.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AcctSource.DataSource = Me.AcctSourceBindingSource
        Me.AcctSource.DisplayMember = "Source"
        Me.AcctSource.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AcctBilling.DataSource = Me.AcctBillingBindingSource
        Me.AcctBilling.DisplayMember = "AcctBillingName"
        Me.AcctBilling.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TuitionCalc.Items.AddRange(New Object() {"Class", "Table (Student)", "Table (Account)", "Time (Student)", "Time (Account)", "Custom Tuition"})
        Me.TuitionCalc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AcctFee.DataSource = Me.AcctStuFeeBindingSource
        Me.AcctFee.DisplayMember = "FeeDesc"
        Me.AcctFee.ValueMember = "Amount"
        Me.AcctFee.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AcctFeeAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AcctInfo: account and charge buttons
        '
        Lay(Me.AcctInfo, Me.btnAcctPrev, "btnAcctPrev", 8, 244, 92, 26, "< Previous")
        Lay(Me.AcctInfo, Me.btnAcctNext, "btnAcctNext", 104, 244, 92, 26, "Next >")
        Lay(Me.AcctInfo, Me.btnFindAccount, "btnFindAccount", 200, 244, 92, 26, "Find Account")
        Lay(Me.AcctInfo, Me.btnFindStudent, "btnFindStudent", 296, 244, 92, 26, "Find Student")
        Lay(Me.AcctInfo, Me.btnAddAccount, "btnAddAccount", 392, 244, 92, 26, "Add Account")
        Lay(Me.AcctInfo, Me.btnDeleteAccount, "btnDeleteAccount", 488, 244, 92, 26, "Delete Account")
        Lay(Me.AcctInfo, Me.btnViewTransactions, "btnViewTransactions", 584, 244, 92, 26, "Transactions")
        Lay(Me.AcctInfo, Me.btnMainMenu, "btnMainMenu", 680, 244, 92, 26, "Main Menu")
        Lay(Me.AcctInfo, Me.btnEnterPayment1, "btnEnterPayment1", 8, 274, 92, 26, "Payment")
        Lay(Me.AcctInfo, Me.btnEnterCharge1, "btnEnterCharge1", 104, 274, 92, 26, "Charge")
        Lay(Me.AcctInfo, Me.btnRegistrationChg, "btnRegistrationChg", 200, 274, 92, 26, "Registration")
        Lay(Me.AcctInfo, Me.btnTuitionChg, "btnTuitionChg", 296, 274, 92, 26, "Tuition")
        Lay(Me.AcctInfo, Me.btnRecalculateTuition, "btnRecalculateTuition", 392, 274, 92, 26, "Recalc Tuition")
        '
        'PrintFrame
        '
        Lay(Me.AcctInfo, Me.PrintFrame, "PrintFrame", 664, 304, 112, 196, "Print")
        Lay(Me.PrintFrame, Me.btnPrintStmt, "btnPrintStmt", 8, 20, 96, 28, "Statement")
        Lay(Me.PrintFrame, Me.btnPrintConf, "btnPrintConf", 8, 54, 96, 28, "Confirmation")
        Lay(Me.PrintFrame, Me.btnPrintReg, "btnPrintReg", 8, 88, 96, 28, "Registration")
        Lay(Me.PrintFrame, Me.btnPrintCoupon, "btnPrintCoupon", 8, 122, 96, 28, "Coupons")
        Lay(Me.PrintFrame, Me.btnPrintEnvelope, "btnPrintEnvelope", 8, 156, 96, 28, "Envelope")
        '
        'AcctOptionsTab: Students
        '
        Me.StudentGrid.DataSource = Me.StudentBindingSource
        Me.StudentGrid.DisplayLayout.BandsSerializer.Add(GridBand("Student",
            GridColumn("Student", "Student", 170, "Student"), GridColumn("AStatus", "Status", 70), GridColumn("NoClasses", "Classes", 60),
            GridColumn("ClTime", "Time", 60), GridColumn("MTuition", "Tuition", 80, , "#,##0.00"), GridColumn("Delete", "", 60, "Delete"),
            GridColumn("StuID", "", 0), GridColumn("Status", "", 0), GridColumn("TuitionSel", "", 0), GridColumn("ClassTime", "", 0),
            GridColumn("FName", "", 0), GridColumn("LName", "", 0)))
        PlainGrid(Me.StudentGrid)
        Lay(Me.UltraTabPageControl1, Me.StudentGrid, "StudentGrid", 4, 4, 636, 128)
        Lay(Me.UltraTabPageControl1, Me.btnAddStudent, "btnAddStudent", 4, 136, 100, 26, "Add Student")
        Lay(Me.UltraTabPageControl1, Me.Label48, "Label48", 300, 140, 56, 18, "Totals")
        Lay(Me.UltraTabPageControl1, Me.StuClassTotal, "StuClassTotal", 360, 140, 60, 18)
        Lay(Me.UltraTabPageControl1, Me.StuTimeTotal, "StuTimeTotal", 424, 140, 60, 18)
        Lay(Me.UltraTabPageControl1, Me.StuTuitionTotal, "StuTuitionTotal", 488, 140, 80, 18)
        Me.StuTuitionTotal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'AcctOptionsTab: Mail codes (the codes on file can be deleted; the available ones show while adding)
        '
        Me.AcctMCGrid.DataSource = Me.AcctMailBindingSource
        Me.AcctMCGrid.DisplayLayout.BandsSerializer.Add(GridBand("AcctMail",
            GridColumn("MCode", "Code", 60), GridColumn("Description", "Description", 170), GridColumn("Delete", "", 60, "Delete")))
        PlainGrid(Me.AcctMCGrid)
        Me.AvailableMCGrid.DataSource = Me.MailCodeBindingSource
        Me.AvailableMCGrid.DisplayLayout.BandsSerializer.Add(GridBand("MailCode",
            GridColumn("MailCode", "Code", 60), GridColumn("Description", "Description", 175), GridColumn("Add", "", 60, "Add")))
        PlainGrid(Me.AvailableMCGrid)
        Me.AvailableMCGrid.Visible = False
        Lay(Me.UltraTabPageControl2, Me.AcctMCGrid, "AcctMCGrid", 4, 4, 308, 128)
        Lay(Me.UltraTabPageControl2, Me.AvailableMCGrid, "AvailableMCGrid", 324, 4, 316, 128)
        Lay(Me.UltraTabPageControl2, Me.btnGroupAdd, "btnGroupAdd", 4, 136, 90, 26, "Add")
        Lay(Me.UltraTabPageControl2, Me.btnGroupDone, "btnGroupDone", 324, 136, 90, 26, "Done")
        Me.btnGroupDone.Visible = False
        '
        'AcctOptionsTab: Notes
        '
        Lay(Me.UltraTabPageControl3, Me.Notes, "Notes", 4, 4, 636, 128)
        Lay(Me.UltraTabPageControl3, Me.btnInsertDate, "btnInsertDate", 4, 136, 110, 26, "Insert Date")
        Lay(Me.UltraTabPageControl3, Me.btnPrintNotes, "btnPrintNotes", 120, 136, 110, 26, "Print Notes")
        Me.Notes.Multiline = True
        Me.Notes.AcceptsReturn = True
        Me.Notes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Notes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "Notes", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        '
        'AcctOptionsTab: Emergency contacts (names bound; phones filled and saved by Load and SaveAccount)
        '
        Lay(Me.UltraTabPageControl4, Me.Label20, "Label20", 8, 4, 280, 18, "Emergency Contact")
        Lay(Me.UltraTabPageControl4, Me.Label21, "Label21", 296, 4, 120, 18, "Phone")
        Lay(Me.UltraTabPageControl4, Me.E1Name, "E1Name", 8, 24, 280, 20)
        Lay(Me.UltraTabPageControl4, Me.E1Phone, "E1Phone", 296, 24, 120, 20)
        Lay(Me.UltraTabPageControl4, Me.E2Name, "E2Name", 8, 50, 280, 20)
        Lay(Me.UltraTabPageControl4, Me.E2Phone, "E2Phone", 296, 50, 120, 20)
        Lay(Me.UltraTabPageControl4, Me.E3Name, "E3Name", 8, 76, 280, 20)
        Lay(Me.UltraTabPageControl4, Me.E3Phone, "E3Phone", 296, 76, 120, 20)
        Lay(Me.UltraTabPageControl4, Me.E4Name, "E4Name", 8, 102, 280, 20)
        Lay(Me.UltraTabPageControl4, Me.E4Phone, "E4Phone", 296, 102, 120, 20)
        Me.E1Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "E1Name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.E2Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "E2Name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.E3Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "E3Name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.E4Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "E4Name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        '
        'AcctOptionsTab: Custom tuition (CT01..CT12 are January..December)
        '
        Me.CustomTuition.Dock = System.Windows.Forms.DockStyle.Fill
        Lay(Me.UltraTabPageControl5, Me.CustomTuition, "CustomTuition", 0, 0, 644, 168)
        Dim MonthCaption() As System.Windows.Forms.Label = {Me.Label57, Me.Label58, Me.Label59, Me.Label60, Me.Label61, Me.Label62, Me.Label63, Me.Label64, Me.Label65, Me.Label66, Me.Label50, Me.Label52}
        Dim MonthAmount() As System.Windows.Forms.TextBox = {Me.CT01, Me.CT02, Me.CT03, Me.CT04, Me.CT05, Me.CT06, Me.CT07, Me.CT08, Me.CT09, Me.CT10, Me.CT11, Me.CT12}
        Dim MonthCaptionName() As String = {"Label57", "Label58", "Label59", "Label60", "Label61", "Label62", "Label63", "Label64", "Label65", "Label66", "Label50", "Label52"}
        For m As Integer = 0 To 11
            Lay(Me.CustomTuition, MonthCaption(m), MonthCaptionName(m), 4 + m * 52, 2, 50, 16, System.Globalization.DateTimeFormatInfo.InvariantInfo.AbbreviatedMonthNames(m))
            Lay(Me.CustomTuition, MonthAmount(m), "CT" & (m + 1).ToString("00"), 4 + m * 52, 20, 50, 20)
            MonthAmount(m).TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Next
        Lay(Me.CustomTuition, Me.Label49, "Label49", 4, 51, 50, 18, "Total")
        Lay(Me.CustomTuition, Me.CTuition, "CTuition", 56, 48, 80, 20)
        Lay(Me.CustomTuition, Me.btnCTClear, "btnCTClear", 540, 46, 92, 26, "Clear")
        Me.CTuition.ReadOnly = True
        Me.CTuition.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Lay(Me.CustomTuition, Me.Label2, "Label2", 4, 80, 90, 16, "Annual Tuition")
        Lay(Me.CustomTuition, Me.Label5, "Label5", 100, 80, 90, 16, "Discount")
        Lay(Me.CustomTuition, Me.Label18, "Label18", 196, 80, 90, 16, "Disc. Amount")
        Lay(Me.CustomTuition, Me.Label22, "Label22", 292, 80, 90, 16, "Net Tuition")
        Lay(Me.CustomTuition, Me.Label23, "Label23", 388, 80, 90, 16, "Starting Month")
        Lay(Me.CustomTuition, Me.Label24, "Label24", 484, 80, 72, 16, "Payments")
        Lay(Me.CustomTuition, Me.Label25, "Label25", 560, 80, 72, 16, "Every (mo.)")
        Lay(Me.CustomTuition, Me.AnnualTuition, "AnnualTuition", 4, 98, 90, 20)
        Lay(Me.CustomTuition, Me.DiscountType, "DiscountType", 100, 98, 90, 21)
        Lay(Me.CustomTuition, Me.DiscountAmount, "DiscountAmount", 196, 98, 90, 20)
        Lay(Me.CustomTuition, Me.NetTuition, "NetTuition", 292, 98, 90, 20)
        Lay(Me.CustomTuition, Me.StartingMonth, "StartingMonth", 388, 98, 90, 21)
        Lay(Me.CustomTuition, Me.NoofPayments, "NoofPayments", 484, 98, 70, 21)
        Lay(Me.CustomTuition, Me.PaymentInterval, "PaymentInterval", 560, 98, 70, 21)
        Lay(Me.CustomTuition, Me.btnCTDistribute, "btnCTDistribute", 4, 128, 120, 26, "Distribute")
        Me.DiscountType.Items.AddRange(New Object() {"Percent", "Amount"})
        Me.StartingMonth.Items.AddRange(New Object() {"January", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December"})
        Me.NoofPayments.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.PaymentInterval.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.DiscountType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StartingMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NoofPayments.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PaymentInterval.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AnnualTuition.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DiscountAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NetTuition.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AcctOptionsTab: Card on file (the number box and the name parts show while a new card is entered)
        '
        Lay(Me.UltraTabPageControl6, Me.Label28, "Label28", 4, 7, 70, 18, "Card")
        Lay(Me.UltraTabPageControl6, Me.CCCard, "CCCard", 76, 7, 80, 18)
        Lay(Me.UltraTabPageControl6, Me.Label29, "Label29", 160, 7, 60, 18, "Number")
        Lay(Me.UltraTabPageControl6, Me.CCCardNo, "CCCardNo", 222, 4, 170, 20)
        Lay(Me.UltraTabPageControl6, Me.CCTrail, "CCTrail", 222, 4, 170, 20)
        Lay(Me.UltraTabPageControl6, Me.Label30, "Label30", 400, 7, 34, 18, "Exp.")
        Lay(Me.UltraTabPageControl6, Me.CCMonth, "CCMonth", 436, 4, 50, 21)
        Lay(Me.UltraTabPageControl6, Me.CCYear, "CCYear", 490, 4, 50, 21)
        Lay(Me.UltraTabPageControl6, Me.Label31, "Label31", 546, 7, 36, 18, "CVV")
        Lay(Me.UltraTabPageControl6, Me.CCCVV, "CCCVV", 584, 4, 50, 20)
        Lay(Me.UltraTabPageControl6, Me.Label32, "Label32", 4, 35, 70, 18, "Name")
        Lay(Me.UltraTabPageControl6, Me.CCName, "CCName", 76, 32, 316, 20)
        Lay(Me.UltraTabPageControl6, Me.CCFName, "CCFName", 76, 32, 140, 20)
        Lay(Me.UltraTabPageControl6, Me.CCLName, "CCLName", 220, 32, 172, 20)
        Lay(Me.UltraTabPageControl6, Me.Label33, "Label33", 4, 63, 70, 18, "Address")
        Lay(Me.UltraTabPageControl6, Me.CCAddress, "CCAddress", 76, 60, 316, 20)
        Lay(Me.UltraTabPageControl6, Me.Label34, "Label34", 4, 91, 70, 18, "City, St, Zip")
        Lay(Me.UltraTabPageControl6, Me.CCCity, "CCCity", 76, 88, 170, 20)
        Lay(Me.UltraTabPageControl6, Me.CCState, "CCState", 250, 88, 40, 20)
        Lay(Me.UltraTabPageControl6, Me.CCZip, "CCZip", 294, 88, 98, 20)
        Lay(Me.UltraTabPageControl6, Me.Label35, "Label35", 400, 35, 76, 18, "Monthly")
        Lay(Me.UltraTabPageControl6, Me.CCRecurr, "CCRecurr", 478, 32, 90, 21)
        Lay(Me.UltraTabPageControl6, Me.Label36, "Label36", 400, 63, 76, 18, "Charge Day")
        Lay(Me.UltraTabPageControl6, Me.CCRDate, "CCRDate", 478, 60, 60, 21)
        Lay(Me.UltraTabPageControl6, Me.btnCardNew, "btnCardNew", 4, 120, 90, 26, "New Card")
        Lay(Me.UltraTabPageControl6, Me.btnCardSave, "btnCardSave", 100, 120, 90, 26, "Save")
        Lay(Me.UltraTabPageControl6, Me.btnCardCancel, "btnCardCancel", 196, 120, 90, 26, "Cancel")
        Lay(Me.UltraTabPageControl6, Me.btnCardClear, "btnCardClear", 292, 120, 90, 26, "Clear Card")
        Me.CCTrail.ReadOnly = True
        Me.CCName.ReadOnly = True
        Me.CCMonth.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12"})
        Me.CCMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CCRecurr.Items.AddRange(New Object() {"No", "Monthly"})
        Me.CCRecurr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CCRDate.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.CCRDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'AcctOptionsTab (tab keys as the code selects them)
        '
        Dim TabStudents As New UltraTab With {.Key = "Students", .Text = "Students", .TabPage = Me.UltraTabPageControl1}
        Dim TabMailCodes As New UltraTab With {.Key = "MailCodes", .Text = "Mail Codes", .TabPage = Me.UltraTabPageControl2}
        Dim TabNotes As New UltraTab With {.Key = "Notes", .Text = "Notes", .TabPage = Me.UltraTabPageControl3}
        Dim TabEmergency As New UltraTab With {.Key = "Emergency", .Text = "Emergency", .TabPage = Me.UltraTabPageControl4}
        Dim TabCustom As New UltraTab With {.Key = "Custom", .Text = "Custom Tuition", .TabPage = Me.UltraTabPageControl5}
        Dim TabCCard As New UltraTab With {.Key = "CCard", .Text = "Card on File", .TabPage = Me.UltraTabPageControl6}
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl5.Name = "UltraTabPageControl5"
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.AcctOptionsTab.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.AcctOptionsTab.Controls.Add(Me.UltraTabPageControl1)
        Me.AcctOptionsTab.Controls.Add(Me.UltraTabPageControl2)
        Me.AcctOptionsTab.Controls.Add(Me.UltraTabPageControl3)
        Me.AcctOptionsTab.Controls.Add(Me.UltraTabPageControl4)
        Me.AcctOptionsTab.Controls.Add(Me.UltraTabPageControl5)
        Me.AcctOptionsTab.Controls.Add(Me.UltraTabPageControl6)
        Me.AcctOptionsTab.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.AcctOptionsTab.Tabs.AddRange(New UltraTab() {TabStudents, TabMailCodes, TabNotes, TabEmergency, TabCustom, TabCCard})
        Lay(Me.AcctInfo, Me.AcctOptionsTab, "AcctOptionsTab", 8, 304, 652, 196)
        '
        'AcctTrans: account header, transaction grid and buttons
        '
        Lay(Me.AcctTrans, Me.Label51, "Label51", 4, 7, 50, 18, "Name")
        Lay(Me.AcctTrans, Me.TAcctName, "TAcctName", 56, 7, 220, 18)
        Lay(Me.AcctTrans, Me.Label53, "Label53", 284, 7, 60, 18, "Acct No.")
        Lay(Me.AcctTrans, Me.TAcctNo, "TAcctNo", 346, 7, 70, 18)
        Lay(Me.AcctTrans, Me.Label54, "Label54", 420, 7, 76, 18, "Registered")
        Lay(Me.AcctTrans, Me.TAcctDate, "TAcctDate", 498, 7, 90, 18)
        Lay(Me.AcctTrans, Me.Label55, "Label55", 592, 7, 50, 18, "Status")
        Lay(Me.AcctTrans, Me.TAcctStat, "TAcctStat", 644, 7, 80, 18)
        Lay(Me.AcctTrans, Me.Labe52, "Labe52", 4, 29, 50, 18, "Balance")
        Lay(Me.AcctTrans, Me.TAcctBalance, "TAcctBalance", 56, 29, 90, 18)
        Me.TransGrid.DataSource = Me.AcctTransBindingSource
        Me.TransGrid.DisplayLayout.BandsSerializer.Add(GridBand("AcctTrans",
            GridColumn("TDate", "Date", 80, , "d"), GridColumn("TType", "Type", 50), GridColumn("TDesc", "Description", 220),
            GridColumn("RefNo", "Ref No.", 70), GridColumn("Amount", "Amount", 80, , "#,##0.00"), GridColumn("Balance", "Balance", 80, , "#,##0.00"),
            GridColumn("TID", "TID", 60), GridColumn("Apply", "", 60, "Apply"), GridColumn("Unapply", "", 60, "Unapply"), GridColumn("Delete", "", 60, "Delete"),
            GridColumn("Status", "", 0), GridColumn("GLNo", "", 0), GridColumn("ChkNo", "", 0), GridColumn("STax1", "", 0), GridColumn("STax2", "", 0),
            GridColumn("CCRecNo", "", 0), GridColumn("POSTrans", "", 0), GridColumn("POSInv", "", 0), GridColumn("CCard", "", 0),
            GridColumn("CCDate", "", 0), GridColumn("EVOTransID", "", 0)))
        PlainGrid(Me.TransGrid)
        With Me.TransGrid.DisplayLayout.Bands(0).Columns("TDesc")
            .CellActivation = Activation.AllowEdit
            .CellClickAction = CellClickAction.Edit
        End With
        Lay(Me.AcctTrans, Me.TransGrid, "TransGrid", 4, 52, 768, 330)
        Lay(Me.AcctTrans, Me.chkDisplayDeleted, "chkDisplayDeleted", 4, 386, 200, 22, "Display Deleted Transactions")
        Lay(Me.AcctTrans, Me.Label37, "Label37", 560, 389, 80, 18, "Balance")
        Lay(Me.AcctTrans, Me.TransBalance, "TransBalance", 642, 389, 130, 18)
        Me.TransBalance.TextAlign = System.Drawing.ContentAlignment.TopRight
        Lay(Me.AcctTrans, Me.btnEnterPayment, "btnEnterPayment", 4, 414, 92, 26, "Payment")
        Lay(Me.AcctTrans, Me.btnEnterCharge, "btnEnterCharge", 100, 414, 92, 26, "Charge")
        Lay(Me.AcctTrans, Me.btnEnterCredit, "btnEnterCredit", 196, 414, 92, 26, "Credit")
        Lay(Me.AcctTrans, Me.btnEnterRefund, "btnEnterRefund", 292, 414, 92, 26, "Refund")
        Lay(Me.AcctTrans, Me.btnPrintTrans, "btnPrintTrans", 388, 414, 92, 26, "Print Trans.")
        Lay(Me.AcctTrans, Me.btnPrintRecpt, "btnPrintRecpt", 484, 414, 92, 26, "Receipt")
        Lay(Me.AcctTrans, Me.btnPrintStmt1, "btnPrintStmt1", 580, 414, 92, 26, "Statement")
        Lay(Me.AcctTrans, Me.btnAcctNote, "btnAcctNote", 676, 414, 92, 26, "Note")
        Lay(Me.AcctTrans, Me.btnAcctPrev1, "btnAcctPrev1", 4, 446, 92, 26, "< Previous")
        Lay(Me.AcctTrans, Me.btnAcctNext1, "btnAcctNext1", 100, 446, 92, 26, "Next >")
        Lay(Me.AcctTrans, Me.btnFindAccount1, "btnFindAccount1", 196, 446, 92, 26, "Find Account")
        Lay(Me.AcctTrans, Me.btnAccountScreen, "btnAccountScreen", 580, 446, 92, 26, "Account")
        Lay(Me.AcctTrans, Me.btnMainMenu1, "btnMainMenu1", 676, 446, 92, 26, "Main Menu")
        '
        'AcctTab (pages named as the code looks them up)
        '
        Me.AcctInfo.Name = "AcctInfo"
        Me.AcctInfo.Text = "Account"
        Me.AcctTrans.Name = "AcctTrans"
        Me.AcctTrans.Text = "Transactions"
        Me.AcctTab.Controls.Add(Me.AcctInfo)
        Me.AcctTab.Controls.Add(Me.AcctTrans)
        Me.AcctTab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AcctTab.Name = "AcctTab"
        Me.AcctTab.SelectedIndex = 0
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SchSession, Me.SchUserName, Me.SchDate, Me.SchTime})
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.SizingGrip = False
        Me.SchSession.Name = "SchSession"
        Me.SchSession.Spring = True
        Me.SchUserName.Name = "SchUserName"
        Me.SchUserName.Spring = True
        Me.SchDate.Name = "SchDate"
        Me.SchTime.Name = "SchTime"
        '
        'Account
        '
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.AcctTab)
        Me.Controls.Add(Me.StatusStrip1)
        Me.MaximizeBox = False
        Me.Name = "Account"
        Me.Text = "Account"
        CType(Me.DB_Account, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StudentGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcctMCGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AvailableMCGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcctOptionsTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AcctTab.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    ''' <summary>Names and places a control on its parent, with its caption if it has one.</summary>
    Private Shared Sub Lay(ByVal parent As System.Windows.Forms.Control, ByVal ctl As System.Windows.Forms.Control, ByVal name As String,
                           ByVal x As Integer, ByVal y As Integer, ByVal width As Integer, ByVal height As Integer, Optional ByVal text As String = Nothing)
        ctl.Name = name
        ctl.SetBounds(x, y, width, height)
        If text IsNot Nothing Then ctl.Text = text
        ctl.TabIndex = parent.Controls.Count
        parent.Controls.Add(ctl)
    End Sub

    Private Shared Function GridBand(ByVal key As String, ByVal ParamArray columns() As UltraGridColumn) As UltraGridBand
        Dim band As New UltraGridBand(key, -1)
        band.Columns.AddRange(columns)
        Return band
    End Function

    ''' <summary>A read-only column; width 0 hides it, and a button text makes it a cell button column.</summary>
    Private Shared Function GridColumn(ByVal key As String, ByVal caption As String, ByVal width As Integer,
                                       Optional ByVal button As String = Nothing, Optional ByVal format As String = Nothing) As UltraGridColumn
        Dim col As New UltraGridColumn(key)
        col.Header.Caption = caption
        col.Width = width
        col.Hidden = (width = 0)
        col.CellActivation = Activation.NoEdit
        col.CellClickAction = CellClickAction.RowSelect
        col.Format = format
        If button IsNot Nothing Then
            col.Style = ColumnStyle.Button
            col.ButtonDisplayStyle = ButtonDisplayStyle.Always
            col.NullText = button
        End If
        Return col
    End Function

    Private Shared Sub PlainGrid(ByVal grid As UltraGrid)
        grid.DisplayLayout.AutoFitStyle = AutoFitStyle.ResizeAllColumns
        grid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        grid.DisplayLayout.Override.SelectTypeRow = SelectType.[Single]
    End Sub

End Class
