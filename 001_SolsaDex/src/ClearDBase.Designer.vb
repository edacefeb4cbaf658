<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClearDBase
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ClearDBase))
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.btnClearDB = New System.Windows.Forms.Button
        Me.btnMainMenu = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.CurrentSession = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chkRecitalSongs = New System.Windows.Forms.CheckBox
        Me.chkAcctRecurring = New System.Windows.Forms.CheckBox
        Me.CADate = New System.Windows.Forms.DateTimePicker
        Me.CALabel = New System.Windows.Forms.Label
        Me.CEDate = New System.Windows.Forms.DateTimePicker
        Me.CELabel = New System.Windows.Forms.Label
        Me.Classes = New System.Windows.Forms.Label
        Me.CostumePO = New System.Windows.Forms.Label
        Me.Costumes = New System.Windows.Forms.Label
        Me.chkStaffHours = New System.Windows.Forms.CheckBox
        Me.chkCostumes = New System.Windows.Forms.CheckBox
        Me.chkMarkInactive = New System.Windows.Forms.CheckBox
        Me.chkCostumePOs = New System.Windows.Forms.CheckBox
        Me.chkAcctCustom = New System.Windows.Forms.CheckBox
        Me.chkAcctCCards = New System.Windows.Forms.CheckBox
        Me.chkStuRecital = New System.Windows.Forms.CheckBox
        Me.chkClassNotes = New System.Windows.Forms.CheckBox
        Me.chkAttendance = New System.Windows.Forms.CheckBox
        Me.chkWaitList = New System.Windows.Forms.CheckBox
        Me.chkEnrollment = New System.Windows.Forms.CheckBox
        Me.chkClasses = New System.Windows.Forms.CheckBox
        Me.chkStuScanKey = New System.Windows.Forms.CheckBox
        Me.chkStuSkills = New System.Windows.Forms.CheckBox
        Me.chkStuMeasurements = New System.Windows.Forms.CheckBox
        Me.chkStuHist = New System.Windows.Forms.CheckBox
        Me.chkStuGroups = New System.Windows.Forms.CheckBox
        Me.chkStuNotes = New System.Windows.Forms.CheckBox
        Me.chkAcctGroups = New System.Windows.Forms.CheckBox
        Me.chkAcctNotes = New System.Windows.Forms.CheckBox
        Me.chkRecitals = New System.Windows.Forms.CheckBox
        Me.btnSelectAll = New System.Windows.Forms.Button
        Me.btnDelAccts = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Pmt = New System.Windows.Forms.Label
        Me.Chg = New System.Windows.Forms.Label
        Me.TDate = New System.Windows.Forms.DateTimePicker
        Me.rbPriorTrans = New System.Windows.Forms.RadioButton
        Me.rbClosedTrans = New System.Windows.Forms.RadioButton
        Me.rbAllTrans = New System.Windows.Forms.RadioButton
        Me.chkTrans = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.StuPro = New System.Windows.Forms.Label
        Me.AcctPro = New System.Windows.Forms.Label
        Me.StuInact = New System.Windows.Forms.Label
        Me.AcctInact = New System.Windows.Forms.Label
        Me.StuAct = New System.Windows.Forms.Label
        Me.AcctAct = New System.Windows.Forms.Label
        Me.PADate = New System.Windows.Forms.DateTimePicker
        Me.IADate = New System.Windows.Forms.DateTimePicker
        Me.chkDelProspect = New System.Windows.Forms.CheckBox
        Me.chkDelInactive = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.chkDelActive = New System.Windows.Forms.CheckBox
        Me.StuHistoryComment = New System.Windows.Forms.TextBox
        Me.StuHistoryLabel = New System.Windows.Forms.Label
        Me.StudentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StudentTableAdapter = New SolsaDex.DB_PostTableAdapters.StudentTableAdapter
        Me.chkCalcTuition = New System.Windows.Forms.CheckBox
        Me.chkAcctBilling = New System.Windows.Forms.CheckBox
        Me.TuitionCalc = New System.Windows.Forms.ComboBox
        Me.AcctBilling = New System.Windows.Forms.ComboBox
        Me.DB_Trans = New SolsaDex.DB_Trans
        Me.TransPairBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransPairTableAdapter = New SolsaDex.DB_TransTableAdapters.TransPairTableAdapter
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.PairCount = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.StudentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_Trans, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransPairBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = CType(568, Double)
        Me.ReSize1.InitialHostContainerWidth = CType(790, Double)
        Me.ReSize1.Tag = Nothing
        '
        'btnClearDB
        '
        Me.btnClearDB.Location = New System.Drawing.Point(520, 528)
        Me.btnClearDB.Name = "btnClearDB"
        Me.btnClearDB.Size = New System.Drawing.Size(144, 27)
        Me.btnClearDB.TabIndex = 15
        Me.btnClearDB.TabStop = False
        Me.btnClearDB.Text = "Clear Session Data"
        Me.btnClearDB.UseVisualStyleBackColor = True
        '
        'btnMainMenu
        '
        Me.btnMainMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnMainMenu.Location = New System.Drawing.Point(680, 528)
        Me.btnMainMenu.Name = "btnMainMenu"
        Me.btnMainMenu.Size = New System.Drawing.Size(88, 27)
        Me.btnMainMenu.TabIndex = 16
        Me.btnMainMenu.TabStop = False
        Me.btnMainMenu.Text = "Main Menu"
        Me.btnMainMenu.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Location = New System.Drawing.Point(128, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(528, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Current Session Name"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentSession
        '
        Me.CurrentSession.BackColor = System.Drawing.SystemColors.Window
        Me.CurrentSession.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentSession.ForeColor = System.Drawing.Color.Blue
        Me.CurrentSession.Location = New System.Drawing.Point(128, 32)
        Me.CurrentSession.Name = "CurrentSession"
        Me.CurrentSession.Size = New System.Drawing.Size(528, 24)
        Me.CurrentSession.TabIndex = 2
        Me.CurrentSession.Text = "CurrentSession.Text"
        Me.CurrentSession.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkRecitalSongs)
        Me.GroupBox1.Controls.Add(Me.chkAcctRecurring)
        Me.GroupBox1.Controls.Add(Me.CADate)
        Me.GroupBox1.Controls.Add(Me.CALabel)
        Me.GroupBox1.Controls.Add(Me.CEDate)
        Me.GroupBox1.Controls.Add(Me.CELabel)
        Me.GroupBox1.Controls.Add(Me.Classes)
        Me.GroupBox1.Controls.Add(Me.CostumePO)
        Me.GroupBox1.Controls.Add(Me.Costumes)
        Me.GroupBox1.Controls.Add(Me.chkStaffHours)
        Me.GroupBox1.Controls.Add(Me.chkCostumes)
        Me.GroupBox1.Controls.Add(Me.chkMarkInactive)
        Me.GroupBox1.Controls.Add(Me.chkCostumePOs)
        Me.GroupBox1.Controls.Add(Me.chkAcctCustom)
        Me.GroupBox1.Controls.Add(Me.chkAcctCCards)
        Me.GroupBox1.Controls.Add(Me.chkStuRecital)
        Me.GroupBox1.Controls.Add(Me.chkClassNotes)
        Me.GroupBox1.Controls.Add(Me.chkAttendance)
        Me.GroupBox1.Controls.Add(Me.chkWaitList)
        Me.GroupBox1.Controls.Add(Me.chkEnrollment)
        Me.GroupBox1.Controls.Add(Me.chkClasses)
        Me.GroupBox1.Controls.Add(Me.chkStuScanKey)
        Me.GroupBox1.Controls.Add(Me.chkStuSkills)
        Me.GroupBox1.Controls.Add(Me.chkStuMeasurements)
        Me.GroupBox1.Controls.Add(Me.chkStuHist)
        Me.GroupBox1.Controls.Add(Me.chkStuGroups)
        Me.GroupBox1.Controls.Add(Me.chkStuNotes)
        Me.GroupBox1.Controls.Add(Me.chkAcctGroups)
        Me.GroupBox1.Controls.Add(Me.chkAcctNotes)
        Me.GroupBox1.Controls.Add(Me.chkRecitals)
        Me.GroupBox1.Location = New System.Drawing.Point(32, 56)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(312, 504)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select Items to Clear"
        '
        'chkRecitalSongs
        '
        Me.chkRecitalSongs.Location = New System.Drawing.Point(8, 392)
        Me.chkRecitalSongs.Name = "chkRecitalSongs"
        Me.chkRecitalSongs.Size = New System.Drawing.Size(296, 23)
        Me.chkRecitalSongs.TabIndex = 18
        Me.chkRecitalSongs.Text = "Class Recital Songs"
        Me.chkRecitalSongs.UseVisualStyleBackColor = True
        '
        'chkAcctRecurring
        '
        Me.chkAcctRecurring.Location = New System.Drawing.Point(8, 79)
        Me.chkAcctRecurring.Name = "chkAcctRecurring"
        Me.chkAcctRecurring.Size = New System.Drawing.Size(296, 23)
        Me.chkAcctRecurring.TabIndex = 3
        Me.chkAcctRecurring.Text = "Account Recurring Billing"
        Me.chkAcctRecurring.UseVisualStyleBackColor = True
        '
        'CADate
        '
        Me.CADate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CADate.Location = New System.Drawing.Point(216, 308)
        Me.CADate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.CADate.Name = "CADate"
        Me.CADate.Size = New System.Drawing.Size(96, 23)
        Me.CADate.TabIndex = 28
        '
        'CALabel
        '
        Me.CALabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CALabel.Location = New System.Drawing.Point(144, 308)
        Me.CALabel.Name = "CALabel"
        Me.CALabel.Size = New System.Drawing.Size(72, 24)
        Me.CALabel.TabIndex = 26
        Me.CALabel.Text = "Prior To"
        Me.CALabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CEDate
        '
        Me.CEDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CEDate.Location = New System.Drawing.Point(216, 329)
        Me.CEDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.CEDate.Name = "CEDate"
        Me.CEDate.Size = New System.Drawing.Size(96, 23)
        Me.CEDate.TabIndex = 29
        '
        'CELabel
        '
        Me.CELabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CELabel.Location = New System.Drawing.Point(144, 329)
        Me.CELabel.Name = "CELabel"
        Me.CELabel.Size = New System.Drawing.Size(72, 24)
        Me.CELabel.TabIndex = 27
        Me.CELabel.Text = "End Date"
        Me.CELabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Classes
        '
        Me.Classes.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Classes.Location = New System.Drawing.Point(224, 287)
        Me.Classes.Name = "Classes"
        Me.Classes.Size = New System.Drawing.Size(56, 24)
        Me.Classes.TabIndex = 23
        Me.Classes.Text = "0"
        Me.Classes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CostumePO
        '
        Me.CostumePO.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CostumePO.Location = New System.Drawing.Point(224, 455)
        Me.CostumePO.Name = "CostumePO"
        Me.CostumePO.Size = New System.Drawing.Size(56, 23)
        Me.CostumePO.TabIndex = 25
        Me.CostumePO.Text = "0"
        Me.CostumePO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Costumes
        '
        Me.Costumes.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Costumes.Location = New System.Drawing.Point(224, 434)
        Me.Costumes.Name = "Costumes"
        Me.Costumes.Size = New System.Drawing.Size(56, 23)
        Me.Costumes.TabIndex = 24
        Me.Costumes.Text = "0"
        Me.Costumes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkStaffHours
        '
        Me.chkStaffHours.Location = New System.Drawing.Point(8, 476)
        Me.chkStaffHours.Name = "chkStaffHours"
        Me.chkStaffHours.Size = New System.Drawing.Size(296, 23)
        Me.chkStaffHours.TabIndex = 22
        Me.chkStaffHours.Text = "Staff Hours"
        Me.chkStaffHours.UseVisualStyleBackColor = True
        '
        'chkCostumes
        '
        Me.chkCostumes.Location = New System.Drawing.Point(8, 434)
        Me.chkCostumes.Name = "chkCostumes"
        Me.chkCostumes.Size = New System.Drawing.Size(216, 23)
        Me.chkCostumes.TabIndex = 20
        Me.chkCostumes.Text = "Costumes"
        Me.chkCostumes.UseVisualStyleBackColor = True
        '
        'chkMarkInactive
        '
        Me.chkMarkInactive.Location = New System.Drawing.Point(8, 266)
        Me.chkMarkInactive.Name = "chkMarkInactive"
        Me.chkMarkInactive.Size = New System.Drawing.Size(296, 23)
        Me.chkMarkInactive.TabIndex = 12
        Me.chkMarkInactive.Text = "Mark Active Accounts & Students Inactive"
        Me.chkMarkInactive.UseMnemonic = False
        Me.chkMarkInactive.UseVisualStyleBackColor = True
        '
        'chkCostumePOs
        '
        Me.chkCostumePOs.Location = New System.Drawing.Point(8, 455)
        Me.chkCostumePOs.Name = "chkCostumePOs"
        Me.chkCostumePOs.Size = New System.Drawing.Size(216, 23)
        Me.chkCostumePOs.TabIndex = 21
        Me.chkCostumePOs.Text = "Costume Purchase Orders"
        Me.chkCostumePOs.UseVisualStyleBackColor = True
        '
        'chkAcctCustom
        '
        Me.chkAcctCustom.Location = New System.Drawing.Point(8, 100)
        Me.chkAcctCustom.Name = "chkAcctCustom"
        Me.chkAcctCustom.Size = New System.Drawing.Size(296, 23)
        Me.chkAcctCustom.TabIndex = 4
        Me.chkAcctCustom.Text = "Account Custom Tuition"
        Me.chkAcctCustom.UseVisualStyleBackColor = True
        '
        'chkAcctCCards
        '
        Me.chkAcctCCards.Location = New System.Drawing.Point(8, 58)
        Me.chkAcctCCards.Name = "chkAcctCCards"
        Me.chkAcctCCards.Size = New System.Drawing.Size(296, 23)
        Me.chkAcctCCards.TabIndex = 2
        Me.chkAcctCCards.Text = "Account Credit Card Numbers"
        Me.chkAcctCCards.UseVisualStyleBackColor = True
        '
        'chkStuRecital
        '
        Me.chkStuRecital.Location = New System.Drawing.Point(8, 245)
        Me.chkStuRecital.Name = "chkStuRecital"
        Me.chkStuRecital.Size = New System.Drawing.Size(296, 23)
        Me.chkStuRecital.TabIndex = 11
        Me.chkStuRecital.Text = "Student Recital Participation"
        Me.chkStuRecital.UseVisualStyleBackColor = True
        '
        'chkClassNotes
        '
        Me.chkClassNotes.Location = New System.Drawing.Point(8, 350)
        Me.chkClassNotes.Name = "chkClassNotes"
        Me.chkClassNotes.Size = New System.Drawing.Size(296, 23)
        Me.chkClassNotes.TabIndex = 16
        Me.chkClassNotes.Text = "Class Notes / Requirements"
        Me.chkClassNotes.UseVisualStyleBackColor = True
        '
        'chkAttendance
        '
        Me.chkAttendance.Location = New System.Drawing.Point(8, 308)
        Me.chkAttendance.Name = "chkAttendance"
        Me.chkAttendance.Size = New System.Drawing.Size(152, 23)
        Me.chkAttendance.TabIndex = 14
        Me.chkAttendance.Text = "Class Attendance"
        Me.chkAttendance.UseVisualStyleBackColor = True
        '
        'chkWaitList
        '
        Me.chkWaitList.Location = New System.Drawing.Point(8, 371)
        Me.chkWaitList.Name = "chkWaitList"
        Me.chkWaitList.Size = New System.Drawing.Size(296, 23)
        Me.chkWaitList.TabIndex = 17
        Me.chkWaitList.Text = "Class Wait List"
        Me.chkWaitList.UseVisualStyleBackColor = True
        '
        'chkEnrollment
        '
        Me.chkEnrollment.Location = New System.Drawing.Point(8, 329)
        Me.chkEnrollment.Name = "chkEnrollment"
        Me.chkEnrollment.Size = New System.Drawing.Size(144, 23)
        Me.chkEnrollment.TabIndex = 15
        Me.chkEnrollment.Text = "Class Enrollment"
        Me.chkEnrollment.UseVisualStyleBackColor = True
        '
        'chkClasses
        '
        Me.chkClasses.Location = New System.Drawing.Point(8, 287)
        Me.chkClasses.Name = "chkClasses"
        Me.chkClasses.Size = New System.Drawing.Size(216, 23)
        Me.chkClasses.TabIndex = 13
        Me.chkClasses.Text = "Classes"
        Me.chkClasses.UseVisualStyleBackColor = True
        '
        'chkStuScanKey
        '
        Me.chkStuScanKey.Location = New System.Drawing.Point(8, 203)
        Me.chkStuScanKey.Name = "chkStuScanKey"
        Me.chkStuScanKey.Size = New System.Drawing.Size(296, 23)
        Me.chkStuScanKey.TabIndex = 9
        Me.chkStuScanKey.Text = "Student Scan Key"
        Me.chkStuScanKey.UseVisualStyleBackColor = True
        '
        'chkStuSkills
        '
        Me.chkStuSkills.Location = New System.Drawing.Point(8, 182)
        Me.chkStuSkills.Name = "chkStuSkills"
        Me.chkStuSkills.Size = New System.Drawing.Size(296, 23)
        Me.chkStuSkills.TabIndex = 8
        Me.chkStuSkills.Text = "Student Skills"
        Me.chkStuSkills.UseVisualStyleBackColor = True
        '
        'chkStuMeasurements
        '
        Me.chkStuMeasurements.Location = New System.Drawing.Point(8, 161)
        Me.chkStuMeasurements.Name = "chkStuMeasurements"
        Me.chkStuMeasurements.Size = New System.Drawing.Size(296, 23)
        Me.chkStuMeasurements.TabIndex = 7
        Me.chkStuMeasurements.Text = "Student Measurements"
        Me.chkStuMeasurements.UseVisualStyleBackColor = True
        '
        'chkStuHist
        '
        Me.chkStuHist.Location = New System.Drawing.Point(8, 224)
        Me.chkStuHist.Name = "chkStuHist"
        Me.chkStuHist.Size = New System.Drawing.Size(296, 23)
        Me.chkStuHist.TabIndex = 10
        Me.chkStuHist.Text = "Student Class History"
        Me.chkStuHist.UseVisualStyleBackColor = True
        '
        'chkStuGroups
        '
        Me.chkStuGroups.Location = New System.Drawing.Point(8, 140)
        Me.chkStuGroups.Name = "chkStuGroups"
        Me.chkStuGroups.Size = New System.Drawing.Size(296, 23)
        Me.chkStuGroups.TabIndex = 6
        Me.chkStuGroups.Text = "Student Mail Codes"
        Me.chkStuGroups.UseVisualStyleBackColor = True
        '
        'chkStuNotes
        '
        Me.chkStuNotes.Location = New System.Drawing.Point(8, 119)
        Me.chkStuNotes.Name = "chkStuNotes"
        Me.chkStuNotes.Size = New System.Drawing.Size(296, 23)
        Me.chkStuNotes.TabIndex = 5
        Me.chkStuNotes.Text = "Student Notes"
        Me.chkStuNotes.UseVisualStyleBackColor = True
        '
        'chkAcctGroups
        '
        Me.chkAcctGroups.Location = New System.Drawing.Point(8, 37)
        Me.chkAcctGroups.Name = "chkAcctGroups"
        Me.chkAcctGroups.Size = New System.Drawing.Size(296, 23)
        Me.chkAcctGroups.TabIndex = 1
        Me.chkAcctGroups.Text = "Account Mail Codes"
        Me.chkAcctGroups.UseVisualStyleBackColor = True
        '
        'chkAcctNotes
        '
        Me.chkAcctNotes.Location = New System.Drawing.Point(8, 16)
        Me.chkAcctNotes.Name = "chkAcctNotes"
        Me.chkAcctNotes.Size = New System.Drawing.Size(296, 23)
        Me.chkAcctNotes.TabIndex = 0
        Me.chkAcctNotes.Text = "Account Notes"
        Me.chkAcctNotes.UseVisualStyleBackColor = True
        '
        'chkRecitals
        '
        Me.chkRecitals.Location = New System.Drawing.Point(8, 413)
        Me.chkRecitals.Name = "chkRecitals"
        Me.chkRecitals.Size = New System.Drawing.Size(296, 23)
        Me.chkRecitals.TabIndex = 19
        Me.chkRecitals.Text = "Recitals"
        Me.chkRecitals.UseVisualStyleBackColor = True
        '
        'btnSelectAll
        '
        Me.btnSelectAll.Location = New System.Drawing.Point(8, 8)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Size = New System.Drawing.Size(96, 48)
        Me.btnSelectAll.TabIndex = 0
        Me.btnSelectAll.TabStop = False
        Me.btnSelectAll.Text = "Select All Items"
        Me.btnSelectAll.UseVisualStyleBackColor = True
        '
        'btnDelAccts
        '
        Me.btnDelAccts.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDelAccts.Location = New System.Drawing.Point(368, 224)
        Me.btnDelAccts.Name = "btnDelAccts"
        Me.btnDelAccts.Size = New System.Drawing.Size(368, 27)
        Me.btnDelAccts.TabIndex = 9
        Me.btnDelAccts.TabStop = False
        Me.btnDelAccts.Text = "I want to Delete Accounts and Students"
        Me.btnDelAccts.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Pmt)
        Me.GroupBox2.Controls.Add(Me.Chg)
        Me.GroupBox2.Controls.Add(Me.TDate)
        Me.GroupBox2.Controls.Add(Me.rbPriorTrans)
        Me.GroupBox2.Controls.Add(Me.rbClosedTrans)
        Me.GroupBox2.Controls.Add(Me.rbAllTrans)
        Me.GroupBox2.Controls.Add(Me.chkTrans)
        Me.GroupBox2.Location = New System.Drawing.Point(344, 56)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(416, 120)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Info
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Location = New System.Drawing.Point(280, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 24)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Payments"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Info
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Location = New System.Drawing.Point(152, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 24)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Charges"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pmt
        '
        Me.Pmt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pmt.Location = New System.Drawing.Point(352, 16)
        Me.Pmt.Name = "Pmt"
        Me.Pmt.Size = New System.Drawing.Size(56, 24)
        Me.Pmt.TabIndex = 8
        Me.Pmt.Text = "0"
        Me.Pmt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chg
        '
        Me.Chg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Chg.Location = New System.Drawing.Point(216, 16)
        Me.Chg.Name = "Chg"
        Me.Chg.Size = New System.Drawing.Size(56, 24)
        Me.Chg.TabIndex = 6
        Me.Chg.Text = "0"
        Me.Chg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TDate
        '
        Me.TDate.Enabled = False
        Me.TDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.TDate.Location = New System.Drawing.Point(200, 91)
        Me.TDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.TDate.Name = "TDate"
        Me.TDate.Size = New System.Drawing.Size(104, 23)
        Me.TDate.TabIndex = 4
        Me.TDate.Visible = False
        '
        'rbPriorTrans
        '
        Me.rbPriorTrans.Enabled = False
        Me.rbPriorTrans.Location = New System.Drawing.Point(32, 91)
        Me.rbPriorTrans.Name = "rbPriorTrans"
        Me.rbPriorTrans.Size = New System.Drawing.Size(168, 21)
        Me.rbPriorTrans.TabIndex = 3
        Me.rbPriorTrans.TabStop = True
        Me.rbPriorTrans.Text = "Transactions Prior To"
        Me.rbPriorTrans.UseVisualStyleBackColor = True
        Me.rbPriorTrans.Visible = False
        '
        'rbClosedTrans
        '
        Me.rbClosedTrans.Enabled = False
        Me.rbClosedTrans.Location = New System.Drawing.Point(32, 67)
        Me.rbClosedTrans.Name = "rbClosedTrans"
        Me.rbClosedTrans.Size = New System.Drawing.Size(160, 21)
        Me.rbClosedTrans.TabIndex = 2
        Me.rbClosedTrans.TabStop = True
        Me.rbClosedTrans.Text = "Closed Transactions"
        Me.rbClosedTrans.UseVisualStyleBackColor = True
        '
        'rbAllTrans
        '
        Me.rbAllTrans.Enabled = False
        Me.rbAllTrans.Location = New System.Drawing.Point(32, 43)
        Me.rbAllTrans.Name = "rbAllTrans"
        Me.rbAllTrans.Size = New System.Drawing.Size(160, 21)
        Me.rbAllTrans.TabIndex = 1
        Me.rbAllTrans.TabStop = True
        Me.rbAllTrans.Text = "All Transactions"
        Me.rbAllTrans.UseVisualStyleBackColor = True
        '
        'chkTrans
        '
        Me.chkTrans.Location = New System.Drawing.Point(8, 16)
        Me.chkTrans.Name = "chkTrans"
        Me.chkTrans.Size = New System.Drawing.Size(112, 24)
        Me.chkTrans.TabIndex = 0
        Me.chkTrans.Text = "Transactions"
        Me.chkTrans.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.StuPro)
        Me.GroupBox3.Controls.Add(Me.AcctPro)
        Me.GroupBox3.Controls.Add(Me.StuInact)
        Me.GroupBox3.Controls.Add(Me.AcctInact)
        Me.GroupBox3.Controls.Add(Me.StuAct)
        Me.GroupBox3.Controls.Add(Me.AcctAct)
        Me.GroupBox3.Controls.Add(Me.PADate)
        Me.GroupBox3.Controls.Add(Me.IADate)
        Me.GroupBox3.Controls.Add(Me.chkDelProspect)
        Me.GroupBox3.Controls.Add(Me.chkDelInactive)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.chkDelActive)
        Me.GroupBox3.Enabled = False
        Me.GroupBox3.Location = New System.Drawing.Point(344, 252)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(416, 132)
        Me.GroupBox3.TabIndex = 10
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Permanently Delete Accounts and Students"
        '
        'StuPro
        '
        Me.StuPro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StuPro.Location = New System.Drawing.Point(352, 104)
        Me.StuPro.Name = "StuPro"
        Me.StuPro.Size = New System.Drawing.Size(56, 24)
        Me.StuPro.TabIndex = 13
        Me.StuPro.Text = "0"
        Me.StuPro.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AcctPro
        '
        Me.AcctPro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AcctPro.Location = New System.Drawing.Point(288, 104)
        Me.AcctPro.Name = "AcctPro"
        Me.AcctPro.Size = New System.Drawing.Size(56, 24)
        Me.AcctPro.TabIndex = 12
        Me.AcctPro.Text = "0"
        Me.AcctPro.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'StuInact
        '
        Me.StuInact.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StuInact.Location = New System.Drawing.Point(352, 64)
        Me.StuInact.Name = "StuInact"
        Me.StuInact.Size = New System.Drawing.Size(56, 24)
        Me.StuInact.TabIndex = 11
        Me.StuInact.Text = "0"
        Me.StuInact.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AcctInact
        '
        Me.AcctInact.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AcctInact.Location = New System.Drawing.Point(288, 64)
        Me.AcctInact.Name = "AcctInact"
        Me.AcctInact.Size = New System.Drawing.Size(56, 24)
        Me.AcctInact.TabIndex = 10
        Me.AcctInact.Text = "0"
        Me.AcctInact.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'StuAct
        '
        Me.StuAct.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StuAct.Location = New System.Drawing.Point(352, 32)
        Me.StuAct.Name = "StuAct"
        Me.StuAct.Size = New System.Drawing.Size(56, 24)
        Me.StuAct.TabIndex = 9
        Me.StuAct.Text = "0"
        Me.StuAct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AcctAct
        '
        Me.AcctAct.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AcctAct.Location = New System.Drawing.Point(288, 32)
        Me.AcctAct.Name = "AcctAct"
        Me.AcctAct.Size = New System.Drawing.Size(56, 24)
        Me.AcctAct.TabIndex = 8
        Me.AcctAct.Text = "0"
        Me.AcctAct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PADate
        '
        Me.PADate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.PADate.Location = New System.Drawing.Point(192, 104)
        Me.PADate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.PADate.Name = "PADate"
        Me.PADate.Size = New System.Drawing.Size(96, 23)
        Me.PADate.TabIndex = 5
        Me.PADate.Visible = False
        '
        'IADate
        '
        Me.IADate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.IADate.Location = New System.Drawing.Point(192, 64)
        Me.IADate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.IADate.Name = "IADate"
        Me.IADate.Size = New System.Drawing.Size(96, 23)
        Me.IADate.TabIndex = 4
        Me.IADate.Visible = False
        '
        'chkDelProspect
        '
        Me.chkDelProspect.Location = New System.Drawing.Point(8, 96)
        Me.chkDelProspect.Name = "chkDelProspect"
        Me.chkDelProspect.Size = New System.Drawing.Size(192, 40)
        Me.chkDelProspect.TabIndex = 3
        Me.chkDelProspect.Text = "Delete Prospect Accounts and Students Prior To"
        Me.chkDelProspect.UseVisualStyleBackColor = True
        '
        'chkDelInactive
        '
        Me.chkDelInactive.Location = New System.Drawing.Point(8, 56)
        Me.chkDelInactive.Name = "chkDelInactive"
        Me.chkDelInactive.Size = New System.Drawing.Size(184, 40)
        Me.chkDelInactive.TabIndex = 2
        Me.chkDelInactive.Text = "Delete Inactive Accounts and Students Prior To"
        Me.chkDelInactive.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkDelInactive.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Info
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(352, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 24)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Students"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Info
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(288, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 24)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Accounts"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkDelActive
        '
        Me.chkDelActive.Location = New System.Drawing.Point(8, 32)
        Me.chkDelActive.Name = "chkDelActive"
        Me.chkDelActive.Size = New System.Drawing.Size(260, 21)
        Me.chkDelActive.TabIndex = 0
        Me.chkDelActive.Text = "Delete Active Accounts and Students"
        Me.chkDelActive.UseVisualStyleBackColor = True
        '
        'StuHistoryComment
        '
        Me.StuHistoryComment.Location = New System.Drawing.Point(344, 409)
        Me.StuHistoryComment.MaxLength = 50
        Me.StuHistoryComment.Name = "StuHistoryComment"
        Me.StuHistoryComment.Size = New System.Drawing.Size(240, 23)
        Me.StuHistoryComment.TabIndex = 12
        Me.StuHistoryComment.Text = "End of Year"
        Me.StuHistoryComment.Visible = False
        '
        'StuHistoryLabel
        '
        Me.StuHistoryLabel.BackColor = System.Drawing.SystemColors.Info
        Me.StuHistoryLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StuHistoryLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StuHistoryLabel.Location = New System.Drawing.Point(344, 392)
        Me.StuHistoryLabel.Name = "StuHistoryLabel"
        Me.StuHistoryLabel.Size = New System.Drawing.Size(240, 23)
        Me.StuHistoryLabel.TabIndex = 11
        Me.StuHistoryLabel.Text = "Student History Comment"
        Me.StuHistoryLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StuHistoryLabel.Visible = False
        '
        'StudentTableAdapter
        '
        Me.StudentTableAdapter.ClearBeforeFill = True
        '
        'chkCalcTuition
        '
        Me.chkCalcTuition.Location = New System.Drawing.Point(352, 176)
        Me.chkCalcTuition.Name = "chkCalcTuition"
        Me.chkCalcTuition.Size = New System.Drawing.Size(232, 21)
        Me.chkCalcTuition.TabIndex = 5
        Me.chkCalcTuition.Text = "Reset ""Calculate Tuition"" Default"
        Me.chkCalcTuition.UseVisualStyleBackColor = True
        '
        'chkAcctBilling
        '
        Me.chkAcctBilling.Location = New System.Drawing.Point(352, 200)
        Me.chkAcctBilling.Name = "chkAcctBilling"
        Me.chkAcctBilling.Size = New System.Drawing.Size(248, 21)
        Me.chkAcctBilling.TabIndex = 7
        Me.chkAcctBilling.Text = "Reset ""Account Billing Frequency"""
        Me.chkAcctBilling.UseVisualStyleBackColor = True
        '
        'TuitionCalc
        '
        Me.TuitionCalc.Enabled = False
        Me.TuitionCalc.FormattingEnabled = True
        Me.TuitionCalc.Items.AddRange(New Object() {"Class", "Table (Student)", "Table (Account)", "Time (Student)", "Time (Account)", "Custom Tuition"})
        Me.TuitionCalc.Location = New System.Drawing.Point(632, 176)
        Me.TuitionCalc.Name = "TuitionCalc"
        Me.TuitionCalc.Size = New System.Drawing.Size(128, 24)
        Me.TuitionCalc.TabIndex = 6
        Me.TuitionCalc.TabStop = False
        '
        'AcctBilling
        '
        Me.AcctBilling.DisplayMember = "CycleName"
        Me.AcctBilling.Enabled = False
        Me.AcctBilling.FormattingEnabled = True
        Me.AcctBilling.Location = New System.Drawing.Point(600, 200)
        Me.AcctBilling.Name = "AcctBilling"
        Me.AcctBilling.Size = New System.Drawing.Size(160, 24)
        Me.AcctBilling.TabIndex = 8
        Me.AcctBilling.TabStop = False
        '
        'DB_Trans
        '
        Me.DB_Trans.DataSetName = "DB_Trans"
        Me.DB_Trans.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TransPairBindingSource
        '
        Me.TransPairBindingSource.DataMember = "TransPair"
        Me.TransPairBindingSource.DataSource = Me.DB_Trans
        '
        'TransPairTableAdapter
        '
        Me.TransPairTableAdapter.ClearBeforeFill = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(520, 488)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(248, 27)
        Me.ProgressBar1.TabIndex = 14
        '
        'PairCount
        '
        Me.PairCount.BackColor = System.Drawing.SystemColors.Window
        Me.PairCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PairCount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PairCount.Location = New System.Drawing.Point(608, 456)
        Me.PairCount.Name = "PairCount"
        Me.PairCount.Size = New System.Drawing.Size(72, 24)
        Me.PairCount.TabIndex = 13
        Me.PairCount.Text = "000000"
        Me.PairCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PairCount.Visible = False
        '
        'ClearDBase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(790, 568)
        Me.Controls.Add(Me.PairCount)
        Me.Controls.Add(Me.btnDelAccts)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.btnClearDB)
        Me.Controls.Add(Me.AcctBilling)
        Me.Controls.Add(Me.TuitionCalc)
        Me.Controls.Add(Me.chkAcctBilling)
        Me.Controls.Add(Me.chkCalcTuition)
        Me.Controls.Add(Me.StuHistoryLabel)
        Me.Controls.Add(Me.StuHistoryComment)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnSelectAll)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CurrentSession)
        Me.Controls.Add(Me.btnMainMenu)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "ClearDBase"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Clear Session Data"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.StudentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_Trans, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransPairBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents btnMainMenu As System.Windows.Forms.Button
    Friend WithEvents btnClearDB As System.Windows.Forms.Button
    Friend WithEvents StudentTableAdapter As SolsaDex.DB_PostTableAdapters.StudentTableAdapter
    Friend WithEvents StudentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CurrentSession As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Classes As System.Windows.Forms.Label
    Friend WithEvents CostumePO As System.Windows.Forms.Label
    Friend WithEvents Costumes As System.Windows.Forms.Label
    Friend WithEvents chkStaffHours As System.Windows.Forms.CheckBox
    Friend WithEvents chkCostumes As System.Windows.Forms.CheckBox
    Friend WithEvents chkCostumePOs As System.Windows.Forms.CheckBox
    Friend WithEvents chkAcctCCards As System.Windows.Forms.CheckBox
    Friend WithEvents chkStuRecital As System.Windows.Forms.CheckBox
    Friend WithEvents chkClassNotes As System.Windows.Forms.CheckBox
    Friend WithEvents chkAttendance As System.Windows.Forms.CheckBox
    Friend WithEvents chkWaitList As System.Windows.Forms.CheckBox
    Friend WithEvents chkEnrollment As System.Windows.Forms.CheckBox
    Friend WithEvents chkClasses As System.Windows.Forms.CheckBox
    Friend WithEvents chkAcctCustom As System.Windows.Forms.CheckBox
    Friend WithEvents chkStuScanKey As System.Windows.Forms.CheckBox
    Friend WithEvents chkStuSkills As System.Windows.Forms.CheckBox
    Friend WithEvents chkStuMeasurements As System.Windows.Forms.CheckBox
    Friend WithEvents chkStuHist As System.Windows.Forms.CheckBox
    Friend WithEvents chkStuGroups As System.Windows.Forms.CheckBox
    Friend WithEvents chkStuNotes As System.Windows.Forms.CheckBox
    Friend WithEvents chkAcctGroups As System.Windows.Forms.CheckBox
    Friend WithEvents chkAcctNotes As System.Windows.Forms.CheckBox
    Friend WithEvents btnSelectAll As System.Windows.Forms.Button
    Friend WithEvents CELabel As System.Windows.Forms.Label
    Friend WithEvents btnDelAccts As System.Windows.Forms.Button
    Friend WithEvents CADate As System.Windows.Forms.DateTimePicker
    Friend WithEvents CALabel As System.Windows.Forms.Label
    Friend WithEvents CEDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents IADate As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkDelProspect As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelInactive As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents chkDelActive As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents rbPriorTrans As System.Windows.Forms.RadioButton
    Friend WithEvents rbClosedTrans As System.Windows.Forms.RadioButton
    Friend WithEvents rbAllTrans As System.Windows.Forms.RadioButton
    Friend WithEvents chkTrans As System.Windows.Forms.CheckBox
    Friend WithEvents chkMarkInactive As System.Windows.Forms.CheckBox
    Friend WithEvents StuPro As System.Windows.Forms.Label
    Friend WithEvents AcctPro As System.Windows.Forms.Label
    Friend WithEvents StuInact As System.Windows.Forms.Label
    Friend WithEvents AcctInact As System.Windows.Forms.Label
    Friend WithEvents StuAct As System.Windows.Forms.Label
    Friend WithEvents AcctAct As System.Windows.Forms.Label
    Friend WithEvents PADate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Pmt As System.Windows.Forms.Label
    Friend WithEvents Chg As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents StuHistoryLabel As System.Windows.Forms.Label
    Friend WithEvents StuHistoryComment As System.Windows.Forms.TextBox
    Friend WithEvents chkAcctBilling As System.Windows.Forms.CheckBox
    Friend WithEvents chkCalcTuition As System.Windows.Forms.CheckBox
    Friend WithEvents TuitionCalc As System.Windows.Forms.ComboBox
    Friend WithEvents AcctBilling As System.Windows.Forms.ComboBox
    Friend WithEvents DB_Trans As SolsaDex.DB_Trans
    Friend WithEvents TransPairBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TransPairTableAdapter As SolsaDex.DB_TransTableAdapters.TransPairTableAdapter
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents chkAcctRecurring As System.Windows.Forms.CheckBox
    Friend WithEvents PairCount As System.Windows.Forms.Label
    Friend WithEvents chkRecitalSongs As System.Windows.Forms.CheckBox
    Friend WithEvents chkRecitals As System.Windows.Forms.CheckBox
End Class
