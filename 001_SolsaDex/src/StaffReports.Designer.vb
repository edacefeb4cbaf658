<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StaffReports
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
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Staff", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SchId")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StaffID")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StaffName", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Phone")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Teach")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Assist")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StaffType")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Classes", 0)
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SType", 1)
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StaffReports))
        Me.btnDisplay = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.StaffReportGroup = New System.Windows.Forms.GroupBox()
        Me.StaffOpt = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.EDate = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SDate = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.lblLoading = New System.Windows.Forms.Label()
        Me.PhoneListGroup = New System.Windows.Forms.GroupBox()
        Me.chkEMail = New System.Windows.Forms.CheckBox()
        Me.chkAddress = New System.Windows.Forms.CheckBox()
        Me.chkPhone = New System.Windows.Forms.CheckBox()
        Me.TimeCardGroup = New System.Windows.Forms.GroupBox()
        Me.TimeCardGroupList = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MailingLabelGroup = New System.Windows.Forms.GroupBox()
        Me.LabelOpt = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.LabelSortList = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkNameOnly = New System.Windows.Forms.CheckBox()
        Me.StartingLabelGroup = New System.Windows.Forms.GroupBox()
        Me.LblCol = New System.Windows.Forms.NumericUpDown()
        Me.LblRow = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.StaffGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.StaffBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_MainMenu = New SolsaDex.DB_MainMenu()
        Me.StaffTableAdapter = New SolsaDex.DB_MainMenuTableAdapters.StaffTableAdapter()
        Me.btnSelectStaff = New System.Windows.Forms.Button()
        Me.StaffReportGroup.SuspendLayout()
        CType(Me.StaffOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PhoneListGroup.SuspendLayout()
        Me.TimeCardGroup.SuspendLayout()
        Me.MailingLabelGroup.SuspendLayout()
        CType(Me.LabelOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StartingLabelGroup.SuspendLayout()
        CType(Me.LblCol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LblRow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaffGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaffBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_MainMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnDisplay
        '
        Me.btnDisplay.AutoSize = True
        Me.btnDisplay.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnDisplay.Location = New System.Drawing.Point(352, 456)
        Me.btnDisplay.Name = "btnDisplay"
        Me.btnDisplay.Size = New System.Drawing.Size(75, 26)
        Me.btnDisplay.TabIndex = 9
        Me.btnDisplay.Text = "Display"
        Me.btnDisplay.UseVisualStyleBackColor = False
        '
        'btnPrint
        '
        Me.btnPrint.AutoSize = True
        Me.btnPrint.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnPrint.Location = New System.Drawing.Point(448, 456)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 26)
        Me.btnPrint.TabIndex = 10
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.AutoSize = True
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(536, 456)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 26)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'StaffReportGroup
        '
        Me.StaffReportGroup.BackColor = System.Drawing.SystemColors.Control
        Me.StaffReportGroup.Controls.Add(Me.StaffOpt)
        Me.StaffReportGroup.Location = New System.Drawing.Point(8, 0)
        Me.StaffReportGroup.Name = "StaffReportGroup"
        Me.StaffReportGroup.Size = New System.Drawing.Size(280, 192)
        Me.StaffReportGroup.TabIndex = 0
        Me.StaffReportGroup.TabStop = False
        Me.StaffReportGroup.Text = "Select Staff Report"
        '
        'StaffOpt
        '
        Me.StaffOpt.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.StaffOpt.CheckedIndex = 0
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "Staff Phone List"
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "Teacher / Student Phone List"
        ValueListItem3.DataValue = 2
        ValueListItem3.DisplayText = "Class List by Teacher"
        ValueListItem4.DataValue = 3
        ValueListItem4.DisplayText = "Class List by Teacher with Class Roster"
        ValueListItem5.DataValue = 4
        ValueListItem5.DisplayText = "Staff Time Card"
        ValueListItem6.DataValue = 5
        ValueListItem6.DisplayText = "Mailing Labels"
        ValueListItem7.DataValue = 6
        ValueListItem7.DisplayText = "Staff ID Card (Avery 5163)"
        ValueListItem8.DataValue = 7
        ValueListItem8.DisplayText = "Staff Registration Form"
        Me.StaffOpt.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem4, ValueListItem5, ValueListItem6, ValueListItem7, ValueListItem8})
        Me.StaffOpt.ItemSpacingVertical = 4
        Me.StaffOpt.Location = New System.Drawing.Point(8, 16)
        Me.StaffOpt.Name = "StaffOpt"
        Me.StaffOpt.Size = New System.Drawing.Size(272, 176)
        Me.StaffOpt.TabIndex = 0
        Me.StaffOpt.Text = "Staff Phone List"
        '
        'EDate
        '
        Me.EDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EDate.Location = New System.Drawing.Point(104, 64)
        Me.EDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.EDate.Name = "EDate"
        Me.EDate.Size = New System.Drawing.Size(104, 22)
        Me.EDate.TabIndex = 9
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 24)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Ending Date"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SDate
        '
        Me.SDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.SDate.Location = New System.Drawing.Point(104, 24)
        Me.SDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.SDate.Name = "SDate"
        Me.SDate.Size = New System.Drawing.Size(104, 22)
        Me.SDate.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Starting Date"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = 490.0R
        Me.ReSize1.InitialHostContainerWidth = 624.0R
        Me.ReSize1.Tag = Nothing
        '
        'lblLoading
        '
        Me.lblLoading.BackColor = System.Drawing.SystemColors.Info
        Me.lblLoading.Location = New System.Drawing.Point(352, 432)
        Me.lblLoading.Name = "lblLoading"
        Me.lblLoading.Size = New System.Drawing.Size(168, 24)
        Me.lblLoading.TabIndex = 8
        Me.lblLoading.Text = "Loading Report . . ."
        Me.lblLoading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLoading.Visible = False
        '
        'PhoneListGroup
        '
        Me.PhoneListGroup.Controls.Add(Me.chkEMail)
        Me.PhoneListGroup.Controls.Add(Me.chkAddress)
        Me.PhoneListGroup.Controls.Add(Me.chkPhone)
        Me.PhoneListGroup.Location = New System.Drawing.Point(8, 200)
        Me.PhoneListGroup.Name = "PhoneListGroup"
        Me.PhoneListGroup.Size = New System.Drawing.Size(272, 100)
        Me.PhoneListGroup.TabIndex = 1
        Me.PhoneListGroup.TabStop = False
        Me.PhoneListGroup.Text = "Phone List Options"
        '
        'chkEMail
        '
        Me.chkEMail.AutoSize = True
        Me.chkEMail.Checked = True
        Me.chkEMail.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkEMail.Location = New System.Drawing.Point(8, 72)
        Me.chkEMail.Name = "chkEMail"
        Me.chkEMail.Size = New System.Drawing.Size(115, 20)
        Me.chkEMail.TabIndex = 2
        Me.chkEMail.Text = "EMail Address"
        Me.chkEMail.UseVisualStyleBackColor = True
        '
        'chkAddress
        '
        Me.chkAddress.AutoSize = True
        Me.chkAddress.Checked = True
        Me.chkAddress.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAddress.Location = New System.Drawing.Point(8, 48)
        Me.chkAddress.Name = "chkAddress"
        Me.chkAddress.Size = New System.Drawing.Size(78, 20)
        Me.chkAddress.TabIndex = 1
        Me.chkAddress.Text = "Address"
        Me.chkAddress.UseVisualStyleBackColor = True
        '
        'chkPhone
        '
        Me.chkPhone.AutoSize = True
        Me.chkPhone.Checked = True
        Me.chkPhone.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPhone.Location = New System.Drawing.Point(8, 24)
        Me.chkPhone.Name = "chkPhone"
        Me.chkPhone.Size = New System.Drawing.Size(124, 20)
        Me.chkPhone.TabIndex = 0
        Me.chkPhone.Text = "Phone Numbers"
        Me.chkPhone.UseVisualStyleBackColor = True
        '
        'TimeCardGroup
        '
        Me.TimeCardGroup.Controls.Add(Me.TimeCardGroupList)
        Me.TimeCardGroup.Controls.Add(Me.Label3)
        Me.TimeCardGroup.Controls.Add(Me.Label1)
        Me.TimeCardGroup.Controls.Add(Me.Label2)
        Me.TimeCardGroup.Controls.Add(Me.EDate)
        Me.TimeCardGroup.Controls.Add(Me.SDate)
        Me.TimeCardGroup.Location = New System.Drawing.Point(8, 200)
        Me.TimeCardGroup.Name = "TimeCardGroup"
        Me.TimeCardGroup.Size = New System.Drawing.Size(280, 128)
        Me.TimeCardGroup.TabIndex = 2
        Me.TimeCardGroup.TabStop = False
        Me.TimeCardGroup.Text = "Time Card Options"
        Me.TimeCardGroup.Visible = False
        '
        'TimeCardGroupList
        '
        Me.TimeCardGroupList.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TimeCardGroupList.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.TimeCardGroupList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TimeCardGroupList.FormattingEnabled = True
        Me.TimeCardGroupList.Items.AddRange(New Object() {"Date", "Type"})
        Me.TimeCardGroupList.Location = New System.Drawing.Point(104, 96)
        Me.TimeCardGroupList.Name = "TimeCardGroupList"
        Me.TimeCardGroupList.Size = New System.Drawing.Size(104, 24)
        Me.TimeCardGroupList.TabIndex = 11
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 24)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Group By"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MailingLabelGroup
        '
        Me.MailingLabelGroup.BackColor = System.Drawing.SystemColors.Control
        Me.MailingLabelGroup.Controls.Add(Me.LabelOpt)
        Me.MailingLabelGroup.Controls.Add(Me.LabelSortList)
        Me.MailingLabelGroup.Controls.Add(Me.Label4)
        Me.MailingLabelGroup.Controls.Add(Me.chkNameOnly)
        Me.MailingLabelGroup.Location = New System.Drawing.Point(8, 196)
        Me.MailingLabelGroup.Name = "MailingLabelGroup"
        Me.MailingLabelGroup.Size = New System.Drawing.Size(280, 172)
        Me.MailingLabelGroup.TabIndex = 4
        Me.MailingLabelGroup.TabStop = False
        Me.MailingLabelGroup.Text = "Mailing Label Options"
        Me.MailingLabelGroup.Visible = False
        '
        'LabelOpt
        '
        Me.LabelOpt.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.LabelOpt.CheckedIndex = 0
        ValueListItem9.DataValue = 0
        ValueListItem9.DisplayText = "Avery 5160 3-Accross"
        ValueListItem10.DataValue = 1
        ValueListItem10.DisplayText = "Avery 5161 2-Accross"
        ValueListItem11.DataValue = 2
        ValueListItem11.DisplayText = "#10 Envelope w/Return"
        ValueListItem12.DataValue = 3
        ValueListItem12.DisplayText = "#10 Envelope w/No Return"
        Me.LabelOpt.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem9, ValueListItem10, ValueListItem11, ValueListItem12})
        Me.LabelOpt.ItemSpacingVertical = 4
        Me.LabelOpt.Location = New System.Drawing.Point(16, 80)
        Me.LabelOpt.Name = "LabelOpt"
        Me.LabelOpt.Size = New System.Drawing.Size(200, 88)
        Me.LabelOpt.TabIndex = 3
        Me.LabelOpt.Text = "Avery 5160 3-Accross"
        '
        'LabelSortList
        '
        Me.LabelSortList.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.LabelSortList.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.LabelSortList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LabelSortList.FormattingEnabled = True
        Me.LabelSortList.Items.AddRange(New Object() {"Last Name", "Zip Code"})
        Me.LabelSortList.Location = New System.Drawing.Point(80, 48)
        Me.LabelSortList.Name = "LabelSortList"
        Me.LabelSortList.Size = New System.Drawing.Size(104, 24)
        Me.LabelSortList.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 24)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Sort By"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkNameOnly
        '
        Me.chkNameOnly.AutoSize = True
        Me.chkNameOnly.Location = New System.Drawing.Point(16, 24)
        Me.chkNameOnly.Name = "chkNameOnly"
        Me.chkNameOnly.Size = New System.Drawing.Size(94, 20)
        Me.chkNameOnly.TabIndex = 0
        Me.chkNameOnly.Text = "Name Only"
        Me.chkNameOnly.UseVisualStyleBackColor = True
        '
        'StartingLabelGroup
        '
        Me.StartingLabelGroup.Controls.Add(Me.LblCol)
        Me.StartingLabelGroup.Controls.Add(Me.LblRow)
        Me.StartingLabelGroup.Controls.Add(Me.Label6)
        Me.StartingLabelGroup.Controls.Add(Me.Label5)
        Me.StartingLabelGroup.Location = New System.Drawing.Point(8, 372)
        Me.StartingLabelGroup.Name = "StartingLabelGroup"
        Me.StartingLabelGroup.Size = New System.Drawing.Size(280, 52)
        Me.StartingLabelGroup.TabIndex = 5
        Me.StartingLabelGroup.TabStop = False
        Me.StartingLabelGroup.Text = "Starting Label"
        Me.StartingLabelGroup.Visible = False
        '
        'LblCol
        '
        Me.LblCol.Location = New System.Drawing.Point(200, 24)
        Me.LblCol.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.LblCol.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LblCol.Name = "LblCol"
        Me.LblCol.Size = New System.Drawing.Size(64, 22)
        Me.LblCol.TabIndex = 3
        Me.LblCol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LblCol.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LblRow
        '
        Me.LblRow.Location = New System.Drawing.Point(56, 24)
        Me.LblRow.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LblRow.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LblRow.Name = "LblRow"
        Me.LblRow.Size = New System.Drawing.Size(64, 22)
        Me.LblRow.TabIndex = 2
        Me.LblRow.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LblRow.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(144, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 20)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Column"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 20)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Row"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StaffGrid
        '
        Me.StaffGrid.DataSource = Me.StaffBindingSource
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.StaffGrid.DisplayLayout.Appearance = Appearance1
        Me.StaffGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance2.TextHAlignAsString = "Center"
        UltraGridColumn1.Header.Appearance = Appearance2
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn2.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridColumn2.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn3.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn3.Header.Caption = "Staff Name"
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 144
        UltraGridColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance3.TextHAlignAsString = "Right"
        UltraGridColumn4.CellAppearance = Appearance3
        UltraGridColumn4.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Hidden = True
        UltraGridColumn4.Width = 112
        UltraGridColumn5.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn5.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn5.Header.VisiblePosition = 6
        UltraGridColumn5.Hidden = True
        UltraGridColumn5.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn6.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn6.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn6.Header.VisiblePosition = 7
        UltraGridColumn6.Hidden = True
        UltraGridColumn6.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn7.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn7.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn7.Header.VisiblePosition = 8
        UltraGridColumn7.Hidden = True
        UltraGridColumn7.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn8.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance4.TextHAlignAsString = "Center"
        UltraGridColumn8.CellAppearance = Appearance4
        UltraGridColumn8.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance5.TextHAlignAsString = "Center"
        UltraGridColumn8.Header.Appearance = Appearance5
        UltraGridColumn8.Header.VisiblePosition = 4
        UltraGridColumn8.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn8.Width = 64
        UltraGridColumn9.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn9.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance6.TextHAlignAsString = "Center"
        UltraGridColumn9.Header.Appearance = Appearance6
        UltraGridColumn9.Header.Caption = "Type"
        UltraGridColumn9.Header.VisiblePosition = 5
        UltraGridColumn9.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn9.Width = 72
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9})
        UltraGridBand1.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.None
        UltraGridBand1.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridBand1.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.StaffGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.StaffGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StaffGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.StaffGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance7.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance7.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance7.BorderColor = System.Drawing.SystemColors.Window
        Me.StaffGrid.DisplayLayout.GroupByBox.Appearance = Appearance7
        Appearance8.ForeColor = System.Drawing.SystemColors.GrayText
        Me.StaffGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance8
        Me.StaffGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StaffGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance9.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance9.BackColor2 = System.Drawing.SystemColors.Control
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance9.ForeColor = System.Drawing.SystemColors.GrayText
        Me.StaffGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance9
        Me.StaffGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.StaffGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance10.BackColor = System.Drawing.SystemColors.Window
        Appearance10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StaffGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.SystemColors.Highlight
        Appearance11.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.StaffGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance11
        Me.StaffGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.WithinBand
        Me.StaffGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.StaffGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.StaffGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance12.BackColor = System.Drawing.SystemColors.Window
        Me.StaffGrid.DisplayLayout.Override.CardAreaAppearance = Appearance12
        Appearance13.BorderColor = System.Drawing.Color.Silver
        Appearance13.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.StaffGrid.DisplayLayout.Override.CellAppearance = Appearance13
        Me.StaffGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.StaffGrid.DisplayLayout.Override.CellPadding = 0
        Appearance14.BackColor = System.Drawing.SystemColors.Control
        Appearance14.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance14.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance14.BorderColor = System.Drawing.SystemColors.Window
        Me.StaffGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance14
        Appearance15.TextHAlignAsString = "Left"
        Me.StaffGrid.DisplayLayout.Override.HeaderAppearance = Appearance15
        Me.StaffGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.StaffGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        Appearance16.BackColor = System.Drawing.SystemColors.Window
        Appearance16.BorderColor = System.Drawing.Color.Silver
        Me.StaffGrid.DisplayLayout.Override.RowAppearance = Appearance16
        Me.StaffGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[True]
        Appearance17.BackColor = System.Drawing.SystemColors.ControlLight
        Me.StaffGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance17
        Me.StaffGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.StaffGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.StaffGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.StaffGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.StaffGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StaffGrid.Location = New System.Drawing.Point(304, 8)
        Me.StaffGrid.Name = "StaffGrid"
        Me.StaffGrid.Size = New System.Drawing.Size(320, 384)
        Me.StaffGrid.TabIndex = 6
        Me.StaffGrid.Text = "Staff List"
        '
        'StaffBindingSource
        '
        Me.StaffBindingSource.DataMember = "Staff"
        Me.StaffBindingSource.DataSource = Me.DB_MainMenu
        '
        'DB_MainMenu
        '
        Me.DB_MainMenu.DataSetName = "DB_MainMenu"
        Me.DB_MainMenu.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StaffTableAdapter
        '
        Me.StaffTableAdapter.ClearBeforeFill = True
        '
        'btnSelectStaff
        '
        Me.btnSelectStaff.AutoSize = True
        Me.btnSelectStaff.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSelectStaff.Location = New System.Drawing.Point(408, 400)
        Me.btnSelectStaff.Name = "btnSelectStaff"
        Me.btnSelectStaff.Size = New System.Drawing.Size(74, 26)
        Me.btnSelectStaff.TabIndex = 7
        Me.btnSelectStaff.Text = "Select All"
        Me.btnSelectStaff.UseVisualStyleBackColor = False
        '
        'StaffReports
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(624, 490)
        Me.Controls.Add(Me.btnSelectStaff)
        Me.Controls.Add(Me.StartingLabelGroup)
        Me.Controls.Add(Me.lblLoading)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.TimeCardGroup)
        Me.Controls.Add(Me.PhoneListGroup)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnDisplay)
        Me.Controls.Add(Me.StaffReportGroup)
        Me.Controls.Add(Me.MailingLabelGroup)
        Me.Controls.Add(Me.StaffGrid)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "StaffReports"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Staff Reports"
        Me.StaffReportGroup.ResumeLayout(False)
        CType(Me.StaffOpt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PhoneListGroup.ResumeLayout(False)
        Me.PhoneListGroup.PerformLayout()
        Me.TimeCardGroup.ResumeLayout(False)
        Me.MailingLabelGroup.ResumeLayout(False)
        Me.MailingLabelGroup.PerformLayout()
        CType(Me.LabelOpt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StartingLabelGroup.ResumeLayout(False)
        CType(Me.LblCol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LblRow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaffGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaffBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_MainMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnDisplay As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents StaffReportGroup As System.Windows.Forms.GroupBox
    Friend WithEvents StaffOpt As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents EDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents lblLoading As System.Windows.Forms.Label
    Friend WithEvents PhoneListGroup As System.Windows.Forms.GroupBox
    Friend WithEvents chkEMail As System.Windows.Forms.CheckBox
    Friend WithEvents chkAddress As System.Windows.Forms.CheckBox
    Friend WithEvents chkPhone As System.Windows.Forms.CheckBox
    Friend WithEvents TimeCardGroup As System.Windows.Forms.GroupBox
    Friend WithEvents TimeCardGroupList As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MailingLabelGroup As System.Windows.Forms.GroupBox
    Friend WithEvents LabelOpt As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents LabelSortList As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents chkNameOnly As System.Windows.Forms.CheckBox
    Friend WithEvents StartingLabelGroup As System.Windows.Forms.GroupBox
    Friend WithEvents LblCol As System.Windows.Forms.NumericUpDown
    Friend WithEvents LblRow As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents StaffGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents DB_MainMenu As SolsaDex.DB_MainMenu
    Friend WithEvents StaffBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StaffTableAdapter As SolsaDex.DB_MainMenuTableAdapters.StaffTableAdapter
    Friend WithEvents btnSelectStaff As System.Windows.Forms.Button
End Class
