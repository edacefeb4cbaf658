<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProcessCCards
    Inherits System.Windows.Forms.Form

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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Account_Band_0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Account", -1)
        Dim AcctID As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AcctID")
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AcctName As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AcctName", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim BillingFreq As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("BillingFreq")
        Dim TuitionSel As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TuitionSel")
        Dim MTuition As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MTuition")
        Dim AccountFeeAmount As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AccountFeeAmount")
        Dim CT01 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT01")
        Dim CT02 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT02")
        Dim CT03 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT03")
        Dim CT04 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT04")
        Dim CT05 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT05")
        Dim CT06 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT06")
        Dim CT07 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT07")
        Dim CT08 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT08")
        Dim CT09 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT09")
        Dim CT10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT10")
        Dim CT11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT11")
        Dim CT12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT12")
        Dim CTuition As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CTuition")
        Dim CCMonthly As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CCMonthly")
        Dim CCDate As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CCDate")
        Dim CCConsentID As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CCConsentID")
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim CCTrail As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CCTrail")
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim CCExpire As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CCExpire")
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EMail As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EMail")
        Dim LName As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LName")
        Dim FName As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FName")
        Dim CCToken As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CCToken")
        Dim Apply As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Amount", 0)
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Status As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Status", 1)
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PmtID As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PmtID", 2)
        Dim CardNo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CardNo", 3)
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProcessCCards))
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.btnProcess = New System.Windows.Forms.Button()
        Me.btnMainMenu = New System.Windows.Forms.Button()
        Me.FDate = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PmtDesc = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ChgTypeList = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnClearAccts = New System.Windows.Forms.Button()
        Me.TotalAmt = New System.Windows.Forms.TextBox()
        Me.Processing = New System.Windows.Forms.Label()
        Me.TDate = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.AccountsProcessed = New System.Windows.Forms.Label()
        Me.AccountsTotal = New System.Windows.Forms.Label()
        Me.CCDateList = New System.Windows.Forms.ComboBox()
        Me.AccountGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.AccountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_Post = New SolsaDex.DB_Post()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.btnEmailReceipts = New System.Windows.Forms.Button()
        Me.btnPrintAll = New System.Windows.Forms.Button()
        Me.btnPrintApproved = New System.Windows.Forms.Button()
        Me.btnPrintDeclined = New System.Windows.Forms.Button()
        Me.RecurringBilling = New System.Windows.Forms.ComboBox()
        Me.lblLoading = New System.Windows.Forms.Label()
        Me.AccountTableAdapter = New SolsaDex.DB_PostTableAdapters.AccountTableAdapter()
        Me.ChgCodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ChgCodeTableAdapter = New SolsaDex.DB_PostTableAdapters.ChgCodeTableAdapter()
        CType(Me.AccountGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_Post, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChgCodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'btnProcess
        '
        Me.btnProcess.Enabled = False
        Me.btnProcess.Location = New System.Drawing.Point(544, 504)
        Me.btnProcess.Name = "btnProcess"
        Me.btnProcess.Size = New System.Drawing.Size(208, 24)
        Me.btnProcess.TabIndex = 20
        Me.btnProcess.TabStop = False
        Me.btnProcess.Text = "Process Credit Card Payments"
        Me.btnProcess.UseVisualStyleBackColor = True
        '
        'btnMainMenu
        '
        Me.btnMainMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnMainMenu.Location = New System.Drawing.Point(688, 536)
        Me.btnMainMenu.Name = "btnMainMenu"
        Me.btnMainMenu.Size = New System.Drawing.Size(88, 24)
        Me.btnMainMenu.TabIndex = 26
        Me.btnMainMenu.TabStop = False
        Me.btnMainMenu.Text = "Main Menu"
        Me.btnMainMenu.UseVisualStyleBackColor = False
        '
        'FDate
        '
        Me.FDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FDate.Location = New System.Drawing.Point(296, 488)
        Me.FDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.FDate.Name = "FDate"
        Me.FDate.Size = New System.Drawing.Size(96, 23)
        Me.FDate.TabIndex = 17
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(264, 464)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(248, 24)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Include Open Charges"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(272, 408)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(256, 24)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Payment Description"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(336, 384)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 24)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Total"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PmtDesc
        '
        Me.PmtDesc.Location = New System.Drawing.Point(272, 432)
        Me.PmtDesc.MaxLength = 25
        Me.PmtDesc.Name = "PmtDesc"
        Me.PmtDesc.Size = New System.Drawing.Size(256, 23)
        Me.PmtDesc.TabIndex = 13
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(32, 408)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(152, 24)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Select Charge Type"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ChgTypeList
        '
        Me.ChgTypeList.DisplayMember = "Kind"
        Me.ChgTypeList.FormattingEnabled = True
        Me.ChgTypeList.Items.AddRange(New Object() {"All", "Registration", "Tuition", "Late Fees", "Costume", "Miscellaneous", "Point of Sale"})
        Me.ChgTypeList.Location = New System.Drawing.Point(32, 432)
        Me.ChgTypeList.Name = "ChgTypeList"
        Me.ChgTypeList.Size = New System.Drawing.Size(216, 24)
        Me.ChgTypeList.TabIndex = 0
        Me.ChgTypeList.ValueMember = "Kind"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(32, 488)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(152, 24)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Recurring Billing Date"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnClearAccts
        '
        Me.btnClearAccts.Location = New System.Drawing.Point(32, 384)
        Me.btnClearAccts.Name = "btnClearAccts"
        Me.btnClearAccts.Size = New System.Drawing.Size(300, 24)
        Me.btnClearAccts.TabIndex = 11
        Me.btnClearAccts.TabStop = False
        Me.btnClearAccts.Text = "Clear Accounts with Zero Payment Amounts"
        Me.btnClearAccts.UseVisualStyleBackColor = True
        '
        'TotalAmt
        '
        Me.TotalAmt.Location = New System.Drawing.Point(384, 384)
        Me.TotalAmt.MaxLength = 9
        Me.TotalAmt.Name = "TotalAmt"
        Me.TotalAmt.ReadOnly = True
        Me.TotalAmt.Size = New System.Drawing.Size(100, 23)
        Me.TotalAmt.TabIndex = 2
        Me.TotalAmt.Text = "0.00"
        Me.TotalAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Processing
        '
        Me.Processing.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Processing.ForeColor = System.Drawing.Color.Green
        Me.Processing.Location = New System.Drawing.Point(544, 472)
        Me.Processing.Name = "Processing"
        Me.Processing.Size = New System.Drawing.Size(200, 24)
        Me.Processing.TabIndex = 9
        Me.Processing.Text = "Processing .  .  ."
        Me.Processing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Processing.Visible = False
        '
        'TDate
        '
        Me.TDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.TDate.Location = New System.Drawing.Point(424, 488)
        Me.TDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.TDate.Name = "TDate"
        Me.TDate.Size = New System.Drawing.Size(96, 23)
        Me.TDate.TabIndex = 19
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(256, 488)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 17)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "From"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(400, 488)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(25, 17)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "To"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AccountsProcessed
        '
        Me.AccountsProcessed.Location = New System.Drawing.Point(528, 416)
        Me.AccountsProcessed.Name = "AccountsProcessed"
        Me.AccountsProcessed.Size = New System.Drawing.Size(128, 24)
        Me.AccountsProcessed.TabIndex = 5
        Me.AccountsProcessed.Text = "Processed 0"
        Me.AccountsProcessed.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AccountsTotal
        '
        Me.AccountsTotal.Location = New System.Drawing.Point(656, 416)
        Me.AccountsTotal.Name = "AccountsTotal"
        Me.AccountsTotal.Size = New System.Drawing.Size(112, 24)
        Me.AccountsTotal.TabIndex = 6
        Me.AccountsTotal.Text = " of xxx Accounts"
        Me.AccountsTotal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CCDateList
        '
        Me.CCDateList.DisplayMember = "Kind"
        Me.CCDateList.FormattingEnabled = True
        Me.CCDateList.Location = New System.Drawing.Point(184, 488)
        Me.CCDateList.Name = "CCDateList"
        Me.CCDateList.Size = New System.Drawing.Size(64, 24)
        Me.CCDateList.TabIndex = 15
        Me.CCDateList.TabStop = False
        Me.CCDateList.ValueMember = "Kind"
        '
        'AccountGrid
        '
        Me.AccountGrid.DataSource = Me.AccountBindingSource
        Appearance39.BackColor = System.Drawing.SystemColors.Window
        Appearance39.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.AccountGrid.DisplayLayout.Appearance = Appearance39
        Me.AccountGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        AcctID.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance31.TextHAlignAsString = "Center"
        AcctID.CellAppearance = Appearance31
        AcctID.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance32.TextHAlignAsString = "Center"
        AcctID.Header.Appearance = Appearance32
        AcctID.Header.VisiblePosition = 3
        AcctID.Hidden = True
        AcctID.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        AcctID.TabStop = False
        AcctID.Width = 67
        AcctName.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        AcctName.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance36.TextHAlignAsString = "Center"
        AcctName.Header.Appearance = Appearance36
        AcctName.Header.Caption = "Account Name"
        AcctName.Header.VisiblePosition = 0
        AcctName.TabStop = False
        AcctName.Width = 225
        BillingFreq.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        BillingFreq.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        BillingFreq.Header.VisiblePosition = 1
        BillingFreq.Hidden = True
        BillingFreq.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        BillingFreq.TabStop = False
        BillingFreq.Width = 14
        TuitionSel.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        TuitionSel.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        TuitionSel.Header.VisiblePosition = 2
        TuitionSel.Hidden = True
        TuitionSel.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        TuitionSel.TabStop = False
        TuitionSel.Width = 14
        MTuition.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        MTuition.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        MTuition.Header.VisiblePosition = 4
        MTuition.Hidden = True
        MTuition.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        MTuition.TabStop = False
        MTuition.Width = 19
        AccountFeeAmount.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        AccountFeeAmount.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        AccountFeeAmount.Header.VisiblePosition = 5
        AccountFeeAmount.Hidden = True
        AccountFeeAmount.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        AccountFeeAmount.TabStop = False
        AccountFeeAmount.Width = 28
        CT01.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        CT01.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        CT01.Header.VisiblePosition = 6
        CT01.Hidden = True
        CT01.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        CT01.TabStop = False
        CT01.Width = 19
        CT02.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        CT02.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        CT02.Header.VisiblePosition = 7
        CT02.Hidden = True
        CT02.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        CT02.TabStop = False
        CT02.Width = 19
        CT03.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        CT03.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        CT03.Header.VisiblePosition = 8
        CT03.Hidden = True
        CT03.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        CT03.TabStop = False
        CT03.Width = 19
        CT04.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        CT04.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        CT04.Header.VisiblePosition = 9
        CT04.Hidden = True
        CT04.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        CT04.TabStop = False
        CT04.Width = 19
        CT05.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        CT05.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        CT05.Header.VisiblePosition = 10
        CT05.Hidden = True
        CT05.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        CT05.TabStop = False
        CT05.Width = 19
        CT06.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        CT06.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        CT06.Header.VisiblePosition = 11
        CT06.Hidden = True
        CT06.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        CT06.TabStop = False
        CT06.Width = 19
        CT07.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        CT07.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        CT07.Header.VisiblePosition = 12
        CT07.Hidden = True
        CT07.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        CT07.TabStop = False
        CT07.Width = 19
        CT08.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        CT08.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        CT08.Header.VisiblePosition = 13
        CT08.Hidden = True
        CT08.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        CT08.TabStop = False
        CT08.Width = 19
        CT09.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        CT09.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        CT09.Header.VisiblePosition = 14
        CT09.Hidden = True
        CT09.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        CT09.TabStop = False
        CT09.Width = 19
        CT10.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        CT10.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        CT10.Header.VisiblePosition = 15
        CT10.Hidden = True
        CT10.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        CT10.TabStop = False
        CT10.Width = 19
        CT11.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        CT11.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        CT11.Header.VisiblePosition = 16
        CT11.Hidden = True
        CT11.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        CT11.TabStop = False
        CT11.Width = 19
        CT12.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        CT12.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        CT12.Header.VisiblePosition = 17
        CT12.Hidden = True
        CT12.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        CT12.TabStop = False
        CT12.Width = 19
        CTuition.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        CTuition.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        CTuition.Header.VisiblePosition = 18
        CTuition.Hidden = True
        CTuition.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        CTuition.TabStop = False
        CTuition.Width = 19
        CCMonthly.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        CCMonthly.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        CCMonthly.Header.VisiblePosition = 19
        CCMonthly.Hidden = True
        CCMonthly.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        CCMonthly.TabStop = False
        CCMonthly.Width = 68
        CCDate.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        CCDate.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        CCDate.Header.VisiblePosition = 20
        CCDate.Hidden = True
        CCDate.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        CCDate.TabStop = False
        CCDate.Width = 54
        CCConsentID.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        CCConsentID.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance38.TextHAlignAsString = "Center"
        CCConsentID.Header.Appearance = Appearance38
        CCConsentID.Header.Caption = "Consent"
        CCConsentID.Header.VisiblePosition = 21
        CCConsentID.Hidden = True
        CCConsentID.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        CCConsentID.TabStop = False
        CCConsentID.Width = 40
        CCTrail.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance35.TextHAlignAsString = "Center"
        CCTrail.CellAppearance = Appearance35
        CCTrail.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance34.TextHAlignAsString = "Center"
        CCTrail.Header.Appearance = Appearance34
        CCTrail.Header.VisiblePosition = 22
        CCTrail.Hidden = True
        CCTrail.MaxLength = 12
        CCTrail.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        CCTrail.TabStop = False
        CCTrail.Width = 76
        CCExpire.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance37.TextHAlignAsString = "Center"
        CCExpire.CellAppearance = Appearance37
        CCExpire.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance40.TextHAlignAsString = "Center"
        CCExpire.Header.Appearance = Appearance40
        CCExpire.Header.Caption = "Exp Date"
        CCExpire.Header.VisiblePosition = 24
        CCExpire.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        CCExpire.TabStop = False
        CCExpire.Width = 72
        EMail.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        EMail.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        EMail.Header.VisiblePosition = 31
        EMail.Hidden = True
        EMail.TabStop = False
        LName.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        LName.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        LName.Header.VisiblePosition = 25
        LName.Hidden = True
        LName.TabStop = False
        FName.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        FName.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        FName.Header.VisiblePosition = 26
        FName.Hidden = True
        FName.TabStop = False
        CCToken.Header.VisiblePosition = 27
        CCToken.Hidden = True
        CCToken.Width = 101
        Appearance33.TextHAlignAsString = "Right"
        Apply.CellAppearance = Appearance33
        Apply.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Apply.DataType = GetType(Decimal)
        Apply.DefaultCellValue = New Decimal(New Integer() {0, 0, 0, 0})
        Apply.Format = "#,##0.00"
        Appearance41.TextHAlignAsString = "Center"
        Apply.Header.Appearance = Appearance41
        Apply.Header.VisiblePosition = 28
        Apply.NullText = "0.00"
        Apply.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Apply.Width = 72
        Status.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Status.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance42.TextHAlignAsString = "Center"
        Status.Header.Appearance = Appearance42
        Status.Header.VisiblePosition = 29
        Status.Nullable = Infragistics.Win.UltraWinGrid.Nullable.EmptyString
        Status.NullText = ""
        Status.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Status.TabStop = False
        Status.Width = 252
        PmtID.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        PmtID.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        PmtID.Header.VisiblePosition = 30
        PmtID.Hidden = True
        PmtID.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        PmtID.TabStop = False
        PmtID.Width = 40
        CardNo.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance44.TextHAlignAsString = "Center"
        CardNo.CellAppearance = Appearance44
        CardNo.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance43.TextHAlignAsString = "Center"
        CardNo.Header.Appearance = Appearance43
        CardNo.Header.Caption = "Card No."
        CardNo.Header.VisiblePosition = 23
        CardNo.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        CardNo.TabStop = False
        CardNo.Width = 80
        Account_Band_0.Columns.AddRange(New Object() {AcctID, AcctName, BillingFreq, TuitionSel, MTuition, AccountFeeAmount, CT01, CT02, CT03, CT04, CT05, CT06, CT07, CT08, CT09, CT10, CT11, CT12, CTuition, CCMonthly, CCDate, CCConsentID, CCTrail, CCExpire, EMail, LName, FName, CCToken, Apply, Status, PmtID, CardNo})
        Me.AccountGrid.DisplayLayout.BandsSerializer.Add(Account_Band_0)
        Me.AccountGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AccountGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.AccountGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance46.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance46.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance46.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance46.BorderColor = System.Drawing.SystemColors.Window
        Me.AccountGrid.DisplayLayout.GroupByBox.Appearance = Appearance46
        Appearance47.ForeColor = System.Drawing.SystemColors.GrayText
        Me.AccountGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance47
        Me.AccountGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AccountGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance48.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance48.BackColor2 = System.Drawing.SystemColors.Control
        Appearance48.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance48.ForeColor = System.Drawing.SystemColors.GrayText
        Me.AccountGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance48
        Me.AccountGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.AccountGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance49.BackColor = System.Drawing.SystemColors.Window
        Appearance49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AccountGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance49
        Appearance50.BackColor = System.Drawing.SystemColors.Highlight
        Appearance50.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.AccountGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance50
        Me.AccountGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.AccountGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.AccountGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.AccountGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance51.BackColor = System.Drawing.SystemColors.Window
        Me.AccountGrid.DisplayLayout.Override.CardAreaAppearance = Appearance51
        Appearance52.BorderColor = System.Drawing.Color.Silver
        Appearance52.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.AccountGrid.DisplayLayout.Override.CellAppearance = Appearance52
        Me.AccountGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.AccountGrid.DisplayLayout.Override.CellPadding = 0
        Appearance53.BackColor = System.Drawing.SystemColors.Control
        Appearance53.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance53.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance53.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance53.BorderColor = System.Drawing.SystemColors.Window
        Me.AccountGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance53
        Appearance54.TextHAlignAsString = "Left"
        Me.AccountGrid.DisplayLayout.Override.HeaderAppearance = Appearance54
        Me.AccountGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.AccountGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance55.BackColor = System.Drawing.SystemColors.Window
        Appearance55.BorderColor = System.Drawing.Color.Silver
        Me.AccountGrid.DisplayLayout.Override.RowAppearance = Appearance55
        Me.AccountGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance45.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AccountGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance45
        Me.AccountGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.AccountGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.AccountGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.AccountGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.AccountGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountGrid.Location = New System.Drawing.Point(32, 8)
        Me.AccountGrid.Name = "AccountGrid"
        Me.AccountGrid.Size = New System.Drawing.Size(720, 376)
        Me.AccountGrid.TabIndex = 0
        Me.AccountGrid.Text = "Account List"
        '
        'AccountBindingSource
        '
        Me.AccountBindingSource.DataMember = "Account"
        Me.AccountBindingSource.DataSource = Me.DB_Post
        '
        'DB_Post
        '
        Me.DB_Post.DataSetName = "DB_Post"
        Me.DB_Post.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(544, 448)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(200, 24)
        Me.ProgressBar.TabIndex = 14
        Me.ProgressBar.Visible = False
        '
        'btnEmailReceipts
        '
        Me.btnEmailReceipts.Enabled = False
        Me.btnEmailReceipts.Location = New System.Drawing.Point(528, 536)
        Me.btnEmailReceipts.Name = "btnEmailReceipts"
        Me.btnEmailReceipts.Size = New System.Drawing.Size(152, 24)
        Me.btnEmailReceipts.TabIndex = 25
        Me.btnEmailReceipts.TabStop = False
        Me.btnEmailReceipts.Text = "Email / Print Receipts"
        Me.btnEmailReceipts.UseVisualStyleBackColor = True
        '
        'btnPrintAll
        '
        Me.btnPrintAll.Enabled = False
        Me.btnPrintAll.Location = New System.Drawing.Point(96, 512)
        Me.btnPrintAll.Name = "btnPrintAll"
        Me.btnPrintAll.Size = New System.Drawing.Size(128, 48)
        Me.btnPrintAll.TabIndex = 22
        Me.btnPrintAll.TabStop = False
        Me.btnPrintAll.Text = "Print All Transactions"
        Me.btnPrintAll.UseVisualStyleBackColor = True
        '
        'btnPrintApproved
        '
        Me.btnPrintApproved.Enabled = False
        Me.btnPrintApproved.Location = New System.Drawing.Point(240, 512)
        Me.btnPrintApproved.Name = "btnPrintApproved"
        Me.btnPrintApproved.Size = New System.Drawing.Size(128, 48)
        Me.btnPrintApproved.TabIndex = 23
        Me.btnPrintApproved.TabStop = False
        Me.btnPrintApproved.Text = "Print Approved Transactions"
        Me.btnPrintApproved.UseVisualStyleBackColor = True
        '
        'btnPrintDeclined
        '
        Me.btnPrintDeclined.Enabled = False
        Me.btnPrintDeclined.Location = New System.Drawing.Point(384, 512)
        Me.btnPrintDeclined.Name = "btnPrintDeclined"
        Me.btnPrintDeclined.Size = New System.Drawing.Size(128, 48)
        Me.btnPrintDeclined.TabIndex = 24
        Me.btnPrintDeclined.TabStop = False
        Me.btnPrintDeclined.Text = "Print Declined Transactions"
        Me.btnPrintDeclined.UseVisualStyleBackColor = True
        '
        'RecurringBilling
        '
        Me.RecurringBilling.FormattingEnabled = True
        Me.RecurringBilling.Items.AddRange(New Object() {"Only Recurring Billing Accounts", "All Credit Card Accounts"})
        Me.RecurringBilling.Location = New System.Drawing.Point(32, 460)
        Me.RecurringBilling.Name = "RecurringBilling"
        Me.RecurringBilling.Size = New System.Drawing.Size(216, 24)
        Me.RecurringBilling.TabIndex = 27
        '
        'lblLoading
        '
        Me.lblLoading.BackColor = System.Drawing.SystemColors.Info
        Me.lblLoading.Location = New System.Drawing.Point(312, 456)
        Me.lblLoading.Name = "lblLoading"
        Me.lblLoading.Size = New System.Drawing.Size(168, 24)
        Me.lblLoading.TabIndex = 28
        Me.lblLoading.Text = "Loading Report . . ."
        Me.lblLoading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLoading.Visible = False
        '
        'AccountTableAdapter
        '
        Me.AccountTableAdapter.ClearBeforeFill = True
        '
        'ChgCodeBindingSource
        '
        Me.ChgCodeBindingSource.DataMember = "ChgCode"
        Me.ChgCodeBindingSource.DataSource = Me.DB_Post
        '
        'ChgCodeTableAdapter
        '
        Me.ChgCodeTableAdapter.ClearBeforeFill = True
        '
        'ProcessCCards
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.RecurringBilling)
        Me.Controls.Add(Me.btnPrintDeclined)
        Me.Controls.Add(Me.btnPrintApproved)
        Me.Controls.Add(Me.btnPrintAll)
        Me.Controls.Add(Me.btnEmailReceipts)
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.AccountGrid)
        Me.Controls.Add(Me.CCDateList)
        Me.Controls.Add(Me.AccountsTotal)
        Me.Controls.Add(Me.AccountsProcessed)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TDate)
        Me.Controls.Add(Me.TotalAmt)
        Me.Controls.Add(Me.btnProcess)
        Me.Controls.Add(Me.btnClearAccts)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ChgTypeList)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PmtDesc)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.FDate)
        Me.Controls.Add(Me.btnMainMenu)
        Me.Controls.Add(Me.Processing)
        Me.Controls.Add(Me.lblLoading)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimizeBox = False
        Me.Name = "ProcessCCards"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "-Process Credit Card Payments"
        CType(Me.AccountGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_Post, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChgCodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents btnMainMenu As System.Windows.Forms.Button
    Friend WithEvents btnProcess As System.Windows.Forms.Button
    Friend WithEvents FDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PmtDesc As System.Windows.Forms.TextBox
    Friend WithEvents btnClearAccts As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ChgTypeList As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TotalAmt As System.Windows.Forms.TextBox
    Friend WithEvents Processing As System.Windows.Forms.Label
    Friend WithEvents AccountBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DB_Post As SolsaDex.DB_Post
    Friend WithEvents AccountTableAdapter As SolsaDex.DB_PostTableAdapters.AccountTableAdapter
    Friend WithEvents ChgCodeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChgCodeTableAdapter As SolsaDex.DB_PostTableAdapters.ChgCodeTableAdapter
    Friend WithEvents AccountsTotal As System.Windows.Forms.Label
    Friend WithEvents AccountsProcessed As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents CCDateList As System.Windows.Forms.ComboBox
    Friend WithEvents AccountGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents btnPrintAll As System.Windows.Forms.Button
    Friend WithEvents btnEmailReceipts As System.Windows.Forms.Button
    Friend WithEvents btnPrintDeclined As System.Windows.Forms.Button
    Friend WithEvents btnPrintApproved As System.Windows.Forms.Button
    Friend WithEvents RecurringBilling As System.Windows.Forms.ComboBox
    Friend WithEvents lblLoading As System.Windows.Forms.Label
End Class
