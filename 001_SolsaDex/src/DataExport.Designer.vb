<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DataExport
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
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("MailCode", -1)
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MailCode", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Description")
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Classes", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClID")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClType")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClLevel")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClLAge")
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClUAge")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClRoom")
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDay")
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClStart")
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClStop")
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClInstructor")
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClCur")
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClMax")
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClWait")
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClKey")
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDescription")
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDayNo")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClTime")
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DataExport))
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.btnExport = New System.Windows.Forms.Button
        Me.btnMainMenu = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.btnAcctSelect = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.AccountList = New System.Windows.Forms.CheckedListBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.btnStuSelect = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.StudentList = New System.Windows.Forms.CheckedListBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.grpDates = New System.Windows.Forms.GroupBox
        Me.FDate = New System.Windows.Forms.DateTimePicker
        Me.TDate = New System.Windows.Forms.DateTimePicker
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.optProspect = New System.Windows.Forms.RadioButton
        Me.optInactiveDate = New System.Windows.Forms.RadioButton
        Me.optInactive = New System.Windows.Forms.RadioButton
        Me.optActiveReg = New System.Windows.Forms.RadioButton
        Me.optActiveGroup = New System.Windows.Forms.RadioButton
        Me.optActiveClass = New System.Windows.Forms.RadioButton
        Me.optActive = New System.Windows.Forms.RadioButton
        Me.optAll = New System.Windows.Forms.RadioButton
        Me.GroupGrid = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.MailCodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_MainMenu = New SolsaDex.DB_MainMenu
        Me.MailCodeTableAdapter = New SolsaDex.DB_MainMenuTableAdapters.MailCodeTableAdapter
        Me.ClassesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClassesTableAdapter = New SolsaDex.DB_MainMenuTableAdapters.ClassesTableAdapter
        Me.ClassGrid = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.ClassKeys = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grpDates.SuspendLayout()
        CType(Me.GroupGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailCodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_MainMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassGrid, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'btnExport
        '
        Me.btnExport.AutoSize = True
        Me.btnExport.Location = New System.Drawing.Point(560, 528)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(104, 27)
        Me.btnExport.TabIndex = 10
        Me.btnExport.Text = "Export Data"
        Me.btnExport.UseVisualStyleBackColor = True
        '
        'btnMainMenu
        '
        Me.btnMainMenu.AutoSize = True
        Me.btnMainMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnMainMenu.Location = New System.Drawing.Point(680, 528)
        Me.btnMainMenu.Name = "btnMainMenu"
        Me.btnMainMenu.Size = New System.Drawing.Size(88, 27)
        Me.btnMainMenu.TabIndex = 11
        Me.btnMainMenu.Text = "Main Menu"
        Me.btnMainMenu.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.ItemSize = New System.Drawing.Size(164, 21)
        Me.TabControl1.Location = New System.Drawing.Point(16, 16)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(336, 520)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.btnAcctSelect)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.AccountList)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(328, 491)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Account Fields"
        '
        'btnAcctSelect
        '
        Me.btnAcctSelect.AutoSize = True
        Me.btnAcctSelect.Location = New System.Drawing.Point(120, 432)
        Me.btnAcctSelect.Name = "btnAcctSelect"
        Me.btnAcctSelect.Size = New System.Drawing.Size(80, 27)
        Me.btnAcctSelect.TabIndex = 2
        Me.btnAcctSelect.Text = "Select All"
        Me.btnAcctSelect.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(24, 8)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(272, 18)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "Select the fields to export."
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AccountList
        '
        Me.AccountList.CheckOnClick = True
        Me.AccountList.FormattingEnabled = True
        Me.AccountList.Items.AddRange(New Object() {"Account Number", "First Name", "Last Name", "Address", "City", "State", "Postal Code", "Email Address", "Account Phone", "Registration Date", "Inactive Date", "Last Payment Date", "Last Payment Amount", "Account Balance", "Parent 1 Name", "Parent 1 Phone", "Parent 1 Cell", "Parent 1 Work Phone", "Parent 2 Name", "Parent 2 Phone", "Parent 2 Cell", "Parent 2 Work Phone", "Emergency 1 Name", "Emergency 1 Phone", "Emergency 2 Name", "Emergency 2 Phone", "Emergency 3 Name", "Emergency 3 Phone", "Emergency 4 Name", "Emergency 4 Phone"})
        Me.AccountList.Location = New System.Drawing.Point(24, 24)
        Me.AccountList.Name = "AccountList"
        Me.AccountList.Size = New System.Drawing.Size(272, 400)
        Me.AccountList.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.btnStuSelect)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.StudentList)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(328, 491)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Student Fields"
        '
        'btnStuSelect
        '
        Me.btnStuSelect.AutoSize = True
        Me.btnStuSelect.Location = New System.Drawing.Point(120, 432)
        Me.btnStuSelect.Name = "btnStuSelect"
        Me.btnStuSelect.Size = New System.Drawing.Size(80, 27)
        Me.btnStuSelect.TabIndex = 3
        Me.btnStuSelect.Text = "Select All"
        Me.btnStuSelect.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(272, 18)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Select the fields to export."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StudentList
        '
        Me.StudentList.CheckOnClick = True
        Me.StudentList.FormattingEnabled = True
        Me.StudentList.Items.AddRange(New Object() {"Student Number", "Scan Key", "First Name", "Last Name", "Address", "City", "State", "Postal Code", "Email Address", "Student Phone", "Student Cell", "Registration Date", "Inactive Date", "Birthdate", "School", "Grade", "Year Started", "Years At School", "Account Name"})
        Me.StudentList.Location = New System.Drawing.Point(24, 24)
        Me.StudentList.Name = "StudentList"
        Me.StudentList.Size = New System.Drawing.Size(272, 346)
        Me.StudentList.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.grpDates)
        Me.GroupBox1.Controls.Add(Me.optProspect)
        Me.GroupBox1.Controls.Add(Me.optInactiveDate)
        Me.GroupBox1.Controls.Add(Me.optInactive)
        Me.GroupBox1.Controls.Add(Me.optActiveReg)
        Me.GroupBox1.Controls.Add(Me.optActiveGroup)
        Me.GroupBox1.Controls.Add(Me.optActiveClass)
        Me.GroupBox1.Controls.Add(Me.optActive)
        Me.GroupBox1.Controls.Add(Me.optAll)
        Me.GroupBox1.Location = New System.Drawing.Point(384, 32)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(384, 232)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Export Options"
        '
        'grpDates
        '
        Me.grpDates.Controls.Add(Me.FDate)
        Me.grpDates.Controls.Add(Me.TDate)
        Me.grpDates.Controls.Add(Me.Label3)
        Me.grpDates.Controls.Add(Me.Label2)
        Me.grpDates.Location = New System.Drawing.Point(64, 152)
        Me.grpDates.Name = "grpDates"
        Me.grpDates.Size = New System.Drawing.Size(256, 72)
        Me.grpDates.TabIndex = 8
        Me.grpDates.TabStop = False
        Me.grpDates.Visible = False
        '
        'FDate
        '
        Me.FDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FDate.Location = New System.Drawing.Point(16, 40)
        Me.FDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.FDate.Name = "FDate"
        Me.FDate.Size = New System.Drawing.Size(104, 23)
        Me.FDate.TabIndex = 21
        Me.FDate.Value = New Date(2011, 1, 1, 0, 0, 0, 0)
        '
        'TDate
        '
        Me.TDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.TDate.Location = New System.Drawing.Point(136, 40)
        Me.TDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.TDate.Name = "TDate"
        Me.TDate.Size = New System.Drawing.Size(104, 23)
        Me.TDate.TabIndex = 20
        Me.TDate.Value = New Date(2011, 1, 1, 0, 0, 0, 0)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(136, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "To Date"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "From Date"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optProspect
        '
        Me.optProspect.Location = New System.Drawing.Point(200, 72)
        Me.optProspect.Name = "optProspect"
        Me.optProspect.Size = New System.Drawing.Size(176, 24)
        Me.optProspect.TabIndex = 7
        Me.optProspect.Text = "Prospect"
        Me.optProspect.UseVisualStyleBackColor = True
        '
        'optInactiveDate
        '
        Me.optInactiveDate.Location = New System.Drawing.Point(16, 120)
        Me.optInactiveDate.Name = "optInactiveDate"
        Me.optInactiveDate.Size = New System.Drawing.Size(216, 24)
        Me.optInactiveDate.TabIndex = 6
        Me.optInactiveDate.Text = "Inactive by Inactive Date"
        Me.optInactiveDate.UseVisualStyleBackColor = True
        '
        'optInactive
        '
        Me.optInactive.Location = New System.Drawing.Point(16, 72)
        Me.optInactive.Name = "optInactive"
        Me.optInactive.Size = New System.Drawing.Size(176, 24)
        Me.optInactive.TabIndex = 5
        Me.optInactive.Text = "Inactive"
        Me.optInactive.UseVisualStyleBackColor = True
        '
        'optActiveReg
        '
        Me.optActiveReg.Location = New System.Drawing.Point(16, 96)
        Me.optActiveReg.Name = "optActiveReg"
        Me.optActiveReg.Size = New System.Drawing.Size(216, 24)
        Me.optActiveReg.TabIndex = 4
        Me.optActiveReg.Text = "Active by Registration Date"
        Me.optActiveReg.UseVisualStyleBackColor = True
        '
        'optActiveGroup
        '
        Me.optActiveGroup.Location = New System.Drawing.Point(200, 48)
        Me.optActiveGroup.Name = "optActiveGroup"
        Me.optActiveGroup.Size = New System.Drawing.Size(176, 24)
        Me.optActiveGroup.TabIndex = 3
        Me.optActiveGroup.Text = "Active by MailCode"
        Me.optActiveGroup.UseVisualStyleBackColor = True
        '
        'optActiveClass
        '
        Me.optActiveClass.Location = New System.Drawing.Point(200, 24)
        Me.optActiveClass.Name = "optActiveClass"
        Me.optActiveClass.Size = New System.Drawing.Size(176, 24)
        Me.optActiveClass.TabIndex = 2
        Me.optActiveClass.Text = "Active by Class"
        Me.optActiveClass.UseVisualStyleBackColor = True
        '
        'optActive
        '
        Me.optActive.Location = New System.Drawing.Point(16, 48)
        Me.optActive.Name = "optActive"
        Me.optActive.Size = New System.Drawing.Size(176, 24)
        Me.optActive.TabIndex = 1
        Me.optActive.Text = "Active"
        Me.optActive.UseVisualStyleBackColor = True
        '
        'optAll
        '
        Me.optAll.Checked = True
        Me.optAll.Location = New System.Drawing.Point(16, 24)
        Me.optAll.Name = "optAll"
        Me.optAll.Size = New System.Drawing.Size(176, 24)
        Me.optAll.TabIndex = 0
        Me.optAll.TabStop = True
        Me.optAll.Text = "All"
        Me.optAll.UseVisualStyleBackColor = True
        '
        'GroupGrid
        '
        Me.GroupGrid.DataSource = Me.MailCodeBindingSource
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.GroupGrid.DisplayLayout.Appearance = Appearance1
        Me.GroupGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn12.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance8.TextHAlignAsString = "Center"
        UltraGridColumn12.CellAppearance = Appearance8
        UltraGridColumn12.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance9.TextHAlignAsString = "Center"
        UltraGridColumn12.Header.Appearance = Appearance9
        UltraGridColumn12.Header.Caption = "Code"
        UltraGridColumn12.Header.VisiblePosition = 0
        UltraGridColumn12.Width = 64
        UltraGridColumn13.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn13.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance10.TextHAlignAsString = "Center"
        UltraGridColumn13.Header.Appearance = Appearance10
        UltraGridColumn13.Header.VisiblePosition = 1
        UltraGridColumn13.Width = 157
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn12, UltraGridColumn13})
        UltraGridBand3.MaxRows = 6
        Me.GroupGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.GroupGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GroupGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.GroupGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance11.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance11.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance11.BorderColor = System.Drawing.SystemColors.Window
        Me.GroupGrid.DisplayLayout.GroupByBox.Appearance = Appearance11
        Appearance7.ForeColor = System.Drawing.SystemColors.GrayText
        Me.GroupGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance7
        Me.GroupGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GroupGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance2.BackColor2 = System.Drawing.SystemColors.Control
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance2.ForeColor = System.Drawing.SystemColors.GrayText
        Me.GroupGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance2
        Me.GroupGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.GroupGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance3.BackColor = System.Drawing.SystemColors.Window
        Appearance3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.SystemColors.Highlight
        Appearance4.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.GroupGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance4
        Me.GroupGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.GroupGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.GroupGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.GroupGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance5.BackColor = System.Drawing.SystemColors.Window
        Me.GroupGrid.DisplayLayout.Override.CardAreaAppearance = Appearance5
        Appearance6.BorderColor = System.Drawing.Color.Silver
        Appearance6.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.GroupGrid.DisplayLayout.Override.CellAppearance = Appearance6
        Me.GroupGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.GroupGrid.DisplayLayout.Override.CellPadding = 0
        Appearance21.BackColor = System.Drawing.SystemColors.Control
        Appearance21.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance21.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance21.BorderColor = System.Drawing.SystemColors.Window
        Me.GroupGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance21
        Appearance22.TextHAlignAsString = "Left"
        Me.GroupGrid.DisplayLayout.Override.HeaderAppearance = Appearance22
        Me.GroupGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.GroupGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance23.BackColor = System.Drawing.SystemColors.Window
        Appearance23.BorderColor = System.Drawing.Color.Silver
        Me.GroupGrid.DisplayLayout.Override.RowAppearance = Appearance23
        Me.GroupGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance24.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance24
        Me.GroupGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.GroupGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GroupGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GroupGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.GroupGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupGrid.Location = New System.Drawing.Point(448, 280)
        Me.GroupGrid.Name = "GroupGrid"
        Me.GroupGrid.Size = New System.Drawing.Size(240, 232)
        Me.GroupGrid.TabIndex = 31
        Me.GroupGrid.Text = "Available MailCodes"
        Me.GroupGrid.Visible = False
        '
        'MailCodeBindingSource
        '
        Me.MailCodeBindingSource.DataMember = "MailCode"
        Me.MailCodeBindingSource.DataSource = Me.DB_MainMenu
        '
        'DB_MainMenu
        '
        Me.DB_MainMenu.DataSetName = "DB_MainMenu"
        Me.DB_MainMenu.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MailCodeTableAdapter
        '
        Me.MailCodeTableAdapter.ClearBeforeFill = True
        '
        'ClassesBindingSource
        '
        Me.ClassesBindingSource.DataMember = "Classes"
        Me.ClassesBindingSource.DataSource = Me.DB_MainMenu
        '
        'ClassesTableAdapter
        '
        Me.ClassesTableAdapter.ClearBeforeFill = True
        '
        'ClassGrid
        '
        Me.ClassGrid.DataSource = Me.ClassesBindingSource
        Appearance25.BackColor = System.Drawing.SystemColors.Window
        Appearance25.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClassGrid.DisplayLayout.Appearance = Appearance25
        Me.ClassGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance12.TextHAlignAsString = "Center"
        UltraGridColumn1.Header.Appearance = Appearance12
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn2.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance13.TextHAlignAsString = "Center"
        UltraGridColumn2.Header.Appearance = Appearance13
        UltraGridColumn2.Header.Caption = "Class"
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn2.Width = 91
        UltraGridColumn3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance14.TextHAlignAsString = "Center"
        UltraGridColumn3.CellAppearance = Appearance14
        UltraGridColumn3.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance15.TextHAlignAsString = "Center"
        UltraGridColumn3.Header.Appearance = Appearance15
        UltraGridColumn3.Header.Caption = "Level"
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn3.Width = 50
        UltraGridColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn4.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance16.TextHAlignAsString = "Center"
        UltraGridColumn4.Header.Appearance = Appearance16
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Hidden = True
        UltraGridColumn4.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn5.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn5.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance17.TextHAlignAsString = "Center"
        UltraGridColumn5.Header.Appearance = Appearance17
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Hidden = True
        UltraGridColumn5.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn6.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance18.TextHAlignAsString = "Center"
        UltraGridColumn6.CellAppearance = Appearance18
        UltraGridColumn6.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance20.TextHAlignAsString = "Left"
        UltraGridColumn6.Header.Appearance = Appearance20
        UltraGridColumn6.Header.Caption = "Room"
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn6.Width = 50
        UltraGridColumn7.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance19.TextHAlignAsString = "Center"
        UltraGridColumn7.CellAppearance = Appearance19
        UltraGridColumn7.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance26.TextHAlignAsString = "Center"
        UltraGridColumn7.Header.Appearance = Appearance26
        UltraGridColumn7.Header.Caption = "Day"
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn7.Width = 40
        UltraGridColumn8.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance27.TextHAlignAsString = "Right"
        UltraGridColumn8.CellAppearance = Appearance27
        UltraGridColumn8.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance28.TextHAlignAsString = "Center"
        UltraGridColumn8.Header.Appearance = Appearance28
        UltraGridColumn8.Header.Caption = "Start"
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn8.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn8.Width = 65
        UltraGridColumn9.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance29.TextHAlignAsString = "Right"
        UltraGridColumn9.CellAppearance = Appearance29
        UltraGridColumn9.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance30.TextHAlignAsString = "Center"
        UltraGridColumn9.Header.Appearance = Appearance30
        UltraGridColumn9.Header.Caption = "End"
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn9.Hidden = True
        UltraGridColumn9.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn9.Width = 65
        UltraGridColumn10.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn10.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance31.TextHAlignAsString = "Center"
        UltraGridColumn10.Header.Appearance = Appearance31
        UltraGridColumn10.Header.Caption = "Teacher"
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn10.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn10.Width = 105
        UltraGridColumn11.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance32.TextHAlignAsString = "Right"
        UltraGridColumn11.CellAppearance = Appearance32
        UltraGridColumn11.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance33.TextHAlignAsString = "Center"
        UltraGridColumn11.Header.Appearance = Appearance33
        UltraGridColumn11.Header.Caption = "Cur"
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn11.Hidden = True
        UltraGridColumn11.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn11.Width = 40
        UltraGridColumn14.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance34.TextHAlignAsString = "Right"
        UltraGridColumn14.CellAppearance = Appearance34
        UltraGridColumn14.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance35.TextHAlignAsString = "Center"
        UltraGridColumn14.Header.Appearance = Appearance35
        UltraGridColumn14.Header.Caption = "Max"
        UltraGridColumn14.Header.VisiblePosition = 11
        UltraGridColumn14.Hidden = True
        UltraGridColumn14.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn14.Width = 40
        UltraGridColumn15.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance36.TextHAlignAsString = "Right"
        UltraGridColumn15.CellAppearance = Appearance36
        UltraGridColumn15.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance37.TextHAlignAsString = "Center"
        UltraGridColumn15.Header.Appearance = Appearance37
        UltraGridColumn15.Header.Caption = "W/L"
        UltraGridColumn15.Header.VisiblePosition = 12
        UltraGridColumn15.Hidden = True
        UltraGridColumn15.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn15.Width = 40
        UltraGridColumn16.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn16.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance38.TextHAlignAsString = "Center"
        UltraGridColumn16.Header.Appearance = Appearance38
        UltraGridColumn16.Header.Caption = "Key"
        UltraGridColumn16.Header.VisiblePosition = 13
        UltraGridColumn16.Hidden = True
        UltraGridColumn16.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn16.Width = 52
        UltraGridColumn17.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn17.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance39.TextHAlignAsString = "Center"
        UltraGridColumn17.Header.Appearance = Appearance39
        UltraGridColumn17.Header.Caption = "Description"
        UltraGridColumn17.Header.VisiblePosition = 16
        UltraGridColumn17.Hidden = True
        UltraGridColumn17.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn17.Width = 100
        UltraGridColumn18.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn18.Header.VisiblePosition = 14
        UltraGridColumn18.Hidden = True
        UltraGridColumn18.Width = 43
        UltraGridColumn19.Header.VisiblePosition = 15
        UltraGridColumn19.Hidden = True
        UltraGridColumn19.Width = 102
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19})
        Me.ClassGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.ClassGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ClassGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.ClassGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance40.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance40.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance40.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance40.BorderColor = System.Drawing.SystemColors.Window
        Me.ClassGrid.DisplayLayout.GroupByBox.Appearance = Appearance40
        Appearance41.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ClassGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance41
        Me.ClassGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ClassGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance42.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance42.BackColor2 = System.Drawing.SystemColors.Control
        Appearance42.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance42.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ClassGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance42
        Me.ClassGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ClassGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance43.BackColor = System.Drawing.SystemColors.Window
        Appearance43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ClassGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance43
        Appearance44.BackColor = System.Drawing.SystemColors.Highlight
        Appearance44.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ClassGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance44
        Me.ClassGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.ClassGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.ClassGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ClassGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance45.BackColor = System.Drawing.SystemColors.Window
        Me.ClassGrid.DisplayLayout.Override.CardAreaAppearance = Appearance45
        Appearance46.BorderColor = System.Drawing.Color.Silver
        Appearance46.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ClassGrid.DisplayLayout.Override.CellAppearance = Appearance46
        Me.ClassGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ClassGrid.DisplayLayout.Override.CellPadding = 0
        Appearance47.BackColor = System.Drawing.SystemColors.Control
        Appearance47.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance47.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance47.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance47.BorderColor = System.Drawing.SystemColors.Window
        Me.ClassGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance47
        Appearance48.TextHAlignAsString = "Left"
        Me.ClassGrid.DisplayLayout.Override.HeaderAppearance = Appearance48
        Me.ClassGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ClassGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance49.BackColor = System.Drawing.SystemColors.Window
        Appearance49.BorderColor = System.Drawing.Color.Silver
        Me.ClassGrid.DisplayLayout.Override.RowAppearance = Appearance49
        Me.ClassGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance50.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClassGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance50
        Me.ClassGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.ClassGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ClassGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ClassGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ClassGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClassGrid.Location = New System.Drawing.Point(360, 280)
        Me.ClassGrid.Name = "ClassGrid"
        Me.ClassGrid.Size = New System.Drawing.Size(420, 231)
        Me.ClassGrid.TabIndex = 32
        Me.ClassGrid.Text = "Class List"
        Me.ClassGrid.Visible = False
        '
        'ClassKeys
        '
        Me.ClassKeys.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClassKeys.Location = New System.Drawing.Point(360, 512)
        Me.ClassKeys.Name = "ClassKeys"
        Me.ClassKeys.Size = New System.Drawing.Size(88, 24)
        Me.ClassKeys.TabIndex = 33
        Me.ClassKeys.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ClassKeys.Visible = False
        '
        'DataExport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.ClassKeys)
        Me.Controls.Add(Me.GroupGrid)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.btnMainMenu)
        Me.Controls.Add(Me.ClassGrid)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "DataExport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Export Data"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.grpDates.ResumeLayout(False)
        CType(Me.GroupGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailCodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_MainMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents btnMainMenu As System.Windows.Forms.Button
    Friend WithEvents btnExport As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents AccountList As System.Windows.Forms.CheckedListBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents StudentList As System.Windows.Forms.CheckedListBox
    Friend WithEvents btnAcctSelect As System.Windows.Forms.Button
    Friend WithEvents btnStuSelect As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents grpDates As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents optProspect As System.Windows.Forms.RadioButton
    Friend WithEvents optInactiveDate As System.Windows.Forms.RadioButton
    Friend WithEvents optInactive As System.Windows.Forms.RadioButton
    Friend WithEvents optActiveReg As System.Windows.Forms.RadioButton
    Friend WithEvents optActiveGroup As System.Windows.Forms.RadioButton
    Friend WithEvents optActiveClass As System.Windows.Forms.RadioButton
    Friend WithEvents optActive As System.Windows.Forms.RadioButton
    Friend WithEvents optAll As System.Windows.Forms.RadioButton
    Friend WithEvents FDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents TDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents MailCodeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DB_MainMenu As SolsaDex.DB_MainMenu
    Friend WithEvents MailCodeTableAdapter As SolsaDex.DB_MainMenuTableAdapters.MailCodeTableAdapter
    Friend WithEvents ClassesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClassesTableAdapter As SolsaDex.DB_MainMenuTableAdapters.ClassesTableAdapter
    Friend WithEvents ClassGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents ClassKeys As System.Windows.Forms.Label
End Class
