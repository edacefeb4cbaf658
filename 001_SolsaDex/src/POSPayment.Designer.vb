<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class POSPayment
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
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Trans", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SchID")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TID")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AcctID")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TDate")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TDesc")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GLNo")
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ChkNo")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Amount")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Balance")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Status")
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Type")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Kind")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("POSTrans")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("STax1")
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("STax2")
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("POSInv")
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CCard")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CCDate")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CCAuth")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Closed")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CCRecNo")
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TType", 0)
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(POSPayment))
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.btnEnter = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.TDate = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TDesc = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ChkNo = New System.Windows.Forms.TextBox()
        Me.PmtTypeList = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnUseCard = New System.Windows.Forms.Button()
        Me.CCPanel = New System.Windows.Forms.GroupBox()
        Me.CCCVV = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CCAddress = New System.Windows.Forms.TextBox()
        Me.CCZip = New System.Windows.Forms.TextBox()
        Me.CCState = New System.Windows.Forms.TextBox()
        Me.CCCity = New System.Windows.Forms.TextBox()
        Me.CCLName = New System.Windows.Forms.TextBox()
        Me.CCFName = New System.Windows.Forms.TextBox()
        Me.CCExp = New System.Windows.Forms.TextBox()
        Me.CCNo = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TAmt = New System.Windows.Forms.TextBox()
        Me.Processing = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PBalance = New System.Windows.Forms.Label()
        Me.CSale = New System.Windows.Forms.Label()
        Me.NBalance = New System.Windows.Forms.Label()
        Me.PmtGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.TransBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_Trans = New SolsaDex.DB_Trans()
        Me.lblPaymentTooSmall = New System.Windows.Forms.Label()
        Me.TransTableAdapter = New SolsaDex.DB_TransTableAdapters.TransTableAdapter()
        Me.chkCustomerPresent = New System.Windows.Forms.CheckBox()
        Me.CCPanel.SuspendLayout()
        CType(Me.PmtGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_Trans, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = 385.0R
        Me.ReSize1.InitialHostContainerWidth = 784.0R
        Me.ReSize1.Tag = Nothing
        '
        'btnEnter
        '
        Me.btnEnter.BackColor = System.Drawing.SystemColors.Control
        Me.btnEnter.Enabled = False
        Me.btnEnter.Location = New System.Drawing.Point(648, 192)
        Me.btnEnter.Name = "btnEnter"
        Me.btnEnter.Size = New System.Drawing.Size(112, 28)
        Me.btnEnter.TabIndex = 10
        Me.btnEnter.Text = "Enter Payment"
        Me.btnEnter.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(648, 224)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(112, 28)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'TDate
        '
        Me.TDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.TDate.Location = New System.Drawing.Point(16, 160)
        Me.TDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.TDate.Name = "TDate"
        Me.TDate.Size = New System.Drawing.Size(104, 23)
        Me.TDate.TabIndex = 5
        Me.TDate.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(48, 136)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Date"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(392, 136)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 17)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Description"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(664, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Amount"
        '
        'TDesc
        '
        Me.TDesc.Location = New System.Drawing.Point(384, 160)
        Me.TDesc.MaxLength = 25
        Me.TDesc.Name = "TDesc"
        Me.TDesc.Size = New System.Drawing.Size(256, 23)
        Me.TDesc.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(136, 136)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(99, 17)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Payment Type"
        '
        'ChkNo
        '
        Me.ChkNo.Location = New System.Drawing.Point(248, 160)
        Me.ChkNo.MaxLength = 12
        Me.ChkNo.Name = "ChkNo"
        Me.ChkNo.Size = New System.Drawing.Size(120, 23)
        Me.ChkNo.TabIndex = 7
        '
        'PmtTypeList
        '
        Me.PmtTypeList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PmtTypeList.FormattingEnabled = True
        Me.PmtTypeList.Items.AddRange(New Object() {"Cash", "Check", "AMEX", "DISCOVER", "M / C", "VISA", "Other"})
        Me.PmtTypeList.Location = New System.Drawing.Point(128, 160)
        Me.PmtTypeList.Name = "PmtTypeList"
        Me.PmtTypeList.Size = New System.Drawing.Size(104, 24)
        Me.PmtTypeList.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(256, 136)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 17)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Reference"
        '
        'btnUseCard
        '
        Me.btnUseCard.BackColor = System.Drawing.SystemColors.Control
        Me.btnUseCard.Enabled = False
        Me.btnUseCard.Location = New System.Drawing.Point(120, 184)
        Me.btnUseCard.Name = "btnUseCard"
        Me.btnUseCard.Size = New System.Drawing.Size(128, 28)
        Me.btnUseCard.TabIndex = 12
        Me.btnUseCard.Text = "Use Card On File"
        Me.btnUseCard.UseVisualStyleBackColor = False
        '
        'CCPanel
        '
        Me.CCPanel.BackColor = System.Drawing.SystemColors.Control
        Me.CCPanel.Controls.Add(Me.chkCustomerPresent)
        Me.CCPanel.Controls.Add(Me.CCCVV)
        Me.CCPanel.Controls.Add(Me.Label14)
        Me.CCPanel.Controls.Add(Me.CCAddress)
        Me.CCPanel.Controls.Add(Me.CCZip)
        Me.CCPanel.Controls.Add(Me.CCState)
        Me.CCPanel.Controls.Add(Me.CCCity)
        Me.CCPanel.Controls.Add(Me.CCLName)
        Me.CCPanel.Controls.Add(Me.CCFName)
        Me.CCPanel.Controls.Add(Me.CCExp)
        Me.CCPanel.Controls.Add(Me.CCNo)
        Me.CCPanel.Controls.Add(Me.Label13)
        Me.CCPanel.Controls.Add(Me.Label12)
        Me.CCPanel.Controls.Add(Me.Label11)
        Me.CCPanel.Controls.Add(Me.Label10)
        Me.CCPanel.Controls.Add(Me.Label9)
        Me.CCPanel.Controls.Add(Me.Label8)
        Me.CCPanel.Controls.Add(Me.Label7)
        Me.CCPanel.Controls.Add(Me.Label6)
        Me.CCPanel.Location = New System.Drawing.Point(16, 224)
        Me.CCPanel.Name = "CCPanel"
        Me.CCPanel.Size = New System.Drawing.Size(576, 160)
        Me.CCPanel.TabIndex = 13
        Me.CCPanel.TabStop = False
        '
        'CCCVV
        '
        Me.CCCVV.Location = New System.Drawing.Point(368, 32)
        Me.CCCVV.MaxLength = 4
        Me.CCCVV.Name = "CCCVV"
        Me.CCCVV.Size = New System.Drawing.Size(56, 23)
        Me.CCCVV.TabIndex = 11
        Me.CCCVV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(360, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(74, 17)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "CVV / CVC"
        '
        'CCAddress
        '
        Me.CCAddress.Location = New System.Drawing.Point(16, 128)
        Me.CCAddress.MaxLength = 35
        Me.CCAddress.Name = "CCAddress"
        Me.CCAddress.Size = New System.Drawing.Size(224, 23)
        Me.CCAddress.TabIndex = 14
        '
        'CCZip
        '
        Me.CCZip.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CCZip.Location = New System.Drawing.Point(464, 128)
        Me.CCZip.MaxLength = 10
        Me.CCZip.Name = "CCZip"
        Me.CCZip.Size = New System.Drawing.Size(96, 23)
        Me.CCZip.TabIndex = 17
        '
        'CCState
        '
        Me.CCState.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CCState.Location = New System.Drawing.Point(416, 128)
        Me.CCState.MaxLength = 3
        Me.CCState.Name = "CCState"
        Me.CCState.Size = New System.Drawing.Size(40, 23)
        Me.CCState.TabIndex = 16
        '
        'CCCity
        '
        Me.CCCity.Location = New System.Drawing.Point(248, 128)
        Me.CCCity.MaxLength = 20
        Me.CCCity.Name = "CCCity"
        Me.CCCity.Size = New System.Drawing.Size(160, 23)
        Me.CCCity.TabIndex = 15
        '
        'CCLName
        '
        Me.CCLName.Location = New System.Drawing.Point(248, 80)
        Me.CCLName.MaxLength = 35
        Me.CCLName.Name = "CCLName"
        Me.CCLName.Size = New System.Drawing.Size(248, 23)
        Me.CCLName.TabIndex = 13
        '
        'CCFName
        '
        Me.CCFName.Location = New System.Drawing.Point(16, 80)
        Me.CCFName.MaxLength = 20
        Me.CCFName.Name = "CCFName"
        Me.CCFName.Size = New System.Drawing.Size(224, 23)
        Me.CCFName.TabIndex = 12
        '
        'CCExp
        '
        Me.CCExp.Location = New System.Drawing.Point(272, 32)
        Me.CCExp.MaxLength = 4
        Me.CCExp.Name = "CCExp"
        Me.CCExp.Size = New System.Drawing.Size(56, 23)
        Me.CCExp.TabIndex = 10
        Me.CCExp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CCNo
        '
        Me.CCNo.Location = New System.Drawing.Point(16, 32)
        Me.CCNo.Name = "CCNo"
        Me.CCNo.Size = New System.Drawing.Size(224, 23)
        Me.CCNo.TabIndex = 9
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(464, 112)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(84, 17)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "Postal Code"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(416, 112)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(41, 17)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "State"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(248, 112)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(31, 17)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "City"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 112)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(140, 17)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Card Holder Address"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(248, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(76, 17)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Last Name"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(16, 64)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(156, 17)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Card Holder First Name"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(248, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 17)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Expiration Date"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(133, 17)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Credit Card Number"
        '
        'TAmt
        '
        Me.TAmt.Location = New System.Drawing.Point(656, 160)
        Me.TAmt.MaxLength = 11
        Me.TAmt.Name = "TAmt"
        Me.TAmt.Size = New System.Drawing.Size(100, 23)
        Me.TAmt.TabIndex = 9
        Me.TAmt.Text = "0.00"
        Me.TAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Processing
        '
        Me.Processing.BackColor = System.Drawing.SystemColors.Control
        Me.Processing.ForeColor = System.Drawing.Color.Green
        Me.Processing.Location = New System.Drawing.Point(384, 176)
        Me.Processing.Name = "Processing"
        Me.Processing.Size = New System.Drawing.Size(256, 24)
        Me.Processing.TabIndex = 14
        Me.Processing.Text = "Processing . . ."
        Me.Processing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Processing.Visible = False
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.Location = New System.Drawing.Point(592, 264)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 23)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = "Previous Balance"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Location = New System.Drawing.Point(592, 288)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(120, 23)
        Me.Label16.TabIndex = 16
        Me.Label16.Text = "Current Sale"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.Location = New System.Drawing.Point(592, 312)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(120, 23)
        Me.Label17.TabIndex = 17
        Me.Label17.Text = "New Balance"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBalance
        '
        Me.PBalance.BackColor = System.Drawing.SystemColors.Control
        Me.PBalance.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBalance.Location = New System.Drawing.Point(712, 264)
        Me.PBalance.Name = "PBalance"
        Me.PBalance.Size = New System.Drawing.Size(64, 23)
        Me.PBalance.TabIndex = 18
        Me.PBalance.Text = "0.00"
        Me.PBalance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CSale
        '
        Me.CSale.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CSale.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CSale.Location = New System.Drawing.Point(712, 288)
        Me.CSale.Name = "CSale"
        Me.CSale.Size = New System.Drawing.Size(64, 23)
        Me.CSale.TabIndex = 19
        Me.CSale.Text = "0.00"
        Me.CSale.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NBalance
        '
        Me.NBalance.BackColor = System.Drawing.SystemColors.Control
        Me.NBalance.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.NBalance.Location = New System.Drawing.Point(712, 312)
        Me.NBalance.Name = "NBalance"
        Me.NBalance.Size = New System.Drawing.Size(64, 23)
        Me.NBalance.TabIndex = 20
        Me.NBalance.Text = "0.00"
        Me.NBalance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PmtGrid
        '
        Me.PmtGrid.DataSource = Me.TransBindingSource
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.PmtGrid.DisplayLayout.Appearance = Appearance1
        Me.PmtGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn1.Width = 42
        UltraGridColumn2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance4.TextHAlignAsString = "Center"
        UltraGridColumn2.CellAppearance = Appearance4
        Appearance5.TextHAlignAsString = "Right"
        UltraGridColumn2.CellButtonAppearance = Appearance5
        UltraGridColumn2.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance6.TextHAlignAsString = "Center"
        UltraGridColumn2.Header.Appearance = Appearance6
        UltraGridColumn2.Header.Caption = "Tran.No."
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridColumn2.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn2.Width = 35
        UltraGridColumn3.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Hidden = True
        UltraGridColumn3.Width = 48
        UltraGridColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance7.TextHAlignAsString = "Right"
        UltraGridColumn4.CellAppearance = Appearance7
        UltraGridColumn4.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance8.TextHAlignAsString = "Center"
        UltraGridColumn4.Header.Appearance = Appearance8
        UltraGridColumn4.Header.Caption = "Date"
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn4.Width = 89
        UltraGridColumn5.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn5.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance9.TextHAlignAsString = "Center"
        UltraGridColumn5.Header.Appearance = Appearance9
        UltraGridColumn5.Header.Caption = "Description"
        UltraGridColumn5.Header.VisiblePosition = 6
        UltraGridColumn5.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn5.Width = 204
        UltraGridColumn6.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn6.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance10.TextHAlignAsString = "Center"
        UltraGridColumn6.Header.Appearance = Appearance10
        UltraGridColumn6.Header.VisiblePosition = 8
        UltraGridColumn6.Hidden = True
        UltraGridColumn6.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn6.Width = 20
        UltraGridColumn7.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn7.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance11.TextHAlignAsString = "Center"
        UltraGridColumn7.Header.Appearance = Appearance11
        UltraGridColumn7.Header.VisiblePosition = 5
        UltraGridColumn7.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn7.Width = 80
        UltraGridColumn8.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance12.TextHAlignAsString = "Right"
        UltraGridColumn8.CellAppearance = Appearance12
        UltraGridColumn8.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn8.Format = "#,##0.00"
        Appearance13.TextHAlignAsString = "Center"
        UltraGridColumn8.Header.Appearance = Appearance13
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn8.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn8.Width = 80
        UltraGridColumn9.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance14.TextHAlignAsString = "Right"
        UltraGridColumn9.CellAppearance = Appearance14
        UltraGridColumn9.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn9.Format = "#,##0.00"
        Appearance15.TextHAlignAsString = "Center"
        UltraGridColumn9.Header.Appearance = Appearance15
        UltraGridColumn9.Header.VisiblePosition = 9
        UltraGridColumn9.Hidden = True
        UltraGridColumn9.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn9.Width = 41
        UltraGridColumn10.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn10.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance16.TextHAlignAsString = "Center"
        UltraGridColumn10.Header.Appearance = Appearance16
        UltraGridColumn10.Header.VisiblePosition = 10
        UltraGridColumn10.Hidden = True
        UltraGridColumn10.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn10.Width = 14
        UltraGridColumn11.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn11.Header.VisiblePosition = 11
        UltraGridColumn11.Hidden = True
        UltraGridColumn11.Width = 67
        UltraGridColumn12.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn12.Header.VisiblePosition = 13
        UltraGridColumn12.Hidden = True
        UltraGridColumn12.Width = 67
        UltraGridColumn13.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn13.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance17.TextHAlignAsString = "Center"
        UltraGridColumn13.Header.Appearance = Appearance17
        UltraGridColumn13.Header.VisiblePosition = 16
        UltraGridColumn13.Hidden = True
        UltraGridColumn13.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn14.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn14.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance18.TextHAlignAsString = "Center"
        UltraGridColumn14.Header.Appearance = Appearance18
        UltraGridColumn14.Header.VisiblePosition = 12
        UltraGridColumn14.Hidden = True
        UltraGridColumn14.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn15.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn15.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance19.TextHAlignAsString = "Center"
        UltraGridColumn15.Header.Appearance = Appearance19
        UltraGridColumn15.Header.VisiblePosition = 14
        UltraGridColumn15.Hidden = True
        UltraGridColumn15.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn16.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn16.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance20.TextHAlignAsString = "Center"
        UltraGridColumn16.Header.Appearance = Appearance20
        UltraGridColumn16.Header.VisiblePosition = 17
        UltraGridColumn16.Hidden = True
        UltraGridColumn16.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn17.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn17.Header.VisiblePosition = 18
        UltraGridColumn17.Hidden = True
        UltraGridColumn17.Width = 67
        UltraGridColumn18.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn18.Header.VisiblePosition = 19
        UltraGridColumn18.Hidden = True
        UltraGridColumn18.Width = 67
        UltraGridColumn19.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn19.Header.VisiblePosition = 20
        UltraGridColumn19.Hidden = True
        UltraGridColumn19.Width = 67
        UltraGridColumn20.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn20.Header.VisiblePosition = 21
        UltraGridColumn20.Hidden = True
        UltraGridColumn20.Width = 38
        UltraGridColumn21.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance21.TextHAlignAsString = "Right"
        UltraGridColumn21.CellAppearance = Appearance21
        UltraGridColumn21.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance22.TextHAlignAsString = "Center"
        UltraGridColumn21.Header.Appearance = Appearance22
        UltraGridColumn21.Header.VisiblePosition = 15
        UltraGridColumn21.Hidden = True
        UltraGridColumn21.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn21.Width = 60
        UltraGridColumn22.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance23.TextHAlignAsString = "Center"
        UltraGridColumn22.CellAppearance = Appearance23
        Appearance24.TextHAlignAsString = "Center"
        UltraGridColumn22.Header.Appearance = Appearance24
        UltraGridColumn22.Header.Caption = "Type"
        UltraGridColumn22.Header.VisiblePosition = 4
        UltraGridColumn22.Width = 80
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22})
        UltraGridBand1.MaxRows = 6
        UltraGridBand1.SummaryFooterCaption = ""
        Me.PmtGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.PmtGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.PmtGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.PmtGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance25.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance25.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance25.BackGradientStyle = Infragistics.Win.GradientStyle.ForwardDiagonal
        Appearance25.BorderColor = System.Drawing.SystemColors.Window
        Me.PmtGrid.DisplayLayout.GroupByBox.Appearance = Appearance25
        Appearance26.ForeColor = System.Drawing.SystemColors.GrayText
        Me.PmtGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance26
        Me.PmtGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.PmtGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance27.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance27.BackColor2 = System.Drawing.SystemColors.Control
        Appearance27.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance27.ForeColor = System.Drawing.SystemColors.GrayText
        Me.PmtGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance27
        Me.PmtGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.PmtGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance28.BackColor = System.Drawing.SystemColors.Window
        Appearance28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PmtGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance28
        Appearance29.BackColor = System.Drawing.SystemColors.Highlight
        Appearance29.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.PmtGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance29
        Me.PmtGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.PmtGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.PmtGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.PmtGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance30.BackColor = System.Drawing.SystemColors.Window
        Me.PmtGrid.DisplayLayout.Override.CardAreaAppearance = Appearance30
        Appearance31.BorderColor = System.Drawing.Color.Silver
        Appearance31.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.PmtGrid.DisplayLayout.Override.CellAppearance = Appearance31
        Me.PmtGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.PmtGrid.DisplayLayout.Override.CellPadding = 0
        Appearance32.BackColor = System.Drawing.SystemColors.Control
        Appearance32.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance32.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance32.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance32.BorderColor = System.Drawing.SystemColors.Window
        Me.PmtGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance32
        Appearance33.TextHAlignAsString = "Left"
        Me.PmtGrid.DisplayLayout.Override.HeaderAppearance = Appearance33
        Me.PmtGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.PmtGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance34.BackColor = System.Drawing.SystemColors.Window
        Appearance34.BorderColor = System.Drawing.Color.Silver
        Me.PmtGrid.DisplayLayout.Override.RowAppearance = Appearance34
        Me.PmtGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance35.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PmtGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance35
        Me.PmtGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.PmtGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.PmtGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.PmtGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.PmtGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PmtGrid.Location = New System.Drawing.Point(112, 0)
        Me.PmtGrid.Name = "PmtGrid"
        Me.PmtGrid.Size = New System.Drawing.Size(552, 112)
        Me.PmtGrid.TabIndex = 21
        Me.PmtGrid.TabStop = False
        Me.PmtGrid.Text = "POS Invoice Payments"
        '
        'TransBindingSource
        '
        Me.TransBindingSource.DataMember = "Trans"
        Me.TransBindingSource.DataSource = Me.DB_Trans
        '
        'DB_Trans
        '
        Me.DB_Trans.DataSetName = "DB_Trans"
        Me.DB_Trans.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblPaymentTooSmall
        '
        Me.lblPaymentTooSmall.BackColor = System.Drawing.SystemColors.Control
        Me.lblPaymentTooSmall.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPaymentTooSmall.ForeColor = System.Drawing.Color.Red
        Me.lblPaymentTooSmall.Location = New System.Drawing.Point(176, 112)
        Me.lblPaymentTooSmall.Name = "lblPaymentTooSmall"
        Me.lblPaymentTooSmall.Size = New System.Drawing.Size(424, 23)
        Me.lblPaymentTooSmall.TabIndex = 22
        Me.lblPaymentTooSmall.Text = "Total payments for this POS invoice must be at least $100000.00" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblPaymentTooSmall.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPaymentTooSmall.Visible = False
        '
        'TransTableAdapter
        '
        Me.TransTableAdapter.ClearBeforeFill = True
        '
        'chkCustomerPresent
        '
        Me.chkCustomerPresent.AutoSize = True
        Me.chkCustomerPresent.Location = New System.Drawing.Point(432, 48)
        Me.chkCustomerPresent.Name = "chkCustomerPresent"
        Me.chkCustomerPresent.Size = New System.Drawing.Size(140, 21)
        Me.chkCustomerPresent.TabIndex = 18
        Me.chkCustomerPresent.TabStop = False
        Me.chkCustomerPresent.Text = "Customer Present"
        Me.chkCustomerPresent.UseVisualStyleBackColor = True
        '
        'POSPayment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(784, 385)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblPaymentTooSmall)
        Me.Controls.Add(Me.PmtGrid)
        Me.Controls.Add(Me.NBalance)
        Me.Controls.Add(Me.CSale)
        Me.Controls.Add(Me.PBalance)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Processing)
        Me.Controls.Add(Me.TAmt)
        Me.Controls.Add(Me.btnEnter)
        Me.Controls.Add(Me.btnUseCard)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PmtTypeList)
        Me.Controls.Add(Me.ChkNo)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TDesc)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TDate)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.CCPanel)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "POSPayment"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Enter POS Payment"
        Me.CCPanel.ResumeLayout(False)
        Me.CCPanel.PerformLayout()
        CType(Me.PmtGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_Trans, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnEnter As System.Windows.Forms.Button
    Friend WithEvents TDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TDesc As System.Windows.Forms.TextBox
    Friend WithEvents btnUseCard As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PmtTypeList As System.Windows.Forms.ComboBox
    Friend WithEvents ChkNo As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CCPanel As System.Windows.Forms.GroupBox
    Friend WithEvents CCZip As System.Windows.Forms.TextBox
    Friend WithEvents CCState As System.Windows.Forms.TextBox
    Friend WithEvents CCCity As System.Windows.Forms.TextBox
    Friend WithEvents CCAddress As System.Windows.Forms.TextBox
    Friend WithEvents CCLName As System.Windows.Forms.TextBox
    Friend WithEvents CCFName As System.Windows.Forms.TextBox
    Friend WithEvents CCExp As System.Windows.Forms.TextBox
    Friend WithEvents CCNo As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TAmt As System.Windows.Forms.TextBox
    Friend WithEvents Processing As System.Windows.Forms.Label
    Friend WithEvents CCCVV As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PBalance As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents NBalance As System.Windows.Forms.Label
    Friend WithEvents CSale As System.Windows.Forms.Label
    Friend WithEvents PmtGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents DB_Trans As SolsaDex.DB_Trans
    Friend WithEvents TransBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TransTableAdapter As SolsaDex.DB_TransTableAdapters.TransTableAdapter
    Friend WithEvents lblPaymentTooSmall As System.Windows.Forms.Label
    Friend WithEvents chkCustomerPresent As System.Windows.Forms.CheckBox
End Class
