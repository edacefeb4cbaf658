Partial Class Recital
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("RecitalT", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RecitalID")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineNo")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClID")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SongLen")
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SongNo")
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SongTitle")
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Picture")
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Rehearsal")
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lighting")
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SetChange")
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Class", 0)
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Level", 1)
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Day", 2)
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Time", 3)
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PDate", 4)
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PTime", 5)
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RDate", 6)
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RTime", 7)
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("RecHdr", -1)
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RecitalID")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RecitalName")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RecitalDate")
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RehearsalDate")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0)
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("View", 1)
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RecitalNo", 2)
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Student", -1)
        Dim UltraGridColumn122 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StuID")
        Dim UltraGridColumn141 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FName")
        Dim UltraGridColumn131 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Participation", 0)
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.GroupBox3.Controls.Add(Me.btnClearRehearsal)
        Me.GroupBox3.Controls.Add(Me.btnSaveRehearsal)
        Me.GroupBox3.Controls.Add(Me.RehearsalInterval)
        Me.GroupBox3.Controls.Add(Me.RehearsalTime)
        Me.GroupBox3.Controls.Add(Me.RehearsalDate)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Location = New System.Drawing.Point(392, 376)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(368, 120)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Set Rehearsal Date / Time"
        '
        'btnClearRehearsal
        '
        Me.btnClearRehearsal.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnClearRehearsal.Location = New System.Drawing.Point(24, 88)
        Me.btnClearRehearsal.Name = "btnClearRehearsal"
        Me.btnClearRehearsal.Size = New System.Drawing.Size(152, 27)
        Me.btnClearRehearsal.TabIndex = 10
        Me.btnClearRehearsal.Text = "Clear Rehearsal Date"
        Me.btnClearRehearsal.UseVisualStyleBackColor = False
        '
        'btnSaveRehearsal
        '
        Me.btnSaveRehearsal.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSaveRehearsal.Location = New System.Drawing.Point(192, 88)
        Me.btnSaveRehearsal.Name = "btnSaveRehearsal"
        Me.btnSaveRehearsal.Size = New System.Drawing.Size(152, 27)
        Me.btnSaveRehearsal.TabIndex = 3
        Me.btnSaveRehearsal.Text = "Save Rehearsal Date"
        Me.btnSaveRehearsal.UseVisualStyleBackColor = False
        '
        'RehearsalInterval
        '
        Me.RehearsalInterval.BackColor = System.Drawing.SystemColors.Window
        Me.RehearsalInterval.Location = New System.Drawing.Point(272, 56)
        Me.RehearsalInterval.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.RehearsalInterval.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.RehearsalInterval.Name = "RehearsalInterval"
        Me.RehearsalInterval.ReadOnly = True
        Me.RehearsalInterval.Size = New System.Drawing.Size(40, 23)
        Me.RehearsalInterval.TabIndex = 2
        Me.RehearsalInterval.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RehearsalInterval.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'RehearsalTime
        '
        Me.RehearsalTime.Checked = False
        Me.RehearsalTime.CustomFormat = "h:mm t"
        Me.RehearsalTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.RehearsalTime.Location = New System.Drawing.Point(160, 56)
        Me.RehearsalTime.Name = "RehearsalTime"
        Me.RehearsalTime.ShowUpDown = True
        Me.RehearsalTime.Size = New System.Drawing.Size(80, 23)
        Me.RehearsalTime.TabIndex = 1
        '
        'RehearsalDate
        '
        Me.RehearsalDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.RehearsalDate.Location = New System.Drawing.Point(32, 56)
        Me.RehearsalDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.RehearsalDate.Name = "RehearsalDate"
        Me.RehearsalDate.Size = New System.Drawing.Size(104, 23)
        Me.RehearsalDate.TabIndex = 0
        Me.RehearsalDate.TabStop = False
        Me.RehearsalDate.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Location = New System.Drawing.Point(264, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 40)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Interval to Next"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Location = New System.Drawing.Point(144, 32)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(112, 24)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "Rehearsal Time"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Location = New System.Drawing.Point(24, 32)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(112, 24)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Rehearsal Date"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox2.Controls.Add(Me.btnClearPicture)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.btnSavePicture)
        Me.GroupBox2.Controls.Add(Me.PictureInterval)
        Me.GroupBox2.Controls.Add(Me.PictureTime)
        Me.GroupBox2.Controls.Add(Me.PictureDate)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 376)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(368, 120)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Set Picture Date  / Time"
        '
        'btnClearPicture
        '
        Me.btnClearPicture.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnClearPicture.Location = New System.Drawing.Point(24, 88)
        Me.btnClearPicture.Name = "btnClearPicture"
        Me.btnClearPicture.Size = New System.Drawing.Size(136, 27)
        Me.btnClearPicture.TabIndex = 7
        Me.btnClearPicture.Text = "Clear Picture Date"
        Me.btnClearPicture.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Location = New System.Drawing.Point(240, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 40)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Interval to Next"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Location = New System.Drawing.Point(144, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 24)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Picture Time"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Location = New System.Drawing.Point(24, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Picture Date"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSavePicture
        '
        Me.btnSavePicture.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSavePicture.Location = New System.Drawing.Point(208, 88)
        Me.btnSavePicture.Name = "btnSavePicture"
        Me.btnSavePicture.Size = New System.Drawing.Size(136, 27)
        Me.btnSavePicture.TabIndex = 3
        Me.btnSavePicture.Text = "Save Picture Date"
        Me.btnSavePicture.UseVisualStyleBackColor = False
        '
        'PictureInterval
        '
        Me.PictureInterval.BackColor = System.Drawing.SystemColors.Window
        Me.PictureInterval.Location = New System.Drawing.Point(248, 56)
        Me.PictureInterval.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.PictureInterval.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PictureInterval.Name = "PictureInterval"
        Me.PictureInterval.ReadOnly = True
        Me.PictureInterval.Size = New System.Drawing.Size(40, 23)
        Me.PictureInterval.TabIndex = 2
        Me.PictureInterval.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PictureInterval.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'PictureTime
        '
        Me.PictureTime.Checked = False
        Me.PictureTime.CustomFormat = "h:mm t"
        Me.PictureTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.PictureTime.Location = New System.Drawing.Point(144, 56)
        Me.PictureTime.Name = "PictureTime"
        Me.PictureTime.ShowUpDown = True
        Me.PictureTime.Size = New System.Drawing.Size(88, 23)
        Me.PictureTime.TabIndex = 1
        '
        'PictureDate
        '
        Me.PictureDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.PictureDate.Location = New System.Drawing.Point(24, 56)
        Me.PictureDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.PictureDate.Name = "PictureDate"
        Me.PictureDate.Size = New System.Drawing.Size(104, 23)
        Me.PictureDate.TabIndex = 0
        Me.PictureDate.TabStop = False
        Me.PictureDate.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'RehearsalGrid
        '
        Me.RehearsalGrid.DataSource = Me.RecitalTBindingSource
        Appearance45.BackColor = System.Drawing.SystemColors.Window
        Appearance45.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.RehearsalGrid.DisplayLayout.Appearance = Appearance45
        Me.RehearsalGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance5.TextHAlignAsString = "Center"
        UltraGridColumn1.Header.Appearance = Appearance5
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn14.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance6.TextHAlignAsString = "Right"
        UltraGridColumn14.CellAppearance = Appearance6
        UltraGridColumn14.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance7.TextHAlignAsString = "Center"
        UltraGridColumn14.Header.Appearance = Appearance7
        UltraGridColumn14.Header.Caption = "No"
        UltraGridColumn14.Header.VisiblePosition = 1
        UltraGridColumn14.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn14.Width = 40
        UltraGridColumn2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn2.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance4.TextHAlignAsString = "Center"
        UltraGridColumn2.Header.Appearance = Appearance4
        UltraGridColumn2.Header.VisiblePosition = 7
        UltraGridColumn2.Hidden = True
        UltraGridColumn2.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn17.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn17.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance21.TextHAlignAsString = "Center"
        UltraGridColumn17.Header.Appearance = Appearance21
        UltraGridColumn17.Header.VisiblePosition = 8
        UltraGridColumn17.Hidden = True
        UltraGridColumn17.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn3.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance36.TextHAlignAsString = "Center"
        UltraGridColumn3.Header.Appearance = Appearance36
        UltraGridColumn3.Header.VisiblePosition = 9
        UltraGridColumn3.Hidden = True
        UltraGridColumn3.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn6.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn6.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance37.TextHAlignAsString = "Center"
        UltraGridColumn6.Header.Appearance = Appearance37
        UltraGridColumn6.Header.Caption = "Song Title"
        UltraGridColumn6.Header.VisiblePosition = 6
        UltraGridColumn6.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn6.Width = 171
        UltraGridColumn8.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn8.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance39.TextHAlignAsString = "Center"
        UltraGridColumn8.Header.Appearance = Appearance39
        UltraGridColumn8.Header.Caption = "Picture Date"
        UltraGridColumn8.Header.VisiblePosition = 10
        UltraGridColumn8.Hidden = True
        UltraGridColumn8.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn8.Width = 144
        UltraGridColumn9.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn9.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance48.TextHAlignAsString = "Center"
        UltraGridColumn9.Header.Appearance = Appearance48
        UltraGridColumn9.Header.Caption = "Rehearsal Date"
        UltraGridColumn9.Header.VisiblePosition = 11
        UltraGridColumn9.Hidden = True
        UltraGridColumn9.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn9.Width = 144
        UltraGridColumn13.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn13.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance49.TextHAlignAsString = "Center"
        UltraGridColumn13.Header.Appearance = Appearance49
        UltraGridColumn13.Header.VisiblePosition = 16
        UltraGridColumn13.Hidden = True
        UltraGridColumn13.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn7.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn7.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance50.TextHAlignAsString = "Center"
        UltraGridColumn7.Header.Appearance = Appearance50
        UltraGridColumn7.Header.VisiblePosition = 17
        UltraGridColumn7.Hidden = True
        UltraGridColumn7.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn18.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn18.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance28.TextHAlignAsString = "Center"
        UltraGridColumn18.Header.Appearance = Appearance28
        UltraGridColumn18.Header.VisiblePosition = 2
        UltraGridColumn18.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn18.Width = 81
        UltraGridColumn19.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance30.TextHAlignAsString = "Center"
        UltraGridColumn19.CellAppearance = Appearance30
        UltraGridColumn19.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance29.TextHAlignAsString = "Center"
        UltraGridColumn19.Header.Appearance = Appearance29
        UltraGridColumn19.Header.VisiblePosition = 3
        UltraGridColumn19.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn19.Width = 48
        UltraGridColumn20.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance32.TextHAlignAsString = "Center"
        UltraGridColumn20.CellAppearance = Appearance32
        UltraGridColumn20.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance31.TextHAlignAsString = "Center"
        UltraGridColumn20.Header.Appearance = Appearance31
        UltraGridColumn20.Header.VisiblePosition = 4
        UltraGridColumn20.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn20.Width = 40
        UltraGridColumn21.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance34.TextHAlignAsString = "Right"
        UltraGridColumn21.CellAppearance = Appearance34
        UltraGridColumn21.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance33.TextHAlignAsString = "Center"
        UltraGridColumn21.Header.Appearance = Appearance33
        UltraGridColumn21.Header.VisiblePosition = 5
        UltraGridColumn21.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn21.Width = 73
        UltraGridColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance57.TextHAlignAsString = "Right"
        UltraGridColumn4.CellAppearance = Appearance57
        UltraGridColumn4.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance56.TextHAlignAsString = "Center"
        UltraGridColumn4.Header.Appearance = Appearance56
        UltraGridColumn4.Header.Caption = "Picture"
        UltraGridColumn4.Header.VisiblePosition = 12
        UltraGridColumn4.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn4.Width = 88
        UltraGridColumn5.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance60.TextHAlignAsString = "Right"
        UltraGridColumn5.CellAppearance = Appearance60
        UltraGridColumn5.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance59.TextHAlignAsString = "Center"
        UltraGridColumn5.Header.Appearance = Appearance59
        UltraGridColumn5.Header.Caption = "Time"
        UltraGridColumn5.Header.VisiblePosition = 13
        UltraGridColumn5.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn5.Width = 56
        UltraGridColumn10.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance58.TextHAlignAsString = "Right"
        UltraGridColumn10.CellAppearance = Appearance58
        UltraGridColumn10.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance51.TextHAlignAsString = "Center"
        UltraGridColumn10.Header.Appearance = Appearance51
        UltraGridColumn10.Header.Caption = "Rehearsal"
        UltraGridColumn10.Header.VisiblePosition = 14
        UltraGridColumn10.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn10.Width = 88
        UltraGridColumn11.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance52.TextHAlignAsString = "Right"
        UltraGridColumn11.CellAppearance = Appearance52
        UltraGridColumn11.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance53.TextHAlignAsString = "Center"
        UltraGridColumn11.Header.Appearance = Appearance53
        UltraGridColumn11.Header.Caption = "Time"
        UltraGridColumn11.Header.VisiblePosition = 15
        UltraGridColumn11.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn11.Width = 56
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn14, UltraGridColumn2, UltraGridColumn17, UltraGridColumn3, UltraGridColumn6, UltraGridColumn8, UltraGridColumn9, UltraGridColumn13, UltraGridColumn7, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn4, UltraGridColumn5, UltraGridColumn10, UltraGridColumn11})
        Me.RehearsalGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.RehearsalGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RehearsalGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.RehearsalGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance17.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance17.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance17.BorderColor = System.Drawing.SystemColors.Window
        Me.RehearsalGrid.DisplayLayout.GroupByBox.Appearance = Appearance17
        Appearance13.ForeColor = System.Drawing.SystemColors.GrayText
        Me.RehearsalGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance13
        Me.RehearsalGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RehearsalGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance18.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance18.BackColor2 = System.Drawing.SystemColors.Control
        Appearance18.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance18.ForeColor = System.Drawing.SystemColors.GrayText
        Me.RehearsalGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance18
        Me.RehearsalGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.RehearsalGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance8.BackColor = System.Drawing.SystemColors.Window
        Appearance8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RehearsalGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.SystemColors.Highlight
        Appearance9.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.RehearsalGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance9
        Me.RehearsalGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.RehearsalGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.RehearsalGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.RehearsalGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance10.BackColor = System.Drawing.SystemColors.Window
        Me.RehearsalGrid.DisplayLayout.Override.CardAreaAppearance = Appearance10
        Appearance12.BorderColor = System.Drawing.Color.Silver
        Appearance12.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.RehearsalGrid.DisplayLayout.Override.CellAppearance = Appearance12
        Me.RehearsalGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.RehearsalGrid.DisplayLayout.Override.CellPadding = 0
        Appearance11.BackColor = System.Drawing.SystemColors.Control
        Appearance11.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance11.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance11.BorderColor = System.Drawing.SystemColors.Window
        Me.RehearsalGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance11
        Appearance14.TextHAlignAsString = "Left"
        Me.RehearsalGrid.DisplayLayout.Override.HeaderAppearance = Appearance14
        Me.RehearsalGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.RehearsalGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Appearance15.BorderColor = System.Drawing.Color.Silver
        Me.RehearsalGrid.DisplayLayout.Override.RowAppearance = Appearance15
        Me.RehearsalGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.RehearsalGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance16
        Me.RehearsalGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.RehearsalGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.RehearsalGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.RehearsalGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.RehearsalGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RehearsalGrid.Location = New System.Drawing.Point(8, 32)
        Me.RehearsalGrid.Name = "RehearsalGrid"
        Me.RehearsalGrid.Size = New System.Drawing.Size(760, 336)
        Me.RehearsalGrid.TabIndex = 0
        Me.RehearsalGrid.Text = "Recital Schedule"
        '
        'UltraTabPageControl5
        '
        Me.UltraTabPageControl5.Controls.Add(Me.RecitalList1)
        Me.UltraTabPageControl5.Controls.Add(Me.StuList1)
        Me.UltraTabPageControl5.Controls.Add(Me.AcctList1)
        Me.UltraTabPageControl5.Controls.Add(Me.ScheduleGrid1)
        Me.UltraTabPageControl5.Controls.Add(Me.lblLoading1)
        Me.UltraTabPageControl5.Controls.Add(Me.TotalAccounts)
        Me.UltraTabPageControl5.Controls.Add(Me.ProgressBar1)
        Me.UltraTabPageControl5.Controls.Add(Me.LblClassList)
        Me.UltraTabPageControl5.Controls.Add(Me.ClassList)
        Me.UltraTabPageControl5.Controls.Add(Me.btnPrintAnalysis)
        Me.UltraTabPageControl5.Controls.Add(Me.btnDisplayAnalysis)
        Me.UltraTabPageControl5.Controls.Add(Me.btnRestart)
        Me.UltraTabPageControl5.Controls.Add(Me.btnTryParticipation)
        Me.UltraTabPageControl5.Controls.Add(Me.RecitalGrid1)
        Me.UltraTabPageControl5.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl5.Name = "UltraTabPageControl5"
        Me.UltraTabPageControl5.Size = New System.Drawing.Size(776, 496)
        '
        'RecitalList1
        '
        Me.RecitalList1.DataSource = Me.RecHdrBindingSource
        Appearance54.BackColor = System.Drawing.SystemColors.Window
        Appearance54.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.RecitalList1.DisplayLayout.Appearance = Appearance54
        Me.RecitalList1.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn15.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn15.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn15.Header.VisiblePosition = 0
        UltraGridColumn15.Hidden = True
        UltraGridColumn15.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn15.Width = 67
        UltraGridColumn16.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn16.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn16.Header.Caption = "Recital Name"
        UltraGridColumn16.Header.VisiblePosition = 2
        UltraGridColumn16.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn16.Width = 191
        UltraGridColumn22.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance55.TextHAlignAsString = "Right"
        UltraGridColumn22.CellAppearance = Appearance55
        UltraGridColumn22.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance44.TextHAlignAsString = "Center"
        UltraGridColumn22.Header.Appearance = Appearance44
        UltraGridColumn22.Header.Caption = "Recital Date"
        UltraGridColumn22.Header.VisiblePosition = 3
        UltraGridColumn22.Hidden = True
        UltraGridColumn22.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn22.Width = 88
        UltraGridColumn23.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn23.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn23.Header.Caption = "Rehearsal Date"
        UltraGridColumn23.Header.VisiblePosition = 4
        UltraGridColumn23.Hidden = True
        UltraGridColumn23.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn23.Width = 88
        UltraGridColumn12.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn12.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance20.TextHAlignAsString = "Center"
        UltraGridColumn12.CellButtonAppearance = Appearance20
        UltraGridColumn12.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn12.Header.Caption = ""
        UltraGridColumn12.Header.VisiblePosition = 5
        UltraGridColumn12.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn12.NullText = "Remove"
        UltraGridColumn12.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn12.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn12.Width = 64
        UltraGridColumn24.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn24.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance35.TextHAlignAsString = "Center"
        UltraGridColumn24.CellButtonAppearance = Appearance35
        UltraGridColumn24.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn24.Header.Caption = ""
        UltraGridColumn24.Header.VisiblePosition = 6
        UltraGridColumn24.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn24.NullText = "View"
        UltraGridColumn24.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn24.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn24.Width = 56
        UltraGridColumn25.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn25.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance24.TextHAlignAsString = "Right"
        UltraGridColumn25.CellAppearance = Appearance24
        UltraGridColumn25.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance38.TextHAlignAsString = "Center"
        UltraGridColumn25.Header.Appearance = Appearance38
        UltraGridColumn25.Header.Caption = "No."
        UltraGridColumn25.Header.VisiblePosition = 1
        UltraGridColumn25.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn25.Width = 38
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn15, UltraGridColumn16, UltraGridColumn22, UltraGridColumn23, UltraGridColumn12, UltraGridColumn24, UltraGridColumn25})
        Me.RecitalList1.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.RecitalList1.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RecitalList1.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.RecitalList1.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance40.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance40.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance40.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance40.BorderColor = System.Drawing.SystemColors.Window
        Me.RecitalList1.DisplayLayout.GroupByBox.Appearance = Appearance40
        Appearance41.ForeColor = System.Drawing.SystemColors.GrayText
        Me.RecitalList1.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance41
        Me.RecitalList1.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RecitalList1.DisplayLayout.GroupByBox.Hidden = True
        Appearance42.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance42.BackColor2 = System.Drawing.SystemColors.Control
        Appearance42.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance42.ForeColor = System.Drawing.SystemColors.GrayText
        Me.RecitalList1.DisplayLayout.GroupByBox.PromptAppearance = Appearance42
        Me.RecitalList1.DisplayLayout.MaxColScrollRegions = 1
        Me.RecitalList1.DisplayLayout.MaxRowScrollRegions = 1
        Appearance43.BackColor = System.Drawing.SystemColors.Window
        Appearance43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RecitalList1.DisplayLayout.Override.ActiveCellAppearance = Appearance43
        Appearance66.BackColor = System.Drawing.SystemColors.Highlight
        Appearance66.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.RecitalList1.DisplayLayout.Override.ActiveRowAppearance = Appearance66
        Me.RecitalList1.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.RecitalList1.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.RecitalList1.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.RecitalList1.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance65.BackColor = System.Drawing.SystemColors.Window
        Me.RecitalList1.DisplayLayout.Override.CardAreaAppearance = Appearance65
        Appearance67.BorderColor = System.Drawing.Color.Silver
        Appearance67.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.RecitalList1.DisplayLayout.Override.CellAppearance = Appearance67
        Me.RecitalList1.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.RecitalList1.DisplayLayout.Override.CellPadding = 0
        Appearance47.BackColor = System.Drawing.SystemColors.Control
        Appearance47.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance47.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance47.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance47.BorderColor = System.Drawing.SystemColors.Window
        Me.RecitalList1.DisplayLayout.Override.GroupByRowAppearance = Appearance47
        Appearance26.TextHAlignAsString = "Left"
        Me.RecitalList1.DisplayLayout.Override.HeaderAppearance = Appearance26
        Me.RecitalList1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.RecitalList1.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance3.BackColor = System.Drawing.SystemColors.Window
        Appearance3.BorderColor = System.Drawing.Color.Silver
        Me.RecitalList1.DisplayLayout.Override.RowAppearance = Appearance3
        Me.RecitalList1.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.RecitalList1.DisplayLayout.Override.TemplateAddRowAppearance = Appearance2
        Me.RecitalList1.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.RecitalList1.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.RecitalList1.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.RecitalList1.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.RecitalList1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecitalList1.Location = New System.Drawing.Point(400, 8)
        Me.RecitalList1.Name = "RecitalList1"
        Me.RecitalList1.Size = New System.Drawing.Size(368, 176)
        Me.RecitalList1.TabIndex = 23
        Me.RecitalList1.Text = "Participating Recitals"
        '
        'StuList1
        '
        Me.StuList1.DataSource = Me.StudentBindingSource
        Appearance22.BackColor = System.Drawing.SystemColors.Window
        Appearance22.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.StuList1.DisplayLayout.Appearance = Appearance22
        Me.StuList1.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn122.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn122.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn122.Header.VisiblePosition = 0
        UltraGridColumn122.Hidden = True
        UltraGridColumn122.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn122.Width = 40
        UltraGridColumn141.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn141.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn141.Header.Caption = "Students In Selected Account"
        UltraGridColumn141.Header.VisiblePosition = 1
        UltraGridColumn141.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn141.Width = 253
        UltraGridColumn131.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn131.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance46.TextHAlignAsString = "Center"
        UltraGridColumn131.Header.Appearance = Appearance46
        UltraGridColumn131.Header.VisiblePosition = 2
        UltraGridColumn131.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn131.Width = 96
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn122, UltraGridColumn141, UltraGridColumn131})
        Me.StuList1.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.StuList1.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StuList1.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.StuList1.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance61.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance61.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance61.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance61.BorderColor = System.Drawing.SystemColors.Window
        Me.StuList1.DisplayLayout.GroupByBox.Appearance = Appearance61
        Appearance62.ForeColor = System.Drawing.SystemColors.GrayText
        Me.StuList1.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance62
        Me.StuList1.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StuList1.DisplayLayout.GroupByBox.Hidden = True
        Appearance23.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance23.BackColor2 = System.Drawing.SystemColors.Control
        Appearance23.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance23.ForeColor = System.Drawing.SystemColors.GrayText
        Me.StuList1.DisplayLayout.GroupByBox.PromptAppearance = Appearance23
        Me.StuList1.DisplayLayout.MaxColScrollRegions = 1
        Me.StuList1.DisplayLayout.MaxRowScrollRegions = 1
        Appearance27.BackColor = System.Drawing.SystemColors.Window
        Appearance27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StuList1.DisplayLayout.Override.ActiveCellAppearance = Appearance27
        Appearance25.BackColor = System.Drawing.SystemColors.Highlight
        Appearance25.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.StuList1.DisplayLayout.Override.ActiveRowAppearance = Appearance25
        Me.StuList1.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.StuList1.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.StuList1.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.StuList1.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance63.BackColor = System.Drawing.SystemColors.Window
        Me.StuList1.DisplayLayout.Override.CardAreaAppearance = Appearance63
        Appearance69.BorderColor = System.Drawing.Color.Silver
        Appearance69.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.StuList1.DisplayLayout.Override.CellAppearance = Appearance69
        Me.StuList1.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.StuList1.DisplayLayout.Override.CellPadding = 0
        Appearance64.BackColor = System.Drawing.SystemColors.Control
        Appearance64.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance64.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance64.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance64.BorderColor = System.Drawing.SystemColors.Window
        Me.StuList1.DisplayLayout.Override.GroupByRowAppearance = Appearance64
        Appearance68.TextHAlignAsString = "Left"
        Me.StuList1.DisplayLayout.Override.HeaderAppearance = Appearance68
        Me.StuList1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.StuList1.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance19.BackColor = System.Drawing.SystemColors.Window
        Appearance19.BorderColor = System.Drawing.Color.Silver
        Me.StuList1.DisplayLayout.Override.RowAppearance = Appearance19
        Me.StuList1.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
    End Sub

End Class
