<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PostAccount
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
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ChgHist", -1)
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ChgDate", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Descending, False)
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ChgTotal")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ChgAccts")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ChgBillingCycle")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ChgType")
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("MailCode", -1)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SchID")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MailCode")
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Description")
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Account", -1)
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AcctID")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AcctName", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("BillingFreq")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TuitionSel")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MTuition")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AccountFeeAmount")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT01")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT02")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT03")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT04")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT05")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT06")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT07")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT08")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT09")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT10")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT11")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT12")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CTuition")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CCMonthly")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CCDate")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CCConsentID")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CCTrail")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CCExpire")
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EMail")
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LName")
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FName")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Select", 0)
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Student", -1)
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StuID")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AcctID")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TuitionSel")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NoClasses")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MTuition")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StudentFeeAmount")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StuName")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TuitionSel1")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NoClasses1")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StudentFeeAmount1")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FName")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Select", 0)
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PostAccount))
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.btnAccountCharge = New System.Windows.Forms.Button
        Me.btnMainMenu = New System.Windows.Forms.Button
        Me.ChgHistGrid = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.ChgHistBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_Post = New SolsaDex.DB_Post
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Processing = New System.Windows.Forms.Label
        Me.MonthFrame = New System.Windows.Forms.GroupBox
        Me.rbStusbyGroup = New System.Windows.Forms.RadioButton
        Me.rbAcctsbyGroup = New System.Windows.Forms.RadioButton
        Me.rbSelStus = New System.Windows.Forms.RadioButton
        Me.rbSelAccts = New System.Windows.Forms.RadioButton
        Me.rbStudentClass2 = New System.Windows.Forms.RadioButton
        Me.rbStudentClass1 = New System.Windows.Forms.RadioButton
        Me.rbEachStu = New System.Windows.Forms.RadioButton
        Me.rbEachAcct = New System.Windows.Forms.RadioButton
        Me.TDesc = New System.Windows.Forms.TextBox
        Me.GLNo = New System.Windows.Forms.Label
        Me.TAmt = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ChgCodeList = New System.Windows.Forms.ComboBox
        Me.ChgCodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TDate = New System.Windows.Forms.DateTimePicker
        Me.MCGrid = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.MailCodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcctGrid = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.AccountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StuGrid = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.StudentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StudentTableAdapter = New SolsaDex.DB_PostTableAdapters.StudentTableAdapter
        Me.ChgCodeTableAdapter = New SolsaDex.DB_PostTableAdapters.ChgCodeTableAdapter
        Me.ChgHistTableAdapter = New SolsaDex.DB_PostTableAdapters.ChgHistTableAdapter
        Me.MailCodeTableAdapter = New SolsaDex.DB_PostTableAdapters.MailCodeTableAdapter
        Me.AccountTableAdapter = New SolsaDex.DB_PostTableAdapters.AccountTableAdapter
        Me.StuMailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StuMailTableAdapter = New SolsaDex.DB_PostTableAdapters.StuMailTableAdapter
        Me.AcctMailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcctMailTableAdapter = New SolsaDex.DB_PostTableAdapters.AcctMailTableAdapter
        Me.AcctKeys = New System.Windows.Forms.Label
        CType(Me.ChgHistGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChgHistBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_Post, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MonthFrame.SuspendLayout()
        CType(Me.ChgCodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MCGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailCodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcctGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StuGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StudentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StuMailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcctMailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = 572.0!
        Me.ReSize1.InitialHostContainerWidth = 792.0!
        Me.ReSize1.Tag = Nothing
        '
        'btnAccountCharge
        '
        Me.btnAccountCharge.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnAccountCharge.Location = New System.Drawing.Point(472, 528)
        Me.btnAccountCharge.Name = "btnAccountCharge"
        Me.btnAccountCharge.Size = New System.Drawing.Size(152, 27)
        Me.btnAccountCharge.TabIndex = 10
        Me.btnAccountCharge.Text = "Post Account Charge"
        Me.btnAccountCharge.UseVisualStyleBackColor = False
        '
        'btnMainMenu
        '
        Me.btnMainMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnMainMenu.Location = New System.Drawing.Point(632, 528)
        Me.btnMainMenu.Name = "btnMainMenu"
        Me.btnMainMenu.Size = New System.Drawing.Size(88, 27)
        Me.btnMainMenu.TabIndex = 11
        Me.btnMainMenu.Text = "Main Menu"
        Me.btnMainMenu.UseVisualStyleBackColor = False
        '
        'ChgHistGrid
        '
        Me.ChgHistGrid.DataSource = Me.ChgHistBindingSource
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ChgHistGrid.DisplayLayout.Appearance = Appearance1
        Me.ChgHistGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn11.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance2.TextHAlignAsString = "Right"
        UltraGridColumn11.CellAppearance = Appearance2
        Appearance3.TextHAlignAsString = "Center"
        UltraGridColumn11.Header.Appearance = Appearance3
        UltraGridColumn11.Header.Caption = "Date"
        UltraGridColumn11.Header.VisiblePosition = 3
        UltraGridColumn11.Width = 81
        UltraGridColumn12.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance4.TextHAlignAsString = "Right"
        UltraGridColumn12.CellAppearance = Appearance4
        UltraGridColumn12.Format = "##,##0.00"
        Appearance5.TextHAlignAsString = "Center"
        UltraGridColumn12.Header.Appearance = Appearance5
        UltraGridColumn12.Header.Caption = "Amount"
        UltraGridColumn12.Header.VisiblePosition = 4
        UltraGridColumn12.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn12.Width = 81
        UltraGridColumn13.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance6.TextHAlignAsString = "Right"
        UltraGridColumn13.CellAppearance = Appearance6
        Appearance7.TextHAlignAsString = "Center"
        UltraGridColumn13.Header.Appearance = Appearance7
        UltraGridColumn13.Header.Caption = "Accts"
        UltraGridColumn13.Header.VisiblePosition = 2
        UltraGridColumn13.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn13.Width = 51
        UltraGridColumn14.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance8.TextHAlignAsString = "Center"
        UltraGridColumn14.CellAppearance = Appearance8
        Appearance9.TextHAlignAsString = "Center"
        UltraGridColumn14.Header.Appearance = Appearance9
        UltraGridColumn14.Header.Caption = "Plan"
        UltraGridColumn14.Header.VisiblePosition = 1
        UltraGridColumn14.Hidden = True
        UltraGridColumn14.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn14.Width = 40
        UltraGridColumn16.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance10.TextHAlignAsString = "Center"
        UltraGridColumn16.Header.Appearance = Appearance10
        UltraGridColumn16.Header.VisiblePosition = 0
        UltraGridColumn16.Hidden = True
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn16})
        Me.ChgHistGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.ChgHistGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ChgHistGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.ChgHistGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance11.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance11.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance11.BorderColor = System.Drawing.SystemColors.Window
        Me.ChgHistGrid.DisplayLayout.GroupByBox.Appearance = Appearance11
        Appearance12.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ChgHistGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance12
        Me.ChgHistGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ChgHistGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance13.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance13.BackColor2 = System.Drawing.SystemColors.Control
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance13.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ChgHistGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance13
        Me.ChgHistGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ChgHistGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance14.BackColor = System.Drawing.SystemColors.Window
        Appearance14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChgHistGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.SystemColors.Highlight
        Appearance15.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ChgHistGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance15
        Me.ChgHistGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.ChgHistGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.ChgHistGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ChgHistGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance16.BackColor = System.Drawing.SystemColors.Window
        Me.ChgHistGrid.DisplayLayout.Override.CardAreaAppearance = Appearance16
        Appearance17.BorderColor = System.Drawing.Color.Silver
        Appearance17.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ChgHistGrid.DisplayLayout.Override.CellAppearance = Appearance17
        Me.ChgHistGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ChgHistGrid.DisplayLayout.Override.CellPadding = 0
        Appearance18.BackColor = System.Drawing.SystemColors.Control
        Appearance18.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance18.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance18.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance18.BorderColor = System.Drawing.SystemColors.Window
        Me.ChgHistGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance18
        Appearance19.TextHAlignAsString = "Left"
        Me.ChgHistGrid.DisplayLayout.Override.HeaderAppearance = Appearance19
        Me.ChgHistGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ChgHistGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance20.BackColor = System.Drawing.SystemColors.Window
        Appearance20.BorderColor = System.Drawing.Color.Silver
        Me.ChgHistGrid.DisplayLayout.Override.RowAppearance = Appearance20
        Me.ChgHistGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance21.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ChgHistGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance21
        Me.ChgHistGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.ChgHistGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ChgHistGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ChgHistGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ChgHistGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChgHistGrid.Location = New System.Drawing.Point(24, 64)
        Me.ChgHistGrid.Name = "ChgHistGrid"
        Me.ChgHistGrid.Size = New System.Drawing.Size(232, 216)
        Me.ChgHistGrid.TabIndex = 11
        Me.ChgHistGrid.Text = "Account Charge History"
        '
        'ChgHistBindingSource
        '
        Me.ChgHistBindingSource.DataMember = "ChgHist"
        Me.ChgHistBindingSource.DataSource = Me.DB_Post
        '
        'DB_Post
        '
        Me.DB_Post.DataSetName = "DB_Post"
        Me.DB_Post.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(456, 472)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(272, 23)
        Me.ProgressBar1.TabIndex = 14
        Me.ProgressBar1.Visible = False
        '
        'Processing
        '
        Me.Processing.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Processing.ForeColor = System.Drawing.Color.Green
        Me.Processing.Location = New System.Drawing.Point(464, 504)
        Me.Processing.Name = "Processing"
        Me.Processing.Size = New System.Drawing.Size(264, 24)
        Me.Processing.TabIndex = 14
        Me.Processing.Text = "Processing . . ."
        Me.Processing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Processing.Visible = False
        '
        'MonthFrame
        '
        Me.MonthFrame.Controls.Add(Me.rbStusbyGroup)
        Me.MonthFrame.Controls.Add(Me.rbAcctsbyGroup)
        Me.MonthFrame.Controls.Add(Me.rbSelStus)
        Me.MonthFrame.Controls.Add(Me.rbSelAccts)
        Me.MonthFrame.Controls.Add(Me.rbStudentClass2)
        Me.MonthFrame.Controls.Add(Me.rbStudentClass1)
        Me.MonthFrame.Controls.Add(Me.rbEachStu)
        Me.MonthFrame.Controls.Add(Me.rbEachAcct)
        Me.MonthFrame.Location = New System.Drawing.Point(280, 64)
        Me.MonthFrame.Name = "MonthFrame"
        Me.MonthFrame.Size = New System.Drawing.Size(448, 216)
        Me.MonthFrame.TabIndex = 20
        Me.MonthFrame.TabStop = False
        Me.MonthFrame.Text = "Include Open Charges of Type"
        '
        'rbStusbyGroup
        '
        Me.rbStusbyGroup.Location = New System.Drawing.Point(8, 192)
        Me.rbStusbyGroup.Name = "rbStusbyGroup"
        Me.rbStusbyGroup.Size = New System.Drawing.Size(376, 24)
        Me.rbStusbyGroup.TabIndex = 7
        Me.rbStusbyGroup.Text = "Charge for Each Student with Selected Mail Code"
        Me.rbStusbyGroup.UseVisualStyleBackColor = True
        '
        'rbAcctsbyGroup
        '
        Me.rbAcctsbyGroup.Location = New System.Drawing.Point(8, 168)
        Me.rbAcctsbyGroup.Name = "rbAcctsbyGroup"
        Me.rbAcctsbyGroup.Size = New System.Drawing.Size(376, 24)
        Me.rbAcctsbyGroup.TabIndex = 6
        Me.rbAcctsbyGroup.Text = "Charge for Each Account with Selected Mail Code"
        Me.rbAcctsbyGroup.UseVisualStyleBackColor = True
        '
        'rbSelStus
        '
        Me.rbSelStus.Location = New System.Drawing.Point(8, 144)
        Me.rbSelStus.Name = "rbSelStus"
        Me.rbSelStus.Size = New System.Drawing.Size(376, 24)
        Me.rbSelStus.TabIndex = 5
        Me.rbSelStus.Text = "Charge for Selected Students"
        Me.rbSelStus.UseVisualStyleBackColor = True
        '
        'rbSelAccts
        '
        Me.rbSelAccts.Location = New System.Drawing.Point(8, 120)
        Me.rbSelAccts.Name = "rbSelAccts"
        Me.rbSelAccts.Size = New System.Drawing.Size(376, 24)
        Me.rbSelAccts.TabIndex = 4
        Me.rbSelAccts.Text = "Charge for Selected Accounts"
        Me.rbSelAccts.UseVisualStyleBackColor = True
        '
        'rbStudentClass2
        '
        Me.rbStudentClass2.Location = New System.Drawing.Point(8, 96)
        Me.rbStudentClass2.Name = "rbStudentClass2"
        Me.rbStudentClass2.Size = New System.Drawing.Size(376, 24)
        Me.rbStudentClass2.TabIndex = 3
        Me.rbStudentClass2.Text = "Charge for Each Student for Each Class"
        Me.rbStudentClass2.UseVisualStyleBackColor = True
        '
        'rbStudentClass1
        '
        Me.rbStudentClass1.Location = New System.Drawing.Point(8, 72)
        Me.rbStudentClass1.Name = "rbStudentClass1"
        Me.rbStudentClass1.Size = New System.Drawing.Size(376, 24)
        Me.rbStudentClass1.TabIndex = 2
        Me.rbStudentClass1.Text = "Charge for Each Student times Number of Classes"
        Me.rbStudentClass1.UseVisualStyleBackColor = True
        '
        'rbEachStu
        '
        Me.rbEachStu.Location = New System.Drawing.Point(8, 48)
        Me.rbEachStu.Name = "rbEachStu"
        Me.rbEachStu.Size = New System.Drawing.Size(376, 24)
        Me.rbEachStu.TabIndex = 1
        Me.rbEachStu.Text = "Charge for Each Student"
        Me.rbEachStu.UseVisualStyleBackColor = True
        '
        'rbEachAcct
        '
        Me.rbEachAcct.Checked = True
        Me.rbEachAcct.Location = New System.Drawing.Point(8, 24)
        Me.rbEachAcct.Name = "rbEachAcct"
        Me.rbEachAcct.Size = New System.Drawing.Size(376, 24)
        Me.rbEachAcct.TabIndex = 0
        Me.rbEachAcct.TabStop = True
        Me.rbEachAcct.Text = "Charge for Each Account"
        Me.rbEachAcct.UseVisualStyleBackColor = True
        '
        'TDesc
        '
        Me.TDesc.Location = New System.Drawing.Point(416, 32)
        Me.TDesc.MaxLength = 25
        Me.TDesc.Name = "TDesc"
        Me.TDesc.Size = New System.Drawing.Size(248, 23)
        Me.TDesc.TabIndex = 29
        '
        'GLNo
        '
        Me.GLNo.BackColor = System.Drawing.SystemColors.Window
        Me.GLNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GLNo.Location = New System.Drawing.Point(352, 32)
        Me.GLNo.Name = "GLNo"
        Me.GLNo.Size = New System.Drawing.Size(47, 23)
        Me.GLNo.TabIndex = 28
        Me.GLNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GLNo.UseMnemonic = False
        '
        'TAmt
        '
        Me.TAmt.Location = New System.Drawing.Point(680, 32)
        Me.TAmt.MaxLength = 9
        Me.TAmt.Name = "TAmt"
        Me.TAmt.Size = New System.Drawing.Size(96, 23)
        Me.TAmt.TabIndex = 30
        Me.TAmt.Text = "0.00"
        Me.TAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(352, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 17)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "G/L No"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(144, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 17)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Charge Code"
        '
        'ChgCodeList
        '
        Me.ChgCodeList.DataSource = Me.ChgCodeBindingSource
        Me.ChgCodeList.DisplayMember = "ChgDesc"
        Me.ChgCodeList.FormattingEnabled = True
        Me.ChgCodeList.Location = New System.Drawing.Point(136, 32)
        Me.ChgCodeList.Name = "ChgCodeList"
        Me.ChgCodeList.Size = New System.Drawing.Size(200, 24)
        Me.ChgCodeList.TabIndex = 27
        Me.ChgCodeList.ValueMember = "ChgID"
        '
        'ChgCodeBindingSource
        '
        Me.ChgCodeBindingSource.DataMember = "ChgCode"
        Me.ChgCodeBindingSource.DataSource = Me.DB_Post
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(688, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 17)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "Amount"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(424, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 17)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "Description"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(24, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 17)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "Date"
        '
        'TDate
        '
        Me.TDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.TDate.Location = New System.Drawing.Point(16, 32)
        Me.TDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.TDate.Name = "TDate"
        Me.TDate.Size = New System.Drawing.Size(104, 23)
        Me.TDate.TabIndex = 26
        '
        'MCGrid
        '
        Me.MCGrid.DataSource = Me.MailCodeBindingSource
        Appearance22.BackColor = System.Drawing.SystemColors.Window
        Appearance22.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.MCGrid.DisplayLayout.Appearance = Appearance22
        Me.MCGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn2.Header.VisiblePosition = 0
        UltraGridColumn2.Hidden = True
        UltraGridColumn2.Width = 52
        UltraGridColumn17.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance23.TextHAlignAsString = "Center"
        UltraGridColumn17.CellAppearance = Appearance23
        UltraGridColumn17.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance24.TextHAlignAsString = "Center"
        UltraGridColumn17.Header.Appearance = Appearance24
        UltraGridColumn17.Header.Caption = "Code"
        UltraGridColumn17.Header.VisiblePosition = 1
        UltraGridColumn17.Width = 78
        UltraGridColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn4.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance25.TextHAlignAsString = "Center"
        UltraGridColumn4.Header.Appearance = Appearance25
        UltraGridColumn4.Header.VisiblePosition = 2
        UltraGridColumn4.Width = 161
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn2, UltraGridColumn17, UltraGridColumn4})
        UltraGridBand4.MaxRows = 6
        Me.MCGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.MCGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.MCGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.MCGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance26.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance26.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance26.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance26.BorderColor = System.Drawing.SystemColors.Window
        Me.MCGrid.DisplayLayout.GroupByBox.Appearance = Appearance26
        Appearance27.ForeColor = System.Drawing.SystemColors.GrayText
        Me.MCGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance27
        Me.MCGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.MCGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance28.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance28.BackColor2 = System.Drawing.SystemColors.Control
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance28.ForeColor = System.Drawing.SystemColors.GrayText
        Me.MCGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance28
        Me.MCGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.MCGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance29.BackColor = System.Drawing.SystemColors.Window
        Appearance29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MCGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance29
        Appearance30.BackColor = System.Drawing.SystemColors.Highlight
        Appearance30.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.MCGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance30
        Me.MCGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.MCGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.MCGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.MCGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance31.BackColor = System.Drawing.SystemColors.Window
        Me.MCGrid.DisplayLayout.Override.CardAreaAppearance = Appearance31
        Appearance32.BorderColor = System.Drawing.Color.Silver
        Appearance32.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.MCGrid.DisplayLayout.Override.CellAppearance = Appearance32
        Me.MCGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.MCGrid.DisplayLayout.Override.CellPadding = 0
        Appearance33.BackColor = System.Drawing.SystemColors.Control
        Appearance33.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance33.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance33.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance33.BorderColor = System.Drawing.SystemColors.Window
        Me.MCGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance33
        Appearance34.TextHAlignAsString = "Left"
        Me.MCGrid.DisplayLayout.Override.HeaderAppearance = Appearance34
        Me.MCGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.MCGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance35.BackColor = System.Drawing.SystemColors.Window
        Appearance35.BorderColor = System.Drawing.Color.Silver
        Me.MCGrid.DisplayLayout.Override.RowAppearance = Appearance35
        Me.MCGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance36.BackColor = System.Drawing.SystemColors.ControlLight
        Me.MCGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance36
        Me.MCGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.MCGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.MCGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.MCGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.MCGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MCGrid.Location = New System.Drawing.Point(184, 288)
        Me.MCGrid.Name = "MCGrid"
        Me.MCGrid.Size = New System.Drawing.Size(258, 170)
        Me.MCGrid.TabIndex = 31
        Me.MCGrid.Text = "Available Mail Codes"
        Me.MCGrid.Visible = False
        '
        'MailCodeBindingSource
        '
        Me.MailCodeBindingSource.DataMember = "MailCode"
        Me.MailCodeBindingSource.DataSource = Me.DB_Post
        '
        'AcctGrid
        '
        Me.AcctGrid.DataSource = Me.AccountBindingSource
        Appearance37.BackColor = System.Drawing.SystemColors.Window
        Appearance37.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.AcctGrid.DisplayLayout.Appearance = Appearance37
        Me.AcctGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn8.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn8.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn8.Header.VisiblePosition = 1
        UltraGridColumn8.Hidden = True
        UltraGridColumn8.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn8.Width = 35
        UltraGridColumn9.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn9.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance38.TextHAlignAsString = "Center"
        UltraGridColumn9.Header.Appearance = Appearance38
        UltraGridColumn9.Header.Caption = "Account Name"
        UltraGridColumn9.Header.VisiblePosition = 2
        UltraGridColumn9.Width = 181
        UltraGridColumn18.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn18.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn18.Header.VisiblePosition = 3
        UltraGridColumn18.Hidden = True
        UltraGridColumn18.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn18.Width = 31
        UltraGridColumn19.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn19.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn19.Header.VisiblePosition = 4
        UltraGridColumn19.Hidden = True
        UltraGridColumn19.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn19.Width = 41
        UltraGridColumn24.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn24.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn24.Header.VisiblePosition = 5
        UltraGridColumn24.Hidden = True
        UltraGridColumn24.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn24.Width = 49
        UltraGridColumn28.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn28.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn28.Header.VisiblePosition = 6
        UltraGridColumn28.Hidden = True
        UltraGridColumn28.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn28.Width = 61
        UltraGridColumn29.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn29.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn29.Header.VisiblePosition = 7
        UltraGridColumn29.Hidden = True
        UltraGridColumn29.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn29.Width = 14
        UltraGridColumn30.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn30.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn30.Header.VisiblePosition = 8
        UltraGridColumn30.Hidden = True
        UltraGridColumn30.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn30.Width = 14
        UltraGridColumn31.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn31.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn31.Header.VisiblePosition = 9
        UltraGridColumn31.Hidden = True
        UltraGridColumn31.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn31.Width = 14
        UltraGridColumn32.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn32.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn32.Header.VisiblePosition = 10
        UltraGridColumn32.Hidden = True
        UltraGridColumn32.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn32.Width = 14
        UltraGridColumn33.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn33.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn33.Header.VisiblePosition = 11
        UltraGridColumn33.Hidden = True
        UltraGridColumn33.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn33.Width = 14
        UltraGridColumn34.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn34.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn34.Header.VisiblePosition = 12
        UltraGridColumn34.Hidden = True
        UltraGridColumn34.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn34.Width = 14
        UltraGridColumn35.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn35.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn35.Header.VisiblePosition = 13
        UltraGridColumn35.Hidden = True
        UltraGridColumn35.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn35.Width = 14
        UltraGridColumn36.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn36.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn36.Header.VisiblePosition = 14
        UltraGridColumn36.Hidden = True
        UltraGridColumn36.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn36.Width = 14
        UltraGridColumn37.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn37.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn37.Header.VisiblePosition = 15
        UltraGridColumn37.Hidden = True
        UltraGridColumn37.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn37.Width = 14
        UltraGridColumn38.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn38.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn38.Header.VisiblePosition = 16
        UltraGridColumn38.Hidden = True
        UltraGridColumn38.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn38.Width = 14
        UltraGridColumn39.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn39.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn39.Header.VisiblePosition = 17
        UltraGridColumn39.Hidden = True
        UltraGridColumn39.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn39.Width = 14
        UltraGridColumn40.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn40.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn40.Header.VisiblePosition = 18
        UltraGridColumn40.Hidden = True
        UltraGridColumn40.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn40.Width = 14
        UltraGridColumn41.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn41.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn41.Header.VisiblePosition = 19
        UltraGridColumn41.Hidden = True
        UltraGridColumn41.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn41.Width = 14
        UltraGridColumn42.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn42.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn42.Header.VisiblePosition = 20
        UltraGridColumn42.Hidden = True
        UltraGridColumn42.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn42.Width = 23
        UltraGridColumn43.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn43.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn43.Header.VisiblePosition = 21
        UltraGridColumn43.Hidden = True
        UltraGridColumn43.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn43.Width = 14
        UltraGridColumn44.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn44.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn44.Header.VisiblePosition = 22
        UltraGridColumn44.Hidden = True
        UltraGridColumn44.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn44.Width = 14
        UltraGridColumn45.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn45.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn45.Header.VisiblePosition = 23
        UltraGridColumn45.Hidden = True
        UltraGridColumn45.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn45.Width = 14
        UltraGridColumn46.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn46.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn46.Header.VisiblePosition = 24
        UltraGridColumn46.Hidden = True
        UltraGridColumn46.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn46.Width = 14
        UltraGridColumn47.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn47.Header.VisiblePosition = 25
        UltraGridColumn47.Hidden = True
        UltraGridColumn47.Width = 48
        UltraGridColumn48.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn48.Header.VisiblePosition = 26
        UltraGridColumn48.Hidden = True
        UltraGridColumn48.Width = 48
        UltraGridColumn49.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn49.Header.VisiblePosition = 27
        UltraGridColumn49.Hidden = True
        UltraGridColumn49.Width = 48
        Appearance39.TextHAlignAsString = "Center"
        UltraGridColumn15.CellAppearance = Appearance39
        UltraGridColumn15.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        UltraGridColumn15.DataType = GetType(Boolean)
        UltraGridColumn15.Header.Caption = ""
        UltraGridColumn15.Header.VisiblePosition = 0
        UltraGridColumn15.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn15.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        UltraGridColumn15.Width = 58
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn8, UltraGridColumn9, UltraGridColumn18, UltraGridColumn19, UltraGridColumn24, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn15})
        UltraGridBand5.MaxRows = 6
        Me.AcctGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.AcctGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AcctGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.AcctGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance40.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance40.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance40.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance40.BorderColor = System.Drawing.SystemColors.Window
        Me.AcctGrid.DisplayLayout.GroupByBox.Appearance = Appearance40
        Appearance41.ForeColor = System.Drawing.SystemColors.GrayText
        Me.AcctGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance41
        Me.AcctGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AcctGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance42.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance42.BackColor2 = System.Drawing.SystemColors.Control
        Appearance42.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance42.ForeColor = System.Drawing.SystemColors.GrayText
        Me.AcctGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance42
        Me.AcctGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.AcctGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance43.BackColor = System.Drawing.SystemColors.Window
        Appearance43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AcctGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance43
        Appearance44.BackColor = System.Drawing.SystemColors.Highlight
        Appearance44.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.AcctGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance44
        Me.AcctGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.AcctGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.AcctGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.AcctGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance45.BackColor = System.Drawing.SystemColors.Window
        Me.AcctGrid.DisplayLayout.Override.CardAreaAppearance = Appearance45
        Appearance46.BorderColor = System.Drawing.Color.Silver
        Appearance46.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.AcctGrid.DisplayLayout.Override.CellAppearance = Appearance46
        Me.AcctGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.AcctGrid.DisplayLayout.Override.CellPadding = 0
        Appearance47.BackColor = System.Drawing.SystemColors.Control
        Appearance47.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance47.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance47.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance47.BorderColor = System.Drawing.SystemColors.Window
        Me.AcctGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance47
        Appearance48.TextHAlignAsString = "Left"
        Me.AcctGrid.DisplayLayout.Override.HeaderAppearance = Appearance48
        Me.AcctGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.AcctGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance49.BackColor = System.Drawing.SystemColors.Window
        Appearance49.BorderColor = System.Drawing.Color.Silver
        Me.AcctGrid.DisplayLayout.Override.RowAppearance = Appearance49
        Me.AcctGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance50.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AcctGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance50
        Me.AcctGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.AcctGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.AcctGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.AcctGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.AcctGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcctGrid.Location = New System.Drawing.Point(184, 288)
        Me.AcctGrid.Name = "AcctGrid"
        Me.AcctGrid.Size = New System.Drawing.Size(258, 240)
        Me.AcctGrid.TabIndex = 33
        Me.AcctGrid.Text = "Active Accounts"
        Me.AcctGrid.Visible = False
        '
        'AccountBindingSource
        '
        Me.AccountBindingSource.DataMember = "Account"
        Me.AccountBindingSource.DataSource = Me.DB_Post
        '
        'StuGrid
        '
        Me.StuGrid.DataSource = Me.StudentBindingSource
        Appearance51.BackColor = System.Drawing.SystemColors.Window
        Appearance51.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.StuGrid.DisplayLayout.Appearance = Appearance51
        Me.StuGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn5.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn5.Header.VisiblePosition = 0
        UltraGridColumn5.Hidden = True
        UltraGridColumn5.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn5.Width = 33
        UltraGridColumn6.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn6.Header.VisiblePosition = 1
        UltraGridColumn6.Hidden = True
        UltraGridColumn6.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn6.Width = 35
        UltraGridColumn7.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn7.Header.VisiblePosition = 5
        UltraGridColumn7.Hidden = True
        UltraGridColumn7.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn7.Width = 41
        UltraGridColumn10.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn10.Header.VisiblePosition = 4
        UltraGridColumn10.Hidden = True
        UltraGridColumn10.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn10.Width = 47
        UltraGridColumn20.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn20.Header.VisiblePosition = 6
        UltraGridColumn20.Hidden = True
        UltraGridColumn20.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn20.Width = 49
        UltraGridColumn21.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn21.Header.VisiblePosition = 7
        UltraGridColumn21.Hidden = True
        UltraGridColumn21.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn21.Width = 73
        UltraGridColumn22.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn22.Header.Caption = "Student Name"
        UltraGridColumn22.Header.VisiblePosition = 3
        UltraGridColumn22.Width = 180
        UltraGridColumn23.Header.VisiblePosition = 8
        UltraGridColumn23.Hidden = True
        UltraGridColumn23.Width = 31
        UltraGridColumn25.Header.VisiblePosition = 9
        UltraGridColumn25.Hidden = True
        UltraGridColumn25.Width = 32
        UltraGridColumn26.Header.VisiblePosition = 10
        UltraGridColumn26.Hidden = True
        UltraGridColumn26.Width = 51
        UltraGridColumn27.Header.VisiblePosition = 11
        UltraGridColumn27.Hidden = True
        UltraGridColumn27.Width = 42
        Appearance52.TextHAlignAsString = "Center"
        UltraGridColumn3.CellAppearance = Appearance52
        UltraGridColumn3.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        UltraGridColumn3.DataType = GetType(Boolean)
        UltraGridColumn3.Header.Caption = ""
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn3.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        UltraGridColumn3.Width = 59
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn10, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn3})
        UltraGridBand6.MaxRows = 6
        Me.StuGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.StuGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StuGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.StuGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance53.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance53.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance53.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance53.BorderColor = System.Drawing.SystemColors.Window
        Me.StuGrid.DisplayLayout.GroupByBox.Appearance = Appearance53
        Appearance54.ForeColor = System.Drawing.SystemColors.GrayText
        Me.StuGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance54
        Me.StuGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StuGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance55.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance55.BackColor2 = System.Drawing.SystemColors.Control
        Appearance55.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance55.ForeColor = System.Drawing.SystemColors.GrayText
        Me.StuGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance55
        Me.StuGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.StuGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance56.BackColor = System.Drawing.SystemColors.Window
        Appearance56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StuGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance56
        Appearance57.BackColor = System.Drawing.SystemColors.Highlight
        Appearance57.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.StuGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance57
        Me.StuGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.StuGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.StuGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.StuGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance58.BackColor = System.Drawing.SystemColors.Window
        Me.StuGrid.DisplayLayout.Override.CardAreaAppearance = Appearance58
        Appearance59.BorderColor = System.Drawing.Color.Silver
        Appearance59.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.StuGrid.DisplayLayout.Override.CellAppearance = Appearance59
        Me.StuGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.StuGrid.DisplayLayout.Override.CellPadding = 0
        Appearance60.BackColor = System.Drawing.SystemColors.Control
        Appearance60.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance60.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance60.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance60.BorderColor = System.Drawing.SystemColors.Window
        Me.StuGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance60
        Appearance61.TextHAlignAsString = "Left"
        Me.StuGrid.DisplayLayout.Override.HeaderAppearance = Appearance61
        Me.StuGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.StuGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance62.BackColor = System.Drawing.SystemColors.Window
        Appearance62.BorderColor = System.Drawing.Color.Silver
        Me.StuGrid.DisplayLayout.Override.RowAppearance = Appearance62
        Me.StuGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance63.BackColor = System.Drawing.SystemColors.ControlLight
        Me.StuGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance63
        Me.StuGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.StuGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.StuGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.StuGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.StuGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StuGrid.Location = New System.Drawing.Point(184, 288)
        Me.StuGrid.Name = "StuGrid"
        Me.StuGrid.Size = New System.Drawing.Size(258, 240)
        Me.StuGrid.TabIndex = 34
        Me.StuGrid.Text = "Active Students"
        Me.StuGrid.Visible = False
        '
        'StudentBindingSource
        '
        Me.StudentBindingSource.DataMember = "Student"
        Me.StudentBindingSource.DataSource = Me.DB_Post
        '
        'StudentTableAdapter
        '
        Me.StudentTableAdapter.ClearBeforeFill = True
        '
        'ChgCodeTableAdapter
        '
        Me.ChgCodeTableAdapter.ClearBeforeFill = True
        '
        'ChgHistTableAdapter
        '
        Me.ChgHistTableAdapter.ClearBeforeFill = True
        '
        'MailCodeTableAdapter
        '
        Me.MailCodeTableAdapter.ClearBeforeFill = True
        '
        'AccountTableAdapter
        '
        Me.AccountTableAdapter.ClearBeforeFill = True
        '
        'StuMailBindingSource
        '
        Me.StuMailBindingSource.DataMember = "StuMail"
        Me.StuMailBindingSource.DataSource = Me.DB_Post
        '
        'StuMailTableAdapter
        '
        Me.StuMailTableAdapter.ClearBeforeFill = True
        '
        'AcctMailBindingSource
        '
        Me.AcctMailBindingSource.DataMember = "AcctMail"
        Me.AcctMailBindingSource.DataSource = Me.DB_Post
        '
        'AcctMailTableAdapter
        '
        Me.AcctMailTableAdapter.ClearBeforeFill = True
        '
        'AcctKeys
        '
        Me.AcctKeys.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AcctKeys.Location = New System.Drawing.Point(240, 528)
        Me.AcctKeys.Name = "AcctKeys"
        Me.AcctKeys.Size = New System.Drawing.Size(144, 24)
        Me.AcctKeys.TabIndex = 35
        Me.AcctKeys.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PostAccount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 572)
        Me.Controls.Add(Me.ChgHistGrid)
        Me.Controls.Add(Me.AcctKeys)
        Me.Controls.Add(Me.TDesc)
        Me.Controls.Add(Me.GLNo)
        Me.Controls.Add(Me.TAmt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ChgCodeList)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TDate)
        Me.Controls.Add(Me.MonthFrame)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Processing)
        Me.Controls.Add(Me.btnAccountCharge)
        Me.Controls.Add(Me.btnMainMenu)
        Me.Controls.Add(Me.StuGrid)
        Me.Controls.Add(Me.AcctGrid)
        Me.Controls.Add(Me.MCGrid)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "PostAccount"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Post Account Charge"
        CType(Me.ChgHistGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChgHistBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_Post, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MonthFrame.ResumeLayout(False)
        CType(Me.ChgCodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailCodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcctGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StuGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StudentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StuMailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcctMailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents btnMainMenu As System.Windows.Forms.Button
    Friend WithEvents btnAccountCharge As System.Windows.Forms.Button
    Friend WithEvents Processing As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents MonthFrame As System.Windows.Forms.GroupBox
    Friend WithEvents DB_Post As SolsaDex.DB_Post
    Friend WithEvents ChgHistTableAdapter As SolsaDex.DB_PostTableAdapters.ChgHistTableAdapter
    Friend WithEvents ChgHistBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChgCodeTableAdapter As SolsaDex.DB_PostTableAdapters.ChgCodeTableAdapter
    Friend WithEvents ChgCodeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChgHistGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents TDesc As System.Windows.Forms.TextBox
    Friend WithEvents GLNo As System.Windows.Forms.Label
    Friend WithEvents TAmt As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ChgCodeList As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents rbStusbyGroup As System.Windows.Forms.RadioButton
    Friend WithEvents rbAcctsbyGroup As System.Windows.Forms.RadioButton
    Friend WithEvents rbSelStus As System.Windows.Forms.RadioButton
    Friend WithEvents rbSelAccts As System.Windows.Forms.RadioButton
    Friend WithEvents rbStudentClass2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbStudentClass1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbEachStu As System.Windows.Forms.RadioButton
    Friend WithEvents rbEachAcct As System.Windows.Forms.RadioButton
    Friend WithEvents MCGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents MailCodeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MailCodeTableAdapter As SolsaDex.DB_PostTableAdapters.MailCodeTableAdapter
    Friend WithEvents AccountBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccountTableAdapter As SolsaDex.DB_PostTableAdapters.AccountTableAdapter
    Friend WithEvents StudentTableAdapter As SolsaDex.DB_PostTableAdapters.StudentTableAdapter
    Friend WithEvents StudentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AcctGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents StuGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents StuMailBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StuMailTableAdapter As SolsaDex.DB_PostTableAdapters.StuMailTableAdapter
    Friend WithEvents AcctMailBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AcctMailTableAdapter As SolsaDex.DB_PostTableAdapters.AcctMailTableAdapter
    Friend WithEvents AcctKeys As System.Windows.Forms.Label
End Class
