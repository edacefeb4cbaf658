<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QBTransfer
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
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand8 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("GLHist", -1)
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FromDate")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ToDate")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TransDate")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(QBTransfer))
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.btnPostTransactions = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.EDate = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LastTransfer = New System.Windows.Forms.Label()
        Me.GLHistGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.GLHistBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_GLLink = New SolsaDex.DB_GLLink()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.RecCount = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblAccountsNo = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Processing = New System.Windows.Forms.Label()
        Me.AccountingProgram = New System.Windows.Forms.Label()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.SDate = New System.Windows.Forms.DateTimePicker()
        Me.AccountingPath = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Step4 = New System.Windows.Forms.Label()
        Me.Step3 = New System.Windows.Forms.Label()
        Me.Step2 = New System.Windows.Forms.Label()
        Me.Step1 = New System.Windows.Forms.Label()
        Me.btnBrowse = New System.Windows.Forms.Button()
        Me.OpenTransferFile = New System.Windows.Forms.OpenFileDialog()
        Me.GLHistTableAdapter = New SolsaDex.DB_GLLinkTableAdapters.GLHistTableAdapter()
        Me.TransBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransTableAdapter = New SolsaDex.DB_GLLinkTableAdapters.TransTableAdapter()
        Me.TransPairBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransPairTableAdapter = New SolsaDex.DB_GLLinkTableAdapters.TransPairTableAdapter()
        Me.PInvHdrBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PInvHdrTableAdapter = New SolsaDex.DB_GLLinkTableAdapters.PInvHdrTableAdapter()
        Me.PInvLinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PInvLinesTableAdapter = New SolsaDex.DB_GLLinkTableAdapters.PInvLinesTableAdapter()
        Me.DBaseINDataSet = New SolsaDex.DBaseINDataSet()
        Me.InvDepartmentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvDepartmentTableAdapter = New SolsaDex.DBaseINDataSetTableAdapters.InvDepartmentTableAdapter()
        CType(Me.GLHistGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GLHistBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_GLLink, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.TransBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransPairBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PInvHdrBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PInvLinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBaseINDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvDepartmentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = 442.0R
        Me.ReSize1.InitialHostContainerWidth = 624.0R
        Me.ReSize1.Tag = Nothing
        '
        'btnPostTransactions
        '
        Me.btnPostTransactions.AutoSize = True
        Me.btnPostTransactions.Enabled = False
        Me.btnPostTransactions.Location = New System.Drawing.Point(472, 312)
        Me.btnPostTransactions.Name = "btnPostTransactions"
        Me.btnPostTransactions.Size = New System.Drawing.Size(136, 27)
        Me.btnPostTransactions.TabIndex = 16
        Me.btnPostTransactions.Text = "Post Transactions"
        Me.btnPostTransactions.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.AutoSize = True
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(512, 408)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 27)
        Me.btnCancel.TabIndex = 19
        Me.btnCancel.Text = "Main Menu"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'EDate
        '
        Me.EDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EDate.Location = New System.Drawing.Point(432, 112)
        Me.EDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.EDate.Name = "EDate"
        Me.EDate.Size = New System.Drawing.Size(104, 23)
        Me.EDate.TabIndex = 8
        Me.EDate.Value = New Date(2011, 1, 1, 0, 0, 0, 0)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(256, 24)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Transfer Payments and Income From"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LastTransfer
        '
        Me.LastTransfer.BackColor = System.Drawing.Color.LightYellow
        Me.LastTransfer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LastTransfer.Location = New System.Drawing.Point(8, 136)
        Me.LastTransfer.Name = "LastTransfer"
        Me.LastTransfer.Size = New System.Drawing.Size(352, 24)
        Me.LastTransfer.TabIndex = 9
        Me.LastTransfer.Text = "Last Transfer was: dd/mm/yyyy"
        Me.LastTransfer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GLHistGrid
        '
        Me.GLHistGrid.DataSource = Me.GLHistBindingSource
        Appearance16.BackColor = System.Drawing.SystemColors.Window
        Appearance16.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.GLHistGrid.DisplayLayout.Appearance = Appearance16
        Me.GLHistGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn12.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance1.TextHAlignAsString = "Right"
        UltraGridColumn12.CellAppearance = Appearance1
        Appearance12.TextHAlignAsString = "Center"
        UltraGridColumn12.Header.Appearance = Appearance12
        UltraGridColumn12.Header.Caption = "From Date"
        UltraGridColumn12.Header.VisiblePosition = 0
        UltraGridColumn12.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
        UltraGridColumn12.Width = 89
        UltraGridColumn13.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance2.TextHAlignAsString = "Right"
        UltraGridColumn13.CellAppearance = Appearance2
        Appearance13.TextHAlignAsString = "Center"
        UltraGridColumn13.Header.Appearance = Appearance13
        UltraGridColumn13.Header.Caption = "To Date"
        UltraGridColumn13.Header.VisiblePosition = 1
        UltraGridColumn13.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
        UltraGridColumn13.Width = 90
        UltraGridColumn14.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance3.TextHAlignAsString = "Right"
        UltraGridColumn14.CellAppearance = Appearance3
        Appearance14.TextHAlignAsString = "Center"
        UltraGridColumn14.Header.Appearance = Appearance14
        UltraGridColumn14.Header.Caption = "Transfer Date"
        UltraGridColumn14.Header.VisiblePosition = 2
        UltraGridColumn14.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
        UltraGridColumn14.Width = 102
        UltraGridBand8.Columns.AddRange(New Object() {UltraGridColumn12, UltraGridColumn13, UltraGridColumn14})
        Me.GLHistGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand8)
        Me.GLHistGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GLHistGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.GLHistGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance4.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance4.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.BorderColor = System.Drawing.SystemColors.Window
        Me.GLHistGrid.DisplayLayout.GroupByBox.Appearance = Appearance4
        Appearance5.ForeColor = System.Drawing.SystemColors.GrayText
        Me.GLHistGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance5
        Me.GLHistGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GLHistGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance6.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance6.BackColor2 = System.Drawing.SystemColors.Control
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance6.ForeColor = System.Drawing.SystemColors.GrayText
        Me.GLHistGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance6
        Me.GLHistGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.GLHistGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance7.BackColor = System.Drawing.SystemColors.Window
        Appearance7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GLHistGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.SystemColors.Highlight
        Appearance8.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.GLHistGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance8
        Me.GLHistGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.GLHistGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.GLHistGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.GLHistGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance9.BackColor = System.Drawing.SystemColors.Window
        Me.GLHistGrid.DisplayLayout.Override.CardAreaAppearance = Appearance9
        Appearance10.BorderColor = System.Drawing.Color.Silver
        Appearance10.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.GLHistGrid.DisplayLayout.Override.CellAppearance = Appearance10
        Me.GLHistGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.GLHistGrid.DisplayLayout.Override.CellPadding = 0
        Appearance11.BackColor = System.Drawing.SystemColors.Control
        Appearance11.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance11.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance11.BorderColor = System.Drawing.SystemColors.Window
        Me.GLHistGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance11
        Appearance15.TextHAlignAsString = "Left"
        Me.GLHistGrid.DisplayLayout.Override.HeaderAppearance = Appearance15
        Me.GLHistGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.GLHistGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance17.BackColor = System.Drawing.SystemColors.Window
        Appearance17.BorderColor = System.Drawing.Color.Silver
        Me.GLHistGrid.DisplayLayout.Override.RowAppearance = Appearance17
        Me.GLHistGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance18.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GLHistGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance18
        Me.GLHistGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Horizontal
        Me.GLHistGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GLHistGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GLHistGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.GLHistGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GLHistGrid.Location = New System.Drawing.Point(8, 256)
        Me.GLHistGrid.Name = "GLHistGrid"
        Me.GLHistGrid.Size = New System.Drawing.Size(300, 176)
        Me.GLHistGrid.TabIndex = 13
        Me.GLHistGrid.TabStop = False
        Me.GLHistGrid.Text = "Prior Transfers"
        '
        'GLHistBindingSource
        '
        Me.GLHistBindingSource.DataMember = "GLHist"
        Me.GLHistBindingSource.DataSource = Me.DB_GLLink
        '
        'DB_GLLink
        '
        Me.DB_GLLink.DataSetName = "DB_GLLink"
        Me.DB_GLLink.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(472, 344)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(136, 27)
        Me.ProgressBar1.TabIndex = 17
        '
        'RecCount
        '
        Me.RecCount.Location = New System.Drawing.Point(440, 256)
        Me.RecCount.MaxLength = 4
        Me.RecCount.Name = "RecCount"
        Me.RecCount.ReadOnly = True
        Me.RecCount.Size = New System.Drawing.Size(56, 23)
        Me.RecCount.TabIndex = 12
        Me.RecCount.TabStop = False
        Me.RecCount.Text = "0"
        Me.RecCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(184, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Accounting Program Name"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(368, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 23)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Through"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAccountsNo
        '
        Me.lblAccountsNo.Location = New System.Drawing.Point(304, 256)
        Me.lblAccountsNo.Name = "lblAccountsNo"
        Me.lblAccountsNo.Size = New System.Drawing.Size(136, 23)
        Me.lblAccountsNo.TabIndex = 11
        Me.lblAccountsNo.Text = " Records Processed"
        Me.lblAccountsNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(232, 24)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Accounting Program Transfer File"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Processing
        '
        Me.Processing.BackColor = System.Drawing.Color.LightYellow
        Me.Processing.ForeColor = System.Drawing.Color.DarkGreen
        Me.Processing.Location = New System.Drawing.Point(472, 376)
        Me.Processing.Name = "Processing"
        Me.Processing.Size = New System.Drawing.Size(136, 27)
        Me.Processing.TabIndex = 18
        Me.Processing.Text = "Processing . . ."
        Me.Processing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Processing.Visible = False
        '
        'AccountingProgram
        '
        Me.AccountingProgram.BackColor = System.Drawing.Color.LightYellow
        Me.AccountingProgram.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AccountingProgram.Location = New System.Drawing.Point(192, 8)
        Me.AccountingProgram.Name = "AccountingProgram"
        Me.AccountingProgram.Size = New System.Drawing.Size(336, 24)
        Me.AccountingProgram.TabIndex = 1
        Me.AccountingProgram.Text = "QuickBooks"
        Me.AccountingProgram.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnPrint
        '
        Me.btnPrint.AutoSize = True
        Me.btnPrint.Location = New System.Drawing.Point(472, 280)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(136, 27)
        Me.btnPrint.TabIndex = 15
        Me.btnPrint.Text = "Print Register"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'SDate
        '
        Me.SDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.SDate.Location = New System.Drawing.Point(264, 112)
        Me.SDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.SDate.Name = "SDate"
        Me.SDate.Size = New System.Drawing.Size(104, 23)
        Me.SDate.TabIndex = 6
        Me.SDate.Value = New Date(2011, 1, 1, 0, 0, 0, 0)
        '
        'AccountingPath
        '
        Me.AccountingPath.BackColor = System.Drawing.Color.LightYellow
        Me.AccountingPath.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AccountingPath.Location = New System.Drawing.Point(8, 56)
        Me.AccountingPath.Name = "AccountingPath"
        Me.AccountingPath.Size = New System.Drawing.Size(528, 48)
        Me.AccountingPath.TabIndex = 4
        Me.AccountingPath.Text = "Accounting Path"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Step4)
        Me.Panel1.Controls.Add(Me.Step3)
        Me.Panel1.Controls.Add(Me.Step2)
        Me.Panel1.Controls.Add(Me.Step1)
        Me.Panel1.Location = New System.Drawing.Point(8, 160)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(488, 100)
        Me.Panel1.TabIndex = 10
        '
        'Step4
        '
        Me.Step4.BackColor = System.Drawing.Color.White
        Me.Step4.ForeColor = System.Drawing.Color.Red
        Me.Step4.Location = New System.Drawing.Point(8, 72)
        Me.Step4.Name = "Step4"
        Me.Step4.Size = New System.Drawing.Size(472, 23)
        Me.Step4.TabIndex = 3
        Me.Step4.Text = "4) The Transfer File is complete.  Please import it into QuickBooks."
        Me.Step4.Visible = False
        '
        'Step3
        '
        Me.Step3.BackColor = System.Drawing.Color.White
        Me.Step3.ForeColor = System.Drawing.Color.Red
        Me.Step3.Location = New System.Drawing.Point(8, 48)
        Me.Step3.Name = "Step3"
        Me.Step3.Size = New System.Drawing.Size(472, 23)
        Me.Step3.TabIndex = 2
        Me.Step3.Text = "3) Payments and Charges have been marked as posted."
        Me.Step3.Visible = False
        '
        'Step2
        '
        Me.Step2.BackColor = System.Drawing.Color.White
        Me.Step2.ForeColor = System.Drawing.Color.Red
        Me.Step2.Location = New System.Drawing.Point(8, 24)
        Me.Step2.Name = "Step2"
        Me.Step2.Size = New System.Drawing.Size(472, 23)
        Me.Step2.TabIndex = 1
        Me.Step2.Text = "2) Click on ""Post Transactions"" to create the Transfer File.."
        Me.Step2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Step2.Visible = False
        '
        'Step1
        '
        Me.Step1.BackColor = System.Drawing.Color.White
        Me.Step1.ForeColor = System.Drawing.Color.Red
        Me.Step1.Location = New System.Drawing.Point(8, 0)
        Me.Step1.Name = "Step1"
        Me.Step1.Size = New System.Drawing.Size(472, 23)
        Me.Step1.TabIndex = 0
        Me.Step1.Text = "1) Click on ""Print Register"" to print the Cash Transfer Register."
        Me.Step1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnBrowse
        '
        Me.btnBrowse.Location = New System.Drawing.Point(240, 32)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(88, 24)
        Me.btnBrowse.TabIndex = 3
        Me.btnBrowse.Text = "Browse"
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'OpenTransferFile
        '
        Me.OpenTransferFile.FileName = "OpenTransferFile"
        '
        'GLHistTableAdapter
        '
        Me.GLHistTableAdapter.ClearBeforeFill = True
        '
        'TransBindingSource
        '
        Me.TransBindingSource.DataMember = "Trans"
        Me.TransBindingSource.DataSource = Me.DB_GLLink
        '
        'TransTableAdapter
        '
        Me.TransTableAdapter.ClearBeforeFill = True
        '
        'TransPairBindingSource
        '
        Me.TransPairBindingSource.DataMember = "TransPair"
        Me.TransPairBindingSource.DataSource = Me.DB_GLLink
        '
        'TransPairTableAdapter
        '
        Me.TransPairTableAdapter.ClearBeforeFill = True
        '
        'PInvHdrBindingSource
        '
        Me.PInvHdrBindingSource.DataMember = "PInvHdr"
        Me.PInvHdrBindingSource.DataSource = Me.DB_GLLink
        '
        'PInvHdrTableAdapter
        '
        Me.PInvHdrTableAdapter.ClearBeforeFill = True
        '
        'PInvLinesBindingSource
        '
        Me.PInvLinesBindingSource.DataMember = "PInvLines"
        Me.PInvLinesBindingSource.DataSource = Me.DB_GLLink
        '
        'PInvLinesTableAdapter
        '
        Me.PInvLinesTableAdapter.ClearBeforeFill = True
        '
        'DBaseINDataSet
        '
        Me.DBaseINDataSet.DataSetName = "DBaseINDataSet"
        Me.DBaseINDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InvDepartmentBindingSource
        '
        Me.InvDepartmentBindingSource.DataMember = "InvDepartment"
        Me.InvDepartmentBindingSource.DataSource = Me.DBaseINDataSet
        '
        'InvDepartmentTableAdapter
        '
        Me.InvDepartmentTableAdapter.ClearBeforeFill = True
        '
        'QBTransfer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 442)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.AccountingPath)
        Me.Controls.Add(Me.GLHistGrid)
        Me.Controls.Add(Me.SDate)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.RecCount)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AccountingProgram)
        Me.Controls.Add(Me.Processing)
        Me.Controls.Add(Me.btnPostTransactions)
        Me.Controls.Add(Me.lblAccountsNo)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LastTransfer)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.EDate)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "QBTransfer"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "QuickBooks Transfer"
        CType(Me.GLHistGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GLHistBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_GLLink, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.TransBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransPairBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PInvHdrBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PInvLinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBaseINDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvDepartmentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnPostTransactions As System.Windows.Forms.Button
    Friend WithEvents EDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents LastTransfer As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RecCount As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblAccountsNo As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Processing As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents AccountingProgram As System.Windows.Forms.Label
    Friend WithEvents GLHistGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents SDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Step2 As System.Windows.Forms.Label
    Friend WithEvents Step1 As System.Windows.Forms.Label
    Friend WithEvents AccountingPath As System.Windows.Forms.Label
    Friend WithEvents Step3 As System.Windows.Forms.Label
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents OpenTransferFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Step4 As System.Windows.Forms.Label
    Friend WithEvents DB_GLLink As SolsaDex.DB_GLLink
    Friend WithEvents GLHistBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GLHistTableAdapter As SolsaDex.DB_GLLinkTableAdapters.GLHistTableAdapter
    Friend WithEvents TransBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TransTableAdapter As SolsaDex.DB_GLLinkTableAdapters.TransTableAdapter
    Friend WithEvents TransPairBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TransPairTableAdapter As SolsaDex.DB_GLLinkTableAdapters.TransPairTableAdapter
    Friend WithEvents PInvHdrBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PInvHdrTableAdapter As SolsaDex.DB_GLLinkTableAdapters.PInvHdrTableAdapter
    Friend WithEvents PInvLinesTableAdapter As SolsaDex.DB_GLLinkTableAdapters.PInvLinesTableAdapter
    Friend WithEvents PInvLinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DBaseINDataSet As SolsaDex.DBaseINDataSet
    Friend WithEvents InvDepartmentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvDepartmentTableAdapter As SolsaDex.DBaseINDataSetTableAdapters.InvDepartmentTableAdapter
End Class
