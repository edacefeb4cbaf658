Partial Class Staff
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("StaffClass", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClType")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClLevel")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClRoom")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDay")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClStart")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClStop")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClCur")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClWait")
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StaffType")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClID")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SType", 0)
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("View", 1)
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("StaffHours", -1)
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HourID")
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SDate")
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EDate")
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hours")
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comment")
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Description")
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit", 0)
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delete", 1)
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HoursD", 2)
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Start", 3)
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("End", 4)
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
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("StaffQual", -1)
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("QualID")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Qualification")
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit", 0)
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delete", 1)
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
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Staff))
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.StaffClasses = New System.Windows.Forms.Label()
        Me.ClassGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.StaffClassBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.StaffClassBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_Staff = New SolsaDex.DB_Staff()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.btnHoursAdd = New System.Windows.Forms.Button()
        Me.HoursFrame = New System.Windows.Forms.GroupBox()
        Me.EMin = New System.Windows.Forms.ComboBox()
        Me.EAmPm = New System.Windows.Forms.ComboBox()
        Me.EHr = New System.Windows.Forms.ComboBox()
        Me.Hours = New System.Windows.Forms.TextBox()
        Me.HoursType = New System.Windows.Forms.ComboBox()
        Me.StaffHoursTypeBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.StaffHoursTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HoursComment = New System.Windows.Forms.TextBox()
        Me.SDate = New System.Windows.Forms.DateTimePicker()
        Me.EDate = New System.Windows.Forms.DateTimePicker()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnHoursCancel = New System.Windows.Forms.Button()
        Me.btnHoursSave = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SMin = New System.Windows.Forms.ComboBox()
        Me.SAmPm = New System.Windows.Forms.ComboBox()
        Me.SHr = New System.Windows.Forms.ComboBox()
        Me.HoursGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.StaffHoursBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.StaffHoursBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.btnPrintScreen = New System.Windows.Forms.Button()
        Me.btnInsertDate = New System.Windows.Forms.Button()
        Me.Notes = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.btnQualAdd = New System.Windows.Forms.Button()
        Me.QualFrame = New System.Windows.Forms.GroupBox()
        Me.btnQualCancel = New System.Windows.Forms.Button()
        Me.btnQualSave = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Qualification = New System.Windows.Forms.TextBox()
        Me.QualGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.StaffQualBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.StaffQualBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.LName = New System.Windows.Forms.TextBox()
        Me.StaffBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Phone = New System.Windows.Forms.MaskedTextBox()
        Me.EMail = New System.Windows.Forms.TextBox()
        Me.btnEMail = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.StfType = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.City = New System.Windows.Forms.TextBox()
        Me.Address = New System.Windows.Forms.TextBox()
        Me.FName = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Cell = New System.Windows.Forms.MaskedTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.StuIDToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.StuIDToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.StaffTableAdapter = New SolsaDex.DB_StaffTableAdapters.StaffTableAdapter()
        Me.WorkPhone = New System.Windows.Forms.MaskedTextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ckSun = New System.Windows.Forms.CheckBox()
        Me.ckSat = New System.Windows.Forms.CheckBox()
        Me.ckFri = New System.Windows.Forms.CheckBox()
        Me.ckThr = New System.Windows.Forms.CheckBox()
        Me.ckWed = New System.Windows.Forms.CheckBox()
        Me.CkTue = New System.Windows.Forms.CheckBox()
        Me.ckMon = New System.Windows.Forms.CheckBox()
        Me.StaffClassTableAdapter = New SolsaDex.DB_StaffTableAdapters.StaffClassTableAdapter()
        Me.StaffHoursTableAdapter = New SolsaDex.DB_StaffTableAdapters.StaffHoursTableAdapter()
        Me.StaffQualTableAdapter = New SolsaDex.DB_StaffTableAdapters.StaffQualTableAdapter()
        Me.StaffHoursTypeTableAdapter = New SolsaDex.DB_StaffTableAdapters.StaffHoursTypeTableAdapter()
        Me.btnDeleteStaff = New System.Windows.Forms.Button()
        Me.btnMainMenu = New System.Windows.Forms.Button()
        Me.btnFindStaff = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.SchSession = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SchUserName = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SchDate = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SchTime = New System.Windows.Forms.ToolStripStatusLabel()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.StaffTab = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.Zip = New System.Windows.Forms.TextBox()
        Me.State = New System.Windows.Forms.TextBox()
        Me.btnStfPrev = New System.Windows.Forms.Button()
        Me.btnStfNext = New System.Windows.Forms.Button()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.ClassGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaffClassBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaffClassBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_Staff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.HoursFrame.SuspendLayout()
        CType(Me.StaffHoursTypeBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaffHoursTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HoursGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaffHoursBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaffHoursBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.UltraTabPageControl4.SuspendLayout()
        Me.QualFrame.SuspendLayout()
        CType(Me.QualGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaffQualBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaffQualBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaffBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.StaffTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StaffTab.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.StaffClasses)
        Me.UltraTabPageControl1.Controls.Add(Me.ClassGrid)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(2, 25)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(640, 247)
        '
        'StaffClasses
        '
        Me.StaffClasses.BackColor = System.Drawing.SystemColors.Window
        Me.StaffClasses.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StaffClasses.Location = New System.Drawing.Point(488, 216)
        Me.StaffClasses.Name = "StaffClasses"
        Me.StaffClasses.Size = New System.Drawing.Size(80, 24)
        Me.StaffClasses.TabIndex = 1
        Me.StaffClasses.Text = "Classes"
        Me.StaffClasses.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClassGrid
        '
        Me.ClassGrid.DataSource = Me.StaffClassBindingSource1
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClassGrid.DisplayLayout.Appearance = Appearance1
        Me.ClassGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance2.TextHAlignAsString = "Center"
        UltraGridColumn1.Header.Appearance = Appearance2
        UltraGridColumn1.Header.Caption = "Class"
        UltraGridColumn1.Header.VisiblePosition = 2
        UltraGridColumn1.Width = 88
        UltraGridColumn2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance3.TextHAlignAsString = "Center"
        UltraGridColumn2.CellAppearance = Appearance3
        Appearance4.TextHAlignAsString = "Center"
        UltraGridColumn2.Header.Appearance = Appearance4
        UltraGridColumn2.Header.Caption = "Level"
        UltraGridColumn2.Header.VisiblePosition = 3
        UltraGridColumn2.Width = 48
        UltraGridColumn3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance5.TextHAlignAsString = "Center"
        UltraGridColumn3.CellAppearance = Appearance5
        Appearance6.TextHAlignAsString = "Center"
        UltraGridColumn3.Header.Appearance = Appearance6
        UltraGridColumn3.Header.Caption = "Room"
        UltraGridColumn3.Header.VisiblePosition = 4
        UltraGridColumn3.Width = 48
        UltraGridColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance7.TextHAlignAsString = "Center"
        UltraGridColumn4.CellAppearance = Appearance7
        Appearance8.TextHAlignAsString = "Center"
        UltraGridColumn4.Header.Appearance = Appearance8
        UltraGridColumn4.Header.Caption = "Day"
        UltraGridColumn4.Header.VisiblePosition = 5
        UltraGridColumn4.Width = 48
        UltraGridColumn5.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance9.TextHAlignAsString = "Right"
        UltraGridColumn5.CellAppearance = Appearance9
        Appearance10.TextHAlignAsString = "Center"
        UltraGridColumn5.Header.Appearance = Appearance10
        UltraGridColumn5.Header.Caption = "Start"
        UltraGridColumn5.Header.VisiblePosition = 6
        UltraGridColumn5.Width = 88
        UltraGridColumn6.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance11.TextHAlignAsString = "Right"
        UltraGridColumn6.CellAppearance = Appearance11
        Appearance12.TextHAlignAsString = "Center"
        UltraGridColumn6.Header.Appearance = Appearance12
        UltraGridColumn6.Header.Caption = "Stop"
        UltraGridColumn6.Header.VisiblePosition = 7
        UltraGridColumn6.Hidden = True
        UltraGridColumn6.Width = 80
        UltraGridColumn7.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance13.TextHAlignAsString = "Center"
        UltraGridColumn7.CellAppearance = Appearance13
        Appearance14.TextHAlignAsString = "Center"
        UltraGridColumn7.Header.Appearance = Appearance14
        UltraGridColumn7.Header.Caption = "Curr"
        UltraGridColumn7.Header.VisiblePosition = 8
        UltraGridColumn7.Width = 48
        UltraGridColumn8.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance15.TextHAlignAsString = "Center"
        UltraGridColumn8.CellAppearance = Appearance15
        Appearance16.TextHAlignAsString = "Center"
        UltraGridColumn8.Header.Appearance = Appearance16
        UltraGridColumn8.Header.Caption = "W / L"
        UltraGridColumn8.Header.VisiblePosition = 9
        UltraGridColumn8.Width = 48
        UltraGridColumn9.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance17.TextHAlignAsString = "Center"
        UltraGridColumn9.Header.Appearance = Appearance17
        UltraGridColumn9.Header.Caption = "Type"
        UltraGridColumn9.Header.VisiblePosition = 10
        UltraGridColumn9.Hidden = True
        UltraGridColumn9.Width = 32
        UltraGridColumn10.Header.VisiblePosition = 1
        UltraGridColumn10.Hidden = True
        UltraGridColumn11.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance18.TextHAlignAsString = "Center"
        UltraGridColumn11.Header.Appearance = Appearance18
        UltraGridColumn11.Header.Caption = "Status"
        UltraGridColumn11.Header.VisiblePosition = 11
        UltraGridColumn11.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn11.Width = 104
        UltraGridColumn12.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn12.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance19.TextHAlignAsString = "Center"
        UltraGridColumn12.CellButtonAppearance = Appearance19
        UltraGridColumn12.Header.Caption = ""
        UltraGridColumn12.Header.VisiblePosition = 0
        UltraGridColumn12.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn12.NullText = "View"
        UltraGridColumn12.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn12.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn12.Width = 45
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12})
        Me.ClassGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ClassGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ClassGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.ClassGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance20.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance20.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance20.BorderColor = System.Drawing.SystemColors.Window
        Me.ClassGrid.DisplayLayout.GroupByBox.Appearance = Appearance20
        Appearance21.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ClassGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance21
        Me.ClassGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ClassGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance22.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance22.BackColor2 = System.Drawing.SystemColors.Control
        Appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance22.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ClassGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance22
        Me.ClassGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ClassGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance23.BackColor = System.Drawing.SystemColors.Window
        Appearance23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ClassGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance23
        Appearance24.BackColor = System.Drawing.SystemColors.Highlight
        Appearance24.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ClassGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance24
        Me.ClassGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.ClassGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.ClassGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ClassGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance25.BackColor = System.Drawing.SystemColors.Window
        Me.ClassGrid.DisplayLayout.Override.CardAreaAppearance = Appearance25
        Appearance26.BorderColor = System.Drawing.Color.Silver
        Appearance26.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ClassGrid.DisplayLayout.Override.CellAppearance = Appearance26
        Me.ClassGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ClassGrid.DisplayLayout.Override.CellPadding = 0
        Appearance27.BackColor = System.Drawing.SystemColors.Control
        Appearance27.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance27.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance27.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance27.BorderColor = System.Drawing.SystemColors.Window
        Me.ClassGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance27
        Appearance28.TextHAlignAsString = "Left"
        Me.ClassGrid.DisplayLayout.Override.HeaderAppearance = Appearance28
        Me.ClassGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ClassGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance29.BackColor = System.Drawing.SystemColors.Window
        Appearance29.BorderColor = System.Drawing.Color.Silver
        Me.ClassGrid.DisplayLayout.Override.RowAppearance = Appearance29
        Me.ClassGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance30.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClassGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance30
        Me.ClassGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Horizontal
        Me.ClassGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ClassGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ClassGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ClassGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClassGrid.Location = New System.Drawing.Point(8, 8)
        Me.ClassGrid.Name = "ClassGrid"
        Me.ClassGrid.Size = New System.Drawing.Size(584, 208)
        Me.ClassGrid.TabIndex = 0
        Me.ClassGrid.TabStop = False
        Me.ClassGrid.Text = "Class List"
        '
        'StaffClassBindingSource1
        '
        Me.StaffClassBindingSource1.DataMember = "StaffClass"
        Me.StaffClassBindingSource1.DataSource = Me.DB_Staff
        '
        'StaffClassBindingSource
        '
        Me.StaffClassBindingSource.DataSource = Me.DB_Staff
        Me.StaffClassBindingSource.Position = 0
        '
        'DB_Staff
        '
        Me.DB_Staff.DataSetName = "DB_Staff"
        Me.DB_Staff.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.btnHoursAdd)
        Me.UltraTabPageControl2.Controls.Add(Me.HoursFrame)
        Me.UltraTabPageControl2.Controls.Add(Me.HoursGrid)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(640, 247)
        '
        'btnHoursAdd
        '
        Me.btnHoursAdd.BackColor = System.Drawing.SystemColors.Control
        Me.btnHoursAdd.Location = New System.Drawing.Point(528, 216)
        Me.btnHoursAdd.Name = "btnHoursAdd"
        Me.btnHoursAdd.Size = New System.Drawing.Size(88, 27)
        Me.btnHoursAdd.TabIndex = 2
        Me.btnHoursAdd.Text = "Add Entry"
        Me.btnHoursAdd.UseVisualStyleBackColor = False
        '
        'HoursFrame
        '
        Me.HoursFrame.Controls.Add(Me.EMin)
        Me.HoursFrame.Controls.Add(Me.EAmPm)
        Me.HoursFrame.Controls.Add(Me.EHr)
        Me.HoursFrame.Controls.Add(Me.Hours)
        Me.HoursFrame.Controls.Add(Me.HoursType)
        Me.HoursFrame.Controls.Add(Me.HoursComment)
        Me.HoursFrame.Controls.Add(Me.SDate)
        Me.HoursFrame.Controls.Add(Me.EDate)
        Me.HoursFrame.Controls.Add(Me.Label12)
        Me.HoursFrame.Controls.Add(Me.Label11)
        Me.HoursFrame.Controls.Add(Me.Label10)
        Me.HoursFrame.Controls.Add(Me.Label9)
        Me.HoursFrame.Controls.Add(Me.btnHoursCancel)
        Me.HoursFrame.Controls.Add(Me.btnHoursSave)
        Me.HoursFrame.Controls.Add(Me.Label8)
        Me.HoursFrame.Controls.Add(Me.SMin)
        Me.HoursFrame.Controls.Add(Me.SAmPm)
        Me.HoursFrame.Controls.Add(Me.SHr)
        Me.HoursFrame.Location = New System.Drawing.Point(0, 56)
        Me.HoursFrame.Name = "HoursFrame"
        Me.HoursFrame.Size = New System.Drawing.Size(624, 152)
        Me.HoursFrame.TabIndex = 1
        Me.HoursFrame.TabStop = False
        Me.HoursFrame.Text = "Staff Hours Entry"
        '
        'EMin
        '
        Me.EMin.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.EMin.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.EMin.FormattingEnabled = True
        Me.EMin.Location = New System.Drawing.Point(424, 40)
        Me.EMin.Name = "EMin"
        Me.EMin.Size = New System.Drawing.Size(48, 24)
        Me.EMin.TabIndex = 11
        '
        'EAmPm
        '
        Me.EAmPm.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.EAmPm.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.EAmPm.FormattingEnabled = True
        Me.EAmPm.Items.AddRange(New Object() {"am", "pm"})
        Me.EAmPm.Location = New System.Drawing.Point(472, 40)
        Me.EAmPm.Name = "EAmPm"
        Me.EAmPm.Size = New System.Drawing.Size(48, 24)
        Me.EAmPm.TabIndex = 12
        '
        'EHr
        '
        Me.EHr.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.EHr.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.EHr.FormattingEnabled = True
        Me.EHr.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.EHr.Location = New System.Drawing.Point(376, 40)
        Me.EHr.Name = "EHr"
        Me.EHr.Size = New System.Drawing.Size(48, 24)
        Me.EHr.TabIndex = 10
        '
        'Hours
        '
        Me.Hours.Location = New System.Drawing.Point(528, 40)
        Me.Hours.MaxLength = 5
        Me.Hours.Name = "Hours"
        Me.Hours.Size = New System.Drawing.Size(56, 23)
        Me.Hours.TabIndex = 13
        Me.Hours.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HoursType
        '
        Me.HoursType.DataSource = Me.StaffHoursTypeBindingSource1
        Me.HoursType.DisplayMember = "Description"
        Me.HoursType.FormattingEnabled = True
        Me.HoursType.Location = New System.Drawing.Point(312, 80)
        Me.HoursType.Name = "HoursType"
        Me.HoursType.Size = New System.Drawing.Size(176, 24)
        Me.HoursType.TabIndex = 15
        Me.HoursType.ValueMember = "Type"
        '
        'StaffHoursTypeBindingSource1
        '
        Me.StaffHoursTypeBindingSource1.DataMember = "StaffHoursType"
        Me.StaffHoursTypeBindingSource1.DataSource = Me.DB_Staff
        '
        'StaffHoursTypeBindingSource
        '
        Me.StaffHoursTypeBindingSource.DataSource = Me.DB_Staff
        Me.StaffHoursTypeBindingSource.Position = 0
        '
        'HoursComment
        '
        Me.HoursComment.Location = New System.Drawing.Point(16, 80)
        Me.HoursComment.MaxLength = 30
        Me.HoursComment.Name = "HoursComment"
        Me.HoursComment.Size = New System.Drawing.Size(272, 23)
        Me.HoursComment.TabIndex = 14
        '
        'SDate
        '
        Me.SDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.SDate.Location = New System.Drawing.Point(16, 40)
        Me.SDate.Name = "SDate"
        Me.SDate.Size = New System.Drawing.Size(104, 23)
        Me.SDate.TabIndex = 5
        Me.SDate.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'EDate
        '
        Me.EDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EDate.Location = New System.Drawing.Point(272, 40)
        Me.EDate.Name = "EDate"
        Me.EDate.Size = New System.Drawing.Size(104, 23)
        Me.EDate.TabIndex = 9
        Me.EDate.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(320, 64)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 17)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "Type"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(16, 64)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(67, 17)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Comment"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(528, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(46, 17)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "Hours"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(272, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(86, 17)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Ending Date"
        '
        'btnHoursCancel
        '
        Me.btnHoursCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnHoursCancel.Location = New System.Drawing.Point(520, 112)
        Me.btnHoursCancel.Name = "btnHoursCancel"
        Me.btnHoursCancel.Size = New System.Drawing.Size(88, 27)
        Me.btnHoursCancel.TabIndex = 17
        Me.btnHoursCancel.TabStop = False
        Me.btnHoursCancel.Text = "Cancel"
        Me.btnHoursCancel.UseVisualStyleBackColor = False
        '
        'btnHoursSave
        '
        Me.btnHoursSave.BackColor = System.Drawing.SystemColors.Control
        Me.btnHoursSave.Location = New System.Drawing.Point(424, 112)
        Me.btnHoursSave.Name = "btnHoursSave"
        Me.btnHoursSave.Size = New System.Drawing.Size(88, 27)
        Me.btnHoursSave.TabIndex = 16
        Me.btnHoursSave.Text = "Save"
        Me.btnHoursSave.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(16, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(91, 17)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Starting Date"
        '
        'SMin
        '
        Me.SMin.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.SMin.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.SMin.FormattingEnabled = True
        Me.SMin.Location = New System.Drawing.Point(168, 40)
        Me.SMin.Name = "SMin"
        Me.SMin.Size = New System.Drawing.Size(48, 24)
        Me.SMin.TabIndex = 7
        '
        'SAmPm
        '
        Me.SAmPm.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.SAmPm.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.SAmPm.FormattingEnabled = True
        Me.SAmPm.Items.AddRange(New Object() {"am", "pm"})
        Me.SAmPm.Location = New System.Drawing.Point(216, 40)
        Me.SAmPm.Name = "SAmPm"
        Me.SAmPm.Size = New System.Drawing.Size(48, 24)
        Me.SAmPm.TabIndex = 8
        '
        'SHr
        '
        Me.SHr.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.SHr.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.SHr.FormattingEnabled = True
        Me.SHr.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.SHr.Location = New System.Drawing.Point(120, 40)
        Me.SHr.Name = "SHr"
        Me.SHr.Size = New System.Drawing.Size(48, 24)
        Me.SHr.TabIndex = 6
        '
        'HoursGrid
        '
        Me.HoursGrid.DataSource = Me.StaffHoursBindingSource1
        Appearance31.BackColor = System.Drawing.SystemColors.Window
        Appearance31.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.HoursGrid.DisplayLayout.Appearance = Appearance31
        Me.HoursGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn13.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn13.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance32.TextHAlignAsString = "Center"
        UltraGridColumn13.Header.Appearance = Appearance32
        UltraGridColumn13.Header.VisiblePosition = 0
        UltraGridColumn13.Hidden = True
        UltraGridColumn14.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance33.TextHAlignAsString = "Right"
        UltraGridColumn14.CellAppearance = Appearance33
        UltraGridColumn14.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn14.Format = ""
        Appearance34.TextHAlignAsString = "Center"
        UltraGridColumn14.Header.Appearance = Appearance34
        UltraGridColumn14.Header.Caption = "Date"
        UltraGridColumn14.Header.VisiblePosition = 2
        UltraGridColumn14.Width = 83
        UltraGridColumn15.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn15.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn15.Format = "s t"
        Appearance35.TextHAlignAsString = "Center"
        UltraGridColumn15.Header.Appearance = Appearance35
        UltraGridColumn15.Header.VisiblePosition = 5
        UltraGridColumn15.Hidden = True
        UltraGridColumn15.Width = 80
        UltraGridColumn16.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance36.TextHAlignAsString = "Right"
        UltraGridColumn16.CellAppearance = Appearance36
        UltraGridColumn16.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance37.TextHAlignAsString = "Center"
        UltraGridColumn16.Header.Appearance = Appearance37
        UltraGridColumn16.Header.VisiblePosition = 6
        UltraGridColumn16.Hidden = True
        UltraGridColumn16.Width = 32
        UltraGridColumn17.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn17.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance38.TextHAlignAsString = "Center"
        UltraGridColumn17.Header.Appearance = Appearance38
        UltraGridColumn17.Header.VisiblePosition = 8
        UltraGridColumn17.Width = 121
        Appearance39.TextHAlignAsString = "Center"
        UltraGridColumn18.Header.Appearance = Appearance39
        UltraGridColumn18.Header.VisiblePosition = 9
        UltraGridColumn18.Width = 116
        UltraGridColumn19.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn19.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance40.TextHAlignAsString = "Center"
        UltraGridColumn19.CellButtonAppearance = Appearance40
        UltraGridColumn19.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn19.Header.Caption = ""
        UltraGridColumn19.Header.VisiblePosition = 1
        UltraGridColumn19.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn19.NullText = "Edit"
        UltraGridColumn19.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn19.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn19.Width = 48
        UltraGridColumn20.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn20.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance41.TextHAlignAsString = "Center"
        UltraGridColumn20.CellButtonAppearance = Appearance41
        UltraGridColumn20.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn20.Header.Caption = ""
        UltraGridColumn20.Header.VisiblePosition = 10
        UltraGridColumn20.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn20.NullText = "Delete"
        UltraGridColumn20.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn20.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn20.Width = 60
        UltraGridColumn21.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance42.TextHAlignAsString = "Right"
        UltraGridColumn21.CellAppearance = Appearance42
        UltraGridColumn21.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance43.TextHAlignAsString = "Center"
        UltraGridColumn21.Header.Appearance = Appearance43
        UltraGridColumn21.Header.Caption = "Hours"
        UltraGridColumn21.Header.VisiblePosition = 7
        UltraGridColumn21.Width = 44
        UltraGridColumn22.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance44.TextHAlignAsString = "Right"
        UltraGridColumn22.CellAppearance = Appearance44
        UltraGridColumn22.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance45.TextHAlignAsString = "Center"
        UltraGridColumn22.Header.Appearance = Appearance45
        UltraGridColumn22.Header.VisiblePosition = 3
        UltraGridColumn22.Width = 66
        UltraGridColumn23.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance46.TextHAlignAsString = "Right"
        UltraGridColumn23.CellAppearance = Appearance46
        UltraGridColumn23.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance47.TextHAlignAsString = "Center"
        UltraGridColumn23.Header.Appearance = Appearance47
        UltraGridColumn23.Header.VisiblePosition = 4
        UltraGridColumn23.Width = 67
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23})
        Me.HoursGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.HoursGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.HoursGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.HoursGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance48.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance48.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance48.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance48.BorderColor = System.Drawing.SystemColors.Window
        Me.HoursGrid.DisplayLayout.GroupByBox.Appearance = Appearance48
        Appearance49.ForeColor = System.Drawing.SystemColors.GrayText
        Me.HoursGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance49
        Me.HoursGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.HoursGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance50.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance50.BackColor2 = System.Drawing.SystemColors.Control
        Appearance50.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance50.ForeColor = System.Drawing.SystemColors.GrayText
        Me.HoursGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance50
        Me.HoursGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.HoursGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance51.BackColor = System.Drawing.SystemColors.Window
        Appearance51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HoursGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance51
        Appearance52.BackColor = System.Drawing.SystemColors.Highlight
        Appearance52.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.HoursGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance52
        Me.HoursGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.HoursGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.HoursGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.HoursGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance53.BackColor = System.Drawing.SystemColors.Window
        Me.HoursGrid.DisplayLayout.Override.CardAreaAppearance = Appearance53
        Appearance54.BorderColor = System.Drawing.Color.Silver
        Appearance54.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.HoursGrid.DisplayLayout.Override.CellAppearance = Appearance54
        Me.HoursGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.HoursGrid.DisplayLayout.Override.CellPadding = 0
        Appearance55.BackColor = System.Drawing.SystemColors.Control
        Appearance55.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance55.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance55.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance55.BorderColor = System.Drawing.SystemColors.Window
        Me.HoursGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance55
        Appearance56.TextHAlignAsString = "Left"
        Me.HoursGrid.DisplayLayout.Override.HeaderAppearance = Appearance56
        Me.HoursGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.HoursGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance57.BackColor = System.Drawing.SystemColors.Window
        Appearance57.BorderColor = System.Drawing.Color.Silver
        Me.HoursGrid.DisplayLayout.Override.RowAppearance = Appearance57
        Me.HoursGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance58.BackColor = System.Drawing.SystemColors.ControlLight
        Me.HoursGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance58
        Me.HoursGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Horizontal
        Me.HoursGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.HoursGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.HoursGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.HoursGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoursGrid.Location = New System.Drawing.Point(0, 8)
        Me.HoursGrid.Name = "HoursGrid"
        Me.HoursGrid.Size = New System.Drawing.Size(624, 208)
        Me.HoursGrid.TabIndex = 0
        Me.HoursGrid.Text = "Staff Hours"
        '
        'StaffHoursBindingSource1
        '
        Me.StaffHoursBindingSource1.DataMember = "StaffHours"
        Me.StaffHoursBindingSource1.DataSource = Me.DB_Staff
        '
        'StaffHoursBindingSource
        '
        Me.StaffHoursBindingSource.DataSource = Me.DB_Staff
        Me.StaffHoursBindingSource.Position = 0
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.btnPrintScreen)
        Me.UltraTabPageControl3.Controls.Add(Me.btnInsertDate)
        Me.UltraTabPageControl3.Controls.Add(Me.Notes)
        Me.UltraTabPageControl3.Controls.Add(Me.Label19)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(640, 247)
        '
        'btnPrintScreen
        '
        Me.btnPrintScreen.Location = New System.Drawing.Point(544, 48)
        Me.btnPrintScreen.Name = "btnPrintScreen"
        Me.btnPrintScreen.Size = New System.Drawing.Size(88, 27)
        Me.btnPrintScreen.TabIndex = 3
        Me.btnPrintScreen.Text = "Print Notes"
        Me.btnPrintScreen.UseVisualStyleBackColor = True
        '
        'btnInsertDate
        '
        Me.btnInsertDate.Location = New System.Drawing.Point(544, 16)
        Me.btnInsertDate.Name = "btnInsertDate"
        Me.btnInsertDate.Size = New System.Drawing.Size(88, 27)
        Me.btnInsertDate.TabIndex = 2
        Me.btnInsertDate.Text = "Insert Date"
        Me.btnInsertDate.UseVisualStyleBackColor = True
        '
        'Notes
        '
        Me.Notes.AcceptsReturn = True
        Me.Notes.Location = New System.Drawing.Point(56, 8)
        Me.Notes.Multiline = True
        Me.Notes.Name = "Notes"
        Me.Notes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Notes.Size = New System.Drawing.Size(480, 208)
        Me.Notes.TabIndex = 1
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(8, 8)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(45, 34)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Staff" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Notes"
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.btnQualAdd)
        Me.UltraTabPageControl4.Controls.Add(Me.QualFrame)
        Me.UltraTabPageControl4.Controls.Add(Me.QualGrid)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(640, 247)
        '
        'btnQualAdd
        '
        Me.btnQualAdd.BackColor = System.Drawing.SystemColors.Control
        Me.btnQualAdd.Location = New System.Drawing.Point(304, 32)
        Me.btnQualAdd.Name = "btnQualAdd"
        Me.btnQualAdd.Size = New System.Drawing.Size(88, 27)
        Me.btnQualAdd.TabIndex = 2
        Me.btnQualAdd.Text = "Add"
        Me.btnQualAdd.UseVisualStyleBackColor = False
        '
        'QualFrame
        '
        Me.QualFrame.Controls.Add(Me.btnQualCancel)
        Me.QualFrame.Controls.Add(Me.btnQualSave)
        Me.QualFrame.Controls.Add(Me.Label34)
        Me.QualFrame.Controls.Add(Me.Qualification)
        Me.QualFrame.Location = New System.Drawing.Point(312, 128)
        Me.QualFrame.Name = "QualFrame"
        Me.QualFrame.Size = New System.Drawing.Size(304, 112)
        Me.QualFrame.TabIndex = 1
        Me.QualFrame.TabStop = False
        Me.QualFrame.Visible = False
        '
        'btnQualCancel
        '
        Me.btnQualCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnQualCancel.Location = New System.Drawing.Point(200, 80)
        Me.btnQualCancel.Name = "btnQualCancel"
        Me.btnQualCancel.Size = New System.Drawing.Size(88, 27)
        Me.btnQualCancel.TabIndex = 3
        Me.btnQualCancel.TabStop = False
        Me.btnQualCancel.Text = "Cancel"
        Me.btnQualCancel.UseVisualStyleBackColor = False
        '
        'btnQualSave
        '
        Me.btnQualSave.BackColor = System.Drawing.SystemColors.Control
        Me.btnQualSave.Location = New System.Drawing.Point(96, 80)
        Me.btnQualSave.Name = "btnQualSave"
        Me.btnQualSave.Size = New System.Drawing.Size(88, 27)
        Me.btnQualSave.TabIndex = 2
        Me.btnQualSave.Text = "Save"
        Me.btnQualSave.UseVisualStyleBackColor = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(16, 16)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(119, 17)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "Staff Qualification"
        '
        'Qualification
        '
        Me.Qualification.Location = New System.Drawing.Point(16, 40)
        Me.Qualification.MaxLength = 20
        Me.Qualification.Name = "Qualification"
        Me.Qualification.Size = New System.Drawing.Size(272, 23)
        Me.Qualification.TabIndex = 1
        '
        'QualGrid
        '
        Me.QualGrid.DataSource = Me.StaffQualBindingSource1
        Appearance59.BackColor = System.Drawing.SystemColors.Window
        Appearance59.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.QualGrid.DisplayLayout.Appearance = Appearance59
        Me.QualGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn24.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn24.Header.VisiblePosition = 0
        UltraGridColumn24.Hidden = True
        UltraGridColumn25.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance60.TextHAlignAsString = "Center"
        UltraGridColumn25.Header.Appearance = Appearance60
        UltraGridColumn25.Header.Caption = "Qualifications"
        UltraGridColumn25.Header.VisiblePosition = 2
        UltraGridColumn25.Width = 150
        UltraGridColumn26.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn26.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance61.TextHAlignAsString = "Center"
        UltraGridColumn26.CellButtonAppearance = Appearance61
        UltraGridColumn26.Header.Caption = ""
        UltraGridColumn26.Header.VisiblePosition = 1
        UltraGridColumn26.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn26.NullText = "Edit"
        UltraGridColumn26.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn26.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn26.Width = 59
        UltraGridColumn27.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn27.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance62.TextHAlignAsString = "Center"
        UltraGridColumn27.CellButtonAppearance = Appearance62
        UltraGridColumn27.Header.Caption = ""
        UltraGridColumn27.Header.VisiblePosition = 3
        UltraGridColumn27.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn27.NullText = "Delete"
        UltraGridColumn27.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn27.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn27.Width = 60
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27})
        Me.QualGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.QualGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.QualGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.QualGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance63.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance63.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance63.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance63.BorderColor = System.Drawing.SystemColors.Window
        Me.QualGrid.DisplayLayout.GroupByBox.Appearance = Appearance63
        Appearance64.ForeColor = System.Drawing.SystemColors.GrayText
        Me.QualGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance64
        Me.QualGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.QualGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance65.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance65.BackColor2 = System.Drawing.SystemColors.Control
        Appearance65.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance65.ForeColor = System.Drawing.SystemColors.GrayText
        Me.QualGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance65
        Me.QualGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.QualGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance66.BackColor = System.Drawing.SystemColors.Window
        Appearance66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.QualGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance66
        Appearance67.BackColor = System.Drawing.SystemColors.Highlight
        Appearance67.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.QualGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance67
        Me.QualGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.QualGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.QualGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.QualGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance68.BackColor = System.Drawing.SystemColors.Window
        Me.QualGrid.DisplayLayout.Override.CardAreaAppearance = Appearance68
        Appearance69.BorderColor = System.Drawing.Color.Silver
        Appearance69.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.QualGrid.DisplayLayout.Override.CellAppearance = Appearance69
        Me.QualGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.QualGrid.DisplayLayout.Override.CellPadding = 0
        Appearance70.BackColor = System.Drawing.SystemColors.Control
        Appearance70.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance70.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance70.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance70.BorderColor = System.Drawing.SystemColors.Window
        Me.QualGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance70
        Appearance71.TextHAlignAsString = "Left"
        Me.QualGrid.DisplayLayout.Override.HeaderAppearance = Appearance71
        Me.QualGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.QualGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance72.BackColor = System.Drawing.SystemColors.Window
        Appearance72.BorderColor = System.Drawing.Color.Silver
        Me.QualGrid.DisplayLayout.Override.RowAppearance = Appearance72
        Me.QualGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance73.BackColor = System.Drawing.SystemColors.ControlLight
        Me.QualGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance73
        Me.QualGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Horizontal
        Me.QualGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.QualGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.QualGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.QualGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QualGrid.Location = New System.Drawing.Point(8, 8)
        Me.QualGrid.Name = "QualGrid"
        Me.QualGrid.Size = New System.Drawing.Size(288, 232)
        Me.QualGrid.TabIndex = 0
        Me.QualGrid.Text = "Staff Qualifications"
        '
        'StaffQualBindingSource1
        '
        Me.StaffQualBindingSource1.DataMember = "StaffQual"
        Me.StaffQualBindingSource1.DataSource = Me.DB_Staff
        '
        'StaffQualBindingSource
        '
        Me.StaffQualBindingSource.DataSource = Me.DB_Staff
        Me.StaffQualBindingSource.Position = 0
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
        'LName
        '
        Me.LName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StaffBindingSource, "LName", True))
        Me.LName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LName.Location = New System.Drawing.Point(168, 32)
        Me.LName.Margin = New System.Windows.Forms.Padding(4)
        Me.LName.MaxLength = 35
        Me.LName.Name = "LName"
        Me.LName.Size = New System.Drawing.Size(220, 23)
        Me.LName.TabIndex = 2
        Me.LName.Text = "LName"
        '
        'StaffBindingSource
        '
        Me.StaffBindingSource.DataMember = "Staff"
        Me.StaffBindingSource.DataSource = Me.DB_Staff
        '
        'Phone
        '
        Me.Phone.HidePromptOnLeave = True
        Me.Phone.Location = New System.Drawing.Point(8, 120)
        Me.Phone.Margin = New System.Windows.Forms.Padding(4)
        Me.Phone.Mask = "999-000-0000"
        Me.Phone.Name = "Phone"
        Me.Phone.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Phone.Size = New System.Drawing.Size(108, 23)
        Me.Phone.TabIndex = 7
        '
        'EMail
        '
        Me.EMail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StaffBindingSource, "EMail", True))
        Me.EMail.Location = New System.Drawing.Point(8, 168)
        Me.EMail.Margin = New System.Windows.Forms.Padding(4)
        Me.EMail.MaxLength = 255
        Me.EMail.Name = "EMail"
        Me.EMail.Size = New System.Drawing.Size(352, 23)
        Me.EMail.TabIndex = 10
        '
        'btnEMail
        '
        Me.btnEMail.AutoSize = True
        Me.btnEMail.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnEMail.Location = New System.Drawing.Point(368, 168)
        Me.btnEMail.Name = "btnEMail"
        Me.btnEMail.Size = New System.Drawing.Size(52, 27)
        Me.btnEMail.TabIndex = 11
        Me.btnEMail.TabStop = False
        Me.btnEMail.Text = "EMail"
        Me.btnEMail.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(8, 152)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(42, 17)
        Me.Label18.TabIndex = 146
        Me.Label18.Text = "EMail"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(8, 104)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(49, 17)
        Me.Label17.TabIndex = 145
        Me.Label17.Text = "Phone"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(384, 56)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 17)
        Me.Label5.TabIndex = 132
        Me.Label5.Text = "State"
        '
        'StfType
        '
        Me.StfType.FormattingEnabled = True
        Me.StfType.Items.AddRange(New Object() {"Teacher", "Assistant", "Office Staff", "Volunteer", "Other"})
        Me.StfType.Location = New System.Drawing.Point(560, 32)
        Me.StfType.Name = "StfType"
        Me.StfType.Size = New System.Drawing.Size(128, 24)
        Me.StfType.TabIndex = 12
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(560, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(73, 17)
        Me.Label7.TabIndex = 140
        Me.Label7.Text = "Staff Type"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(432, 56)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 17)
        Me.Label6.TabIndex = 133
        Me.Label6.Text = "ZipCode"
        '
        'City
        '
        Me.City.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StaffBindingSource, "City", True))
        Me.City.Location = New System.Drawing.Point(232, 72)
        Me.City.Margin = New System.Windows.Forms.Padding(4)
        Me.City.MaxLength = 20
        Me.City.Name = "City"
        Me.City.Size = New System.Drawing.Size(150, 23)
        Me.City.TabIndex = 4
        '
        'Address
        '
        Me.Address.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StaffBindingSource, "Address", True))
        Me.Address.Location = New System.Drawing.Point(8, 72)
        Me.Address.Margin = New System.Windows.Forms.Padding(4)
        Me.Address.MaxLength = 35
        Me.Address.Name = "Address"
        Me.Address.Size = New System.Drawing.Size(220, 23)
        Me.Address.TabIndex = 3
        '
        'FName
        '
        Me.FName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StaffBindingSource, "FName", True))
        Me.FName.Location = New System.Drawing.Point(8, 32)
        Me.FName.Margin = New System.Windows.Forms.Padding(4)
        Me.FName.MaxLength = 20
        Me.FName.Name = "FName"
        Me.FName.Size = New System.Drawing.Size(150, 23)
        Me.FName.TabIndex = 1
        Me.FName.Text = "FName"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(232, 56)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 17)
        Me.Label4.TabIndex = 131
        Me.Label4.Text = "City"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 56)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 17)
        Me.Label3.TabIndex = 130
        Me.Label3.Text = "Address"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 17)
        Me.Label1.TabIndex = 127
        Me.Label1.Text = "Staff Name"
        '
        'Cell
        '
        Me.Cell.HidePromptOnLeave = True
        Me.Cell.Location = New System.Drawing.Point(128, 120)
        Me.Cell.Margin = New System.Windows.Forms.Padding(4)
        Me.Cell.Mask = "999-000-0000"
        Me.Cell.Name = "Cell"
        Me.Cell.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Cell.Size = New System.Drawing.Size(108, 23)
        Me.Cell.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(128, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 17)
        Me.Label2.TabIndex = 152
        Me.Label2.Text = "Cell"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(248, 104)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(41, 17)
        Me.Label48.TabIndex = 162
        Me.Label48.Text = "Work"
        '
        'StuIDToolStripLabel
        '
        Me.StuIDToolStripLabel.Name = "StuIDToolStripLabel"
        Me.StuIDToolStripLabel.Size = New System.Drawing.Size(23, 23)
        '
        'StuIDToolStripTextBox
        '
        Me.StuIDToolStripTextBox.Name = "StuIDToolStripTextBox"
        Me.StuIDToolStripTextBox.Size = New System.Drawing.Size(100, 23)
        '
        'FillToolStripButton
        '
        Me.FillToolStripButton.Name = "FillToolStripButton"
        Me.FillToolStripButton.Size = New System.Drawing.Size(23, 23)
        '
        'StaffTableAdapter
        '
        Me.StaffTableAdapter.ClearBeforeFill = True
        '
        'WorkPhone
        '
        Me.WorkPhone.HidePromptOnLeave = True
        Me.WorkPhone.Location = New System.Drawing.Point(248, 120)
        Me.WorkPhone.Margin = New System.Windows.Forms.Padding(4)
        Me.WorkPhone.Mask = "999-000-0000"
        Me.WorkPhone.Name = "WorkPhone"
        Me.WorkPhone.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.WorkPhone.Size = New System.Drawing.Size(108, 23)
        Me.WorkPhone.TabIndex = 9
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ckSun)
        Me.GroupBox1.Controls.Add(Me.ckSat)
        Me.GroupBox1.Controls.Add(Me.ckFri)
        Me.GroupBox1.Controls.Add(Me.ckThr)
        Me.GroupBox1.Controls.Add(Me.ckWed)
        Me.GroupBox1.Controls.Add(Me.CkTue)
        Me.GroupBox1.Controls.Add(Me.ckMon)
        Me.GroupBox1.Location = New System.Drawing.Point(560, 64)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(128, 192)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Available to work"
        '
        'ckSun
        '
        Me.ckSun.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.StaffBindingSource, "Sun", True))
        Me.ckSun.Location = New System.Drawing.Point(32, 168)
        Me.ckSun.Name = "ckSun"
        Me.ckSun.Size = New System.Drawing.Size(56, 21)
        Me.ckSun.TabIndex = 7
        Me.ckSun.Text = "Sun"
        Me.ckSun.UseVisualStyleBackColor = True
        '
        'ckSat
        '
        Me.ckSat.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.StaffBindingSource, "Sat", True))
        Me.ckSat.Location = New System.Drawing.Point(32, 144)
        Me.ckSat.Name = "ckSat"
        Me.ckSat.Size = New System.Drawing.Size(56, 21)
        Me.ckSat.TabIndex = 6
        Me.ckSat.Text = "Sat"
        Me.ckSat.UseVisualStyleBackColor = True
        '
        'ckFri
        '
        Me.ckFri.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.StaffBindingSource, "Fri", True))
        Me.ckFri.Location = New System.Drawing.Point(32, 120)
        Me.ckFri.Name = "ckFri"
        Me.ckFri.Size = New System.Drawing.Size(56, 21)
        Me.ckFri.TabIndex = 5
        Me.ckFri.Text = "Fri"
        Me.ckFri.UseVisualStyleBackColor = True
        '
        'ckThr
        '
        Me.ckThr.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.StaffBindingSource, "Thr", True))
        Me.ckThr.Location = New System.Drawing.Point(32, 96)
        Me.ckThr.Name = "ckThr"
        Me.ckThr.Size = New System.Drawing.Size(56, 21)
        Me.ckThr.TabIndex = 4
        Me.ckThr.Text = "Thr"
        Me.ckThr.UseVisualStyleBackColor = True
        '
        'ckWed
        '
        Me.ckWed.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.StaffBindingSource, "Wed", True))
        Me.ckWed.Location = New System.Drawing.Point(32, 72)
        Me.ckWed.Name = "ckWed"
        Me.ckWed.Size = New System.Drawing.Size(56, 21)
        Me.ckWed.TabIndex = 3
        Me.ckWed.Text = "Wed"
        Me.ckWed.UseVisualStyleBackColor = True
        '
        'CkTue
        '
        Me.CkTue.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.StaffBindingSource, "Tue", True))
        Me.CkTue.Location = New System.Drawing.Point(32, 48)
        Me.CkTue.Name = "CkTue"
        Me.CkTue.Size = New System.Drawing.Size(56, 21)
        Me.CkTue.TabIndex = 2
        Me.CkTue.Text = "Tue"
        Me.CkTue.UseVisualStyleBackColor = True
        '
        'ckMon
        '
        Me.ckMon.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.StaffBindingSource, "Mon", True))
        Me.ckMon.Location = New System.Drawing.Point(32, 24)
        Me.ckMon.Name = "ckMon"
        Me.ckMon.Size = New System.Drawing.Size(56, 21)
        Me.ckMon.TabIndex = 0
        Me.ckMon.Text = "Mon"
        Me.ckMon.UseVisualStyleBackColor = True
        '
        'StaffClassTableAdapter
        '
        Me.StaffClassTableAdapter.ClearBeforeFill = True
        '
        'StaffHoursTableAdapter
        '
        Me.StaffHoursTableAdapter.ClearBeforeFill = True
        '
        'StaffQualTableAdapter
        '
        Me.StaffQualTableAdapter.ClearBeforeFill = True
        '
        'StaffHoursTypeTableAdapter
        '
        Me.StaffHoursTypeTableAdapter.ClearBeforeFill = True
        '
        'btnDeleteStaff
        '
        Me.btnDeleteStaff.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnDeleteStaff.Location = New System.Drawing.Point(656, 456)
        Me.btnDeleteStaff.Name = "btnDeleteStaff"
        Me.btnDeleteStaff.Size = New System.Drawing.Size(120, 27)
        Me.btnDeleteStaff.TabIndex = 177
        Me.btnDeleteStaff.TabStop = False
        Me.btnDeleteStaff.Text = "Delete Staff"
        Me.btnDeleteStaff.UseVisualStyleBackColor = False
        '
        'btnMainMenu
        '
        Me.btnMainMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnMainMenu.Location = New System.Drawing.Point(656, 504)
        Me.btnMainMenu.Name = "btnMainMenu"
        Me.btnMainMenu.Size = New System.Drawing.Size(120, 27)
        Me.btnMainMenu.TabIndex = 176
        Me.btnMainMenu.TabStop = False
        Me.btnMainMenu.Text = "Main Menu"
        Me.btnMainMenu.UseVisualStyleBackColor = False
        '
        'btnFindStaff
        '
        Me.btnFindStaff.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnFindStaff.Location = New System.Drawing.Point(680, 424)
        Me.btnFindStaff.Name = "btnFindStaff"
        Me.btnFindStaff.Size = New System.Drawing.Size(78, 27)
        Me.btnFindStaff.TabIndex = 178
        Me.btnFindStaff.TabStop = False
        Me.btnFindStaff.Text = "Find Staff"
        Me.btnFindStaff.UseVisualStyleBackColor = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SchSession, Me.SchUserName, Me.SchDate, Me.SchTime})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 538)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(784, 24)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 179
        Me.StatusStrip1.Text = "StatusStrip"
        '
        'SchSession
        '
        Me.SchSession.AutoSize = False
        Me.SchSession.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SchSession.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.SchSession.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.SchSession.Name = "SchSession"
        Me.SchSession.Size = New System.Drawing.Size(441, 19)
        Me.SchSession.Spring = True
        Me.SchSession.Text = "Session Name: "
        Me.SchSession.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SchUserName
        '
        Me.SchUserName.AutoSize = False
        Me.SchUserName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SchUserName.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.SchUserName.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.SchUserName.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SchUserName.Name = "SchUserName"
        Me.SchUserName.Size = New System.Drawing.Size(152, 19)
        Me.SchUserName.Text = "UserName"
        Me.SchUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SchDate
        '
        Me.SchDate.AutoSize = False
        Me.SchDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SchDate.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.SchDate.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.SchDate.Name = "SchDate"
        Me.SchDate.Size = New System.Drawing.Size(88, 19)
        Me.SchDate.Text = "Date"
        '
        'SchTime
        '
        Me.SchTime.AutoSize = False
        Me.SchTime.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SchTime.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.SchTime.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.SchTime.Name = "SchTime"
        Me.SchTime.Size = New System.Drawing.Size(88, 19)
        Me.SchTime.Text = "Time"
        '
        'btnPrint
        '
        Me.btnPrint.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnPrint.Location = New System.Drawing.Point(656, 288)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(120, 27)
        Me.btnPrint.TabIndex = 192
        Me.btnPrint.Text = "Staff Reports"
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'StaffTab
        '
        Appearance74.BackColor = System.Drawing.SystemColors.Control
        Me.StaffTab.Appearance = Appearance74
        Me.StaffTab.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.StaffTab.Controls.Add(Me.UltraTabPageControl1)
        Me.StaffTab.Controls.Add(Me.UltraTabPageControl2)
        Me.StaffTab.Controls.Add(Me.UltraTabPageControl3)
        Me.StaffTab.Controls.Add(Me.UltraTabPageControl4)
        Me.StaffTab.Location = New System.Drawing.Point(8, 256)
        Me.StaffTab.Name = "StaffTab"
        Me.StaffTab.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.StaffTab.Size = New System.Drawing.Size(644, 274)
        Me.StaffTab.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.VisualStudio
        Me.StaffTab.TabIndex = 0
        Me.StaffTab.TabOrientation = Infragistics.Win.UltraWinTabs.TabOrientation.TopLeft
        UltraTab1.Key = "StfClasses"
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Classes"
        UltraTab2.Key = "StfHours"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Hours"
        UltraTab3.Key = "StfNotes"
        UltraTab3.TabPage = Me.UltraTabPageControl3
        UltraTab3.Text = "Notes"
        UltraTab4.Key = "StfQual"
        UltraTab4.TabPage = Me.UltraTabPageControl4
        UltraTab4.Text = "Qualifications"
        Me.StaffTab.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4})
        Me.StaffTab.UseHotTracking = Infragistics.Win.DefaultableBoolean.[False]
        Me.StaffTab.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(640, 247)
        '
        'Zip
        '
        Me.Zip.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Zip.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StaffBindingSource, "ZipCode", True))
        Me.Zip.Location = New System.Drawing.Point(432, 72)
        Me.Zip.Margin = New System.Windows.Forms.Padding(4)
        Me.Zip.MaxLength = 10
        Me.Zip.Name = "Zip"
        Me.Zip.Size = New System.Drawing.Size(88, 23)
        Me.Zip.TabIndex = 6
        Me.Zip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'State
        '
        Me.State.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.State.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StaffBindingSource, "State", True))
        Me.State.Location = New System.Drawing.Point(388, 72)
        Me.State.Margin = New System.Windows.Forms.Padding(4)
        Me.State.MaxLength = 3
        Me.State.Name = "State"
        Me.State.Size = New System.Drawing.Size(40, 23)
        Me.State.TabIndex = 5
        Me.State.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnStfPrev
        '
        Me.btnStfPrev.Image = CType(resources.GetObject("btnStfPrev.Image"), System.Drawing.Image)
        Me.btnStfPrev.Location = New System.Drawing.Point(656, 424)
        Me.btnStfPrev.Name = "btnStfPrev"
        Me.btnStfPrev.Size = New System.Drawing.Size(26, 27)
        Me.btnStfPrev.TabIndex = 190
        Me.btnStfPrev.TabStop = False
        Me.btnStfPrev.UseVisualStyleBackColor = True
        '
        'btnStfNext
        '
        Me.btnStfNext.Image = CType(resources.GetObject("btnStfNext.Image"), System.Drawing.Image)
        Me.btnStfNext.Location = New System.Drawing.Point(754, 425)
        Me.btnStfNext.Name = "btnStfNext"
        Me.btnStfNext.Size = New System.Drawing.Size(26, 27)
        Me.btnStfNext.TabIndex = 191
        Me.btnStfNext.TabStop = False
        Me.btnStfNext.UseVisualStyleBackColor = True
        '
        'Staff
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.btnStfPrev)
        Me.Controls.Add(Me.btnStfNext)
        Me.Controls.Add(Me.Zip)
        Me.Controls.Add(Me.State)
        Me.Controls.Add(Me.StaffTab)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnFindStaff)
        Me.Controls.Add(Me.btnDeleteStaff)
        Me.Controls.Add(Me.btnMainMenu)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.WorkPhone)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Cell)
        Me.Controls.Add(Me.LName)
        Me.Controls.Add(Me.Phone)
        Me.Controls.Add(Me.EMail)
        Me.Controls.Add(Me.btnEMail)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.StfType)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.City)
        Me.Controls.Add(Me.Address)
        Me.Controls.Add(Me.FName)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Staff"
        Me.Text = "Staff"
        Me.UltraTabPageControl1.ResumeLayout(False)
        CType(Me.ClassGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaffClassBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaffClassBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_Staff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.HoursFrame.ResumeLayout(False)
        Me.HoursFrame.PerformLayout()
        CType(Me.StaffHoursTypeBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaffHoursTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HoursGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaffHoursBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaffHoursBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.QualFrame.ResumeLayout(False)
        Me.QualFrame.PerformLayout()
        CType(Me.QualGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaffQualBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaffQualBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaffBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.StaffTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StaffTab.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
