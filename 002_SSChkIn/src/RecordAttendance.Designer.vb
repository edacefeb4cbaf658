<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecordAttendance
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
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ClAttend", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClID")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StuID")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Present")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StuName")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Attend", 0)
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ClAttend1", -1)
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ADate")
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delete", 0)
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RecordAttendance))
        Me.btnCancel = New System.Windows.Forms.Button
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.ClType = New System.Windows.Forms.Label
        Me.ClDay = New System.Windows.Forms.Label
        Me.ClStart = New System.Windows.Forms.Label
        Me.ClDescription = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.ClLevel = New System.Windows.Forms.Label
        Me.ClRoom = New System.Windows.Forms.Label
        Me.btnPrintClassAttend = New System.Windows.Forms.Button
        Me.AttendFrame = New System.Windows.Forms.GroupBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Present = New System.Windows.Forms.ComboBox
        Me.btnAttendSave = New System.Windows.Forms.Button
        Me.btnSetAttendDate = New System.Windows.Forms.Button
        Me.btnClassDateNext = New System.Windows.Forms.Button
        Me.btnClassDatePrev = New System.Windows.Forms.Button
        Me.ADate = New System.Windows.Forms.Label
        Me.btnAttendMakeup = New System.Windows.Forms.Button
        Me.StuAttendGrid = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.ClAttendBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_ChkIn = New SSChkIn.DB_ChkIn
        Me.AttendGrid = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.ClAttend1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClAttendTableAdapter = New SSChkIn.DB_ChkInTableAdapters.ClAttendTableAdapter
        Me.ClAttend1TableAdapter = New SSChkIn.DB_ChkInTableAdapters.ClAttend1TableAdapter
        Me.ClRosterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClRosterTableAdapter = New SSChkIn.DB_ChkInTableAdapters.ClRosterTableAdapter
        Me.AttendFrame.SuspendLayout()
        CType(Me.StuAttendGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClAttendBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_ChkIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AttendGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClAttend1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClRosterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.AutoSize = True
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(696, 520)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(72, 26)
        Me.btnCancel.TabIndex = 12
        Me.btnCancel.TabStop = False
        Me.btnCancel.Text = "Exit"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = 562
        Me.ReSize1.InitialHostContainerWidth = 784
        Me.ReSize1.Tag = Nothing
        '
        'ClType
        '
        Me.ClType.BackColor = System.Drawing.SystemColors.Window
        Me.ClType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClType.Location = New System.Drawing.Point(24, 24)
        Me.ClType.Name = "ClType"
        Me.ClType.Size = New System.Drawing.Size(80, 24)
        Me.ClType.TabIndex = 6
        Me.ClType.Text = "ClType"
        Me.ClType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClDay
        '
        Me.ClDay.BackColor = System.Drawing.SystemColors.Window
        Me.ClDay.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClDay.Location = New System.Drawing.Point(224, 24)
        Me.ClDay.Name = "ClDay"
        Me.ClDay.Size = New System.Drawing.Size(48, 24)
        Me.ClDay.TabIndex = 9
        Me.ClDay.Text = "Day"
        Me.ClDay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClStart
        '
        Me.ClStart.BackColor = System.Drawing.SystemColors.Window
        Me.ClStart.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClStart.Location = New System.Drawing.Point(280, 24)
        Me.ClStart.Name = "ClStart"
        Me.ClStart.Size = New System.Drawing.Size(64, 24)
        Me.ClStart.TabIndex = 10
        Me.ClStart.Text = "ClStart"
        Me.ClStart.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClDescription
        '
        Me.ClDescription.BackColor = System.Drawing.SystemColors.Window
        Me.ClDescription.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClDescription.Location = New System.Drawing.Point(352, 24)
        Me.ClDescription.Name = "ClDescription"
        Me.ClDescription.Size = New System.Drawing.Size(312, 24)
        Me.ClDescription.TabIndex = 11
        Me.ClDescription.Text = "ClDesc"
        Me.ClDescription.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(24, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Class"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(232, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Day"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(296, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Start"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(352, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(76, 16)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Description"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(112, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 16)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Level"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(168, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 16)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Room"
        '
        'ClLevel
        '
        Me.ClLevel.BackColor = System.Drawing.SystemColors.Window
        Me.ClLevel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClLevel.Location = New System.Drawing.Point(112, 24)
        Me.ClLevel.Name = "ClLevel"
        Me.ClLevel.Size = New System.Drawing.Size(48, 24)
        Me.ClLevel.TabIndex = 7
        Me.ClLevel.Text = "Level"
        Me.ClLevel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClRoom
        '
        Me.ClRoom.BackColor = System.Drawing.SystemColors.Window
        Me.ClRoom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClRoom.Location = New System.Drawing.Point(168, 24)
        Me.ClRoom.Name = "ClRoom"
        Me.ClRoom.Size = New System.Drawing.Size(48, 24)
        Me.ClRoom.TabIndex = 8
        Me.ClRoom.Text = "Room"
        Me.ClRoom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnPrintClassAttend
        '
        Me.btnPrintClassAttend.AutoSize = True
        Me.btnPrintClassAttend.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnPrintClassAttend.Location = New System.Drawing.Point(496, 312)
        Me.btnPrintClassAttend.Name = "btnPrintClassAttend"
        Me.btnPrintClassAttend.Size = New System.Drawing.Size(161, 27)
        Me.btnPrintClassAttend.TabIndex = 16
        Me.btnPrintClassAttend.Text = "Print Class Attendance"
        Me.btnPrintClassAttend.UseVisualStyleBackColor = False
        '
        'AttendFrame
        '
        Me.AttendFrame.Controls.Add(Me.Label18)
        Me.AttendFrame.Controls.Add(Me.Label17)
        Me.AttendFrame.Controls.Add(Me.Present)
        Me.AttendFrame.Controls.Add(Me.btnAttendSave)
        Me.AttendFrame.Controls.Add(Me.btnSetAttendDate)
        Me.AttendFrame.Controls.Add(Me.btnClassDateNext)
        Me.AttendFrame.Controls.Add(Me.btnClassDatePrev)
        Me.AttendFrame.Controls.Add(Me.ADate)
        Me.AttendFrame.Location = New System.Drawing.Point(488, 56)
        Me.AttendFrame.Name = "AttendFrame"
        Me.AttendFrame.Size = New System.Drawing.Size(280, 208)
        Me.AttendFrame.TabIndex = 15
        Me.AttendFrame.TabStop = False
        Me.AttendFrame.Text = "Record Attendance"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(8, 112)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(184, 24)
        Me.Label18.TabIndex = 5
        Me.Label18.Text = "Default Attendance Value"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(8, 24)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(136, 24)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Attendance Date"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Present
        '
        Me.Present.DisplayMember = "ClID"
        Me.Present.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Present.FormattingEnabled = True
        Me.Present.Items.AddRange(New Object() {"Present", "Absent", "Cancelled", "Excused", "Holiday", "Illness", "Late", "Makeup", "Non Compliant", "Out of Town", "School Closed", "Watching"})
        Me.Present.Location = New System.Drawing.Point(8, 144)
        Me.Present.Name = "Present"
        Me.Present.Size = New System.Drawing.Size(184, 24)
        Me.Present.TabIndex = 6
        Me.Present.TabStop = False
        Me.Present.ValueMember = "ClID"
        '
        'btnAttendSave
        '
        Me.btnAttendSave.AutoSize = True
        Me.btnAttendSave.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnAttendSave.Location = New System.Drawing.Point(8, 176)
        Me.btnAttendSave.Name = "btnAttendSave"
        Me.btnAttendSave.Size = New System.Drawing.Size(128, 27)
        Me.btnAttendSave.TabIndex = 7
        Me.btnAttendSave.TabStop = False
        Me.btnAttendSave.Text = "Enter Attendance"
        Me.btnAttendSave.UseVisualStyleBackColor = False
        '
        'btnSetAttendDate
        '
        Me.btnSetAttendDate.AutoSize = True
        Me.btnSetAttendDate.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSetAttendDate.Location = New System.Drawing.Point(160, 48)
        Me.btnSetAttendDate.Name = "btnSetAttendDate"
        Me.btnSetAttendDate.Size = New System.Drawing.Size(112, 27)
        Me.btnSetAttendDate.TabIndex = 4
        Me.btnSetAttendDate.TabStop = False
        Me.btnSetAttendDate.Text = "Set Class Date"
        Me.btnSetAttendDate.UseVisualStyleBackColor = False
        '
        'btnClassDateNext
        '
        Me.btnClassDateNext.AutoSize = True
        Me.btnClassDateNext.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnClassDateNext.Location = New System.Drawing.Point(80, 80)
        Me.btnClassDateNext.Name = "btnClassDateNext"
        Me.btnClassDateNext.Size = New System.Drawing.Size(64, 27)
        Me.btnClassDateNext.TabIndex = 3
        Me.btnClassDateNext.Text = "Next >"
        Me.btnClassDateNext.UseVisualStyleBackColor = False
        '
        'btnClassDatePrev
        '
        Me.btnClassDatePrev.AutoSize = True
        Me.btnClassDatePrev.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnClassDatePrev.Location = New System.Drawing.Point(8, 80)
        Me.btnClassDatePrev.Name = "btnClassDatePrev"
        Me.btnClassDatePrev.Size = New System.Drawing.Size(64, 27)
        Me.btnClassDatePrev.TabIndex = 2
        Me.btnClassDatePrev.Text = "< Prev"
        Me.btnClassDatePrev.UseVisualStyleBackColor = False
        '
        'ADate
        '
        Me.ADate.BackColor = System.Drawing.SystemColors.Window
        Me.ADate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ADate.Location = New System.Drawing.Point(8, 48)
        Me.ADate.Name = "ADate"
        Me.ADate.Size = New System.Drawing.Size(136, 24)
        Me.ADate.TabIndex = 1
        Me.ADate.Text = "1/1/1900"
        Me.ADate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnAttendMakeup
        '
        Me.btnAttendMakeup.AutoSize = True
        Me.btnAttendMakeup.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnAttendMakeup.Location = New System.Drawing.Point(496, 272)
        Me.btnAttendMakeup.Name = "btnAttendMakeup"
        Me.btnAttendMakeup.Size = New System.Drawing.Size(120, 27)
        Me.btnAttendMakeup.TabIndex = 8
        Me.btnAttendMakeup.TabStop = False
        Me.btnAttendMakeup.Text = "Record Makeup"
        Me.btnAttendMakeup.UseVisualStyleBackColor = False
        '
        'StuAttendGrid
        '
        Me.StuAttendGrid.DataSource = Me.ClAttendBindingSource
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.StuAttendGrid.DisplayLayout.Appearance = Appearance1
        Me.StuAttendGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn1.Width = 60
        UltraGridColumn2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn2.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn2.Header.VisiblePosition = 2
        UltraGridColumn2.Hidden = True
        UltraGridColumn2.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn3.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance8.TextHAlignAsString = "Center"
        UltraGridColumn3.Header.Appearance = Appearance8
        UltraGridColumn3.Header.VisiblePosition = 1
        UltraGridColumn3.Hidden = True
        UltraGridColumn3.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn3.Width = 32
        UltraGridColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn4.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance9.TextHAlignAsString = "Center"
        UltraGridColumn4.Header.Appearance = Appearance9
        UltraGridColumn4.Header.Caption = "Student Name"
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn4.Width = 166
        UltraGridColumn5.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.Edit
        Appearance10.TextHAlignAsString = "Center"
        UltraGridColumn5.Header.Appearance = Appearance10
        UltraGridColumn5.Header.Caption = "Attendance"
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn5.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
        UltraGridColumn5.Width = 95
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5})
        Me.StuAttendGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.StuAttendGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StuAttendGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.StuAttendGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance5.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance5.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.BorderColor = System.Drawing.SystemColors.Window
        Me.StuAttendGrid.DisplayLayout.GroupByBox.Appearance = Appearance5
        Appearance11.ForeColor = System.Drawing.SystemColors.GrayText
        Me.StuAttendGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance11
        Me.StuAttendGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StuAttendGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance12.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance12.BackColor2 = System.Drawing.SystemColors.Control
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance12.ForeColor = System.Drawing.SystemColors.GrayText
        Me.StuAttendGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance12
        Me.StuAttendGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.StuAttendGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance13.BackColor = System.Drawing.SystemColors.Window
        Appearance13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StuAttendGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.SystemColors.Highlight
        Appearance14.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.StuAttendGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance14
        Me.StuAttendGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.WithinBand
        Me.StuAttendGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.StuAttendGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.StuAttendGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Me.StuAttendGrid.DisplayLayout.Override.CardAreaAppearance = Appearance15
        Appearance1141.BorderColor = System.Drawing.Color.Silver
        Appearance1141.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.StuAttendGrid.DisplayLayout.Override.CellAppearance = Appearance1141
        Me.StuAttendGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.StuAttendGrid.DisplayLayout.Override.CellPadding = 0
        Appearance6.BackColor = System.Drawing.SystemColors.Control
        Appearance6.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance6.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance6.BorderColor = System.Drawing.SystemColors.Window
        Me.StuAttendGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance6
        Appearance4.TextHAlignAsString = "Left"
        Me.StuAttendGrid.DisplayLayout.Override.HeaderAppearance = Appearance4
        Me.StuAttendGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.StuAttendGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance16.BackColor = System.Drawing.SystemColors.Window
        Appearance16.BorderColor = System.Drawing.Color.Silver
        Me.StuAttendGrid.DisplayLayout.Override.RowAppearance = Appearance16
        Me.StuAttendGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance19.BackColor = System.Drawing.SystemColors.ControlLight
        Me.StuAttendGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance19
        Me.StuAttendGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Automatic
        Me.StuAttendGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.StuAttendGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.StuAttendGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.StuAttendGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StuAttendGrid.Location = New System.Drawing.Point(200, 56)
        Me.StuAttendGrid.Name = "StuAttendGrid"
        Me.StuAttendGrid.Size = New System.Drawing.Size(280, 496)
        Me.StuAttendGrid.TabIndex = 14
        Me.StuAttendGrid.Text = "Student Attendance"
        Me.StuAttendGrid.Visible = False
        '
        'ClAttendBindingSource
        '
        Me.ClAttendBindingSource.DataMember = "ClAttend"
        Me.ClAttendBindingSource.DataSource = Me.DB_ChkIn
        '
        'DB_ChkIn
        '
        Me.DB_ChkIn.DataSetName = "DB_ChkIn"
        Me.DB_ChkIn.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AttendGrid
        '
        Me.AttendGrid.DataSource = Me.ClAttend1BindingSource
        Appearance2.BackColor = System.Drawing.SystemColors.Window
        Appearance2.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.AttendGrid.DisplayLayout.Appearance = Appearance2
        Me.AttendGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn6.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance111.TextHAlignAsString = "Right"
        UltraGridColumn6.CellAppearance = Appearance111
        UltraGridColumn6.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance18.TextHAlignAsString = "Center"
        UltraGridColumn6.Header.Appearance = Appearance18
        UltraGridColumn6.Header.Caption = "Date"
        UltraGridColumn6.Header.VisiblePosition = 0
        UltraGridColumn6.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn6.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Date
        UltraGridColumn6.Width = 78
        UltraGridColumn7.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn7.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance20.TextHAlignAsString = "Center"
        UltraGridColumn7.CellButtonAppearance = Appearance20
        UltraGridColumn7.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn7.Header.Caption = ""
        UltraGridColumn7.Header.VisiblePosition = 1
        UltraGridColumn7.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn7.NullText = "Delete"
        UltraGridColumn7.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn7.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn7.Width = 71
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn6, UltraGridColumn7})
        Me.AttendGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.AttendGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AttendGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.AttendGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance17.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance17.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance17.BorderColor = System.Drawing.SystemColors.Window
        Me.AttendGrid.DisplayLayout.GroupByBox.Appearance = Appearance17
        Appearance21.ForeColor = System.Drawing.SystemColors.GrayText
        Me.AttendGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance21
        Me.AttendGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AttendGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance22.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance22.BackColor2 = System.Drawing.SystemColors.Control
        Appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance22.ForeColor = System.Drawing.SystemColors.GrayText
        Me.AttendGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance22
        Me.AttendGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.AttendGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance23.BackColor = System.Drawing.SystemColors.Window
        Appearance23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AttendGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance23
        Appearance24.BackColor = System.Drawing.SystemColors.Highlight
        Appearance24.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.AttendGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance24
        Me.AttendGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.WithinBand
        Me.AttendGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.AttendGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.AttendGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance25.BackColor = System.Drawing.SystemColors.Window
        Me.AttendGrid.DisplayLayout.Override.CardAreaAppearance = Appearance25
        Appearance26.BorderColor = System.Drawing.Color.Silver
        Appearance26.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.AttendGrid.DisplayLayout.Override.CellAppearance = Appearance26
        Me.AttendGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.AttendGrid.DisplayLayout.Override.CellPadding = 0
        Appearance27.BackColor = System.Drawing.SystemColors.Control
        Appearance27.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance27.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance27.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance27.BorderColor = System.Drawing.SystemColors.Window
        Me.AttendGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance27
        Appearance28.TextHAlignAsString = "Left"
        Me.AttendGrid.DisplayLayout.Override.HeaderAppearance = Appearance28
        Me.AttendGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.AttendGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance29.BackColor = System.Drawing.SystemColors.Window
        Appearance29.BorderColor = System.Drawing.Color.Silver
        Me.AttendGrid.DisplayLayout.Override.RowAppearance = Appearance29
        Me.AttendGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance30.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AttendGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance30
        Me.AttendGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Automatic
        Me.AttendGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.AttendGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.AttendGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.AttendGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AttendGrid.Location = New System.Drawing.Point(24, 56)
        Me.AttendGrid.Name = "AttendGrid"
        Me.AttendGrid.Size = New System.Drawing.Size(168, 496)
        Me.AttendGrid.TabIndex = 13
        Me.AttendGrid.Text = "Attendance Recorded On"
        '
        'ClAttend1BindingSource
        '
        Me.ClAttend1BindingSource.DataMember = "ClAttend1"
        Me.ClAttend1BindingSource.DataSource = Me.DB_ChkIn
        '
        'ClAttendTableAdapter
        '
        Me.ClAttendTableAdapter.ClearBeforeFill = True
        '
        'ClAttend1TableAdapter
        '
        Me.ClAttend1TableAdapter.ClearBeforeFill = True
        '
        'ClRosterBindingSource
        '
        Me.ClRosterBindingSource.DataMember = "ClRoster"
        Me.ClRosterBindingSource.DataSource = Me.DB_ChkIn
        '
        'ClRosterTableAdapter
        '
        Me.ClRosterTableAdapter.ClearBeforeFill = True
        '
        'RecordAttendance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.btnAttendMakeup)
        Me.Controls.Add(Me.btnPrintClassAttend)
        Me.Controls.Add(Me.AttendFrame)
        Me.Controls.Add(Me.StuAttendGrid)
        Me.Controls.Add(Me.AttendGrid)
        Me.Controls.Add(Me.ClRoom)
        Me.Controls.Add(Me.ClLevel)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ClDescription)
        Me.Controls.Add(Me.ClStart)
        Me.Controls.Add(Me.ClDay)
        Me.Controls.Add(Me.ClType)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RecordAttendance"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Record Class Attendance"
        Me.AttendFrame.ResumeLayout(False)
        Me.AttendFrame.PerformLayout()
        CType(Me.StuAttendGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClAttendBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_ChkIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AttendGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClAttend1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClRosterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents ClDescription As System.Windows.Forms.Label
    Friend WithEvents ClStart As System.Windows.Forms.Label
    Friend WithEvents ClDay As System.Windows.Forms.Label
    Friend WithEvents ClType As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ClRoom As System.Windows.Forms.Label
    Friend WithEvents ClLevel As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnPrintClassAttend As System.Windows.Forms.Button
    Friend WithEvents AttendFrame As System.Windows.Forms.GroupBox
    Friend WithEvents btnAttendMakeup As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Present As System.Windows.Forms.ComboBox
    Friend WithEvents btnAttendSave As System.Windows.Forms.Button
    Friend WithEvents btnSetAttendDate As System.Windows.Forms.Button
    Friend WithEvents btnClassDateNext As System.Windows.Forms.Button
    Friend WithEvents btnClassDatePrev As System.Windows.Forms.Button
    Friend WithEvents ADate As System.Windows.Forms.Label
    Friend WithEvents StuAttendGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents AttendGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents DB_ChkIn As SSChkIn.DB_ChkIn
    Friend WithEvents ClAttendBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClAttendTableAdapter As SSChkIn.DB_ChkInTableAdapters.ClAttendTableAdapter
    Friend WithEvents ClAttend1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClAttend1TableAdapter As SSChkIn.DB_ChkInTableAdapters.ClAttend1TableAdapter
    Friend WithEvents ClRosterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClRosterTableAdapter As SSChkIn.DB_ChkInTableAdapters.ClRosterTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
