Imports System.ComponentModel
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win

Partial Class Recital
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("RecHdr", -1)
        Dim UltraGridColumn83 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RecitalID")
        Dim UltraGridColumn84 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RecitalName", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn85 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RecitalDate")
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn86 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RehearsalDate")
        Dim UltraGridColumn87 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Load", 0)
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn88 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit", 1)
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn89 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Copy", 2)
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn90 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delete", 3)
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("RecLines", -1)
        Dim UltraGridColumn91 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RecitalID")
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn92 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineNo")
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn93 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClID")
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn94 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SongLen")
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn95 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SongNo")
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn96 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SongTitle")
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn97 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Picture")
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn98 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Rehearsal")
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn99 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lighting")
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn100 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SetChange")
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn101 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Add", 0)
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn102 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Class", 1)
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn103 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Level", 2)
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn104 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Day", 3)
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn105 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Time", 4)
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn106 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Song", 5)
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn107 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SLen", 6)
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn108 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit", 7)
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn109 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("View", 8)
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.lblLoadingRecital = New System.Windows.Forms.Label()
        Me.btnNewRecital = New System.Windows.Forms.Button()
        Me.RecitalFrame = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btnRecitalCancel = New System.Windows.Forms.Button()
        Me.btnRecitalSave = New System.Windows.Forms.Button()
        Me.RecitalDate = New System.Windows.Forms.DateTimePicker()
        Me.RecitalName = New System.Windows.Forms.TextBox()
        Me.RecitalGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.RecHdrBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_Recital = New SolsaDex.DB_Recital()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.ClassSortOrder = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.btnInsert = New System.Windows.Forms.Button()
        Me.btnAddSong = New System.Windows.Forms.Button()
        Me.btnDown = New System.Windows.Forms.Button()
        Me.btnUp = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSaveSchedule = New System.Windows.Forms.Button()
        Me.lblClasses = New System.Windows.Forms.Label()
        Me.ClassGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.RecLinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ScheduleGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.RecitalTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnTestSchedule = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Conflict = New System.Windows.Forms.NumericUpDown()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.RSetChange = New System.Windows.Forms.TextBox()
        Me.LightingGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.RLighting = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnClearRehearsal = New System.Windows.Forms.Button()
        Me.btnSaveRehearsal = New System.Windows.Forms.Button()
        Me.RehearsalInterval = New System.Windows.Forms.NumericUpDown()
        Me.RehearsalTime = New System.Windows.Forms.DateTimePicker()
        Me.RehearsalDate = New System.Windows.Forms.DateTimePicker()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnClearPicture = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnSavePicture = New System.Windows.Forms.Button()
        Me.PictureInterval = New System.Windows.Forms.NumericUpDown()
        Me.PictureTime = New System.Windows.Forms.DateTimePicker()
        Me.PictureDate = New System.Windows.Forms.DateTimePicker()
        Me.RehearsalGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.UltraTabPageControl5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.RecitalList1 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.StuList1 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.StudentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcctList1 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.AccountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ScheduleGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.lblLoading1 = New System.Windows.Forms.Label()
        Me.TotalAccounts = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.LblClassList = New System.Windows.Forms.Label()
        Me.ClassList = New System.Windows.Forms.ListBox()
        Me.btnPrintAnalysis = New System.Windows.Forms.Button()
        Me.btnDisplayAnalysis = New System.Windows.Forms.Button()
        Me.btnRestart = New System.Windows.Forms.Button()
        Me.btnTryParticipation = New System.Windows.Forms.Button()
        Me.RecitalGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.lblLoading = New System.Windows.Forms.Label()
        Me.LabelFrame = New System.Windows.Forms.GroupBox()
        Me.Avery5161 = New System.Windows.Forms.RadioButton()
        Me.Avery5160 = New System.Windows.Forms.RadioButton()
        Me.LabelColumn = New System.Windows.Forms.NumericUpDown()
        Me.LabelRow = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.RecitalList = New System.Windows.Forms.ListBox()
        Me.btnDisplay = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.lblRecitalList = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RecitalReports = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.RecitalMenu = New System.Windows.Forms.MenuStrip()
        Me.MenuRecital = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSchedule = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuLighting = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuPicture = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuAnalysis = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuReports = New System.Windows.Forms.ToolStripMenuItem()
        Me.RecHdrTableAdapter = New SolsaDex.DB_RecitalTableAdapters.RecHdrTableAdapter()
        Me.RecLinesTableAdapter = New SolsaDex.DB_RecitalTableAdapters.RecLinesTableAdapter()
        Me.RecitalTTableAdapter = New SolsaDex.DB_RecitalTableAdapters.RecitalTTableAdapter()
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.btnMainMenu = New System.Windows.Forms.Button()
        Me.AccountTableAdapter = New SolsaDex.DB_RecitalTableAdapters.AccountTableAdapter()
        Me.StudentTableAdapter = New SolsaDex.DB_RecitalTableAdapters.StudentTableAdapter()
        Me.ClassesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClassesTableAdapter = New SolsaDex.DB_RecitalTableAdapters.ClassesTableAdapter()
        Me.RecitalTab = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.RecitalFrame.SuspendLayout()
        CType(Me.RecitalGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecHdrBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_Recital, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.ClassSortOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecLinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScheduleGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecitalTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Conflict, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.LightingGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.RehearsalInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RehearsalGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl5.SuspendLayout()
        CType(Me.RecitalList1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StuList1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StudentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcctList1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScheduleGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecitalGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl6.SuspendLayout()
        Me.LabelFrame.SuspendLayout()
        CType(Me.LabelColumn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelRow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.RecitalReports, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RecitalMenu.SuspendLayout()
        CType(Me.ClassesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecitalTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RecitalTab.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.lblLoadingRecital)
        Me.UltraTabPageControl1.Controls.Add(Me.btnNewRecital)
        Me.UltraTabPageControl1.Controls.Add(Me.RecitalFrame)
        Me.UltraTabPageControl1.Controls.Add(Me.RecitalGrid)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(2, 25)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(776, 496)
        '
        'lblLoadingRecital
        '
        Me.lblLoadingRecital.BackColor = System.Drawing.SystemColors.Info
        Me.lblLoadingRecital.Location = New System.Drawing.Point(304, 280)
        Me.lblLoadingRecital.Name = "lblLoadingRecital"
        Me.lblLoadingRecital.Size = New System.Drawing.Size(168, 24)
        Me.lblLoadingRecital.TabIndex = 12
        Me.lblLoadingRecital.Text = "Loading Recital  .  .  ."
        Me.lblLoadingRecital.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLoadingRecital.Visible = False
        '
        'btnNewRecital
        '
        Me.btnNewRecital.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnNewRecital.Location = New System.Drawing.Point(336, 296)
        Me.btnNewRecital.Name = "btnNewRecital"
        Me.btnNewRecital.Size = New System.Drawing.Size(104, 27)
        Me.btnNewRecital.TabIndex = 2
        Me.btnNewRecital.Text = "New Recital"
        Me.btnNewRecital.UseVisualStyleBackColor = False
        '
        'RecitalFrame
        '
        Me.RecitalFrame.BackColor = System.Drawing.SystemColors.Control
        Me.RecitalFrame.Controls.Add(Me.Label15)
        Me.RecitalFrame.Controls.Add(Me.Label14)
        Me.RecitalFrame.Controls.Add(Me.btnRecitalCancel)
        Me.RecitalFrame.Controls.Add(Me.btnRecitalSave)
        Me.RecitalFrame.Controls.Add(Me.RecitalDate)
        Me.RecitalFrame.Controls.Add(Me.RecitalName)
        Me.RecitalFrame.Location = New System.Drawing.Point(80, 328)
        Me.RecitalFrame.Name = "RecitalFrame"
        Me.RecitalFrame.Size = New System.Drawing.Size(616, 80)
        Me.RecitalFrame.TabIndex = 1
        Me.RecitalFrame.TabStop = False
        Me.RecitalFrame.Text = "Recital"
        Me.RecitalFrame.Visible = False
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.Location = New System.Drawing.Point(312, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(104, 24)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "Recital Date"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Location = New System.Drawing.Point(24, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(96, 24)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "Recital Name"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRecitalCancel
        '
        Me.btnRecitalCancel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnRecitalCancel.Location = New System.Drawing.Point(520, 48)
        Me.btnRecitalCancel.Name = "btnRecitalCancel"
        Me.btnRecitalCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnRecitalCancel.TabIndex = 3
        Me.btnRecitalCancel.Text = "Cancel"
        Me.btnRecitalCancel.UseVisualStyleBackColor = False
        '
        'btnRecitalSave
        '
        Me.btnRecitalSave.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnRecitalSave.Location = New System.Drawing.Point(432, 48)
        Me.btnRecitalSave.Name = "btnRecitalSave"
        Me.btnRecitalSave.Size = New System.Drawing.Size(75, 27)
        Me.btnRecitalSave.TabIndex = 2
        Me.btnRecitalSave.Text = "Save"
        Me.btnRecitalSave.UseVisualStyleBackColor = False
        '
        'RecitalDate
        '
        Me.RecitalDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.RecitalDate.Location = New System.Drawing.Point(312, 48)
        Me.RecitalDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.RecitalDate.Name = "RecitalDate"
        Me.RecitalDate.Size = New System.Drawing.Size(104, 23)
        Me.RecitalDate.TabIndex = 1
        Me.RecitalDate.TabStop = False
        Me.RecitalDate.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'RecitalName
        '
        Me.RecitalName.Location = New System.Drawing.Point(24, 48)
        Me.RecitalName.MaxLength = 50
        Me.RecitalName.Name = "RecitalName"
        Me.RecitalName.Size = New System.Drawing.Size(272, 23)
        Me.RecitalName.TabIndex = 0
        '
        'RecitalGrid
        '
        Me.RecitalGrid.DataSource = Me.RecHdrBindingSource
        Appearance38.BackColor = System.Drawing.SystemColors.Window
        Appearance38.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.RecitalGrid.DisplayLayout.Appearance = Appearance38
        Me.RecitalGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn83.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn83.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn83.Header.VisiblePosition = 0
        UltraGridColumn83.Hidden = True
        UltraGridColumn83.Width = 67
        UltraGridColumn84.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn84.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn84.Header.Caption = "Recital Name"
        UltraGridColumn84.Header.VisiblePosition = 1
        UltraGridColumn84.Width = 205
        UltraGridColumn85.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance42.TextHAlignAsString = "Right"
        UltraGridColumn85.CellAppearance = Appearance42
        UltraGridColumn85.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn85.Header.Caption = "Recital Date"
        UltraGridColumn85.Header.VisiblePosition = 2
        UltraGridColumn85.Width = 88
        UltraGridColumn86.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn86.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn86.Header.Caption = "Rehearsal Date"
        UltraGridColumn86.Header.VisiblePosition = 3
        UltraGridColumn86.Hidden = True
        UltraGridColumn86.Width = 88
        UltraGridColumn87.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn87.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance41.TextHAlignAsString = "Center"
        UltraGridColumn87.CellButtonAppearance = Appearance41
        UltraGridColumn87.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn87.Header.Caption = ""
        UltraGridColumn87.Header.VisiblePosition = 4
        UltraGridColumn87.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn87.NullText = "Load"
        UltraGridColumn87.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn87.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn87.Width = 56
        UltraGridColumn88.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn88.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance51.TextHAlignAsString = "Center"
        UltraGridColumn88.CellButtonAppearance = Appearance51
        UltraGridColumn88.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance46.TextHAlignAsString = "Center"
        UltraGridColumn88.Header.Appearance = Appearance46
        UltraGridColumn88.Header.Caption = ""
        UltraGridColumn88.Header.VisiblePosition = 5
        UltraGridColumn88.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn88.NullText = "Edit"
        UltraGridColumn88.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn88.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn88.Width = 56
        UltraGridColumn89.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn89.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance39.TextHAlignAsString = "Center"
        UltraGridColumn89.CellButtonAppearance = Appearance39
        UltraGridColumn89.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn89.Header.Caption = ""
        UltraGridColumn89.Header.VisiblePosition = 6
        UltraGridColumn89.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn89.NullText = "Copy"
        UltraGridColumn89.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn89.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn89.Width = 56
        UltraGridColumn90.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn90.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance40.TextHAlignAsString = "Center"
        UltraGridColumn90.CellButtonAppearance = Appearance40
        UltraGridColumn90.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn90.Header.Caption = ""
        UltraGridColumn90.Header.VisiblePosition = 7
        UltraGridColumn90.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn90.NullText = "Delete"
        UltraGridColumn90.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn90.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn90.Width = 56
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn83, UltraGridColumn84, UltraGridColumn85, UltraGridColumn86, UltraGridColumn87, UltraGridColumn88, UltraGridColumn89, UltraGridColumn90})
        Me.RecitalGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.RecitalGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RecitalGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.RecitalGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance43.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance43.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance43.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance43.BorderColor = System.Drawing.SystemColors.Window
        Me.RecitalGrid.DisplayLayout.GroupByBox.Appearance = Appearance43
        Appearance44.ForeColor = System.Drawing.SystemColors.GrayText
        Me.RecitalGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance44
        Me.RecitalGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RecitalGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance45.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance45.BackColor2 = System.Drawing.SystemColors.Control
        Appearance45.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance45.ForeColor = System.Drawing.SystemColors.GrayText
        Me.RecitalGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance45
        Me.RecitalGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.RecitalGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance47.BackColor = System.Drawing.SystemColors.Window
        Appearance47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RecitalGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance47
        Appearance48.BackColor = System.Drawing.SystemColors.Highlight
        Appearance48.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.RecitalGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance48
        Me.RecitalGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.RecitalGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.RecitalGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.RecitalGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance49.BackColor = System.Drawing.SystemColors.Window
        Me.RecitalGrid.DisplayLayout.Override.CardAreaAppearance = Appearance49
        Appearance50.BorderColor = System.Drawing.Color.Silver
        Appearance50.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.RecitalGrid.DisplayLayout.Override.CellAppearance = Appearance50
        Me.RecitalGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.RecitalGrid.DisplayLayout.Override.CellPadding = 0
        Appearance52.BackColor = System.Drawing.SystemColors.Control
        Appearance52.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance52.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance52.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance52.BorderColor = System.Drawing.SystemColors.Window
        Me.RecitalGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance52
        Appearance53.TextHAlignAsString = "Left"
        Me.RecitalGrid.DisplayLayout.Override.HeaderAppearance = Appearance53
        Me.RecitalGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.RecitalGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance67.BackColor = System.Drawing.SystemColors.Window
        Appearance67.BorderColor = System.Drawing.Color.Silver
        Me.RecitalGrid.DisplayLayout.Override.RowAppearance = Appearance67
        Me.RecitalGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance54.BackColor = System.Drawing.SystemColors.ControlLight
        Me.RecitalGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance54
        Me.RecitalGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Horizontal
        Me.RecitalGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.RecitalGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.RecitalGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.RecitalGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecitalGrid.Location = New System.Drawing.Point(120, 8)
        Me.RecitalGrid.Name = "RecitalGrid"
        Me.RecitalGrid.Size = New System.Drawing.Size(536, 272)
        Me.RecitalGrid.TabIndex = 0
        Me.RecitalGrid.Text = "Current Recitals"
        '
        'RecHdrBindingSource
        '
        Me.RecHdrBindingSource.DataMember = "RecHdr"
        Me.RecHdrBindingSource.DataSource = Me.DB_Recital
        '
        'DB_Recital
        '
        Me.DB_Recital.DataSetName = "DB_Recital"
        Me.DB_Recital.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.ClassSortOrder)
        Me.UltraTabPageControl2.Controls.Add(Me.btnInsert)
        Me.UltraTabPageControl2.Controls.Add(Me.btnAddSong)
        Me.UltraTabPageControl2.Controls.Add(Me.btnDown)
        Me.UltraTabPageControl2.Controls.Add(Me.btnUp)
        Me.UltraTabPageControl2.Controls.Add(Me.btnCancel)
        Me.UltraTabPageControl2.Controls.Add(Me.btnSaveSchedule)
        Me.UltraTabPageControl2.Controls.Add(Me.lblClasses)
        Me.UltraTabPageControl2.Controls.Add(Me.ClassGrid)
        Me.UltraTabPageControl2.Controls.Add(Me.ScheduleGrid)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(776, 496)
        '
        'ClassSortOrder
        '
        Me.ClassSortOrder.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.ClassSortOrder.CheckedIndex = 0
        Me.ClassSortOrder.ItemOrigin = New System.Drawing.Point(0, 4)
        ValueListItem7.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem7.DataValue = CType(New Decimal(New Integer() {0, 0, 0, 0}), Object)
        ValueListItem7.DisplayText = "Day/Time Order"
        ValueListItem8.DataValue = CType(New Decimal(New Integer() {1, 0, 0, 0}), Object)
        ValueListItem8.DisplayText = "Class Order"
        Me.ClassSortOrder.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem7, ValueListItem8})
        Me.ClassSortOrder.Location = New System.Drawing.Point(288, 224)
        Me.ClassSortOrder.Name = "ClassSortOrder"
        Me.ClassSortOrder.Size = New System.Drawing.Size(256, 24)
        Me.ClassSortOrder.TabIndex = 12
        Me.ClassSortOrder.Text = "Day/Time Order"
        '
        'btnInsert
        '
        Me.btnInsert.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnInsert.Location = New System.Drawing.Point(632, 64)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(144, 27)
        Me.btnInsert.TabIndex = 4
        Me.btnInsert.Text = "Insert Into Recital"
        Me.btnInsert.UseVisualStyleBackColor = False
        '
        'btnAddSong
        '
        Me.btnAddSong.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnAddSong.Location = New System.Drawing.Point(632, 32)
        Me.btnAddSong.Name = "btnAddSong"
        Me.btnAddSong.Size = New System.Drawing.Size(144, 27)
        Me.btnAddSong.TabIndex = 3
        Me.btnAddSong.Text = "Add Additional Song"
        Me.btnAddSong.UseVisualStyleBackColor = False
        '
        'btnDown
        '
        Me.btnDown.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnDown.Image = My.Resources.Resources.Down
        Me.btnDown.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDown.Location = New System.Drawing.Point(664, 280)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(108, 27)
        Me.btnDown.TabIndex = 8
        Me.btnDown.Text = "Move Down"
        Me.btnDown.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDown.UseVisualStyleBackColor = False
        '
        'btnUp
        '
        Me.btnUp.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnUp.Image = My.Resources.Resources.Up
        Me.btnUp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUp.Location = New System.Drawing.Point(664, 256)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(108, 27)
        Me.btnUp.TabIndex = 7
        Me.btnUp.Text = "Move Up"
        Me.btnUp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUp.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnCancel.Location = New System.Drawing.Point(672, 456)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 27)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnSaveSchedule
        '
        Me.btnSaveSchedule.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSaveSchedule.Location = New System.Drawing.Point(672, 424)
        Me.btnSaveSchedule.Name = "btnSaveSchedule"
        Me.btnSaveSchedule.Size = New System.Drawing.Size(96, 27)
        Me.btnSaveSchedule.TabIndex = 5
        Me.btnSaveSchedule.Text = "Save"
        Me.btnSaveSchedule.UseVisualStyleBackColor = False
        '
        'lblClasses
        '
        Me.lblClasses.BackColor = System.Drawing.SystemColors.Control
        Me.lblClasses.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblClasses.Location = New System.Drawing.Point(0, 224)
        Me.lblClasses.Name = "lblClasses"
        Me.lblClasses.Size = New System.Drawing.Size(248, 24)
        Me.lblClasses.TabIndex = 2
        Me.lblClasses.Text = "Classes and Songs to schedule: 0"
        Me.lblClasses.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblClasses.UseMnemonic = False
        '
        'ClassGrid
        '
        Me.ClassGrid.DataSource = Me.RecLinesBindingSource
        Appearance55.BackColor = System.Drawing.SystemColors.Window
        Appearance55.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClassGrid.DisplayLayout.Appearance = Appearance55
        Me.ClassGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn91.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn91.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance66.TextHAlignAsString = "Center"
        UltraGridColumn91.Header.Appearance = Appearance66
        UltraGridColumn91.Header.VisiblePosition = 2
        UltraGridColumn91.Hidden = True
        UltraGridColumn91.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn91.Width = 53
        UltraGridColumn92.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance65.TextHAlignAsString = "Right"
        UltraGridColumn92.CellAppearance = Appearance65
        UltraGridColumn92.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance89.TextHAlignAsString = "Center"
        UltraGridColumn92.Header.Appearance = Appearance89
        UltraGridColumn92.Header.Caption = "No"
        UltraGridColumn92.Header.VisiblePosition = 1
        UltraGridColumn92.Hidden = True
        UltraGridColumn92.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn92.Width = 40
        UltraGridColumn93.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn93.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance56.TextHAlignAsString = "Center"
        UltraGridColumn93.Header.Appearance = Appearance56
        UltraGridColumn93.Header.VisiblePosition = 0
        UltraGridColumn93.Hidden = True
        UltraGridColumn93.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn93.Width = 50
        UltraGridColumn94.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn94.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance57.TextHAlignAsString = "Center"
        UltraGridColumn94.Header.Appearance = Appearance57
        UltraGridColumn94.Header.VisiblePosition = 3
        UltraGridColumn94.Hidden = True
        UltraGridColumn94.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn94.Width = 86
        UltraGridColumn95.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn95.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance58.TextHAlignAsString = "Center"
        UltraGridColumn95.Header.Appearance = Appearance58
        UltraGridColumn95.Header.VisiblePosition = 4
        UltraGridColumn95.Hidden = True
        UltraGridColumn95.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn95.Width = 54
        UltraGridColumn96.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn96.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance59.TextHAlignAsString = "Center"
        UltraGridColumn96.Header.Appearance = Appearance59
        UltraGridColumn96.Header.VisiblePosition = 5
        UltraGridColumn96.Hidden = True
        UltraGridColumn96.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn96.Width = 85
        UltraGridColumn97.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn97.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance60.TextHAlignAsString = "Center"
        UltraGridColumn97.Header.Appearance = Appearance60
        UltraGridColumn97.Header.VisiblePosition = 6
        UltraGridColumn97.Hidden = True
        UltraGridColumn97.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn97.Width = 65
        UltraGridColumn98.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn98.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance61.TextHAlignAsString = "Center"
        UltraGridColumn98.Header.Appearance = Appearance61
        UltraGridColumn98.Header.VisiblePosition = 7
        UltraGridColumn98.Hidden = True
        UltraGridColumn98.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn98.Width = 56
        UltraGridColumn99.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn99.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance62.TextHAlignAsString = "Center"
        UltraGridColumn99.Header.Appearance = Appearance62
        UltraGridColumn99.Header.VisiblePosition = 8
        UltraGridColumn99.Hidden = True
        UltraGridColumn99.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn99.Width = 66
        UltraGridColumn100.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn100.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance63.TextHAlignAsString = "Center"
        UltraGridColumn100.Header.Appearance = Appearance63
        UltraGridColumn100.Header.VisiblePosition = 9
        UltraGridColumn100.Hidden = True
        UltraGridColumn100.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn100.Width = 65
        UltraGridColumn101.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn101.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance68.TextHAlignAsString = "Center"
        UltraGridColumn101.CellAppearance = Appearance68
        Appearance69.TextHAlignAsString = "Center"
        UltraGridColumn101.CellButtonAppearance = Appearance69
        UltraGridColumn101.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance70.TextHAlignAsString = "Center"
        UltraGridColumn101.Header.Appearance = Appearance70
        UltraGridColumn101.Header.Caption = ""
        UltraGridColumn101.Header.VisiblePosition = 16
        UltraGridColumn101.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn101.NullText = "Add"
        UltraGridColumn101.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn101.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn101.Width = 48
        UltraGridColumn102.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn102.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance64.TextHAlignAsString = "Center"
        UltraGridColumn102.Header.Appearance = Appearance64
        UltraGridColumn102.Header.VisiblePosition = 10
        UltraGridColumn102.Width = 78
        UltraGridColumn103.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance71.TextHAlignAsString = "Center"
        UltraGridColumn103.CellAppearance = Appearance71
        UltraGridColumn103.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance72.TextHAlignAsString = "Center"
        UltraGridColumn103.Header.Appearance = Appearance72
        UltraGridColumn103.Header.VisiblePosition = 11
        UltraGridColumn103.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn103.Width = 48
        UltraGridColumn104.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance73.TextHAlignAsString = "Center"
        UltraGridColumn104.CellAppearance = Appearance73
        UltraGridColumn104.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance74.TextHAlignAsString = "Center"
        UltraGridColumn104.Header.Appearance = Appearance74
        UltraGridColumn104.Header.VisiblePosition = 12
        UltraGridColumn104.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn104.Width = 40
        UltraGridColumn105.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance75.TextHAlignAsString = "Right"
        UltraGridColumn105.CellAppearance = Appearance75
        UltraGridColumn105.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance76.TextHAlignAsString = "Center"
        UltraGridColumn105.Header.Appearance = Appearance76
        UltraGridColumn105.Header.VisiblePosition = 13
        UltraGridColumn105.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn105.Width = 64
        UltraGridColumn106.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn106.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance77.TextHAlignAsString = "Center"
        UltraGridColumn106.Header.Appearance = Appearance77
        UltraGridColumn106.Header.Caption = "Song Title"
        UltraGridColumn106.Header.VisiblePosition = 14
        UltraGridColumn106.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn106.Width = 176
        UltraGridColumn107.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance78.TextHAlignAsString = "Right"
        UltraGridColumn107.CellAppearance = Appearance78
        UltraGridColumn107.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance79.TextHAlignAsString = "Center"
        UltraGridColumn107.Header.Appearance = Appearance79
        UltraGridColumn107.Header.Caption = "Min"
        UltraGridColumn107.Header.VisiblePosition = 15
        UltraGridColumn107.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn107.Width = 56
        UltraGridColumn108.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn108.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance80.TextHAlignAsString = "Center"
        UltraGridColumn108.CellButtonAppearance = Appearance80
        UltraGridColumn108.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn108.Header.Caption = ""
        UltraGridColumn108.Header.VisiblePosition = 17
        UltraGridColumn108.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn108.NullText = "Edit"
        UltraGridColumn108.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn108.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn108.Width = 48
        UltraGridColumn109.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn109.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance81.TextHAlignAsString = "Center"
        UltraGridColumn109.CellButtonAppearance = Appearance81
        UltraGridColumn109.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn109.Header.Caption = ""
        UltraGridColumn109.Header.VisiblePosition = 18
        UltraGridColumn109.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn109.NullText = "View"
        UltraGridColumn109.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn109.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn109.Width = 47
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn91, UltraGridColumn92, UltraGridColumn93, UltraGridColumn94, UltraGridColumn95, UltraGridColumn96, UltraGridColumn97, UltraGridColumn98, UltraGridColumn99, UltraGridColumn100, UltraGridColumn101, UltraGridColumn102, UltraGridColumn103, UltraGridColumn104, UltraGridColumn105, UltraGridColumn106, UltraGridColumn107, UltraGridColumn108, UltraGridColumn109})
        Me.ClassGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.ClassGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ClassGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.ClassGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance82.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance82.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance82.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance82.BorderColor = System.Drawing.SystemColors.Window
        Me.ClassGrid.DisplayLayout.GroupByBox.Appearance = Appearance82
        Appearance83.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ClassGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance83
        Me.ClassGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ClassGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance84.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance84.BackColor2 = System.Drawing.SystemColors.Control
        Appearance84.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance84.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ClassGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance84
        Me.ClassGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ClassGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance85.BackColor = System.Drawing.SystemColors.Window
        Appearance85.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ClassGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance85
        Appearance86.BackColor = System.Drawing.SystemColors.Highlight
        Appearance86.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ClassGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance86
        Me.ClassGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.ClassGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.ClassGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ClassGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance87.BackColor = System.Drawing.SystemColors.Window
        Me.ClassGrid.DisplayLayout.Override.CardAreaAppearance = Appearance87
        Appearance88.BorderColor = System.Drawing.Color.Silver
        Appearance88.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ClassGrid.DisplayLayout.Override.CellAppearance = Appearance88
        Me.ClassGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ClassGrid.DisplayLayout.Override.CellPadding = 0
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
