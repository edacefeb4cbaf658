<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PostTuition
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
        Dim ChgHistGrid_DisplayLayout_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ChgHist", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ChgDate", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ChgTotal")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ChgAccts")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ChgBillingCycle")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ChgType")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PostTuition))
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.btnPostTuition = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.TDate = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TDesc = New System.Windows.Forms.TextBox()
        Me.BillingFreqList = New System.Windows.Forms.ComboBox()
        Me.AcctBillingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_Post = New SolsaDex.DB_Post()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CCPanel = New System.Windows.Forms.GroupBox()
        Me.ChgHistGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ChgHistBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AmountPosted = New System.Windows.Forms.Label()
        Me.AccountsPosted = New System.Windows.Forms.Label()
        Me.AccountsNo = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblAccountsNo = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Processing = New System.Windows.Forms.Label()
        Me.chkStudentFee = New System.Windows.Forms.CheckBox()
        Me.chkAccountFee = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.chkClassesPerMonth = New System.Windows.Forms.CheckBox()
        Me.MonthFrame = New System.Windows.Forms.GroupBox()
        Me.ClSun = New System.Windows.Forms.TextBox()
        Me.ClSat = New System.Windows.Forms.TextBox()
        Me.ClFri = New System.Windows.Forms.TextBox()
        Me.ClThr = New System.Windows.Forms.TextBox()
        Me.ClWed = New System.Windows.Forms.TextBox()
        Me.ClTue = New System.Windows.Forms.TextBox()
        Me.ClMon = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.AcctBillingTableAdapter = New SolsaDex.DB_PostTableAdapters.AcctBillingTableAdapter()
        Me.ChgCodeTableAdapter = New SolsaDex.DB_PostTableAdapters.ChgCodeTableAdapter()
        Me.ChgHistTableAdapter = New SolsaDex.DB_PostTableAdapters.ChgHistTableAdapter()
        Me.ChgCodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccountTableAdapter = New SolsaDex.DB_PostTableAdapters.AccountTableAdapter()
        Me.MulDisplay = New System.Windows.Forms.Label()
        Me.DiscDisplay = New System.Windows.Forms.Label()
        Me.UltraMessageBoxManager1 = New Infragistics.Win.UltraMessageBox.UltraMessageBoxManager(Me.components)
        CType(Me.AcctBillingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_Post, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CCPanel.SuspendLayout()
        CType(Me.ChgHistGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChgHistBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MonthFrame.SuspendLayout()
        CType(Me.ChgCodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = 500.0R
        Me.ReSize1.InitialHostContainerWidth = 640.0R
        Me.ReSize1.Tag = Nothing
        '
        'btnPostTuition
        '
        Me.btnPostTuition.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnPostTuition.Location = New System.Drawing.Point(424, 456)
        Me.btnPostTuition.Name = "btnPostTuition"
        Me.btnPostTuition.Size = New System.Drawing.Size(112, 27)
        Me.btnPostTuition.TabIndex = 15
        Me.btnPostTuition.Text = "Post Tuition"
        Me.btnPostTuition.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(544, 456)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 27)
        Me.btnCancel.TabIndex = 16
        Me.btnCancel.Text = "Main Menu"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'TDate
        '
        Me.TDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.TDate.Location = New System.Drawing.Point(528, 136)
        Me.TDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.TDate.Name = "TDate"
        Me.TDate.Size = New System.Drawing.Size(104, 23)
        Me.TDate.TabIndex = 7
        Me.TDate.Value = New Date(2011, 1, 1, 0, 0, 0, 0)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(336, 136)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 23)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Tuition Posting Date"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Location = New System.Drawing.Point(336, 168)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(288, 24)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Tuition Charge Description"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Location = New System.Drawing.Point(328, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(224, 24)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Account Tuition is Discounted by"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TDesc
        '
        Me.TDesc.Location = New System.Drawing.Point(336, 192)
        Me.TDesc.MaxLength = 25
        Me.TDesc.Name = "TDesc"
        Me.TDesc.Size = New System.Drawing.Size(288, 23)
        Me.TDesc.TabIndex = 9
        '
        'BillingFreqList
        '
        Me.BillingFreqList.DisplayMember = "CycleNo"
        Me.BillingFreqList.FormattingEnabled = True
        Me.BillingFreqList.Location = New System.Drawing.Point(328, 48)
        Me.BillingFreqList.Name = "BillingFreqList"
        Me.BillingFreqList.Size = New System.Drawing.Size(304, 24)
        Me.BillingFreqList.TabIndex = 1
        Me.BillingFreqList.ValueMember = "CycleNo"
        '
        'AcctBillingBindingSource
        '
        Me.AcctBillingBindingSource.DataMember = "AcctBilling"
        Me.AcctBillingBindingSource.DataSource = Me.DB_Post
        '
        'DB_Post
        '
        Me.DB_Post.DataSetName = "DB_Post"
        Me.DB_Post.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Location = New System.Drawing.Point(328, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(224, 24)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Account Tuition is Multiplied by"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CCPanel
        '
        Me.CCPanel.Controls.Add(Me.ChgHistGrid)
        Me.CCPanel.Controls.Add(Me.AmountPosted)
        Me.CCPanel.Controls.Add(Me.AccountsPosted)
        Me.CCPanel.Controls.Add(Me.AccountsNo)
        Me.CCPanel.Controls.Add(Me.ProgressBar1)
        Me.CCPanel.Controls.Add(Me.Label10)
        Me.CCPanel.Controls.Add(Me.Label9)
        Me.CCPanel.Controls.Add(Me.lblAccountsNo)
        Me.CCPanel.Controls.Add(Me.Label6)
        Me.CCPanel.Location = New System.Drawing.Point(8, 8)
        Me.CCPanel.Name = "CCPanel"
        Me.CCPanel.Size = New System.Drawing.Size(304, 440)
        Me.CCPanel.TabIndex = 18
        Me.CCPanel.TabStop = False
        '
        'ChgHistGrid
        '
        Me.ChgHistGrid.DataSource = Me.ChgHistBindingSource
        ChgHistGrid_DisplayLayout_Appearance.BackColor = System.Drawing.SystemColors.Window
        ChgHistGrid_DisplayLayout_Appearance.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ChgHistGrid.DisplayLayout.Appearance = ChgHistGrid_DisplayLayout_Appearance
        Me.ChgHistGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance1.TextHAlignAsString = "Right"
        UltraGridColumn1.CellAppearance = Appearance1
        Appearance2.TextHAlignAsString = "Center"
        UltraGridColumn1.Header.Appearance = Appearance2
        UltraGridColumn1.Header.Caption = "Date"
        UltraGridColumn1.Header.VisiblePosition = 3
        UltraGridColumn1.Width = 80
        UltraGridColumn2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance3.TextHAlignAsString = "Right"
        UltraGridColumn2.CellAppearance = Appearance3
        UltraGridColumn2.Format = "##,##0.00"
        Appearance4.TextHAlignAsString = "Center"
        UltraGridColumn2.Header.Appearance = Appearance4
        UltraGridColumn2.Header.Caption = "Amount"
        UltraGridColumn2.Header.VisiblePosition = 4
        UltraGridColumn2.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn2.Width = 80
        UltraGridColumn3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance5.TextHAlignAsString = "Right"
        UltraGridColumn3.CellAppearance = Appearance5
        Appearance6.TextHAlignAsString = "Center"
        UltraGridColumn3.Header.Appearance = Appearance6
        UltraGridColumn3.Header.Caption = "Accts"
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn3.Width = 50
        UltraGridColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance7.TextHAlignAsString = "Center"
        UltraGridColumn4.CellAppearance = Appearance7
        Appearance8.TextHAlignAsString = "Center"
        UltraGridColumn4.Header.Appearance = Appearance8
        UltraGridColumn4.Header.Caption = "Plan"
        UltraGridColumn4.Header.VisiblePosition = 1
        UltraGridColumn4.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn4.Width = 43
        UltraGridColumn5.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance9.TextHAlignAsString = "Center"
        UltraGridColumn5.Header.Appearance = Appearance9
        UltraGridColumn5.Header.VisiblePosition = 0
        UltraGridColumn5.Hidden = True
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5})
        Me.ChgHistGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ChgHistGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ChgHistGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.ChgHistGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance10.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance10.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance10.BorderColor = System.Drawing.SystemColors.Window
        Me.ChgHistGrid.DisplayLayout.GroupByBox.Appearance = Appearance10
        Appearance11.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ChgHistGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance11
        Me.ChgHistGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ChgHistGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance12.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance12.BackColor2 = System.Drawing.SystemColors.Control
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance12.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ChgHistGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance12
        Me.ChgHistGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ChgHistGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance13.BackColor = System.Drawing.SystemColors.Window
        Appearance13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChgHistGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.SystemColors.Highlight
        Appearance14.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ChgHistGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance14
        Me.ChgHistGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.ChgHistGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.ChgHistGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ChgHistGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Me.ChgHistGrid.DisplayLayout.Override.CardAreaAppearance = Appearance15
        Appearance16.BorderColor = System.Drawing.Color.Silver
        Appearance16.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ChgHistGrid.DisplayLayout.Override.CellAppearance = Appearance16
        Me.ChgHistGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ChgHistGrid.DisplayLayout.Override.CellPadding = 0
        Appearance17.BackColor = System.Drawing.SystemColors.Control
        Appearance17.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance17.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance17.BorderColor = System.Drawing.SystemColors.Window
        Me.ChgHistGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance17
        Appearance18.TextHAlignAsString = "Left"
        Me.ChgHistGrid.DisplayLayout.Override.HeaderAppearance = Appearance18
        Me.ChgHistGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ChgHistGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance19.BackColor = System.Drawing.SystemColors.Window
        Appearance19.BorderColor = System.Drawing.Color.Silver
        Me.ChgHistGrid.DisplayLayout.Override.RowAppearance = Appearance19
        Me.ChgHistGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance20.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ChgHistGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance20
        Me.ChgHistGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.ChgHistGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ChgHistGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ChgHistGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ChgHistGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChgHistGrid.Location = New System.Drawing.Point(16, 176)
        Me.ChgHistGrid.Name = "ChgHistGrid"
        Me.ChgHistGrid.Size = New System.Drawing.Size(272, 248)
        Me.ChgHistGrid.TabIndex = 0
        Me.ChgHistGrid.Text = "Tuition Posting History"
        '
        'ChgHistBindingSource
        '
        Me.ChgHistBindingSource.DataMember = "ChgHist"
        Me.ChgHistBindingSource.DataSource = Me.DB_Post
        '
        'AmountPosted
        '
        Me.AmountPosted.BackColor = System.Drawing.SystemColors.Window
        Me.AmountPosted.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AmountPosted.Location = New System.Drawing.Point(192, 144)
        Me.AmountPosted.Name = "AmountPosted"
        Me.AmountPosted.Size = New System.Drawing.Size(107, 23)
        Me.AmountPosted.TabIndex = 7
        Me.AmountPosted.Text = "0"
        Me.AmountPosted.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AccountsPosted
        '
        Me.AccountsPosted.BackColor = System.Drawing.SystemColors.Window
        Me.AccountsPosted.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AccountsPosted.Location = New System.Drawing.Point(240, 112)
        Me.AccountsPosted.Name = "AccountsPosted"
        Me.AccountsPosted.Size = New System.Drawing.Size(59, 23)
        Me.AccountsPosted.TabIndex = 5
        Me.AccountsPosted.Text = "0"
        Me.AccountsPosted.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AccountsNo
        '
        Me.AccountsNo.BackColor = System.Drawing.SystemColors.Window
        Me.AccountsNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AccountsNo.Location = New System.Drawing.Point(240, 80)
        Me.AccountsNo.Name = "AccountsNo"
        Me.AccountsNo.Size = New System.Drawing.Size(59, 23)
        Me.AccountsNo.TabIndex = 3
        Me.AccountsNo.Text = "0"
        Me.AccountsNo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(16, 48)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(272, 23)
        Me.ProgressBar1.TabIndex = 1
        Me.ProgressBar1.Visible = False
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(16, 112)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(186, 23)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Accounts Tuition Posted To"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(16, 144)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(167, 23)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Amount of Tuition Posted"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAccountsNo
        '
        Me.lblAccountsNo.Location = New System.Drawing.Point(16, 80)
        Me.lblAccountsNo.Name = "lblAccountsNo"
        Me.lblAccountsNo.Size = New System.Drawing.Size(216, 23)
        Me.lblAccountsNo.TabIndex = 2
        Me.lblAccountsNo.Text = "xxx Accounts"
        Me.lblAccountsNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Location = New System.Drawing.Point(16, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(272, 24)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Tuition Posting Status"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Processing
        '
        Me.Processing.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Processing.ForeColor = System.Drawing.Color.Green
        Me.Processing.Location = New System.Drawing.Point(48, 456)
        Me.Processing.Name = "Processing"
        Me.Processing.Size = New System.Drawing.Size(256, 24)
        Me.Processing.TabIndex = 17
        Me.Processing.Text = "Processing . . ."
        Me.Processing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Processing.Visible = False
        '
        'chkStudentFee
        '
        Me.chkStudentFee.AutoSize = True
        Me.chkStudentFee.Location = New System.Drawing.Point(336, 224)
        Me.chkStudentFee.Name = "chkStudentFee"
        Me.chkStudentFee.Size = New System.Drawing.Size(279, 21)
        Me.chkStudentFee.TabIndex = 10
        Me.chkStudentFee.Text = "Include Student Fee with Tuition Posting"
        Me.chkStudentFee.UseVisualStyleBackColor = True
        '
        'chkAccountFee
        '
        Me.chkAccountFee.AutoSize = True
        Me.chkAccountFee.Location = New System.Drawing.Point(336, 248)
        Me.chkAccountFee.Name = "chkAccountFee"
        Me.chkAccountFee.Size = New System.Drawing.Size(281, 21)
        Me.chkAccountFee.TabIndex = 11
        Me.chkAccountFee.Text = "Include Account Fee with Tuition Posting"
        Me.chkAccountFee.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Info
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Location = New System.Drawing.Point(328, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(304, 40)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "This will Post Tuition to ALL Accounts with" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the Matching 'Account Bi" & _
    "lling Frequency'."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Info
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Location = New System.Drawing.Point(328, 384)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(296, 64)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Post Tuition to each active" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "'Account Billing Frequency' tabl" & _
    "e entry" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ONCE per billing period."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkClassesPerMonth
        '
        Me.chkClassesPerMonth.Location = New System.Drawing.Point(336, 272)
        Me.chkClassesPerMonth.Name = "chkClassesPerMonth"
        Me.chkClassesPerMonth.Size = New System.Drawing.Size(288, 40)
        Me.chkClassesPerMonth.TabIndex = 12
        Me.chkClassesPerMonth.Text = "Post Tuition for the number of classes scheduled this month"
        Me.chkClassesPerMonth.UseVisualStyleBackColor = True
        '
        'MonthFrame
        '
        Me.MonthFrame.Controls.Add(Me.ClSun)
        Me.MonthFrame.Controls.Add(Me.ClSat)
        Me.MonthFrame.Controls.Add(Me.ClFri)
        Me.MonthFrame.Controls.Add(Me.ClThr)
        Me.MonthFrame.Controls.Add(Me.ClWed)
        Me.MonthFrame.Controls.Add(Me.ClTue)
        Me.MonthFrame.Controls.Add(Me.ClMon)
        Me.MonthFrame.Controls.Add(Me.Label16)
        Me.MonthFrame.Controls.Add(Me.Label15)
        Me.MonthFrame.Controls.Add(Me.Label14)
        Me.MonthFrame.Controls.Add(Me.Label13)
        Me.MonthFrame.Controls.Add(Me.Label12)
        Me.MonthFrame.Controls.Add(Me.Label11)
        Me.MonthFrame.Controls.Add(Me.Label8)
        Me.MonthFrame.Location = New System.Drawing.Point(328, 312)
        Me.MonthFrame.Name = "MonthFrame"
        Me.MonthFrame.Size = New System.Drawing.Size(296, 64)
        Me.MonthFrame.TabIndex = 13
        Me.MonthFrame.TabStop = False
        Me.MonthFrame.Text = "Number of Classes scheduled this month"
        Me.MonthFrame.Visible = False
        '
        'ClSun
        '
        Me.ClSun.Location = New System.Drawing.Point(248, 40)
        Me.ClSun.Name = "ClSun"
        Me.ClSun.Size = New System.Drawing.Size(40, 23)
        Me.ClSun.TabIndex = 13
        Me.ClSun.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ClSat
        '
        Me.ClSat.Location = New System.Drawing.Point(208, 40)
        Me.ClSat.Name = "ClSat"
        Me.ClSat.Size = New System.Drawing.Size(40, 23)
        Me.ClSat.TabIndex = 12
        Me.ClSat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ClFri
        '
        Me.ClFri.Location = New System.Drawing.Point(168, 40)
        Me.ClFri.Name = "ClFri"
        Me.ClFri.Size = New System.Drawing.Size(40, 23)
        Me.ClFri.TabIndex = 11
        Me.ClFri.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ClThr
        '
        Me.ClThr.Location = New System.Drawing.Point(128, 40)
        Me.ClThr.Name = "ClThr"
        Me.ClThr.Size = New System.Drawing.Size(40, 23)
        Me.ClThr.TabIndex = 10
        Me.ClThr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ClWed
        '
        Me.ClWed.Location = New System.Drawing.Point(88, 40)
        Me.ClWed.Name = "ClWed"
        Me.ClWed.Size = New System.Drawing.Size(40, 23)
        Me.ClWed.TabIndex = 9
        Me.ClWed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ClTue
        '
        Me.ClTue.Location = New System.Drawing.Point(48, 40)
        Me.ClTue.Name = "ClTue"
        Me.ClTue.Size = New System.Drawing.Size(40, 23)
        Me.ClTue.TabIndex = 8
        Me.ClTue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ClMon
        '
        Me.ClMon.Location = New System.Drawing.Point(8, 40)
        Me.ClMon.Name = "ClMon"
        Me.ClMon.Size = New System.Drawing.Size(40, 23)
        Me.ClMon.TabIndex = 7
        Me.ClMon.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(248, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(40, 17)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "SUN"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(208, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(40, 17)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "SAT"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(168, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 17)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "FRI"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(128, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(40, 17)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "THR"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(88, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 17)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "WED"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(48, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 17)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "TUE"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 17)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "MON"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'AcctBillingTableAdapter
        '
        Me.AcctBillingTableAdapter.ClearBeforeFill = True
        '
        'ChgCodeTableAdapter
        '
        Me.ChgCodeTableAdapter.ClearBeforeFill = True
        '
        'ChgHistTableAdapter
        '
        Me.ChgHistTableAdapter.ClearBeforeFill = True
        '
        'ChgCodeBindingSource
        '
        Me.ChgCodeBindingSource.DataMember = "ChgCode"
        Me.ChgCodeBindingSource.DataSource = Me.DB_Post
        '
        'AccountBindingSource
        '
        Me.AccountBindingSource.DataMember = "Account"
        Me.AccountBindingSource.DataSource = Me.DB_Post
        '
        'AccountTableAdapter
        '
        Me.AccountTableAdapter.ClearBeforeFill = True
        '
        'MulDisplay
        '
        Me.MulDisplay.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.MulDisplay.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MulDisplay.Location = New System.Drawing.Point(552, 80)
        Me.MulDisplay.Name = "MulDisplay"
        Me.MulDisplay.Size = New System.Drawing.Size(80, 24)
        Me.MulDisplay.TabIndex = 19
        Me.MulDisplay.Text = "1"
        Me.MulDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DiscDisplay
        '
        Me.DiscDisplay.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.DiscDisplay.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DiscDisplay.Location = New System.Drawing.Point(552, 104)
        Me.DiscDisplay.Name = "DiscDisplay"
        Me.DiscDisplay.Size = New System.Drawing.Size(80, 24)
        Me.DiscDisplay.TabIndex = 20
        Me.DiscDisplay.Text = "0.00"
        Me.DiscDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UltraMessageBoxManager1
        '
        Me.UltraMessageBoxManager1.ContainingControl = Me
        '
        'PostTuition
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 500)
        Me.Controls.Add(Me.DiscDisplay)
        Me.Controls.Add(Me.MulDisplay)
        Me.Controls.Add(Me.MonthFrame)
        Me.Controls.Add(Me.chkClassesPerMonth)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.chkAccountFee)
        Me.Controls.Add(Me.chkStudentFee)
        Me.Controls.Add(Me.Processing)
        Me.Controls.Add(Me.btnPostTuition)
        Me.Controls.Add(Me.CCPanel)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.BillingFreqList)
        Me.Controls.Add(Me.TDesc)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TDate)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "PostTuition"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Post Tuition"
        CType(Me.AcctBillingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_Post, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CCPanel.ResumeLayout(False)
        CType(Me.ChgHistGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChgHistBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MonthFrame.ResumeLayout(False)
        Me.MonthFrame.PerformLayout()
        CType(Me.ChgCodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnPostTuition As System.Windows.Forms.Button
    Friend WithEvents TDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TDesc As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents BillingFreqList As System.Windows.Forms.ComboBox
    Friend WithEvents CCPanel As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblAccountsNo As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Processing As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents chkAccountFee As System.Windows.Forms.CheckBox
    Friend WithEvents chkStudentFee As System.Windows.Forms.CheckBox
    Friend WithEvents MonthFrame As System.Windows.Forms.GroupBox
    Friend WithEvents ClSun As System.Windows.Forms.TextBox
    Friend WithEvents ClSat As System.Windows.Forms.TextBox
    Friend WithEvents ClFri As System.Windows.Forms.TextBox
    Friend WithEvents ClThr As System.Windows.Forms.TextBox
    Friend WithEvents ClWed As System.Windows.Forms.TextBox
    Friend WithEvents ClTue As System.Windows.Forms.TextBox
    Friend WithEvents ClMon As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents chkClassesPerMonth As System.Windows.Forms.CheckBox
    Friend WithEvents AcctBillingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DB_Post As SolsaDex.DB_Post
    Friend WithEvents AcctBillingTableAdapter As SolsaDex.DB_PostTableAdapters.AcctBillingTableAdapter
    Friend WithEvents ChgHistTableAdapter As SolsaDex.DB_PostTableAdapters.ChgHistTableAdapter
    Friend WithEvents ChgHistBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChgCodeTableAdapter As SolsaDex.DB_PostTableAdapters.ChgCodeTableAdapter
    Friend WithEvents ChgCodeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChgHistGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents AccountBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccountTableAdapter As SolsaDex.DB_PostTableAdapters.AccountTableAdapter
    Friend WithEvents DiscDisplay As System.Windows.Forms.Label
    Friend WithEvents MulDisplay As System.Windows.Forms.Label
    Friend WithEvents AmountPosted As System.Windows.Forms.Label
    Friend WithEvents AccountsPosted As System.Windows.Forms.Label
    Friend WithEvents AccountsNo As System.Windows.Forms.Label
    Friend WithEvents UltraMessageBoxManager1 As Infragistics.Win.UltraMessageBox.UltraMessageBoxManager
End Class
