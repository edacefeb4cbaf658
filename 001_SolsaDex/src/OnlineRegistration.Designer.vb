Partial Class OnlineRegistration
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OnlineRegistration))
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Classes", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClID")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClType")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClLevel")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClLAge")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClUAge")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClRoom")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDay")
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClStart")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClStop")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClInstructor")
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClCur")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClMax")
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClWait")
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClKey")
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDescription")
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDayNo")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClTime")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("View", 0)
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Age", 1)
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
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.RegistrationTab = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.demolabel0 = New System.Windows.Forms.Label()
        Me.btnMainMenu = New System.Windows.Forms.Button()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.lblStatus0 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RegFileName = New System.Windows.Forms.Label()
        Me.lblRegistrationsReceived = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.btnProcess = New System.Windows.Forms.Button()
        Me.btnDownload = New System.Windows.Forms.Button()
        Me.btnUpload = New System.Windows.Forms.Button()
        Me.btnSetup = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.optPmtRequired = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.lblPowerPay = New System.Windows.Forms.Label()
        Me.BillFreq9 = New System.Windows.Forms.TextBox()
        Me.BillFreq8 = New System.Windows.Forms.TextBox()
        Me.BillFreq7 = New System.Windows.Forms.TextBox()
        Me.BillFreq6 = New System.Windows.Forms.TextBox()
        Me.BillFreq5 = New System.Windows.Forms.TextBox()
        Me.BillFreq4 = New System.Windows.Forms.TextBox()
        Me.BillFreq3 = New System.Windows.Forms.TextBox()
        Me.BillFreq2 = New System.Windows.Forms.TextBox()
        Me.BillFreq1 = New System.Windows.Forms.TextBox()
        Me.btnSaveSetup = New System.Windows.Forms.Button()
        Me.chkBillFreq9 = New System.Windows.Forms.CheckBox()
        Me.chkBillFreq8 = New System.Windows.Forms.CheckBox()
        Me.chkBillFreq7 = New System.Windows.Forms.CheckBox()
        Me.chkBillFreq6 = New System.Windows.Forms.CheckBox()
        Me.chkBillFreq5 = New System.Windows.Forms.CheckBox()
        Me.chkBillFreq4 = New System.Windows.Forms.CheckBox()
        Me.chkBillFreq3 = New System.Windows.Forms.CheckBox()
        Me.chkBillFreq2 = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkBillFreq1 = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.chkAcceptNote = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkDiscover = New System.Windows.Forms.CheckBox()
        Me.chkAMEX = New System.Windows.Forms.CheckBox()
        Me.chkVISA = New System.Windows.Forms.CheckBox()
        Me.chkMC = New System.Windows.Forms.CheckBox()
        Me.RegNo2 = New System.Windows.Forms.TextBox()
        Me.RegNo1 = New System.Windows.Forms.TextBox()
        Me.RegNo0 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.btnCancelClasses = New System.Windows.Forms.Button()
        Me.lblSelectedClasses = New System.Windows.Forms.Label()
        Me.lblTotalClasses = New System.Windows.Forms.Label()
        Me.chkDisplayClassSize = New System.Windows.Forms.CheckBox()
        Me.btnUploadLogo = New System.Windows.Forms.Button()
        Me.btnUploadClasses = New System.Windows.Forms.Button()
        Me.btnSelectClasses = New System.Windows.Forms.Button()
        Me.SchEMail = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.optClassSpace = New System.Windows.Forms.RadioButton()
        Me.optClassesAll = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ClSortOpt = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.ClassGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ClassesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_MainMenu = New SolsaDex.DB_MainMenu()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.DB_OLReg = New SolsaDex.DB_OLReg()
        Me.AcctBillingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcctBillingTableAdapter = New SolsaDex.DB_OLRegTableAdapters.AcctBillingTableAdapter()
        Me.OLRegistrationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OLRegistrationTableAdapter = New SolsaDex.DB_OLRegTableAdapters.OLRegistrationTableAdapter()
        Me.ClassesTableAdapter = New SolsaDex.DB_MainMenuTableAdapters.ClassesTableAdapter()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.UltraMessageBoxManager1 = New Infragistics.Win.UltraMessageBox.UltraMessageBoxManager(Me.components)
        Me.RegistrationTab.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.optPmtRequired, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.ClSortOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_MainMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_OLReg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcctBillingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OLRegistrationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RegistrationTab
        '
        Me.RegistrationTab.Controls.Add(Me.TabPage1)
        Me.RegistrationTab.Controls.Add(Me.TabPage2)
        Me.RegistrationTab.Controls.Add(Me.TabPage3)
        Me.RegistrationTab.Location = New System.Drawing.Point(0, 0)
        Me.RegistrationTab.Margin = New System.Windows.Forms.Padding(4)
        Me.RegistrationTab.Name = "RegistrationTab"
        Me.RegistrationTab.SelectedIndex = 0
        Me.RegistrationTab.Size = New System.Drawing.Size(784, 556)
        Me.RegistrationTab.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.btnPrint)
        Me.TabPage1.Controls.Add(Me.demolabel0)
        Me.TabPage1.Controls.Add(Me.btnMainMenu)
        Me.TabPage1.Controls.Add(Me.ProgressBar2)
        Me.TabPage1.Controls.Add(Me.lblStatus0)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.RegFileName)
        Me.TabPage1.Controls.Add(Me.lblRegistrationsReceived)
        Me.TabPage1.Controls.Add(Me.ListBox1)
        Me.TabPage1.Controls.Add(Me.btnProcess)
        Me.TabPage1.Controls.Add(Me.btnDownload)
        Me.TabPage1.Controls.Add(Me.btnUpload)
        Me.TabPage1.Controls.Add(Me.btnSetup)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Size = New System.Drawing.Size(776, 527)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Home"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnPrint.Location = New System.Drawing.Point(568, 464)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(168, 27)
        Me.btnPrint.TabIndex = 4
        Me.btnPrint.Text = "Print Registrations"
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'demolabel0
        '
        Me.demolabel0.BackColor = System.Drawing.SystemColors.Info
        Me.demolabel0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.demolabel0.ForeColor = System.Drawing.Color.Blue
        Me.demolabel0.Location = New System.Drawing.Point(256, 104)
        Me.demolabel0.Name = "demolabel0"
        Me.demolabel0.Size = New System.Drawing.Size(264, 64)
        Me.demolabel0.TabIndex = 11
        Me.demolabel0.Text = "Online Registration is in demonstration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "mode none of your actions " &
    "will result" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in permanent changes."
        Me.demolabel0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnMainMenu
        '
        Me.btnMainMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnMainMenu.Location = New System.Drawing.Point(672, 496)
        Me.btnMainMenu.Margin = New System.Windows.Forms.Padding(4)
        Me.btnMainMenu.Name = "btnMainMenu"
        Me.btnMainMenu.Size = New System.Drawing.Size(88, 27)
        Me.btnMainMenu.TabIndex = 5
        Me.btnMainMenu.Text = "Main Menu"
        Me.btnMainMenu.UseVisualStyleBackColor = False
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(256, 80)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(264, 23)
        Me.ProgressBar2.TabIndex = 9
        Me.ProgressBar2.Visible = False
        '
        'lblStatus0
        '
        Me.lblStatus0.BackColor = System.Drawing.Color.LightYellow
        Me.lblStatus0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStatus0.Location = New System.Drawing.Point(256, 56)
        Me.lblStatus0.Name = "lblStatus0"
        Me.lblStatus0.Size = New System.Drawing.Size(264, 24)
        Me.lblStatus0.TabIndex = 8
        Me.lblStatus0.Text = "Connecting . . ."
        Me.lblStatus0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblStatus0.Visible = False
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Location = New System.Drawing.Point(264, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(157, 24)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Registration File Name"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RegFileName
        '
        Me.RegFileName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RegFileName.Location = New System.Drawing.Point(424, 24)
        Me.RegFileName.Name = "RegFileName"
        Me.RegFileName.Size = New System.Drawing.Size(88, 24)
        Me.RegFileName.TabIndex = 6
        Me.RegFileName.Text = "RegFileName"
        Me.RegFileName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRegistrationsReceived
        '
        Me.lblRegistrationsReceived.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRegistrationsReceived.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegistrationsReceived.Location = New System.Drawing.Point(528, 56)
        Me.lblRegistrationsReceived.Name = "lblRegistrationsReceived"
        Me.lblRegistrationsReceived.Size = New System.Drawing.Size(232, 64)
        Me.lblRegistrationsReceived.TabIndex = 5
        Me.lblRegistrationsReceived.Text = "xxx Registrations downloaded" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to this computer on" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "xx/xx/201" &
    "1"
        Me.lblRegistrationsReceived.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Location = New System.Drawing.Point(528, 120)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.ScrollAlwaysVisible = True
        Me.ListBox1.Size = New System.Drawing.Size(232, 308)
        Me.ListBox1.TabIndex = 4
        '
        'btnProcess
        '
        Me.btnProcess.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnProcess.Location = New System.Drawing.Point(568, 432)
        Me.btnProcess.Name = "btnProcess"
        Me.btnProcess.Size = New System.Drawing.Size(168, 27)
        Me.btnProcess.TabIndex = 3
        Me.btnProcess.Text = "Process Registrations"
        Me.btnProcess.UseVisualStyleBackColor = False
        '
        'btnDownload
        '
        Me.btnDownload.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnDownload.Location = New System.Drawing.Point(568, 24)
        Me.btnDownload.Name = "btnDownload"
        Me.btnDownload.Size = New System.Drawing.Size(168, 27)
        Me.btnDownload.TabIndex = 2
        Me.btnDownload.Text = "Download Registrations"
        Me.btnDownload.UseVisualStyleBackColor = False
        '
        'btnUpload
        '
        Me.btnUpload.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnUpload.Location = New System.Drawing.Point(40, 80)
        Me.btnUpload.Name = "btnUpload"
        Me.btnUpload.Size = New System.Drawing.Size(144, 27)
        Me.btnUpload.TabIndex = 1
        Me.btnUpload.Text = "Upload Classes"
        Me.btnUpload.UseVisualStyleBackColor = False
        '
        'btnSetup
        '
        Me.btnSetup.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSetup.Location = New System.Drawing.Point(40, 24)
        Me.btnSetup.Name = "btnSetup"
        Me.btnSetup.Size = New System.Drawing.Size(144, 48)
        Me.btnSetup.TabIndex = 0
        Me.btnSetup.Text = "Setup Online Registration"
        Me.btnSetup.UseVisualStyleBackColor = False
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.optPmtRequired)
        Me.TabPage2.Controls.Add(Me.lblPowerPay)
        Me.TabPage2.Controls.Add(Me.BillFreq9)
        Me.TabPage2.Controls.Add(Me.BillFreq8)
        Me.TabPage2.Controls.Add(Me.BillFreq7)
        Me.TabPage2.Controls.Add(Me.BillFreq6)
        Me.TabPage2.Controls.Add(Me.BillFreq5)
        Me.TabPage2.Controls.Add(Me.BillFreq4)
        Me.TabPage2.Controls.Add(Me.BillFreq3)
        Me.TabPage2.Controls.Add(Me.BillFreq2)
        Me.TabPage2.Controls.Add(Me.BillFreq1)
        Me.TabPage2.Controls.Add(Me.btnSaveSetup)
        Me.TabPage2.Controls.Add(Me.chkBillFreq9)
        Me.TabPage2.Controls.Add(Me.chkBillFreq8)
        Me.TabPage2.Controls.Add(Me.chkBillFreq7)
        Me.TabPage2.Controls.Add(Me.chkBillFreq6)
        Me.TabPage2.Controls.Add(Me.chkBillFreq5)
        Me.TabPage2.Controls.Add(Me.chkBillFreq4)
        Me.TabPage2.Controls.Add(Me.chkBillFreq3)
        Me.TabPage2.Controls.Add(Me.chkBillFreq2)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.chkBillFreq1)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.chkAcceptNote)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.RegNo2)
        Me.TabPage2.Controls.Add(Me.RegNo1)
        Me.TabPage2.Controls.Add(Me.RegNo0)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Size = New System.Drawing.Size(776, 527)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Setup"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'optPmtRequired
        '
        Me.optPmtRequired.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.optPmtRequired.ItemOrigin = New System.Drawing.Point(8, 4)
        ValueListItem1.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem1.DataValue = New Decimal(New Integer() {0, 0, 0, 0})
        ValueListItem1.DisplayText = "Credit Card Required"
        ValueListItem2.DataValue = New Decimal(New Integer() {1, 0, 0, 0})
        ValueListItem2.DisplayText = "Credit Card Optional"
        ValueListItem3.DataValue = New Decimal(New Integer() {2, 0, 0, 0})
        ValueListItem3.DisplayText = "Credit Card Not Required"
        Me.optPmtRequired.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3})
        Me.optPmtRequired.Location = New System.Drawing.Point(40, 56)
        Me.optPmtRequired.Name = "optPmtRequired"
        Me.optPmtRequired.Size = New System.Drawing.Size(488, 24)
        Me.optPmtRequired.TabIndex = 20
        '
        'lblPowerPay
        '
        Me.lblPowerPay.BackColor = System.Drawing.SystemColors.Info
        Me.lblPowerPay.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPowerPay.Location = New System.Drawing.Point(392, 88)
        Me.lblPowerPay.Name = "lblPowerPay"
        Me.lblPowerPay.Size = New System.Drawing.Size(376, 88)
        Me.lblPowerPay.TabIndex = 18
        Me.lblPowerPay.Text = resources.GetString("lblPowerPay.Text")
        Me.lblPowerPay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPowerPay.Visible = False
        '
        'BillFreq9
        '
        Me.BillFreq9.Location = New System.Drawing.Point(40, 440)
        Me.BillFreq9.Name = "BillFreq9"
        Me.BillFreq9.Size = New System.Drawing.Size(432, 23)
        Me.BillFreq9.TabIndex = 16
        '
        'BillFreq8
        '
        Me.BillFreq8.Location = New System.Drawing.Point(40, 416)
        Me.BillFreq8.Name = "BillFreq8"
        Me.BillFreq8.Size = New System.Drawing.Size(432, 23)
        Me.BillFreq8.TabIndex = 15
        '
        'BillFreq7
        '
        Me.BillFreq7.Location = New System.Drawing.Point(40, 392)
        Me.BillFreq7.Name = "BillFreq7"
        Me.BillFreq7.Size = New System.Drawing.Size(432, 23)
        Me.BillFreq7.TabIndex = 14
        '
        'BillFreq6
        '
        Me.BillFreq6.Location = New System.Drawing.Point(40, 368)
        Me.BillFreq6.Name = "BillFreq6"
        Me.BillFreq6.Size = New System.Drawing.Size(432, 23)
        Me.BillFreq6.TabIndex = 13
        '
        'BillFreq5
        '
        Me.BillFreq5.Location = New System.Drawing.Point(40, 344)
        Me.BillFreq5.Name = "BillFreq5"
        Me.BillFreq5.Size = New System.Drawing.Size(432, 23)
        Me.BillFreq5.TabIndex = 12
        '
        'BillFreq4
        '
        Me.BillFreq4.Location = New System.Drawing.Point(40, 320)
        Me.BillFreq4.Name = "BillFreq4"
        Me.BillFreq4.Size = New System.Drawing.Size(432, 23)
        Me.BillFreq4.TabIndex = 11
        '
        'BillFreq3
        '
        Me.BillFreq3.Location = New System.Drawing.Point(40, 296)
        Me.BillFreq3.Name = "BillFreq3"
        Me.BillFreq3.Size = New System.Drawing.Size(432, 23)
        Me.BillFreq3.TabIndex = 10
        '
        'BillFreq2
        '
        Me.BillFreq2.Location = New System.Drawing.Point(40, 272)
        Me.BillFreq2.Name = "BillFreq2"
        Me.BillFreq2.Size = New System.Drawing.Size(432, 23)
        Me.BillFreq2.TabIndex = 9
        '
        'BillFreq1
        '
        Me.BillFreq1.Location = New System.Drawing.Point(40, 248)
        Me.BillFreq1.Name = "BillFreq1"
        Me.BillFreq1.Size = New System.Drawing.Size(432, 23)
        Me.BillFreq1.TabIndex = 8
        '
        'btnSaveSetup
        '
        Me.btnSaveSetup.AutoSize = True
        Me.btnSaveSetup.BackColor = System.Drawing.SystemColors.Control
        Me.btnSaveSetup.Location = New System.Drawing.Point(672, 432)
        Me.btnSaveSetup.Name = "btnSaveSetup"
        Me.btnSaveSetup.Size = New System.Drawing.Size(91, 27)
        Me.btnSaveSetup.TabIndex = 17
        Me.btnSaveSetup.Text = "Save Setup"
        Me.btnSaveSetup.UseVisualStyleBackColor = False
        '
        'chkBillFreq9
        '
        Me.chkBillFreq9.Location = New System.Drawing.Point(480, 440)
        Me.chkBillFreq9.Name = "chkBillFreq9"
        Me.chkBillFreq9.Size = New System.Drawing.Size(24, 24)
        Me.chkBillFreq9.TabIndex = 16
        Me.chkBillFreq9.UseVisualStyleBackColor = True
        '
        'chkBillFreq8
        '
        Me.chkBillFreq8.Location = New System.Drawing.Point(480, 416)
        Me.chkBillFreq8.Name = "chkBillFreq8"
        Me.chkBillFreq8.Size = New System.Drawing.Size(24, 24)
        Me.chkBillFreq8.TabIndex = 15
        Me.chkBillFreq8.UseVisualStyleBackColor = True
        '
        'chkBillFreq7
        '
        Me.chkBillFreq7.Location = New System.Drawing.Point(480, 392)
        Me.chkBillFreq7.Name = "chkBillFreq7"
        Me.chkBillFreq7.Size = New System.Drawing.Size(24, 24)
        Me.chkBillFreq7.TabIndex = 14
        Me.chkBillFreq7.UseVisualStyleBackColor = True
        '
        'chkBillFreq6
        '
        Me.chkBillFreq6.Location = New System.Drawing.Point(480, 368)
        Me.chkBillFreq6.Name = "chkBillFreq6"
        Me.chkBillFreq6.Size = New System.Drawing.Size(24, 24)
        Me.chkBillFreq6.TabIndex = 13
        Me.chkBillFreq6.UseVisualStyleBackColor = True
        '
        'chkBillFreq5
        '
        Me.chkBillFreq5.Location = New System.Drawing.Point(480, 344)
        Me.chkBillFreq5.Name = "chkBillFreq5"
        Me.chkBillFreq5.Size = New System.Drawing.Size(24, 24)
        Me.chkBillFreq5.TabIndex = 12
        Me.chkBillFreq5.UseVisualStyleBackColor = True
        '
        'chkBillFreq4
        '
        Me.chkBillFreq4.Location = New System.Drawing.Point(480, 320)
        Me.chkBillFreq4.Name = "chkBillFreq4"
        Me.chkBillFreq4.Size = New System.Drawing.Size(24, 24)
        Me.chkBillFreq4.TabIndex = 11
        Me.chkBillFreq4.UseVisualStyleBackColor = True
        '
        'chkBillFreq3
        '
        Me.chkBillFreq3.Location = New System.Drawing.Point(480, 296)
        Me.chkBillFreq3.Name = "chkBillFreq3"
        Me.chkBillFreq3.Size = New System.Drawing.Size(24, 24)
        Me.chkBillFreq3.TabIndex = 10
        Me.chkBillFreq3.UseVisualStyleBackColor = True
        '
        'chkBillFreq2
        '
        Me.chkBillFreq2.Location = New System.Drawing.Point(480, 272)
        Me.chkBillFreq2.Name = "chkBillFreq2"
        Me.chkBillFreq2.Size = New System.Drawing.Size(24, 24)
        Me.chkBillFreq2.TabIndex = 9
        Me.chkBillFreq2.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Location = New System.Drawing.Point(424, 200)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 40)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Check to Display on registration form"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkBillFreq1
        '
        Me.chkBillFreq1.Location = New System.Drawing.Point(480, 248)
        Me.chkBillFreq1.Name = "chkBillFreq1"
        Me.chkBillFreq1.Size = New System.Drawing.Size(24, 24)
        Me.chkBillFreq1.TabIndex = 8
        Me.chkBillFreq1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Location = New System.Drawing.Point(40, 216)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(384, 24)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Account Billing Frequencie entries for this session"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAcceptNote
        '
        Me.chkAcceptNote.AutoSize = True
        Me.chkAcceptNote.Location = New System.Drawing.Point(40, 176)
        Me.chkAcceptNote.Name = "chkAcceptNote"
        Me.chkAcceptNote.Size = New System.Drawing.Size(477, 21)
        Me.chkAcceptNote.TabIndex = 5
        Me.chkAcceptNote.Text = "Accept note with registration that can be appended to the Account Note"
        Me.chkAcceptNote.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkDiscover)
        Me.GroupBox1.Controls.Add(Me.chkAMEX)
        Me.GroupBox1.Controls.Add(Me.chkVISA)
        Me.GroupBox1.Controls.Add(Me.chkMC)
        Me.GroupBox1.Location = New System.Drawing.Point(40, 88)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(344, 80)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Credit Cards Accepted"
        '
        'chkDiscover
        '
        Me.chkDiscover.Location = New System.Drawing.Point(168, 48)
        Me.chkDiscover.Name = "chkDiscover"
        Me.chkDiscover.Size = New System.Drawing.Size(152, 24)
        Me.chkDiscover.TabIndex = 3
        Me.chkDiscover.Text = "Discover Card"
        Me.chkDiscover.UseVisualStyleBackColor = True
        '
        'chkAMEX
        '
        Me.chkAMEX.Location = New System.Drawing.Point(168, 24)
        Me.chkAMEX.Name = "chkAMEX"
        Me.chkAMEX.Size = New System.Drawing.Size(152, 24)
        Me.chkAMEX.TabIndex = 2
        Me.chkAMEX.Text = "American Express"
        Me.chkAMEX.UseVisualStyleBackColor = True
        '
        'chkVISA
        '
        Me.chkVISA.Checked = True
        Me.chkVISA.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkVISA.Location = New System.Drawing.Point(16, 48)
        Me.chkVISA.Name = "chkVISA"
        Me.chkVISA.Size = New System.Drawing.Size(152, 24)
        Me.chkVISA.TabIndex = 1
        Me.chkVISA.Text = "VISA"
        Me.chkVISA.UseVisualStyleBackColor = True
        '
        'chkMC
        '
        Me.chkMC.Checked = True
        Me.chkMC.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMC.Location = New System.Drawing.Point(16, 24)
        Me.chkMC.Name = "chkMC"
        Me.chkMC.Size = New System.Drawing.Size(152, 24)
        Me.chkMC.TabIndex = 0
        Me.chkMC.Text = "MasterCard"
        Me.chkMC.UseVisualStyleBackColor = True
        '
        'RegNo2
        '
        Me.RegNo2.Location = New System.Drawing.Point(336, 16)
        Me.RegNo2.MaxLength = 1
        Me.RegNo2.Name = "RegNo2"
        Me.RegNo2.Size = New System.Drawing.Size(24, 23)
        Me.RegNo2.TabIndex = 2
        '
        'RegNo1
        '
        Me.RegNo1.Location = New System.Drawing.Point(232, 16)
        Me.RegNo1.MaxLength = 8
        Me.RegNo1.Name = "RegNo1"
        Me.RegNo1.ReadOnly = True
        Me.RegNo1.Size = New System.Drawing.Size(100, 23)
        Me.RegNo1.TabIndex = 1
        '
        'RegNo0
        '
        Me.RegNo0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RegNo0.Location = New System.Drawing.Point(40, 16)
        Me.RegNo0.Name = "RegNo0"
        Me.RegNo0.Size = New System.Drawing.Size(192, 24)
        Me.RegNo0.TabIndex = 0
        Me.RegNo0.Text = "Online Registration File Name"
        Me.RegNo0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.ProgressBar1)
        Me.TabPage3.Controls.Add(Me.lblStatus)
        Me.TabPage3.Controls.Add(Me.btnCancelClasses)
        Me.TabPage3.Controls.Add(Me.lblSelectedClasses)
        Me.TabPage3.Controls.Add(Me.lblTotalClasses)
        Me.TabPage3.Controls.Add(Me.chkDisplayClassSize)
        Me.TabPage3.Controls.Add(Me.btnUploadLogo)
        Me.TabPage3.Controls.Add(Me.btnUploadClasses)
        Me.TabPage3.Controls.Add(Me.btnSelectClasses)
        Me.TabPage3.Controls.Add(Me.SchEMail)
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.ClassGrid)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(776, 527)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Upload"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(656, 416)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(108, 23)
        Me.ProgressBar1.TabIndex = 66
        '
        'lblStatus
        '
        Me.lblStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStatus.Location = New System.Drawing.Point(624, 384)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(144, 24)
        Me.lblStatus.TabIndex = 65
        Me.lblStatus.Text = "Connecting . . ."
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCancelClasses
        '
        Me.btnCancelClasses.AutoSize = True
        Me.btnCancelClasses.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnCancelClasses.Location = New System.Drawing.Point(688, 448)
        Me.btnCancelClasses.Name = "btnCancelClasses"
        Me.btnCancelClasses.Size = New System.Drawing.Size(75, 27)
        Me.btnCancelClasses.TabIndex = 64
        Me.btnCancelClasses.Text = "Cancel"
        Me.btnCancelClasses.UseVisualStyleBackColor = False
        '
        'lblSelectedClasses
        '
        Me.lblSelectedClasses.BackColor = System.Drawing.Color.White
        Me.lblSelectedClasses.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSelectedClasses.Location = New System.Drawing.Point(600, 336)
        Me.lblSelectedClasses.Name = "lblSelectedClasses"
        Me.lblSelectedClasses.Size = New System.Drawing.Size(144, 24)
        Me.lblSelectedClasses.TabIndex = 63
        Me.lblSelectedClasses.Text = "Classes Selected: 100"
        Me.lblSelectedClasses.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotalClasses
        '
        Me.lblTotalClasses.BackColor = System.Drawing.Color.White
        Me.lblTotalClasses.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotalClasses.Location = New System.Drawing.Point(464, 336)
        Me.lblTotalClasses.Name = "lblTotalClasses"
        Me.lblTotalClasses.Size = New System.Drawing.Size(120, 24)
        Me.lblTotalClasses.TabIndex = 62
        Me.lblTotalClasses.Text = "Total Classes: 100"
        Me.lblTotalClasses.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkDisplayClassSize
        '
        Me.chkDisplayClassSize.Checked = True
        Me.chkDisplayClassSize.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDisplayClassSize.Location = New System.Drawing.Point(16, 344)
        Me.chkDisplayClassSize.Name = "chkDisplayClassSize"
        Me.chkDisplayClassSize.Size = New System.Drawing.Size(312, 40)
        Me.chkDisplayClassSize.TabIndex = 13
        Me.chkDisplayClassSize.Text = "Do not display class enrollment and class size on web site class list"
        Me.chkDisplayClassSize.UseVisualStyleBackColor = True
        '
        'btnUploadLogo
        '
        Me.btnUploadLogo.BackColor = System.Drawing.SystemColors.Control
        Me.btnUploadLogo.Location = New System.Drawing.Point(552, 416)
        Me.btnUploadLogo.Name = "btnUploadLogo"
        Me.btnUploadLogo.Size = New System.Drawing.Size(96, 48)
        Me.btnUploadLogo.TabIndex = 18
        Me.btnUploadLogo.Text = "Upload School Logo"
        Me.btnUploadLogo.UseVisualStyleBackColor = False
        '
        'btnUploadClasses
        '
        Me.btnUploadClasses.BackColor = System.Drawing.SystemColors.Control
        Me.btnUploadClasses.Location = New System.Drawing.Point(424, 416)
        Me.btnUploadClasses.Name = "btnUploadClasses"
        Me.btnUploadClasses.Size = New System.Drawing.Size(120, 48)
        Me.btnUploadClasses.TabIndex = 17
        Me.btnUploadClasses.Text = "Upload Classes to Internet"
        Me.btnUploadClasses.UseVisualStyleBackColor = False
        '
        'btnSelectClasses
        '
        Me.btnSelectClasses.BackColor = System.Drawing.SystemColors.Control
        Me.btnSelectClasses.Location = New System.Drawing.Point(336, 416)
        Me.btnSelectClasses.Name = "btnSelectClasses"
        Me.btnSelectClasses.Size = New System.Drawing.Size(75, 48)
        Me.btnSelectClasses.TabIndex = 16
        Me.btnSelectClasses.Text = "Select All Classes"
        Me.btnSelectClasses.UseVisualStyleBackColor = False
        '
        'SchEMail
        '
        Me.SchEMail.Location = New System.Drawing.Point(336, 384)
        Me.SchEMail.Name = "SchEMail"
        Me.SchEMail.Size = New System.Drawing.Size(280, 23)
        Me.SchEMail.TabIndex = 15
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(336, 368)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(297, 17)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Email Address to Notify School of Registration"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.optClassSpace)
        Me.GroupBox2.Controls.Add(Me.optClassesAll)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 384)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(144, 80)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Show Classes"
        '
        'optClassSpace
        '
        Me.optClassSpace.Location = New System.Drawing.Point(8, 48)
        Me.optClassSpace.Name = "optClassSpace"
        Me.optClassSpace.Size = New System.Drawing.Size(128, 24)
        Me.optClassSpace.TabIndex = 14
        Me.optClassSpace.Text = "Space Available"
        Me.optClassSpace.UseVisualStyleBackColor = True
        '
        'optClassesAll
        '
        Me.optClassesAll.Checked = True
        Me.optClassesAll.Location = New System.Drawing.Point(8, 24)
        Me.optClassesAll.Name = "optClassesAll"
        Me.optClassesAll.Size = New System.Drawing.Size(128, 24)
        Me.optClassesAll.TabIndex = 13
        Me.optClassesAll.TabStop = True
        Me.optClassesAll.Text = "All Classes"
        Me.optClassesAll.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ClSortOpt)
        Me.GroupBox3.Location = New System.Drawing.Point(168, 384)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(160, 88)
        Me.GroupBox3.TabIndex = 11
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Class Sort Order"
        '
        'ClSortOpt
        '
        Me.ClSortOpt.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.ClSortOpt.CheckedIndex = 0
        Me.ClSortOpt.ItemOrigin = New System.Drawing.Point(2, 2)
        ValueListItem4.DataValue = 0
        ValueListItem4.DisplayText = "Class, Level, Room"
        ValueListItem5.DataValue = 1
        ValueListItem5.DisplayText = "Day, Class, Level"
        ValueListItem6.DataValue = 2
        ValueListItem6.DisplayText = "Day, Time, Class"
        Me.ClSortOpt.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem4, ValueListItem5, ValueListItem6})
        Me.ClSortOpt.ItemSpacingVertical = 4
        Me.ClSortOpt.Location = New System.Drawing.Point(8, 20)
        Me.ClSortOpt.Name = "ClSortOpt"
        Me.ClSortOpt.Size = New System.Drawing.Size(152, 68)
        Me.ClSortOpt.TabIndex = 10
        Me.ClSortOpt.Text = "Class, Level, Room"
        '
        'ClassGrid
        '
        Me.ClassGrid.DataSource = Me.ClassesBindingSource
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClassGrid.DisplayLayout.Appearance = Appearance1
        Me.ClassGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance2.TextHAlignAsString = "Center"
        UltraGridColumn1.Header.Appearance = Appearance2
        UltraGridColumn1.Header.VisiblePosition = 1
        UltraGridColumn1.Hidden = True
        UltraGridColumn1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn2.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance3.TextHAlignAsString = "Center"
        UltraGridColumn2.Header.Appearance = Appearance3
        UltraGridColumn2.Header.Caption = "Class"
        UltraGridColumn2.Header.VisiblePosition = 2
        UltraGridColumn2.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn2.Width = 84
        UltraGridColumn3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance4.TextHAlignAsString = "Center"
        UltraGridColumn3.CellAppearance = Appearance4
        UltraGridColumn3.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance5.FontData.SizeInPoints = 9.0!
        Appearance5.TextHAlignAsString = "Center"
        UltraGridColumn3.Header.Appearance = Appearance5
        UltraGridColumn3.Header.Caption = "Level"
        UltraGridColumn3.Header.VisiblePosition = 3
        UltraGridColumn3.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn3.Width = 56
        UltraGridColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn4.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance6.TextHAlignAsString = "Center"
        UltraGridColumn4.Header.Appearance = Appearance6
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn4.Hidden = True
        UltraGridColumn4.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn5.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn5.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance7.TextHAlignAsString = "Center"
        UltraGridColumn5.Header.Appearance = Appearance7
        UltraGridColumn5.Header.VisiblePosition = 5
        UltraGridColumn5.Hidden = True
        UltraGridColumn5.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn6.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance8.TextHAlignAsString = "Center"
        UltraGridColumn6.CellAppearance = Appearance8
        UltraGridColumn6.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance9.FontData.SizeInPoints = 9.0!
        Appearance9.TextHAlignAsString = "Left"
        UltraGridColumn6.Header.Appearance = Appearance9
        UltraGridColumn6.Header.Caption = "Room"
        UltraGridColumn6.Header.VisiblePosition = 7
        UltraGridColumn6.Hidden = True
        UltraGridColumn6.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn6.Width = 44
        UltraGridColumn7.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance10.TextHAlignAsString = "Center"
        UltraGridColumn7.CellAppearance = Appearance10
        UltraGridColumn7.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance11.TextHAlignAsString = "Center"
        UltraGridColumn7.Header.Appearance = Appearance11
        UltraGridColumn7.Header.Caption = "Day"
        UltraGridColumn7.Header.VisiblePosition = 8
        UltraGridColumn7.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn7.Width = 40
        UltraGridColumn8.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance12.TextHAlignAsString = "Right"
        UltraGridColumn8.CellAppearance = Appearance12
        UltraGridColumn8.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance13.TextHAlignAsString = "Center"
        UltraGridColumn8.Header.Appearance = Appearance13
        UltraGridColumn8.Header.Caption = "Start"
        UltraGridColumn8.Header.VisiblePosition = 9
        UltraGridColumn8.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn8.Width = 64
        UltraGridColumn9.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance14.TextHAlignAsString = "Right"
        UltraGridColumn9.CellAppearance = Appearance14
        UltraGridColumn9.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance15.TextHAlignAsString = "Center"
        UltraGridColumn9.Header.Appearance = Appearance15
        UltraGridColumn9.Header.Caption = "End"
        UltraGridColumn9.Header.VisiblePosition = 10
        UltraGridColumn9.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn9.Width = 64
        UltraGridColumn10.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn10.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance16.TextHAlignAsString = "Center"
        UltraGridColumn10.Header.Appearance = Appearance16
        UltraGridColumn10.Header.Caption = "Teacher"
        UltraGridColumn10.Header.VisiblePosition = 11
        UltraGridColumn10.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn10.Width = 106
        UltraGridColumn11.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance17.TextHAlignAsString = "Right"
        UltraGridColumn11.CellAppearance = Appearance17
        UltraGridColumn11.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance18.TextHAlignAsString = "Center"
        UltraGridColumn11.Header.Appearance = Appearance18
        UltraGridColumn11.Header.Caption = "Cur"
        UltraGridColumn11.Header.VisiblePosition = 12
        UltraGridColumn11.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn11.Width = 40
        UltraGridColumn12.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance19.TextHAlignAsString = "Right"
        UltraGridColumn12.CellAppearance = Appearance19
        UltraGridColumn12.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance20.TextHAlignAsString = "Center"
        UltraGridColumn12.Header.Appearance = Appearance20
        UltraGridColumn12.Header.Caption = "Max"
        UltraGridColumn12.Header.VisiblePosition = 13
        UltraGridColumn12.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn12.Width = 40
        UltraGridColumn13.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance21.TextHAlignAsString = "Right"
        UltraGridColumn13.CellAppearance = Appearance21
        UltraGridColumn13.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance22.TextHAlignAsString = "Center"
        UltraGridColumn13.Header.Appearance = Appearance22
        UltraGridColumn13.Header.Caption = "W/L"
        UltraGridColumn13.Header.VisiblePosition = 14
        UltraGridColumn13.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn13.Width = 40
        UltraGridColumn14.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance23.FontData.SizeInPoints = 9.0!
        UltraGridColumn14.CellAppearance = Appearance23
        UltraGridColumn14.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance24.TextHAlignAsString = "Center"
        UltraGridColumn14.Header.Appearance = Appearance24
        UltraGridColumn14.Header.Caption = "Key"
        UltraGridColumn14.Header.VisiblePosition = 16
        UltraGridColumn14.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn14.Width = 51
        UltraGridColumn15.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn15.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance25.TextHAlignAsString = "Center"
        UltraGridColumn15.Header.Appearance = Appearance25
        UltraGridColumn15.Header.Caption = "Description"
        UltraGridColumn15.Header.VisiblePosition = 15
        UltraGridColumn15.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn15.Width = 102
        UltraGridColumn16.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn16.Header.VisiblePosition = 18
        UltraGridColumn16.Hidden = True
        UltraGridColumn16.Width = 43
        UltraGridColumn17.Header.VisiblePosition = 17
        UltraGridColumn17.Hidden = True
        UltraGridColumn17.Width = 102
        UltraGridColumn18.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.OnMouseEnter
        UltraGridColumn18.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance26.TextHAlignAsString = "Center"
        UltraGridColumn18.CellAppearance = Appearance26
        Appearance27.TextHAlignAsString = "Center"
        UltraGridColumn18.CellButtonAppearance = Appearance27
        UltraGridColumn18.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance28.TextHAlignAsString = "Center"
        UltraGridColumn18.Header.Appearance = Appearance28
        UltraGridColumn18.Header.Caption = ""
        UltraGridColumn18.Header.VisiblePosition = 0
        UltraGridColumn18.Hidden = True
        UltraGridColumn18.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn18.NullText = "View"
        UltraGridColumn18.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn18.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn18.Width = 52
        UltraGridColumn19.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance29.TextHAlignAsString = "Center"
        UltraGridColumn19.CellAppearance = Appearance29
        UltraGridColumn19.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance30.TextHAlignAsString = "Center"
        UltraGridColumn19.Header.Appearance = Appearance30
        UltraGridColumn19.Header.VisiblePosition = 6
        UltraGridColumn19.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn19.Width = 51
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19})
        Me.ClassGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ClassGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ClassGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.ClassGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance31.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance31.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance31.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance31.BorderColor = System.Drawing.SystemColors.Window
        Me.ClassGrid.DisplayLayout.GroupByBox.Appearance = Appearance31
        Appearance32.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ClassGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance32
        Me.ClassGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ClassGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance33.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance33.BackColor2 = System.Drawing.SystemColors.Control
        Appearance33.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance33.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ClassGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance33
        Me.ClassGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ClassGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance34.BackColor = System.Drawing.SystemColors.Window
        Appearance34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ClassGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance34
        Appearance35.BackColor = System.Drawing.SystemColors.Highlight
        Appearance35.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ClassGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance35
        Me.ClassGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.WithinBand
        Me.ClassGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.ClassGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ClassGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance36.BackColor = System.Drawing.SystemColors.Window
        Me.ClassGrid.DisplayLayout.Override.CardAreaAppearance = Appearance36
        Appearance37.BorderColor = System.Drawing.Color.Silver
        Appearance37.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ClassGrid.DisplayLayout.Override.CellAppearance = Appearance37
        Me.ClassGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ClassGrid.DisplayLayout.Override.CellPadding = 0
        Appearance38.BackColor = System.Drawing.SystemColors.Control
        Appearance38.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance38.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance38.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance38.BorderColor = System.Drawing.SystemColors.Window
        Me.ClassGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance38
        Appearance39.TextHAlignAsString = "Left"
        Me.ClassGrid.DisplayLayout.Override.HeaderAppearance = Appearance39
        Me.ClassGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ClassGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance40.BackColor = System.Drawing.SystemColors.Window
        Appearance40.BorderColor = System.Drawing.Color.Silver
        Me.ClassGrid.DisplayLayout.Override.RowAppearance = Appearance40
        Me.ClassGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[True]
        Appearance41.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClassGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance41
        Me.ClassGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.ClassGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ClassGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ClassGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ClassGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClassGrid.Location = New System.Drawing.Point(0, 8)
        Me.ClassGrid.Name = "ClassGrid"
        Me.ClassGrid.Size = New System.Drawing.Size(776, 328)
        Me.ClassGrid.TabIndex = 10
        Me.ClassGrid.Text = "Class List"
        '
        'ClassesBindingSource
        '
        Me.ClassesBindingSource.DataMember = "Classes"
        Me.ClassesBindingSource.DataSource = Me.DB_MainMenu
        '
        'DB_MainMenu
        '
        Me.DB_MainMenu.DataSetName = "DB_MainMenu"
        Me.DB_MainMenu.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(784, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "DanceWorks Online Registration"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'DB_OLReg
        '
        Me.DB_OLReg.DataSetName = "DB_OLReg"
        Me.DB_OLReg.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AcctBillingBindingSource
        '
        Me.AcctBillingBindingSource.DataMember = "AcctBilling"
        Me.AcctBillingBindingSource.DataSource = Me.DB_OLReg
        '
        'AcctBillingTableAdapter
        '
        Me.AcctBillingTableAdapter.ClearBeforeFill = True
        '
        'OLRegistrationBindingSource
        '
        Me.OLRegistrationBindingSource.DataMember = "OLRegistration"
        Me.OLRegistrationBindingSource.DataSource = Me.DB_OLReg
        '
        'OLRegistrationTableAdapter
        '
        Me.OLRegistrationTableAdapter.ClearBeforeFill = True
        '
        'ClassesTableAdapter
        '
        Me.ClassesTableAdapter.ClearBeforeFill = True
        '
        'UltraMessageBoxManager1
        '
        Me.UltraMessageBoxManager1.ContainingControl = Me
        '
        'OnlineRegistration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RegistrationTab)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "OnlineRegistration"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Online Registration"
        Me.RegistrationTab.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.optPmtRequired, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.ClSortOpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_MainMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_OLReg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcctBillingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OLRegistrationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
