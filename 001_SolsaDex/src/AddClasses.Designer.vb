<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddClasses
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
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem13 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem14 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Classes", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SchID")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClID")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClType")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClLevel")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClRoom")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDay")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClTime")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClStop")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClStart")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClCur")
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClMax")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClInstructor")
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDescription")
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClTuition")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDayNo")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClLength")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClSong1")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClSong2")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClSong3")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClSong4")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClSLen1")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClSLen2")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClSLen3")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClSLen4")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClKey")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClTchID")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClAst1")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClAst2")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClAst3")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClAst4")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notes")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClLAge")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClUAge")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClRequirements")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClWait")
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recital")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit", 0)
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Age", 1)
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Copy", 2)
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddClasses))
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.StuIDToolStripLabel = New System.Windows.Forms.ToolStripLabel
        Me.StuIDToolStripTextBox = New System.Windows.Forms.ToolStripTextBox
        Me.FillToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        ClStart = New System.Windows.Forms.DateTimePicker
        ClStop = New System.Windows.Forms.DateTimePicker
        ClCur = New System.Windows.Forms.TextBox
        ClDescription = New System.Windows.Forms.TextBox
        ClLAge = New System.Windows.Forms.NumericUpDown
        ClUAge = New System.Windows.Forms.NumericUpDown
        ClDay = New System.Windows.Forms.ComboBox
        ClTch = New System.Windows.Forms.ComboBox
        ClAst1 = New System.Windows.Forms.ComboBox
        ClAst2 = New System.Windows.Forms.ComboBox
        ClAst3 = New System.Windows.Forms.ComboBox
        ClAst4 = New System.Windows.Forms.ComboBox
        btnSave = New System.Windows.Forms.Button
        btnClear = New System.Windows.Forms.Button
        ClLevel = New System.Windows.Forms.MaskedTextBox
        ClMax = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        ClTuition = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        ClType = New System.Windows.Forms.MaskedTextBox
        ClKey = New System.Windows.Forms.MaskedTextBox
        ClRoom = New System.Windows.Forms.ComboBox
        Me.ClRoomBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_AddClasses = New SolsaDex.DB_AddClasses
        GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ClSortOpt = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.ClassGrid = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.ClassesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TotalClasses = New System.Windows.Forms.Label
        Me.btnMainMenu = New System.Windows.Forms.Button
        Me.ClassesTableAdapter = New SolsaDex.DB_AddClassesTableAdapters.ClassesTableAdapter
        Me.ClRoomTableAdapter = New SolsaDex.DB_AddClassesTableAdapters.ClRoomTableAdapter
        Me.TeacherBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TeacherTableAdapter = New SolsaDex.DB_AddClassesTableAdapters.TeacherTableAdapter
        Me.ChkCopyEnroll = New System.Windows.Forms.CheckBox
        Me.chkRecital = New System.Windows.Forms.CheckBox
        Me.ClRosterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClRosterTableAdapter = New SolsaDex.DB_AddClassesTableAdapters.ClRosterTableAdapter
        CType(ClLAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(ClUAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(ClMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(ClTuition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClRoomBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_AddClasses, System.ComponentModel.ISupportInitialize).BeginInit()
        GroupBox3.SuspendLayout()
        CType(Me.ClSortOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TeacherBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClRosterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(8, 96)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(61, 17)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "Teacher"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(304, 8)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 17)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Day"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(600, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(33, 17)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Max"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(448, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(68, 17)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "End Time"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(528, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 17)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Enrolled"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(360, 8)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 17)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Start Time"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(240, 8)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 17)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Room"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(144, 8)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 17)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Age Range"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Class"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(88, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Level"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(648, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(51, 17)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Tuition"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(712, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(70, 17)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Class Key"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(8, 64)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(79, 17)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Description"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(8, 128)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 17)
        Me.Label15.TabIndex = 14
        Me.Label15.Text = "Assistants"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'ClStart
        '
        ClStart.Checked = False
        ClStart.CustomFormat = "h:mm t"
        ClStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        ClStart.Location = New System.Drawing.Point(360, 32)
        ClStart.Name = "ClStart"
        ClStart.ShowUpDown = True
        ClStart.Size = New System.Drawing.Size(80, 23)
        ClStart.TabIndex = 26
        '
        'ClStop
        '
        ClStop.Checked = False
        ClStop.CustomFormat = "h:mm t"
        ClStop.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        ClStop.Location = New System.Drawing.Point(448, 32)
        ClStop.Name = "ClStop"
        ClStop.ShowUpDown = True
        ClStop.Size = New System.Drawing.Size(80, 23)
        ClStop.TabIndex = 27
        '
        'ClCur
        '
        ClCur.BackColor = System.Drawing.SystemColors.Window
        ClCur.Location = New System.Drawing.Point(536, 32)
        ClCur.Name = "ClCur"
        ClCur.ReadOnly = True
        ClCur.Size = New System.Drawing.Size(48, 23)
        ClCur.TabIndex = 28
        ClCur.Text = "0"
        ClCur.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ClDescription
        '
        ClDescription.BackColor = System.Drawing.SystemColors.Window
        ClDescription.Location = New System.Drawing.Point(88, 64)
        ClDescription.MaxLength = 35
        ClDescription.Name = "ClDescription"
        ClDescription.Size = New System.Drawing.Size(280, 23)
        ClDescription.TabIndex = 32
        '
        'ClLAge
        '
        ClLAge.BackColor = System.Drawing.SystemColors.Window
        ClLAge.Location = New System.Drawing.Point(144, 32)
        ClLAge.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        ClLAge.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        ClLAge.Name = "ClLAge"
        ClLAge.ReadOnly = True
        ClLAge.Size = New System.Drawing.Size(40, 23)
        ClLAge.TabIndex = 22
        ClLAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ClLAge.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ClUAge
        '
        ClUAge.BackColor = System.Drawing.SystemColors.Window
        ClUAge.Location = New System.Drawing.Point(184, 32)
        ClUAge.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        ClUAge.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        ClUAge.Name = "ClUAge"
        ClUAge.ReadOnly = True
        ClUAge.Size = New System.Drawing.Size(40, 23)
        ClUAge.TabIndex = 23
        ClUAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ClUAge.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ClDay
        '
        ClDay.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        ClDay.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        ClDay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ClDay.Items.AddRange(New Object() {"Mon", "Tue", "Wed", "Thr", "Fri", "Sat", "Sun"})
        ClDay.Location = New System.Drawing.Point(296, 32)
        ClDay.Name = "ClDay"
        ClDay.Size = New System.Drawing.Size(56, 24)
        ClDay.TabIndex = 25
        '
        'ClTch
        '
        ClTch.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        ClTch.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        ClTch.BackColor = System.Drawing.SystemColors.Window
        ClTch.DisplayMember = "StaffID"
        ClTch.FormattingEnabled = True
        ClTch.Location = New System.Drawing.Point(88, 96)
        ClTch.Name = "ClTch"
        ClTch.Size = New System.Drawing.Size(280, 24)
        ClTch.TabIndex = 33
        ClTch.ValueMember = "StaffID"
        '
        'ClAst1
        '
        ClAst1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        ClAst1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        ClAst1.BackColor = System.Drawing.SystemColors.Window
        ClAst1.DisplayMember = "StaffID"
        ClAst1.FormattingEnabled = True
        ClAst1.Location = New System.Drawing.Point(88, 128)
        ClAst1.Name = "ClAst1"
        ClAst1.Size = New System.Drawing.Size(280, 24)
        ClAst1.TabIndex = 34
        ClAst1.ValueMember = "StaffID"
        '
        'ClAst2
        '
        ClAst2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        ClAst2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        ClAst2.BackColor = System.Drawing.SystemColors.Window
        ClAst2.DisplayMember = "StaffID"
        ClAst2.FormattingEnabled = True
        ClAst2.Location = New System.Drawing.Point(376, 128)
        ClAst2.Name = "ClAst2"
        ClAst2.Size = New System.Drawing.Size(280, 24)
        ClAst2.TabIndex = 35
        ClAst2.ValueMember = "StaffID"
        '
        'ClAst3
        '
        ClAst3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        ClAst3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        ClAst3.BackColor = System.Drawing.SystemColors.Window
        ClAst3.DisplayMember = "StaffID"
        ClAst3.FormattingEnabled = True
        ClAst3.Location = New System.Drawing.Point(88, 152)
        ClAst3.Name = "ClAst3"
        ClAst3.Size = New System.Drawing.Size(280, 24)
        ClAst3.TabIndex = 36
        ClAst3.ValueMember = "StaffID"
        '
        'ClAst4
        '
        ClAst4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        ClAst4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        ClAst4.BackColor = System.Drawing.SystemColors.Window
        ClAst4.DisplayMember = "StaffID"
        ClAst4.FormattingEnabled = True
        ClAst4.Location = New System.Drawing.Point(376, 152)
        ClAst4.Name = "ClAst4"
        ClAst4.Size = New System.Drawing.Size(280, 24)
        ClAst4.TabIndex = 37
        ClAst4.ValueMember = "StaffID"
        '
        'btnSave
        '
        btnSave.AutoSize = True
        btnSave.Enabled = False
        btnSave.Location = New System.Drawing.Point(696, 120)
        btnSave.Name = "btnSave"
        btnSave.Size = New System.Drawing.Size(80, 27)
        btnSave.TabIndex = 41
        btnSave.Text = "Save"
        btnSave.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        btnClear.AutoSize = True
        btnClear.Location = New System.Drawing.Point(696, 88)
        btnClear.Name = "btnClear"
        btnClear.Size = New System.Drawing.Size(80, 27)
        btnClear.TabIndex = 40
        btnClear.TabStop = False
        btnClear.Text = "Clear"
        btnClear.UseVisualStyleBackColor = True
        '
        'ClLevel
        '
        ClLevel.BackColor = System.Drawing.SystemColors.Window
        ClLevel.HidePromptOnLeave = True
        ClLevel.Location = New System.Drawing.Point(88, 32)
        ClLevel.Mask = ">&&&"
        ClLevel.Name = "ClLevel"
        ClLevel.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ClLevel.Size = New System.Drawing.Size(48, 23)
        ClLevel.TabIndex = 21
        ClLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ClMax
        '
        Appearance3.TextHAlignAsString = "Center"
        ClMax.Appearance = Appearance3
        ClMax.AutoSize = False
        ClMax.FormatString = "##0"
        ClMax.Location = New System.Drawing.Point(590, 32)
        ClMax.MaxValue = 999
        ClMax.MinValue = 0
        ClMax.Name = "ClMax"
        ClMax.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ClMax.Size = New System.Drawing.Size(48, 24)
        ClMax.TabIndex = 29
        '
        'ClTuition
        '
        ClTuition.FormatString = "#,##0.00"
        ClTuition.Location = New System.Drawing.Point(644, 32)
        ClTuition.MaskInput = "nnnn.nn"
        ClTuition.MaxValue = New Decimal(New Integer() {999999, 0, 0, 131072})
        ClTuition.MinValue = 0
        ClTuition.Name = "ClTuition"
        ClTuition.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Decimal]
        ClTuition.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ClTuition.Size = New System.Drawing.Size(64, 24)
        ClTuition.TabIndex = 30
        '
        'ClType
        '
        ClType.BackColor = System.Drawing.SystemColors.Window
        ClType.HidePromptOnLeave = True
        ClType.Location = New System.Drawing.Point(8, 32)
        ClType.Mask = ">&&&&&&&&"
        ClType.Name = "ClType"
        ClType.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ClType.Size = New System.Drawing.Size(72, 23)
        ClType.TabIndex = 20
        ClType.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ClKey
        '
        ClKey.BackColor = System.Drawing.SystemColors.Window
        ClKey.HidePromptOnLeave = True
        ClKey.Location = New System.Drawing.Point(716, 32)
        ClKey.Mask = ">&&&&&"
        ClKey.Name = "ClKey"
        ClKey.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ClKey.Size = New System.Drawing.Size(64, 23)
        ClKey.TabIndex = 31
        ClKey.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ClRoom
        '
        ClRoom.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        ClRoom.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        ClRoom.DataSource = Me.ClRoomBindingSource
        ClRoom.DisplayMember = "RoomName"
        ClRoom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ClRoom.Location = New System.Drawing.Point(232, 32)
        ClRoom.Name = "ClRoom"
        ClRoom.Size = New System.Drawing.Size(56, 24)
        ClRoom.TabIndex = 24
        ClRoom.ValueMember = "RoomID"
        '
        'ClRoomBindingSource
        '
        Me.ClRoomBindingSource.DataMember = "ClRoom"
        Me.ClRoomBindingSource.DataSource = Me.DB_AddClasses
        '
        'DB_AddClasses
        '
        Me.DB_AddClasses.DataSetName = "DB_AddClasses"
        Me.DB_AddClasses.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox3
        '
        GroupBox3.Controls.Add(Me.ClSortOpt)
        GroupBox3.Location = New System.Drawing.Point(8, 512)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Size = New System.Drawing.Size(664, 48)
        GroupBox3.TabIndex = 168
        GroupBox3.TabStop = False
        GroupBox3.Text = "Class Sort Order"
        '
        'ClSortOpt
        '
        Me.ClSortOpt.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.ClSortOpt.CheckedIndex = 0
        Me.ClSortOpt.ItemOrigin = New System.Drawing.Point(2, 2)
        ValueListItem7.DataValue = 0
        ValueListItem7.DisplayText = "Class"
        ValueListItem8.DataValue = 1
        ValueListItem8.DisplayText = "Day / Class"
        ValueListItem9.DataValue = 2
        ValueListItem9.DisplayText = "Day / Time"
        ValueListItem10.DataValue = 3
        ValueListItem10.DisplayText = "Age / Day / Time"
        ValueListItem11.DataValue = 4
        ValueListItem11.DisplayText = "Key"
        ValueListItem12.DataValue = 5
        ValueListItem12.DisplayText = "Level"
        ValueListItem13.DataValue = 6
        ValueListItem13.DisplayText = "Teacher"
        ValueListItem14.DataValue = 7
        ValueListItem14.DisplayText = "Room"
        Me.ClSortOpt.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem7, ValueListItem8, ValueListItem9, ValueListItem10, ValueListItem11, ValueListItem12, ValueListItem13, ValueListItem14})
        Me.ClSortOpt.Location = New System.Drawing.Point(8, 20)
        Me.ClSortOpt.MaxColumnWidth = 160
        Me.ClSortOpt.MinColumnWidth = 40
        Me.ClSortOpt.Name = "ClSortOpt"
        Me.ClSortOpt.Size = New System.Drawing.Size(648, 24)
        Me.ClSortOpt.TabIndex = 11
        Me.ClSortOpt.Text = "Class"
        '
        'ClassGrid
        '
        Me.ClassGrid.DataSource = Me.ClassesBindingSource
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Appearance6.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClassGrid.DisplayLayout.Appearance = Appearance6
        Me.ClassGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn1.Width = 14
        UltraGridColumn2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridColumn2.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn2.Width = 14
        UltraGridColumn3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance1.TextHAlignAsString = "Center"
        UltraGridColumn3.Header.Appearance = Appearance1
        UltraGridColumn3.Header.Caption = "Class"
        UltraGridColumn3.Header.VisiblePosition = 3
        UltraGridColumn3.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn3.Width = 76
        UltraGridColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance2.TextHAlignAsString = "Center"
        UltraGridColumn4.CellAppearance = Appearance2
        Appearance4.TextHAlignAsString = "Center"
        UltraGridColumn4.Header.Appearance = Appearance4
        UltraGridColumn4.Header.Caption = "Lvl"
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn4.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn4.Width = 40
        UltraGridColumn5.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance5.TextHAlignAsString = "Center"
        UltraGridColumn5.CellAppearance = Appearance5
        Appearance7.TextHAlignAsString = "Center"
        UltraGridColumn5.Header.Appearance = Appearance7
        UltraGridColumn5.Header.Caption = "Room"
        UltraGridColumn5.Header.VisiblePosition = 6
        UltraGridColumn5.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn5.Width = 48
        UltraGridColumn6.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance8.TextHAlignAsString = "Center"
        UltraGridColumn6.CellAppearance = Appearance8
        Appearance9.TextHAlignAsString = "Center"
        UltraGridColumn6.Header.Appearance = Appearance9
        UltraGridColumn6.Header.Caption = "Day"
        UltraGridColumn6.Header.VisiblePosition = 7
        UltraGridColumn6.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn6.Width = 40
        UltraGridColumn7.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn7.Header.VisiblePosition = 18
        UltraGridColumn7.Hidden = True
        UltraGridColumn7.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn7.Width = 14
        UltraGridColumn8.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance11.TextHAlignAsString = "Right"
        UltraGridColumn8.CellAppearance = Appearance11
        Appearance10.TextHAlignAsString = "Center"
        UltraGridColumn8.Header.Appearance = Appearance10
        UltraGridColumn8.Header.Caption = "End"
        UltraGridColumn8.Header.VisiblePosition = 9
        UltraGridColumn8.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn8.Width = 60
        UltraGridColumn9.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance13.TextHAlignAsString = "Right"
        UltraGridColumn9.CellAppearance = Appearance13
        Appearance12.TextHAlignAsString = "Center"
        UltraGridColumn9.Header.Appearance = Appearance12
        UltraGridColumn9.Header.Caption = "Start"
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn9.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn9.Width = 60
        UltraGridColumn10.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance15.TextHAlignAsString = "Right"
        UltraGridColumn10.CellAppearance = Appearance15
        Appearance14.TextHAlignAsString = "Center"
        UltraGridColumn10.Header.Appearance = Appearance14
        UltraGridColumn10.Header.Caption = "Cur"
        UltraGridColumn10.Header.VisiblePosition = 10
        UltraGridColumn10.Hidden = True
        UltraGridColumn10.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn10.Width = 40
        UltraGridColumn11.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance17.TextHAlignAsString = "Right"
        UltraGridColumn11.CellAppearance = Appearance17
        Appearance16.TextHAlignAsString = "Center"
        UltraGridColumn11.Header.Appearance = Appearance16
        UltraGridColumn11.Header.Caption = "Max"
        UltraGridColumn11.Header.VisiblePosition = 11
        UltraGridColumn11.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn11.Width = 37
        UltraGridColumn12.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance20.TextHAlignAsString = "Center"
        UltraGridColumn12.Header.Appearance = Appearance20
        UltraGridColumn12.Header.Caption = "Teacher"
        UltraGridColumn12.Header.VisiblePosition = 13
        UltraGridColumn12.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn12.Width = 100
        UltraGridColumn13.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance21.TextHAlignAsString = "Center"
        UltraGridColumn13.Header.Appearance = Appearance21
        UltraGridColumn13.Header.Caption = "Description"
        UltraGridColumn13.Header.VisiblePosition = 14
        UltraGridColumn13.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn13.Width = 100
        UltraGridColumn14.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn14.Header.VisiblePosition = 20
        UltraGridColumn14.Hidden = True
        UltraGridColumn14.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn14.Width = 14
        UltraGridColumn15.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn15.Header.VisiblePosition = 21
        UltraGridColumn15.Hidden = True
        UltraGridColumn15.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn15.Width = 14
        UltraGridColumn16.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn16.Header.VisiblePosition = 19
        UltraGridColumn16.Hidden = True
        UltraGridColumn16.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn16.Width = 14
        UltraGridColumn17.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn17.Header.VisiblePosition = 29
        UltraGridColumn17.Hidden = True
        UltraGridColumn17.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn17.Width = 33
        UltraGridColumn18.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn18.Header.VisiblePosition = 30
        UltraGridColumn18.Hidden = True
        UltraGridColumn18.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn18.Width = 33
        UltraGridColumn19.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn19.Header.VisiblePosition = 31
        UltraGridColumn19.Hidden = True
        UltraGridColumn19.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn19.Width = 33
        UltraGridColumn20.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn20.Header.VisiblePosition = 32
        UltraGridColumn20.Hidden = True
        UltraGridColumn20.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn20.Width = 33
        UltraGridColumn21.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn21.Header.VisiblePosition = 33
        UltraGridColumn21.Hidden = True
        UltraGridColumn21.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn21.Width = 33
        UltraGridColumn22.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn22.Header.VisiblePosition = 34
        UltraGridColumn22.Hidden = True
        UltraGridColumn22.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn22.Width = 33
        UltraGridColumn23.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn23.Header.VisiblePosition = 35
        UltraGridColumn23.Hidden = True
        UltraGridColumn23.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn23.Width = 33
        UltraGridColumn24.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn24.Header.VisiblePosition = 37
        UltraGridColumn24.Hidden = True
        UltraGridColumn24.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn24.Width = 33
        UltraGridColumn25.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn25.Header.VisiblePosition = 17
        UltraGridColumn25.Hidden = True
        UltraGridColumn25.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn25.Width = 14
        UltraGridColumn26.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn26.Header.VisiblePosition = 23
        UltraGridColumn26.Hidden = True
        UltraGridColumn26.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn26.Width = 21
        UltraGridColumn27.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn27.Header.VisiblePosition = 24
        UltraGridColumn27.Hidden = True
        UltraGridColumn27.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn27.Width = 19
        UltraGridColumn28.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn28.Header.VisiblePosition = 25
        UltraGridColumn28.Hidden = True
        UltraGridColumn28.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn28.Width = 19
        UltraGridColumn29.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn29.Header.VisiblePosition = 26
        UltraGridColumn29.Hidden = True
        UltraGridColumn29.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn29.Width = 19
        UltraGridColumn30.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn30.Header.VisiblePosition = 27
        UltraGridColumn30.Hidden = True
        UltraGridColumn30.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn30.Width = 19
        UltraGridColumn31.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn31.Header.VisiblePosition = 28
        UltraGridColumn31.Hidden = True
        UltraGridColumn31.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn31.Width = 33
        UltraGridColumn32.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn32.Header.VisiblePosition = 15
        UltraGridColumn32.Hidden = True
        UltraGridColumn32.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn32.Width = 14
        UltraGridColumn33.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn33.Header.VisiblePosition = 16
        UltraGridColumn33.Hidden = True
        UltraGridColumn33.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn33.Width = 14
        UltraGridColumn34.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn34.Header.VisiblePosition = 22
        UltraGridColumn34.Hidden = True
        UltraGridColumn34.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn34.Width = 18
        UltraGridColumn35.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance22.TextHAlignAsString = "Right"
        UltraGridColumn35.CellAppearance = Appearance22
        Appearance23.TextHAlignAsString = "Center"
        UltraGridColumn35.Header.Appearance = Appearance23
        UltraGridColumn35.Header.VisiblePosition = 12
        UltraGridColumn35.Hidden = True
        UltraGridColumn35.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn35.Width = 14
        UltraGridColumn36.Header.VisiblePosition = 36
        UltraGridColumn36.Width = 56
        UltraGridColumn37.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn37.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance24.TextHAlignAsString = "Center"
        UltraGridColumn37.CellAppearance = Appearance24
        Appearance25.TextHAlignAsString = "Center"
        UltraGridColumn37.CellButtonAppearance = Appearance25
        UltraGridColumn37.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance26.TextHAlignAsString = "Center"
        UltraGridColumn37.Header.Appearance = Appearance26
        UltraGridColumn37.Header.Caption = ""
        UltraGridColumn37.Header.VisiblePosition = 2
        UltraGridColumn37.MinWidth = 5
        UltraGridColumn37.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn37.NullText = "Edit"
        UltraGridColumn37.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn37.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn37.Width = 44
        UltraGridColumn38.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance27.TextHAlignAsString = "Center"
        UltraGridColumn38.CellAppearance = Appearance27
        Appearance28.TextHAlignAsString = "Center"
        UltraGridColumn38.Header.Appearance = Appearance28
        UltraGridColumn38.Header.VisiblePosition = 5
        UltraGridColumn38.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn38.Width = 56
        UltraGridColumn39.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn39.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance29.TextHAlignAsString = "Center"
        UltraGridColumn39.CellButtonAppearance = Appearance29
        UltraGridColumn39.Header.Caption = ""
        UltraGridColumn39.Header.VisiblePosition = 38
        UltraGridColumn39.MinWidth = 5
        UltraGridColumn39.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn39.NullText = "Copy"
        UltraGridColumn39.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn39.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn39.Width = 40
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39})
        Me.ClassGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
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
        Appearance30.BackColor = System.Drawing.SystemColors.Window
        Appearance30.BorderColor = System.Drawing.Color.Silver
        Me.ClassGrid.DisplayLayout.Override.RowAppearance = Appearance30
        Me.ClassGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance31.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClassGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance31
        Me.ClassGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Horizontal
        Me.ClassGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ClassGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ClassGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ClassGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClassGrid.Location = New System.Drawing.Point(4, 194)
        Me.ClassGrid.Name = "ClassGrid"
        Me.ClassGrid.Size = New System.Drawing.Size(776, 302)
        Me.ClassGrid.TabIndex = 169
        Me.ClassGrid.Text = "Class List"
        '
        'ClassesBindingSource
        '
        Me.ClassesBindingSource.DataMember = "Classes"
        Me.ClassesBindingSource.DataSource = Me.DB_AddClasses
        '
        'TotalClasses
        '
        Me.TotalClasses.BackColor = System.Drawing.Color.White
        Me.TotalClasses.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TotalClasses.Location = New System.Drawing.Point(664, 496)
        Me.TotalClasses.Name = "TotalClasses"
        Me.TotalClasses.Size = New System.Drawing.Size(96, 24)
        Me.TotalClasses.TabIndex = 170
        Me.TotalClasses.Text = "Classes: 0"
        Me.TotalClasses.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnMainMenu
        '
        Me.btnMainMenu.AutoSize = True
        Me.btnMainMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnMainMenu.Location = New System.Drawing.Point(680, 528)
        Me.btnMainMenu.Name = "btnMainMenu"
        Me.btnMainMenu.Size = New System.Drawing.Size(96, 27)
        Me.btnMainMenu.TabIndex = 171
        Me.btnMainMenu.Text = "Main Menu"
        Me.btnMainMenu.UseVisualStyleBackColor = False
        '
        'ClassesTableAdapter
        '
        Me.ClassesTableAdapter.ClearBeforeFill = True
        '
        'ClRoomTableAdapter
        '
        Me.ClRoomTableAdapter.ClearBeforeFill = True
        '
        'TeacherBindingSource
        '
        Me.TeacherBindingSource.DataMember = "Teacher"
        Me.TeacherBindingSource.DataSource = Me.DB_AddClasses
        '
        'TeacherTableAdapter
        '
        Me.TeacherTableAdapter.ClearBeforeFill = True
        '
        'ChkCopyEnroll
        '
        Me.ChkCopyEnroll.AutoSize = True
        Me.ChkCopyEnroll.Location = New System.Drawing.Point(392, 96)
        Me.ChkCopyEnroll.Name = "ChkCopyEnroll"
        Me.ChkCopyEnroll.Size = New System.Drawing.Size(165, 21)
        Me.ChkCopyEnroll.TabIndex = 39
        Me.ChkCopyEnroll.Text = "Copy class enrollment"
        Me.ChkCopyEnroll.UseVisualStyleBackColor = True
        Me.ChkCopyEnroll.Visible = False
        '
        'chkRecital
        '
        Me.chkRecital.AutoSize = True
        Me.chkRecital.Checked = True
        Me.chkRecital.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRecital.Location = New System.Drawing.Point(392, 64)
        Me.chkRecital.Name = "chkRecital"
        Me.chkRecital.Size = New System.Drawing.Size(162, 21)
        Me.chkRecital.TabIndex = 38
        Me.chkRecital.Text = "Participating in recital"
        Me.chkRecital.UseVisualStyleBackColor = True
        '
        'ClRosterBindingSource
        '
        Me.ClRosterBindingSource.DataMember = "ClRoster"
        Me.ClRosterBindingSource.DataSource = Me.DB_AddClasses
        '
        'ClRosterTableAdapter
        '
        Me.ClRosterTableAdapter.ClearBeforeFill = True
        '
        'AddClasses
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.chkRecital)
        Me.Controls.Add(Me.ChkCopyEnroll)
        Me.Controls.Add(Me.btnMainMenu)
        Me.Controls.Add(Me.TotalClasses)
        Me.Controls.Add(GroupBox3)
        Me.Controls.Add(ClRoom)
        Me.Controls.Add(ClKey)
        Me.Controls.Add(ClType)
        Me.Controls.Add(ClTuition)
        Me.Controls.Add(ClMax)
        Me.Controls.Add(ClLevel)
        Me.Controls.Add(btnClear)
        Me.Controls.Add(btnSave)
        Me.Controls.Add(ClAst4)
        Me.Controls.Add(ClAst3)
        Me.Controls.Add(ClAst2)
        Me.Controls.Add(ClAst1)
        Me.Controls.Add(ClTch)
        Me.Controls.Add(ClDay)
        Me.Controls.Add(ClUAge)
        Me.Controls.Add(ClLAge)
        Me.Controls.Add(ClDescription)
        Me.Controls.Add(ClCur)
        Me.Controls.Add(ClStop)
        Me.Controls.Add(ClStart)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ClassGrid)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "AddClasses"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Class"
        CType(ClLAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(ClUAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(ClMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(ClTuition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClRoomBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_AddClasses, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox3.ResumeLayout(False)
        CType(Me.ClSortOpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TeacherBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClRosterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents StuIDToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents StuIDToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents ClCur As System.Windows.Forms.TextBox
    Friend WithEvents ClStop As System.Windows.Forms.DateTimePicker
    Friend WithEvents ClStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents ClDay As System.Windows.Forms.ComboBox
    Friend WithEvents ClUAge As System.Windows.Forms.NumericUpDown
    Friend WithEvents ClLAge As System.Windows.Forms.NumericUpDown
    Friend WithEvents ClDescription As System.Windows.Forms.TextBox
    Friend WithEvents ClAst4 As System.Windows.Forms.ComboBox
    Friend WithEvents ClAst3 As System.Windows.Forms.ComboBox
    Friend WithEvents ClAst2 As System.Windows.Forms.ComboBox
    Friend WithEvents ClAst1 As System.Windows.Forms.ComboBox
    Friend WithEvents ClTch As System.Windows.Forms.ComboBox
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents ClLevel As System.Windows.Forms.MaskedTextBox
    Friend WithEvents ClTuition As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents ClMax As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents ClType As System.Windows.Forms.MaskedTextBox
    Friend WithEvents ClKey As System.Windows.Forms.MaskedTextBox
    Friend WithEvents ClRoom As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ClassGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents TotalClasses As System.Windows.Forms.Label
    Friend WithEvents btnMainMenu As System.Windows.Forms.Button
    Friend WithEvents DB_AddClasses As SolsaDex.DB_AddClasses
    Friend WithEvents ClassesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClassesTableAdapter As SolsaDex.DB_AddClassesTableAdapters.ClassesTableAdapter
    Friend WithEvents ClRoomBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClRoomTableAdapter As SolsaDex.DB_AddClassesTableAdapters.ClRoomTableAdapter
    Friend WithEvents TeacherBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TeacherTableAdapter As SolsaDex.DB_AddClassesTableAdapters.TeacherTableAdapter
    Friend WithEvents ClSortOpt As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents chkRecital As System.Windows.Forms.CheckBox
    Friend WithEvents ChkCopyEnroll As System.Windows.Forms.CheckBox
    Friend WithEvents ClRosterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClRosterTableAdapter As SolsaDex.DB_AddClassesTableAdapters.ClRosterTableAdapter
End Class
