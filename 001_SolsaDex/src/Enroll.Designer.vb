<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Enroll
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
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Classes", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SchID")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClID")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClType")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClLevel")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClRoom")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDay")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClTime")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClStart")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClStop")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClLength")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClCur")
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClMax")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClWait")
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClInstructor")
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDescription")
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClTuition")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDayNo")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClLAge")
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClUAge")
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClKey")
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Enroll", 0)
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Age", 1)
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
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ClWaitList", -1)
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("WaitID")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClID")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClType")
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClLevel")
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClRoom")
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDay")
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClStart")
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClStop")
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClInstructor")
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClCur")
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClMax")
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ClRoster", -1)
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClID")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tuition")
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit")
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recital")
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClType")
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClLevel")
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClRoom")
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDay")
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClStart")
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClStop")
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClInstructor")
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Class")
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
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Enroll))
        Me.SortFrame = New System.Windows.Forms.GroupBox()
        Me.ClSortOpt = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.ReSize2 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.ClassGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ClassesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_Enroll = New SolsaDex.DB_Enroll()
        Me.ShowFrame = New System.Windows.Forms.GroupBox()
        Me.rbShowAges = New System.Windows.Forms.RadioButton()
        Me.rbShowAll = New System.Windows.Forms.RadioButton()
        Me.DiscountFrame = New System.Windows.Forms.GroupBox()
        Me.DiscountTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DiscountList = New System.Windows.Forms.ComboBox()
        Me.WaitListGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ClWaitListBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.StudentClassGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ClRosterBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.StuTuitionTotal = New System.Windows.Forms.Label()
        Me.StuTimeTotal = New System.Windows.Forms.Label()
        Me.StuClassTotal = New System.Windows.Forms.Label()
        Me.StuTotals = New System.Windows.Forms.Label()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.ClassesTableAdapter = New SolsaDex.DB_EnrollTableAdapters.ClassesTableAdapter()
        Me.ClRosterTableAdapter = New SolsaDex.DB_EnrollTableAdapters.ClRosterTableAdapter()
        Me.ClWaitListTableAdapter = New SolsaDex.DB_EnrollTableAdapters.ClWaitListTableAdapter()
        Me.ClassKeys = New System.Windows.Forms.Label()
        Me.btnEnroll = New System.Windows.Forms.Button()
        Me.SortFrame.SuspendLayout()
        CType(Me.ClSortOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_Enroll, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ShowFrame.SuspendLayout()
        Me.DiscountFrame.SuspendLayout()
        CType(Me.WaitListGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClWaitListBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StudentClassGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClRosterBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SortFrame
        '
        Me.SortFrame.Controls.Add(Me.ClSortOpt)
        Me.SortFrame.Location = New System.Drawing.Point(136, 284)
        Me.SortFrame.Name = "SortFrame"
        Me.SortFrame.Size = New System.Drawing.Size(456, 56)
        Me.SortFrame.TabIndex = 2
        Me.SortFrame.TabStop = False
        Me.SortFrame.Text = "Class Sort Order"
        '
        'ClSortOpt
        '
        Me.ClSortOpt.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.ClSortOpt.CheckedIndex = 0
        Me.ClSortOpt.ItemOrigin = New System.Drawing.Point(2, 2)
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "Class"
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "Day / Class"
        ValueListItem3.DataValue = 2
        ValueListItem3.DisplayText = "Day / Time"
        ValueListItem4.DataValue = 3
        ValueListItem4.DisplayText = "Age / Day / Time"
        ValueListItem5.DataValue = 4
        ValueListItem5.DisplayText = "Key"
        Me.ClSortOpt.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem4, ValueListItem5})
        Me.ClSortOpt.Location = New System.Drawing.Point(8, 28)
        Me.ClSortOpt.MaxColumnWidth = 160
        Me.ClSortOpt.MinColumnWidth = 40
        Me.ClSortOpt.Name = "ClSortOpt"
        Me.ClSortOpt.Size = New System.Drawing.Size(440, 24)
        Me.ClSortOpt.TabIndex = 1
        Me.ClSortOpt.Text = "Class"
        '
        'ReSize2
        '
        Me.ReSize2.About = Nothing
        Me.ReSize2.AutoCenterFormOnLoad = False
        Me.ReSize2.Enabled = True
        Me.ReSize2.HostContainer = Me
        Me.ReSize2.InitialHostContainerHeight = 562.0R
        Me.ReSize2.InitialHostContainerWidth = 784.0R
        Me.ReSize2.Tag = Nothing
        '
        'ClassGrid
        '
        Me.ClassGrid.DataSource = Me.ClassesBindingSource
        Appearance9.BackColor = System.Drawing.SystemColors.Window
        Appearance9.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClassGrid.DisplayLayout.Appearance = Appearance9
        Me.ClassGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance1.TextHAlignAsString = "Center"
        UltraGridColumn1.Header.Appearance = Appearance1
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn2.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance2.TextHAlignAsString = "Center"
        UltraGridColumn2.Header.Appearance = Appearance2
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridColumn2.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn3.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance3.TextHAlignAsString = "Center"
        UltraGridColumn3.Header.Appearance = Appearance3
        UltraGridColumn3.Header.Caption = "Class"
        UltraGridColumn3.Header.VisiblePosition = 3
        UltraGridColumn3.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn3.Width = 80
        UltraGridColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance4.TextHAlignAsString = "Center"
        UltraGridColumn4.CellAppearance = Appearance4
        UltraGridColumn4.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance5.TextHAlignAsString = "Center"
        UltraGridColumn4.Header.Appearance = Appearance5
        UltraGridColumn4.Header.Caption = "Level"
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn4.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn4.Width = 48
        UltraGridColumn5.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance6.TextHAlignAsString = "Right"
        UltraGridColumn5.CellAppearance = Appearance6
        UltraGridColumn5.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance7.TextHAlignAsString = "Center"
        UltraGridColumn5.Header.Appearance = Appearance7
        UltraGridColumn5.Header.Caption = "Room"
        UltraGridColumn5.Header.VisiblePosition = 9
        UltraGridColumn5.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn5.Width = 48
        UltraGridColumn6.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance8.TextHAlignAsString = "Center"
        UltraGridColumn6.CellAppearance = Appearance8
        UltraGridColumn6.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance10.TextHAlignAsString = "Center"
        UltraGridColumn6.Header.Appearance = Appearance10
        UltraGridColumn6.Header.Caption = "Day"
        UltraGridColumn6.Header.VisiblePosition = 10
        UltraGridColumn6.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn6.Width = 40
        UltraGridColumn7.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn7.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.Hidden = True
        UltraGridColumn7.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn8.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance11.TextHAlignAsString = "Right"
        UltraGridColumn8.CellAppearance = Appearance11
        UltraGridColumn8.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance12.TextHAlignAsString = "Center"
        UltraGridColumn8.Header.Appearance = Appearance12
        UltraGridColumn8.Header.Caption = "Start"
        UltraGridColumn8.Header.VisiblePosition = 12
        UltraGridColumn8.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn8.Width = 69
        UltraGridColumn9.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance13.TextHAlignAsString = "Right"
        UltraGridColumn9.CellAppearance = Appearance13
        UltraGridColumn9.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance14.TextHAlignAsString = "Center"
        UltraGridColumn9.Header.Appearance = Appearance14
        UltraGridColumn9.Header.Caption = "End"
        UltraGridColumn9.Header.VisiblePosition = 13
        UltraGridColumn9.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn9.Width = 69
        UltraGridColumn10.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn10.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn10.Header.VisiblePosition = 11
        UltraGridColumn10.Hidden = True
        UltraGridColumn10.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn11.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance15.TextHAlignAsString = "Right"
        UltraGridColumn11.CellAppearance = Appearance15
        UltraGridColumn11.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance16.TextHAlignAsString = "Center"
        UltraGridColumn11.Header.Appearance = Appearance16
        UltraGridColumn11.Header.Caption = "Cur"
        UltraGridColumn11.Header.VisiblePosition = 15
        UltraGridColumn11.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn11.Width = 40
        UltraGridColumn12.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance17.TextHAlignAsString = "Right"
        UltraGridColumn12.CellAppearance = Appearance17
        UltraGridColumn12.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance18.TextHAlignAsString = "Center"
        UltraGridColumn12.Header.Appearance = Appearance18
        UltraGridColumn12.Header.Caption = "Max"
        UltraGridColumn12.Header.VisiblePosition = 16
        UltraGridColumn12.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn12.Width = 40
        UltraGridColumn13.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance19.TextHAlignAsString = "Right"
        UltraGridColumn13.CellAppearance = Appearance19
        UltraGridColumn13.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance20.TextHAlignAsString = "Center"
        UltraGridColumn13.Header.Appearance = Appearance20
        UltraGridColumn13.Header.Caption = "W/L"
        UltraGridColumn13.Header.VisiblePosition = 17
        UltraGridColumn13.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn13.Width = 40
        UltraGridColumn14.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn14.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance21.TextHAlignAsString = "Center"
        UltraGridColumn14.Header.Appearance = Appearance21
        UltraGridColumn14.Header.Caption = "Teacher"
        UltraGridColumn14.Header.VisiblePosition = 14
        UltraGridColumn14.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn14.Width = 108
        UltraGridColumn15.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn15.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance22.TextHAlignAsString = "Center"
        UltraGridColumn15.Header.Appearance = Appearance22
        UltraGridColumn15.Header.VisiblePosition = 21
        UltraGridColumn15.Hidden = True
        UltraGridColumn15.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn16.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn16.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn16.Header.VisiblePosition = 18
        UltraGridColumn16.Hidden = True
        UltraGridColumn16.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn16.Width = 96
        UltraGridColumn17.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn17.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn17.Header.VisiblePosition = 19
        UltraGridColumn17.Hidden = True
        UltraGridColumn17.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn18.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn18.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance23.TextHAlignAsString = "Center"
        UltraGridColumn18.Header.Appearance = Appearance23
        UltraGridColumn18.Header.Caption = "LAge"
        UltraGridColumn18.Header.VisiblePosition = 7
        UltraGridColumn18.Hidden = True
        UltraGridColumn18.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn18.Width = 20
        UltraGridColumn19.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn19.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance24.TextHAlignAsString = "Center"
        UltraGridColumn19.Header.Appearance = Appearance24
        UltraGridColumn19.Header.Caption = "UAge"
        UltraGridColumn19.Header.VisiblePosition = 8
        UltraGridColumn19.Hidden = True
        UltraGridColumn19.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn19.Width = 20
        UltraGridColumn20.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance25.TextHAlignAsString = "Right"
        UltraGridColumn20.CellAppearance = Appearance25
        Appearance26.TextHAlignAsString = "Center"
        UltraGridColumn20.Header.Appearance = Appearance26
        UltraGridColumn20.Header.Caption = "Key"
        UltraGridColumn20.Header.VisiblePosition = 20
        UltraGridColumn20.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn20.Width = 58
        UltraGridColumn21.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.OnMouseEnter
        UltraGridColumn21.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance27.TextHAlignAsString = "Center"
        UltraGridColumn21.CellAppearance = Appearance27
        Appearance28.TextHAlignAsString = "Center"
        UltraGridColumn21.CellButtonAppearance = Appearance28
        UltraGridColumn21.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance29.TextHAlignAsString = "Center"
        UltraGridColumn21.Header.Appearance = Appearance29
        UltraGridColumn21.Header.Caption = ""
        UltraGridColumn21.Header.VisiblePosition = 2
        UltraGridColumn21.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn21.NullText = "Enroll"
        UltraGridColumn21.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn21.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn21.Width = 72
        UltraGridColumn22.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance30.TextHAlignAsString = "Center"
        UltraGridColumn22.CellAppearance = Appearance30
        UltraGridColumn22.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance31.TextHAlignAsString = "Center"
        UltraGridColumn22.Header.Appearance = Appearance31
        UltraGridColumn22.Header.VisiblePosition = 5
        UltraGridColumn22.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn22.Width = 53
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22})
        Me.ClassGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ClassGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ClassGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.ClassGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance32.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance32.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance32.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance32.BorderColor = System.Drawing.SystemColors.Window
        Me.ClassGrid.DisplayLayout.GroupByBox.Appearance = Appearance32
        Appearance33.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ClassGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance33
        Me.ClassGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ClassGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance34.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance34.BackColor2 = System.Drawing.SystemColors.Control
        Appearance34.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance34.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ClassGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance34
        Me.ClassGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ClassGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance35.BackColor = System.Drawing.SystemColors.Window
        Appearance35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ClassGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance35
        Appearance36.BackColor = System.Drawing.SystemColors.Highlight
        Appearance36.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ClassGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance36
        Me.ClassGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.ClassGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.ClassGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ClassGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance37.BackColor = System.Drawing.SystemColors.Window
        Me.ClassGrid.DisplayLayout.Override.CardAreaAppearance = Appearance37
        Appearance38.BorderColor = System.Drawing.Color.Silver
        Appearance38.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ClassGrid.DisplayLayout.Override.CellAppearance = Appearance38
        Me.ClassGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ClassGrid.DisplayLayout.Override.CellPadding = 0
        Appearance39.BackColor = System.Drawing.SystemColors.Control
        Appearance39.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance39.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance39.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance39.BorderColor = System.Drawing.SystemColors.Window
        Me.ClassGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance39
        Appearance40.TextHAlignAsString = "Left"
        Me.ClassGrid.DisplayLayout.Override.HeaderAppearance = Appearance40
        Me.ClassGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ClassGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance41.BackColor = System.Drawing.SystemColors.Window
        Appearance41.BorderColor = System.Drawing.Color.Silver
        Me.ClassGrid.DisplayLayout.Override.RowAppearance = Appearance41
        Me.ClassGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance42.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClassGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance42
        Me.ClassGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.ClassGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ClassGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ClassGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ClassGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClassGrid.Location = New System.Drawing.Point(0, 8)
        Me.ClassGrid.Name = "ClassGrid"
        Me.ClassGrid.Size = New System.Drawing.Size(784, 248)
        Me.ClassGrid.TabIndex = 0
        Me.ClassGrid.Text = "Class List"
        '
        'ClassesBindingSource
        '
        Me.ClassesBindingSource.DataMember = "Classes"
        Me.ClassesBindingSource.DataSource = Me.DB_Enroll
        '
        'DB_Enroll
        '
        Me.DB_Enroll.DataSetName = "DB_Enroll"
        Me.DB_Enroll.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ShowFrame
        '
        Me.ShowFrame.Controls.Add(Me.rbShowAges)
        Me.ShowFrame.Controls.Add(Me.rbShowAll)
        Me.ShowFrame.Location = New System.Drawing.Point(8, 284)
        Me.ShowFrame.Name = "ShowFrame"
        Me.ShowFrame.Size = New System.Drawing.Size(128, 56)
        Me.ShowFrame.TabIndex = 1
        Me.ShowFrame.TabStop = False
        Me.ShowFrame.Text = "Show Classes"
        '
        'rbShowAges
        '
        Me.rbShowAges.Location = New System.Drawing.Point(56, 28)
        Me.rbShowAges.Name = "rbShowAges"
        Me.rbShowAges.Size = New System.Drawing.Size(64, 24)
        Me.rbShowAges.TabIndex = 1
        Me.rbShowAges.Text = "Ages"
        Me.rbShowAges.UseVisualStyleBackColor = True
        '
        'rbShowAll
        '
        Me.rbShowAll.Checked = True
        Me.rbShowAll.Location = New System.Drawing.Point(8, 28)
        Me.rbShowAll.Name = "rbShowAll"
        Me.rbShowAll.Size = New System.Drawing.Size(48, 24)
        Me.rbShowAll.TabIndex = 0
        Me.rbShowAll.TabStop = True
        Me.rbShowAll.Text = "All"
        Me.rbShowAll.UseVisualStyleBackColor = True
        '
        'DiscountFrame
        '
        Me.DiscountFrame.BackColor = System.Drawing.Color.LightPink
        Me.DiscountFrame.Controls.Add(Me.DiscountTextBox)
        Me.DiscountFrame.Controls.Add(Me.Label1)
        Me.DiscountFrame.Controls.Add(Me.DiscountList)
        Me.DiscountFrame.Location = New System.Drawing.Point(592, 284)
        Me.DiscountFrame.Name = "DiscountFrame"
        Me.DiscountFrame.Size = New System.Drawing.Size(192, 56)
        Me.DiscountFrame.TabIndex = 3
        Me.DiscountFrame.TabStop = False
        Me.DiscountFrame.Text = "Tuition Discount"
        '
        'DiscountTextBox
        '
        Me.DiscountTextBox.Location = New System.Drawing.Point(112, 28)
        Me.DiscountTextBox.Name = "DiscountTextBox"
        Me.DiscountTextBox.Size = New System.Drawing.Size(72, 23)
        Me.DiscountTextBox.TabIndex = 2
        Me.DiscountTextBox.Text = "0.00"
        Me.DiscountTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(120, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Amount"
        '
        'DiscountList
        '
        Me.DiscountList.FormattingEnabled = True
        Me.DiscountList.Items.AddRange(New Object() {"None", "Amount", "Percent"})
        Me.DiscountList.Location = New System.Drawing.Point(8, 28)
        Me.DiscountList.Name = "DiscountList"
        Me.DiscountList.Size = New System.Drawing.Size(96, 24)
        Me.DiscountList.TabIndex = 0
        '
        'WaitListGrid
        '
        Me.WaitListGrid.DataSource = Me.ClWaitListBindingSource1
        Appearance43.BackColor = System.Drawing.SystemColors.Window
        Appearance43.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.WaitListGrid.DisplayLayout.Appearance = Appearance43
        Me.WaitListGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn23.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn23.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn23.Header.VisiblePosition = 0
        UltraGridColumn23.Hidden = True
        UltraGridColumn23.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn23.Width = 32
        UltraGridColumn24.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn24.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn24.Header.VisiblePosition = 1
        UltraGridColumn24.Hidden = True
        UltraGridColumn24.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn24.Width = 38
        UltraGridColumn25.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn25.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance44.TextHAlignAsString = "Center"
        UltraGridColumn25.Header.Appearance = Appearance44
        UltraGridColumn25.Header.Caption = "Class"
        UltraGridColumn25.Header.VisiblePosition = 2
        UltraGridColumn25.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn25.Width = 85
        UltraGridColumn26.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance45.TextHAlignAsString = "Center"
        UltraGridColumn26.CellAppearance = Appearance45
        UltraGridColumn26.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance46.TextHAlignAsString = "Center"
        UltraGridColumn26.Header.Appearance = Appearance46
        UltraGridColumn26.Header.Caption = "Level"
        UltraGridColumn26.Header.VisiblePosition = 3
        UltraGridColumn26.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn26.Width = 49
        UltraGridColumn27.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance47.TextHAlignAsString = "Center"
        UltraGridColumn27.CellAppearance = Appearance47
        UltraGridColumn27.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance48.TextHAlignAsString = "Center"
        UltraGridColumn27.Header.Appearance = Appearance48
        UltraGridColumn27.Header.Caption = "Room"
        UltraGridColumn27.Header.VisiblePosition = 4
        UltraGridColumn27.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn27.Width = 53
        UltraGridColumn28.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance49.TextHAlignAsString = "Center"
        UltraGridColumn28.CellAppearance = Appearance49
        UltraGridColumn28.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance50.TextHAlignAsString = "Center"
        UltraGridColumn28.Header.Appearance = Appearance50
        UltraGridColumn28.Header.Caption = "Day"
        UltraGridColumn28.Header.VisiblePosition = 5
        UltraGridColumn28.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn28.Width = 49
        UltraGridColumn29.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance51.TextHAlignAsString = "Right"
        UltraGridColumn29.CellAppearance = Appearance51
        UltraGridColumn29.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance52.TextHAlignAsString = "Center"
        UltraGridColumn29.Header.Appearance = Appearance52
        UltraGridColumn29.Header.Caption = "Start"
        UltraGridColumn29.Header.VisiblePosition = 6
        UltraGridColumn29.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn29.Width = 82
        UltraGridColumn30.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance53.TextHAlignAsString = "Right"
        UltraGridColumn30.CellAppearance = Appearance53
        UltraGridColumn30.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance54.TextHAlignAsString = "Center"
        UltraGridColumn30.Header.Appearance = Appearance54
        UltraGridColumn30.Header.Caption = "End"
        UltraGridColumn30.Header.VisiblePosition = 7
        UltraGridColumn30.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn30.Width = 82
        UltraGridColumn31.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn31.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance55.TextHAlignAsString = "Center"
        UltraGridColumn31.Header.Appearance = Appearance55
        UltraGridColumn31.Header.Caption = "Teacher"
        UltraGridColumn31.Header.VisiblePosition = 8
        UltraGridColumn31.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn31.Width = 131
        UltraGridColumn32.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance56.TextHAlignAsString = "Right"
        UltraGridColumn32.CellAppearance = Appearance56
        UltraGridColumn32.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance57.TextHAlignAsString = "Center"
        UltraGridColumn32.Header.Appearance = Appearance57
        UltraGridColumn32.Header.Caption = "Cur"
        UltraGridColumn32.Header.VisiblePosition = 9
        UltraGridColumn32.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn32.Width = 41
        UltraGridColumn33.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance58.TextHAlignAsString = "Right"
        UltraGridColumn33.CellAppearance = Appearance58
        UltraGridColumn33.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance59.TextHAlignAsString = "Center"
        UltraGridColumn33.Header.Appearance = Appearance59
        UltraGridColumn33.Header.Caption = "Max"
        UltraGridColumn33.Header.VisiblePosition = 10
        UltraGridColumn33.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn33.Width = 41
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33})
        Me.WaitListGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.WaitListGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance60.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.WaitListGrid.DisplayLayout.CaptionAppearance = Appearance60
        Me.WaitListGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.WaitListGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance61.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance61.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance61.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance61.BorderColor = System.Drawing.SystemColors.Window
        Me.WaitListGrid.DisplayLayout.GroupByBox.Appearance = Appearance61
        Appearance62.ForeColor = System.Drawing.SystemColors.GrayText
        Me.WaitListGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance62
        Me.WaitListGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.WaitListGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance63.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance63.BackColor2 = System.Drawing.SystemColors.Control
        Appearance63.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance63.ForeColor = System.Drawing.SystemColors.GrayText
        Me.WaitListGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance63
        Me.WaitListGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.WaitListGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance64.BackColor = System.Drawing.SystemColors.Window
        Appearance64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.WaitListGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance64
        Appearance65.BackColor = System.Drawing.SystemColors.Highlight
        Appearance65.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.WaitListGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance65
        Me.WaitListGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.WaitListGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.WaitListGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.WaitListGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance66.BackColor = System.Drawing.SystemColors.Window
        Me.WaitListGrid.DisplayLayout.Override.CardAreaAppearance = Appearance66
        Appearance67.BorderColor = System.Drawing.Color.Silver
        Appearance67.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.WaitListGrid.DisplayLayout.Override.CellAppearance = Appearance67
        Me.WaitListGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.WaitListGrid.DisplayLayout.Override.CellPadding = 0
        Appearance68.BackColor = System.Drawing.SystemColors.Control
        Appearance68.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance68.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance68.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance68.BorderColor = System.Drawing.SystemColors.Window
        Me.WaitListGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance68
        Appearance69.TextHAlignAsString = "Left"
        Me.WaitListGrid.DisplayLayout.Override.HeaderAppearance = Appearance69
        Me.WaitListGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.WaitListGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance70.BackColor = System.Drawing.SystemColors.Window
        Appearance70.BorderColor = System.Drawing.Color.Silver
        Me.WaitListGrid.DisplayLayout.Override.RowAppearance = Appearance70
        Me.WaitListGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance71.BackColor = System.Drawing.SystemColors.ControlLight
        Me.WaitListGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance71
        Me.WaitListGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.WaitListGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.WaitListGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.WaitListGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.WaitListGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WaitListGrid.Location = New System.Drawing.Point(72, 344)
        Me.WaitListGrid.Name = "WaitListGrid"
        Me.WaitListGrid.Size = New System.Drawing.Size(632, 176)
        Me.WaitListGrid.TabIndex = 5
        Me.WaitListGrid.Text = "Current Wait List for: "
        Me.WaitListGrid.Visible = False
        '
        'ClWaitListBindingSource1
        '
        Me.ClWaitListBindingSource1.DataMember = "ClWaitList"
        Me.ClWaitListBindingSource1.DataSource = Me.DB_Enroll
        '
        'StudentClassGrid
        '
        Me.StudentClassGrid.DataSource = Me.ClRosterBindingSource1
        Appearance72.BackColor = System.Drawing.SystemColors.Window
        Appearance72.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.StudentClassGrid.DisplayLayout.Appearance = Appearance72
        Me.StudentClassGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn34.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn34.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn34.Header.VisiblePosition = 9
        UltraGridColumn34.Hidden = True
        UltraGridColumn34.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn35.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance73.TextHAlignAsString = "Right"
        UltraGridColumn35.CellAppearance = Appearance73
        UltraGridColumn35.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn35.Format = "##0.00"
        Appearance74.TextHAlignAsString = "Center"
        UltraGridColumn35.Header.Appearance = Appearance74
        UltraGridColumn35.Header.VisiblePosition = 7
        UltraGridColumn35.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn35.Width = 60
        UltraGridColumn36.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn36.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance75.TextHAlignAsString = "Center"
        UltraGridColumn36.Header.Appearance = Appearance75
        UltraGridColumn36.Header.VisiblePosition = 11
        UltraGridColumn36.Hidden = True
        UltraGridColumn36.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn36.Width = 60
        UltraGridColumn37.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance76.TextHAlignAsString = "Center"
        UltraGridColumn37.CellAppearance = Appearance76
        UltraGridColumn37.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance77.TextHAlignAsString = "Center"
        UltraGridColumn37.Header.Appearance = Appearance77
        UltraGridColumn37.Header.VisiblePosition = 8
        UltraGridColumn37.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn37.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        UltraGridColumn37.Width = 55
        UltraGridColumn38.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn38.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance78.TextHAlignAsString = "Center"
        UltraGridColumn38.Header.Appearance = Appearance78
        UltraGridColumn38.Header.Caption = "Class"
        UltraGridColumn38.Header.VisiblePosition = 0
        UltraGridColumn38.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn38.Width = 78
        UltraGridColumn39.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance79.TextHAlignAsString = "Center"
        UltraGridColumn39.CellAppearance = Appearance79
        UltraGridColumn39.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance80.TextHAlignAsString = "Center"
        UltraGridColumn39.Header.Appearance = Appearance80
        UltraGridColumn39.Header.Caption = "Level"
        UltraGridColumn39.Header.VisiblePosition = 1
        UltraGridColumn39.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn39.Width = 50
        UltraGridColumn40.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance81.TextHAlignAsString = "Center"
        UltraGridColumn40.CellAppearance = Appearance81
        UltraGridColumn40.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance82.TextHAlignAsString = "Center"
        UltraGridColumn40.Header.Appearance = Appearance82
        UltraGridColumn40.Header.Caption = "Room"
        UltraGridColumn40.Header.VisiblePosition = 2
        UltraGridColumn40.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn40.Width = 50
        UltraGridColumn41.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance83.TextHAlignAsString = "Center"
        UltraGridColumn41.CellAppearance = Appearance83
        UltraGridColumn41.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance84.TextHAlignAsString = "Center"
        UltraGridColumn41.Header.Appearance = Appearance84
        UltraGridColumn41.Header.Caption = "Day"
        UltraGridColumn41.Header.VisiblePosition = 3
        UltraGridColumn41.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn41.Width = 50
        UltraGridColumn42.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance85.TextHAlignAsString = "Right"
        UltraGridColumn42.CellAppearance = Appearance85
        UltraGridColumn42.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance86.TextHAlignAsString = "Center"
        UltraGridColumn42.Header.Appearance = Appearance86
        UltraGridColumn42.Header.Caption = "Start"
        UltraGridColumn42.Header.VisiblePosition = 4
        UltraGridColumn42.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn42.Width = 70
        UltraGridColumn43.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance87.TextHAlignAsString = "Right"
        UltraGridColumn43.CellAppearance = Appearance87
        UltraGridColumn43.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance88.TextHAlignAsString = "Center"
        UltraGridColumn43.Header.Appearance = Appearance88
        UltraGridColumn43.Header.Caption = "End"
        UltraGridColumn43.Header.VisiblePosition = 5
        UltraGridColumn43.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn43.Width = 70
        UltraGridColumn44.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn44.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance89.TextHAlignAsString = "Center"
        UltraGridColumn44.Header.Appearance = Appearance89
        UltraGridColumn44.Header.Caption = "Teacher"
        UltraGridColumn44.Header.VisiblePosition = 6
        UltraGridColumn44.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn44.Width = 130
        UltraGridColumn45.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn45.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn45.Header.VisiblePosition = 10
        UltraGridColumn45.Hidden = True
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45})
        Me.StudentClassGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.StudentClassGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StudentClassGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.StudentClassGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance90.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance90.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance90.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance90.BorderColor = System.Drawing.SystemColors.Window
        Me.StudentClassGrid.DisplayLayout.GroupByBox.Appearance = Appearance90
        Appearance91.ForeColor = System.Drawing.SystemColors.GrayText
        Me.StudentClassGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance91
        Me.StudentClassGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StudentClassGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance92.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance92.BackColor2 = System.Drawing.SystemColors.Control
        Appearance92.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance92.ForeColor = System.Drawing.SystemColors.GrayText
        Me.StudentClassGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance92
        Me.StudentClassGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.StudentClassGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance93.BackColor = System.Drawing.SystemColors.Window
        Appearance93.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StudentClassGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance93
        Appearance94.BackColor = System.Drawing.SystemColors.Highlight
        Appearance94.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.StudentClassGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance94
        Me.StudentClassGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.StudentClassGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.StudentClassGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.StudentClassGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance95.BackColor = System.Drawing.SystemColors.Window
        Me.StudentClassGrid.DisplayLayout.Override.CardAreaAppearance = Appearance95
        Appearance96.BorderColor = System.Drawing.Color.Silver
        Appearance96.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.StudentClassGrid.DisplayLayout.Override.CellAppearance = Appearance96
        Me.StudentClassGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.StudentClassGrid.DisplayLayout.Override.CellPadding = 0
        Appearance97.BackColor = System.Drawing.SystemColors.Control
        Appearance97.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance97.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance97.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance97.BorderColor = System.Drawing.SystemColors.Window
        Me.StudentClassGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance97
        Appearance98.TextHAlignAsString = "Left"
        Me.StudentClassGrid.DisplayLayout.Override.HeaderAppearance = Appearance98
        Me.StudentClassGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.StudentClassGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance99.BackColor = System.Drawing.SystemColors.Window
        Appearance99.BorderColor = System.Drawing.Color.Silver
        Me.StudentClassGrid.DisplayLayout.Override.RowAppearance = Appearance99
        Me.StudentClassGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance100.BackColor = System.Drawing.SystemColors.ControlLight
        Me.StudentClassGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance100
        Me.StudentClassGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.StudentClassGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.StudentClassGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.StudentClassGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.StudentClassGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StudentClassGrid.Location = New System.Drawing.Point(72, 352)
        Me.StudentClassGrid.Name = "StudentClassGrid"
        Me.StudentClassGrid.Size = New System.Drawing.Size(632, 160)
        Me.StudentClassGrid.TabIndex = 4
        Me.StudentClassGrid.Text = "Current Classes for: "
        '
        'ClRosterBindingSource1
        '
        Me.ClRosterBindingSource1.DataMember = "ClRoster"
        Me.ClRosterBindingSource1.DataSource = Me.DB_Enroll
        '
        'StuTuitionTotal
        '
        Me.StuTuitionTotal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StuTuitionTotal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StuTuitionTotal.Location = New System.Drawing.Point(568, 512)
        Me.StuTuitionTotal.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StuTuitionTotal.Name = "StuTuitionTotal"
        Me.StuTuitionTotal.Size = New System.Drawing.Size(64, 24)
        Me.StuTuitionTotal.TabIndex = 9
        Me.StuTuitionTotal.Text = "0"
        Me.StuTuitionTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'StuTimeTotal
        '
        Me.StuTimeTotal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StuTimeTotal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StuTimeTotal.Location = New System.Drawing.Point(376, 512)
        Me.StuTimeTotal.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StuTimeTotal.Name = "StuTimeTotal"
        Me.StuTimeTotal.Size = New System.Drawing.Size(64, 24)
        Me.StuTimeTotal.TabIndex = 8
        Me.StuTimeTotal.Text = "0"
        Me.StuTimeTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'StuClassTotal
        '
        Me.StuClassTotal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StuClassTotal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StuClassTotal.Location = New System.Drawing.Point(304, 512)
        Me.StuClassTotal.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StuClassTotal.Name = "StuClassTotal"
        Me.StuClassTotal.Size = New System.Drawing.Size(64, 24)
        Me.StuClassTotal.TabIndex = 7
        Me.StuClassTotal.Text = "0"
        Me.StuClassTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StuTotals
        '
        Me.StuTotals.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StuTotals.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StuTotals.Location = New System.Drawing.Point(72, 512)
        Me.StuTotals.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StuTotals.Name = "StuTotals"
        Me.StuTotals.Size = New System.Drawing.Size(216, 24)
        Me.StuTotals.TabIndex = 6
        Me.StuTotals.Text = "Student Totals"
        Me.StuTotals.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnExit
        '
        Me.btnExit.AutoSize = True
        Me.btnExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnExit.Location = New System.Drawing.Point(688, 528)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(80, 27)
        Me.btnExit.TabIndex = 10
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'ClassesTableAdapter
        '
        Me.ClassesTableAdapter.ClearBeforeFill = True
        '
        'ClRosterTableAdapter
        '
        Me.ClRosterTableAdapter.ClearBeforeFill = True
        '
        'ClWaitListTableAdapter
        '
        Me.ClWaitListTableAdapter.ClearBeforeFill = True
        '
        'ClassKeys
        '
        Me.ClassKeys.BackColor = System.Drawing.SystemColors.Control
        Me.ClassKeys.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClassKeys.Location = New System.Drawing.Point(72, 256)
        Me.ClassKeys.Name = "ClassKeys"
        Me.ClassKeys.Size = New System.Drawing.Size(80, 24)
        Me.ClassKeys.TabIndex = 11
        Me.ClassKeys.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnEnroll
        '
        Me.btnEnroll.AutoSize = True
        Me.btnEnroll.Location = New System.Drawing.Point(648, 256)
        Me.btnEnroll.Name = "btnEnroll"
        Me.btnEnroll.Size = New System.Drawing.Size(75, 27)
        Me.btnEnroll.TabIndex = 12
        Me.btnEnroll.TabStop = False
        Me.btnEnroll.Text = "Enroll"
        Me.btnEnroll.UseVisualStyleBackColor = True
        '
        'Enroll
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.btnEnroll)
        Me.Controls.Add(Me.ClassKeys)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.StuTuitionTotal)
        Me.Controls.Add(Me.StuTimeTotal)
        Me.Controls.Add(Me.StuClassTotal)
        Me.Controls.Add(Me.StuTotals)
        Me.Controls.Add(Me.DiscountFrame)
        Me.Controls.Add(Me.ShowFrame)
        Me.Controls.Add(Me.ClassGrid)
        Me.Controls.Add(Me.SortFrame)
        Me.Controls.Add(Me.StudentClassGrid)
        Me.Controls.Add(Me.WaitListGrid)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(640, 480)
        Me.Name = "Enroll"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Enroll Student"
        Me.SortFrame.ResumeLayout(False)
        CType(Me.ClSortOpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_Enroll, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ShowFrame.ResumeLayout(False)
        Me.DiscountFrame.ResumeLayout(False)
        Me.DiscountFrame.PerformLayout()
        CType(Me.WaitListGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClWaitListBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StudentClassGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClRosterBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents SortFrame As System.Windows.Forms.GroupBox
    Friend WithEvents ClassBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClRosterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClWaitListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StudentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DB_Enroll As SolsaDex.DB_Enroll
    Friend WithEvents ClassesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClassesTableAdapter As SolsaDex.DB_EnrollTableAdapters.ClassesTableAdapter
    Friend WithEvents ClRosterBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ClRosterTableAdapter As SolsaDex.DB_EnrollTableAdapters.ClRosterTableAdapter
    Friend WithEvents ClWaitListBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ClWaitListTableAdapter As SolsaDex.DB_EnrollTableAdapters.ClWaitListTableAdapter
    Friend WithEvents ReSize2 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents ClassGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents DiscountFrame As System.Windows.Forms.GroupBox
    Friend WithEvents ShowFrame As System.Windows.Forms.GroupBox
    Friend WithEvents rbShowAges As System.Windows.Forms.RadioButton
    Friend WithEvents rbShowAll As System.Windows.Forms.RadioButton
    Friend WithEvents WaitListGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents DiscountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DiscountList As System.Windows.Forms.ComboBox
    Friend WithEvents StudentClassGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents StuTuitionTotal As System.Windows.Forms.Label
    Friend WithEvents StuTimeTotal As System.Windows.Forms.Label
    Friend WithEvents StuClassTotal As System.Windows.Forms.Label
    Friend WithEvents StuTotals As System.Windows.Forms.Label
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents ClSortOpt As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents ClassKeys As System.Windows.Forms.Label
    Friend WithEvents btnEnroll As System.Windows.Forms.Button
End Class
