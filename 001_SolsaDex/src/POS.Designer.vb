<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class POS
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
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("PInvLines", -1)
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("InvoiceID")
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AcctID")
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("InvLineNo")
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("InvID")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ProdCode")
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Description")
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Qty")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Amount")
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn55 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cost")
        Dim UltraGridColumn56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tax")
        Dim UltraGridColumn57 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Department")
        Dim UltraGridColumn58 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ST1")
        Dim UltraGridColumn59 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ST2")
        Dim UltraGridColumn60 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Status")
        Dim UltraGridColumn61 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SchID")
        Dim UltraGridColumn62 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("STax", 0)
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn63 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Return", 1)
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn64 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delete", 2)
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1_5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1_6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1_1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1_2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1_3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1_4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(POS))
        Me.btnMainMenu = New System.Windows.Forms.Button()
        Me.POSMenu = New System.Windows.Forms.MenuStrip()
        Me.SalesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CancelSaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RePrintInvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteInvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnFindCustomer = New System.Windows.Forms.Button()
        Me.CustomerName = New System.Windows.Forms.Label()
        Me.chkTaxExempt = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AcctBalance = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.InvoiceNo = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.InvoiceDate = New System.Windows.Forms.DateTimePicker()
        Me.InvoiceGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.PInvLinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_POS = New SolsaDex.DB_POS()
        Me.btnProductLookup = New System.Windows.Forms.Button()
        Me.btnEnterPayment = New System.Windows.Forms.Button()
        Me.btnOnAccount = New System.Windows.Forms.Button()
        Me.btnCancelSale = New System.Windows.Forms.Button()
        Me.btnDeleteInvoice = New System.Windows.Forms.Button()
        Me.btnPrintInvoice = New System.Windows.Forms.Button()
        Me.chkDiscount = New System.Windows.Forms.CheckBox()
        Me.invSubTotal = New System.Windows.Forms.Label()
        Me.InvSalesTax = New System.Windows.Forms.Label()
        Me.invTotalSale = New System.Windows.Forms.Label()
        Me.InvPayment = New System.Windows.Forms.Label()
        Me.InvChange = New System.Windows.Forms.Label()
        Me.lblSubTotal = New System.Windows.Forms.Label()
        Me.lblSalesTax = New System.Windows.Forms.Label()
        Me.lblTotalSale = New System.Windows.Forms.Label()
        Me.lblPayment = New System.Windows.Forms.Label()
        Me.lblChange = New System.Windows.Forms.Label()
        Me.pDialog = New System.Windows.Forms.PrintDialog()
        Me.PConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PConfigTableAdapter = New SolsaDex.DB_POSTableAdapters.PConfigTableAdapter()
        Me.PInvHdrBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PInvHdrTableAdapter = New SolsaDex.DB_POSTableAdapters.PInvHdrTableAdapter()
        Me.PInvLinesTableAdapter = New SolsaDex.DB_POSTableAdapters.PInvLinesTableAdapter()
        Me.DB_Account = New SolsaDex.DB_Account()
        Me.AccountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccountTableAdapter = New SolsaDex.DB_AccountTableAdapters.AccountTableAdapter()
        Me.ProdCode = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.DiscountFrame = New System.Windows.Forms.GroupBox()
        Me.DiscAmt = New System.Windows.Forms.TextBox()
        Me.DiscPercent = New System.Windows.Forms.RadioButton()
        Me.DiscAmount = New System.Windows.Forms.RadioButton()
        Me.POSMenu.SuspendLayout()
        CType(Me.InvoiceGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PInvLinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_POS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PInvHdrBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_Account, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DiscountFrame.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnMainMenu
        '
        Me.btnMainMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnMainMenu.Location = New System.Drawing.Point(688, 528)
        Me.btnMainMenu.Margin = New System.Windows.Forms.Padding(4)
        Me.btnMainMenu.Name = "btnMainMenu"
        Me.btnMainMenu.Size = New System.Drawing.Size(88, 24)
        Me.btnMainMenu.TabIndex = 29
        Me.btnMainMenu.Text = "Main Menu"
        Me.btnMainMenu.UseVisualStyleBackColor = False
        '
        'POSMenu
        '
        Me.POSMenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POSMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalesToolStripMenuItem, Me.CloseoutToolStripMenuItem, Me.ReportsToolStripMenuItem, Me.SetupToolStripMenuItem})
        Me.POSMenu.Location = New System.Drawing.Point(0, 0)
        Me.POSMenu.Name = "POSMenu"
        Me.POSMenu.Size = New System.Drawing.Size(784, 24)
        Me.POSMenu.TabIndex = 0
        Me.POSMenu.Text = "POSMenu"
        '
        'SalesToolStripMenuItem
        '
        Me.SalesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CancelSaleToolStripMenuItem, Me.RePrintInvoiceToolStripMenuItem, Me.DeleteInvoiceToolStripMenuItem})
        Me.SalesToolStripMenuItem.Name = "SalesToolStripMenuItem"
        Me.SalesToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.SalesToolStripMenuItem.Text = "Sales"
        '
        'CancelSaleToolStripMenuItem
        '
        Me.CancelSaleToolStripMenuItem.Name = "CancelSaleToolStripMenuItem"
        Me.CancelSaleToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.CancelSaleToolStripMenuItem.Text = "Cancel Sale"
        '
        'RePrintInvoiceToolStripMenuItem
        '
        Me.RePrintInvoiceToolStripMenuItem.Name = "RePrintInvoiceToolStripMenuItem"
        Me.RePrintInvoiceToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.RePrintInvoiceToolStripMenuItem.Text = "RePrint Invoice"
        '
        'DeleteInvoiceToolStripMenuItem
        '
        Me.DeleteInvoiceToolStripMenuItem.Name = "DeleteInvoiceToolStripMenuItem"
        Me.DeleteInvoiceToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.DeleteInvoiceToolStripMenuItem.Text = "Delete Invoice"
        '
        'CloseoutToolStripMenuItem
        '
        Me.CloseoutToolStripMenuItem.Name = "CloseoutToolStripMenuItem"
        Me.CloseoutToolStripMenuItem.Size = New System.Drawing.Size(73, 20)
        Me.CloseoutToolStripMenuItem.Text = "Closeout"
        '
        'ReportsToolStripMenuItem
        '
        Me.ReportsToolStripMenuItem.Name = "ReportsToolStripMenuItem"
        Me.ReportsToolStripMenuItem.Size = New System.Drawing.Size(68, 20)
        Me.ReportsToolStripMenuItem.Text = "Reports"
        '
        'SetupToolStripMenuItem
        '
        Me.SetupToolStripMenuItem.Name = "SetupToolStripMenuItem"
        Me.SetupToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.SetupToolStripMenuItem.Text = "Setup"
        '
        'btnFindCustomer
        '
        Me.btnFindCustomer.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnFindCustomer.Location = New System.Drawing.Point(0, 24)
        Me.btnFindCustomer.Name = "btnFindCustomer"
        Me.btnFindCustomer.Size = New System.Drawing.Size(88, 48)
        Me.btnFindCustomer.TabIndex = 1
        Me.btnFindCustomer.Text = "Customer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lookup"
        Me.btnFindCustomer.UseVisualStyleBackColor = False
        '
        'CustomerName
        '
        Me.CustomerName.BackColor = System.Drawing.SystemColors.Window
        Me.CustomerName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CustomerName.Location = New System.Drawing.Point(88, 32)
        Me.CustomerName.Name = "CustomerName"
        Me.CustomerName.Size = New System.Drawing.Size(168, 24)
        Me.CustomerName.TabIndex = 2
        Me.CustomerName.Text = "CustomerName"
        Me.CustomerName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkTaxExempt
        '
        Me.chkTaxExempt.Location = New System.Drawing.Point(264, 24)
        Me.chkTaxExempt.Name = "chkTaxExempt"
        Me.chkTaxExempt.Size = New System.Drawing.Size(80, 40)
        Me.chkTaxExempt.TabIndex = 3
        Me.chkTaxExempt.Text = "Tax Exempt"
        Me.chkTaxExempt.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(352, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 24)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Balance"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AcctBalance
        '
        Me.AcctBalance.BackColor = System.Drawing.SystemColors.Window
        Me.AcctBalance.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AcctBalance.Location = New System.Drawing.Point(416, 32)
        Me.AcctBalance.Name = "AcctBalance"
        Me.AcctBalance.Size = New System.Drawing.Size(72, 24)
        Me.AcctBalance.TabIndex = 5
        Me.AcctBalance.Text = "1000.00"
        Me.AcctBalance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(488, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 24)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Invoice No."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InvoiceNo
        '
        Me.InvoiceNo.BackColor = System.Drawing.SystemColors.Window
        Me.InvoiceNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InvoiceNo.Location = New System.Drawing.Point(568, 32)
        Me.InvoiceNo.Name = "InvoiceNo"
        Me.InvoiceNo.Size = New System.Drawing.Size(64, 24)
        Me.InvoiceNo.TabIndex = 7
        Me.InvoiceNo.Text = "000001"
        Me.InvoiceNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(640, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 24)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Date"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InvoiceDate
        '
        Me.InvoiceDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.InvoiceDate.Location = New System.Drawing.Point(680, 32)
        Me.InvoiceDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.InvoiceDate.Name = "InvoiceDate"
        Me.InvoiceDate.Size = New System.Drawing.Size(96, 23)
        Me.InvoiceDate.TabIndex = 9
        '
        'InvoiceGrid
        '
        Me.InvoiceGrid.DataSource = Me.PInvLinesBindingSource
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.InvoiceGrid.DisplayLayout.Appearance = Appearance1
        Me.InvoiceGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand1.AddButtonCaption = "InvLines"
        UltraGridColumn46.Header.VisiblePosition = 0
        UltraGridColumn46.Hidden = True
        UltraGridColumn47.Header.VisiblePosition = 3
        UltraGridColumn47.Hidden = True
        UltraGridColumn48.Header.VisiblePosition = 5
        UltraGridColumn48.Hidden = True
        UltraGridColumn49.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn49.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn49.Header.VisiblePosition = 2
        UltraGridColumn49.Hidden = True
        UltraGridColumn49.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn50.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn50.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn50.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn50.Header.Caption = "Product ID"
        UltraGridColumn50.Header.VisiblePosition = 4
        UltraGridColumn50.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn50.Width = 106
        UltraGridColumn51.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn51.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn51.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn51.Header.VisiblePosition = 6
        UltraGridColumn51.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn51.Width = 261
        UltraGridColumn52.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        Appearance11.TextHAlignAsString = "Right"
        UltraGridColumn52.CellAppearance = Appearance11
        UltraGridColumn52.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        UltraGridColumn52.Format = "##0"
        Appearance12.TextHAlignAsString = "Center"
        UltraGridColumn52.Header.Appearance = Appearance12
        UltraGridColumn52.Header.VisiblePosition = 7
        UltraGridColumn52.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn52.Width = 45
        UltraGridColumn53.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        Appearance13.TextHAlignAsString = "Right"
        UltraGridColumn53.CellAppearance = Appearance13
        UltraGridColumn53.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        UltraGridColumn53.Format = "#,##0.00"
        Appearance14.TextHAlignAsString = "Center"
        UltraGridColumn53.Header.Appearance = Appearance14
        UltraGridColumn53.Header.VisiblePosition = 8
        UltraGridColumn53.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn53.Width = 77
        UltraGridColumn54.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn54.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance15.TextHAlignAsString = "Right"
        UltraGridColumn54.CellAppearance = Appearance15
        UltraGridColumn54.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn54.Format = "#,##0.00"
        Appearance16.TextHAlignAsString = "Center"
        UltraGridColumn54.Header.Appearance = Appearance16
        UltraGridColumn54.Header.VisiblePosition = 9
        UltraGridColumn54.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn54.Width = 77
        UltraGridColumn55.Header.VisiblePosition = 12
        UltraGridColumn55.Hidden = True
        UltraGridColumn56.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn56.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn56.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn56.Header.VisiblePosition = 16
        UltraGridColumn56.Hidden = True
        UltraGridColumn56.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn57.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn57.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn57.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn57.Header.VisiblePosition = 11
        UltraGridColumn57.Hidden = True
        UltraGridColumn57.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn58.Header.VisiblePosition = 13
        UltraGridColumn58.Hidden = True
        UltraGridColumn59.Header.VisiblePosition = 14
        UltraGridColumn59.Hidden = True
        UltraGridColumn60.Header.VisiblePosition = 15
        UltraGridColumn60.Hidden = True
        UltraGridColumn61.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn61.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn61.Header.VisiblePosition = 1
        UltraGridColumn61.Hidden = True
        UltraGridColumn61.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn62.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn62.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance17.TextHAlignAsString = "Right"
        UltraGridColumn62.CellAppearance = Appearance17
        UltraGridColumn62.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn62.Format = "##0.00"
        Appearance18.TextHAlignAsString = "Center"
        UltraGridColumn62.Header.Appearance = Appearance18
        UltraGridColumn62.Header.Caption = "Tax"
        UltraGridColumn62.Header.VisiblePosition = 10
        UltraGridColumn62.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn62.Width = 61
        UltraGridColumn63.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn63.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance19.TextHAlignAsString = "Center"
        UltraGridColumn63.CellButtonAppearance = Appearance19
        UltraGridColumn63.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn63.Header.Caption = ""
        UltraGridColumn63.Header.VisiblePosition = 17
        UltraGridColumn63.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn63.NullText = "Return"
        UltraGridColumn63.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn63.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn63.Width = 65
        UltraGridColumn64.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn64.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance20.TextHAlignAsString = "Center"
        UltraGridColumn64.CellButtonAppearance = Appearance20
        UltraGridColumn64.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn64.Header.Caption = ""
        UltraGridColumn64.Header.VisiblePosition = 18
        UltraGridColumn64.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn64.NullText = "Delete"
        UltraGridColumn64.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn64.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn64.Width = 65
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54, UltraGridColumn55, UltraGridColumn56, UltraGridColumn57, UltraGridColumn58, UltraGridColumn59, UltraGridColumn60, UltraGridColumn61, UltraGridColumn62, UltraGridColumn63, UltraGridColumn64})
        Me.InvoiceGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.InvoiceGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.InvoiceGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.InvoiceGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance1_5.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance1_5.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance1_5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1_5.BorderColor = System.Drawing.SystemColors.Window
        Me.InvoiceGrid.DisplayLayout.GroupByBox.Appearance = Appearance1_5
        Appearance1_6.ForeColor = System.Drawing.SystemColors.GrayText
        Me.InvoiceGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance1_6
        Me.InvoiceGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.InvoiceGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance1_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance1_1.BackColor2 = System.Drawing.SystemColors.Control
        Appearance1_1.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance1_1.ForeColor = System.Drawing.SystemColors.GrayText
        Me.InvoiceGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance1_1
        Me.InvoiceGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.InvoiceGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance1_2.BackColor = System.Drawing.SystemColors.Window
        Appearance1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InvoiceGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance1_2
        Appearance1_3.BackColor = System.Drawing.SystemColors.Highlight
        Appearance1_3.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.InvoiceGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance1_3
        Me.InvoiceGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.InvoiceGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.InvoiceGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.InvoiceGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance1_4.BackColor = System.Drawing.SystemColors.Window
        Me.InvoiceGrid.DisplayLayout.Override.CardAreaAppearance = Appearance1_4
        Appearance8.BorderColor = System.Drawing.Color.Silver
        Appearance8.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.InvoiceGrid.DisplayLayout.Override.CellAppearance = Appearance8
        Me.InvoiceGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.InvoiceGrid.DisplayLayout.Override.CellPadding = 0
        Appearance7.BackColor = System.Drawing.SystemColors.Control
        Appearance7.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance7.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance7.BorderColor = System.Drawing.SystemColors.Window
        Me.InvoiceGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance7
        Appearance4.TextHAlignAsString = "Left"
        Me.InvoiceGrid.DisplayLayout.Override.HeaderAppearance = Appearance4
        Me.InvoiceGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.InvoiceGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        Appearance5.BackColor = System.Drawing.SystemColors.Window
        Appearance5.BorderColor = System.Drawing.Color.Silver
        Me.InvoiceGrid.DisplayLayout.Override.RowAppearance = Appearance5
        Me.InvoiceGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.InvoiceGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance6
        Me.InvoiceGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Horizontal
        Me.InvoiceGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.InvoiceGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.InvoiceGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.InvoiceGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceGrid.Location = New System.Drawing.Point(4, 72)
        Me.InvoiceGrid.Name = "InvoiceGrid"
        Me.InvoiceGrid.Size = New System.Drawing.Size(776, 328)
        Me.InvoiceGrid.TabIndex = 10
        Me.InvoiceGrid.Text = "Sales Invoice"
        '
        'PInvLinesBindingSource
        '
        Me.PInvLinesBindingSource.DataMember = "PInvLines"
        Me.PInvLinesBindingSource.DataSource = Me.DB_POS
        '
        'DB_POS
        '
        Me.DB_POS.DataSetName = "DB_POS"
        Me.DB_POS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnProductLookup
        '
        Me.btnProductLookup.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnProductLookup.Location = New System.Drawing.Point(16, 432)
        Me.btnProductLookup.Name = "btnProductLookup"
        Me.btnProductLookup.Size = New System.Drawing.Size(120, 24)
        Me.btnProductLookup.TabIndex = 12
        Me.btnProductLookup.Text = "Product Lookup"
        Me.btnProductLookup.UseVisualStyleBackColor = False
        '
        'btnEnterPayment
        '
        Me.btnEnterPayment.Location = New System.Drawing.Point(560, 400)
        Me.btnEnterPayment.Name = "btnEnterPayment"
        Me.btnEnterPayment.Size = New System.Drawing.Size(136, 24)
        Me.btnEnterPayment.TabIndex = 13
        Me.btnEnterPayment.Text = "Enter Payment"
        Me.btnEnterPayment.UseVisualStyleBackColor = True
        '
        'btnOnAccount
        '
        Me.btnOnAccount.Location = New System.Drawing.Point(560, 432)
        Me.btnOnAccount.Name = "btnOnAccount"
        Me.btnOnAccount.Size = New System.Drawing.Size(136, 24)
        Me.btnOnAccount.TabIndex = 14
        Me.btnOnAccount.Text = "Sale On Account"
        Me.btnOnAccount.UseVisualStyleBackColor = True
        '
        'btnCancelSale
        '
        Me.btnCancelSale.Location = New System.Drawing.Point(560, 464)
        Me.btnCancelSale.Name = "btnCancelSale"
        Me.btnCancelSale.Size = New System.Drawing.Size(136, 24)
        Me.btnCancelSale.TabIndex = 15
        Me.btnCancelSale.Text = "Cancel Sale"
        Me.btnCancelSale.UseVisualStyleBackColor = True
        '
        'btnDeleteInvoice
        '
        Me.btnDeleteInvoice.Location = New System.Drawing.Point(560, 496)
        Me.btnDeleteInvoice.Name = "btnDeleteInvoice"
        Me.btnDeleteInvoice.Size = New System.Drawing.Size(136, 24)
        Me.btnDeleteInvoice.TabIndex = 16
        Me.btnDeleteInvoice.Text = "Delete Invoice"
        Me.btnDeleteInvoice.UseVisualStyleBackColor = True
        '
        'btnPrintInvoice
        '
        Me.btnPrintInvoice.Location = New System.Drawing.Point(560, 528)
        Me.btnPrintInvoice.Name = "btnPrintInvoice"
        Me.btnPrintInvoice.Size = New System.Drawing.Size(120, 24)
        Me.btnPrintInvoice.TabIndex = 17
        Me.btnPrintInvoice.Text = "Print Invoice"
        Me.btnPrintInvoice.UseVisualStyleBackColor = True
        '
        'chkDiscount
        '
        Me.chkDiscount.AutoSize = True
        Me.chkDiscount.Location = New System.Drawing.Point(16, 408)
        Me.chkDiscount.Name = "chkDiscount"
        Me.chkDiscount.Size = New System.Drawing.Size(119, 21)
        Me.chkDiscount.TabIndex = 11
        Me.chkDiscount.TabStop = False
        Me.chkDiscount.Text = "Discount Items"
        Me.chkDiscount.UseVisualStyleBackColor = True
        '
        'invSubTotal
        '
        Me.invSubTotal.BackColor = System.Drawing.SystemColors.Window
        Me.invSubTotal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.invSubTotal.Location = New System.Drawing.Point(464, 400)
        Me.invSubTotal.Name = "invSubTotal"
        Me.invSubTotal.Size = New System.Drawing.Size(88, 24)
        Me.invSubTotal.TabIndex = 18
        Me.invSubTotal.Text = "0.00"
        Me.invSubTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'InvSalesTax
        '
        Me.InvSalesTax.BackColor = System.Drawing.SystemColors.Window
        Me.InvSalesTax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InvSalesTax.Location = New System.Drawing.Point(464, 424)
        Me.InvSalesTax.Name = "InvSalesTax"
        Me.InvSalesTax.Size = New System.Drawing.Size(88, 24)
        Me.InvSalesTax.TabIndex = 19
        Me.InvSalesTax.Text = "0.00"
        Me.InvSalesTax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'invTotalSale
        '
        Me.invTotalSale.BackColor = System.Drawing.SystemColors.Window
        Me.invTotalSale.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.invTotalSale.Location = New System.Drawing.Point(464, 448)
        Me.invTotalSale.Name = "invTotalSale"
        Me.invTotalSale.Size = New System.Drawing.Size(88, 24)
        Me.invTotalSale.TabIndex = 20
        Me.invTotalSale.Text = "0.00"
        Me.invTotalSale.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'InvPayment
        '
        Me.InvPayment.BackColor = System.Drawing.SystemColors.Window
        Me.InvPayment.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InvPayment.Location = New System.Drawing.Point(464, 480)
        Me.InvPayment.Name = "InvPayment"
        Me.InvPayment.Size = New System.Drawing.Size(88, 24)
        Me.InvPayment.TabIndex = 21
        Me.InvPayment.Text = "0.00"
        Me.InvPayment.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'InvChange
        '
        Me.InvChange.BackColor = System.Drawing.SystemColors.Window
        Me.InvChange.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InvChange.Location = New System.Drawing.Point(464, 512)
        Me.InvChange.Name = "InvChange"
        Me.InvChange.Size = New System.Drawing.Size(88, 24)
        Me.InvChange.TabIndex = 22
        Me.InvChange.Text = "0.00"
        Me.InvChange.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSubTotal
        '
        Me.lblSubTotal.Location = New System.Drawing.Point(392, 400)
        Me.lblSubTotal.Name = "lblSubTotal"
        Me.lblSubTotal.Size = New System.Drawing.Size(72, 24)
        Me.lblSubTotal.TabIndex = 23
        Me.lblSubTotal.Text = "SubTotal"
        Me.lblSubTotal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSalesTax
        '
        Me.lblSalesTax.Location = New System.Drawing.Point(392, 424)
        Me.lblSalesTax.Name = "lblSalesTax"
        Me.lblSalesTax.Size = New System.Drawing.Size(72, 24)
        Me.lblSalesTax.TabIndex = 24
        Me.lblSalesTax.Text = "Sales Tax"
        Me.lblSalesTax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTotalSale
        '
        Me.lblTotalSale.Location = New System.Drawing.Point(392, 448)
        Me.lblTotalSale.Name = "lblTotalSale"
        Me.lblTotalSale.Size = New System.Drawing.Size(72, 24)
        Me.lblTotalSale.TabIndex = 25
        Me.lblTotalSale.Text = "Total Sale"
        Me.lblTotalSale.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPayment
        '
        Me.lblPayment.Location = New System.Drawing.Point(392, 480)
        Me.lblPayment.Name = "lblPayment"
        Me.lblPayment.Size = New System.Drawing.Size(72, 24)
        Me.lblPayment.TabIndex = 26
        Me.lblPayment.Text = "Payment"
        Me.lblPayment.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblChange
        '
        Me.lblChange.Location = New System.Drawing.Point(392, 512)
        Me.lblChange.Name = "lblChange"
        Me.lblChange.Size = New System.Drawing.Size(72, 24)
        Me.lblChange.TabIndex = 27
        Me.lblChange.Text = "Change"
        Me.lblChange.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pDialog
        '
        Me.pDialog.AllowPrintToFile = False
        Me.pDialog.UseEXDialog = True
        '
        'PConfigBindingSource
        '
        Me.PConfigBindingSource.DataMember = "PConfig"
        Me.PConfigBindingSource.DataSource = Me.DB_POS
        '
        'PConfigTableAdapter
        '
        Me.PConfigTableAdapter.ClearBeforeFill = True
        '
        'PInvHdrBindingSource
        '
        Me.PInvHdrBindingSource.DataMember = "PInvHdr"
        Me.PInvHdrBindingSource.DataSource = Me.DB_POS
        '
        'PInvHdrTableAdapter
        '
        Me.PInvHdrTableAdapter.ClearBeforeFill = True
        '
        'PInvLinesTableAdapter
        '
        Me.PInvLinesTableAdapter.ClearBeforeFill = True
        '
        'DB_Account
        '
        Me.DB_Account.DataSetName = "DB_Account"
        Me.DB_Account.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AccountBindingSource
        '
        Me.AccountBindingSource.DataMember = "Account"
        Me.AccountBindingSource.DataSource = Me.DB_Account
        '
        'AccountTableAdapter
        '
        Me.AccountTableAdapter.ClearBeforeFill = True
        '
        'ProdCode
        '
        Me.ProdCode.Location = New System.Drawing.Point(16, 456)
        Me.ProdCode.Name = "ProdCode"
        Me.ProdCode.Size = New System.Drawing.Size(120, 23)
        Me.ProdCode.TabIndex = 30
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Info
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Location = New System.Drawing.Point(16, 480)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 36)
        Me.Label5.TabIndex = 31
        Me.Label5.Text = "Enter or Scan" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Item Code"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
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
        'DiscountFrame
        '
        Me.DiscountFrame.Controls.Add(Me.DiscAmt)
        Me.DiscountFrame.Controls.Add(Me.DiscPercent)
        Me.DiscountFrame.Controls.Add(Me.DiscAmount)
        Me.DiscountFrame.Location = New System.Drawing.Point(160, 408)
        Me.DiscountFrame.Name = "DiscountFrame"
        Me.DiscountFrame.Size = New System.Drawing.Size(200, 80)
        Me.DiscountFrame.TabIndex = 32
        Me.DiscountFrame.TabStop = False
        Me.DiscountFrame.Text = "Item Discount"
        Me.DiscountFrame.Visible = False
        '
        'DiscAmt
        '
        Me.DiscAmt.Location = New System.Drawing.Point(104, 32)
        Me.DiscAmt.Name = "DiscAmt"
        Me.DiscAmt.Size = New System.Drawing.Size(84, 23)
        Me.DiscAmt.TabIndex = 2
        Me.DiscAmt.Text = "0.00"
        Me.DiscAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DiscPercent
        '
        Me.DiscPercent.AutoSize = True
        Me.DiscPercent.Location = New System.Drawing.Point(8, 56)
        Me.DiscPercent.Name = "DiscPercent"
        Me.DiscPercent.Size = New System.Drawing.Size(75, 21)
        Me.DiscPercent.TabIndex = 1
        Me.DiscPercent.Text = "Percent"
        Me.DiscPercent.UseVisualStyleBackColor = True
        '
        'DiscAmount
        '
        Me.DiscAmount.AutoSize = True
        Me.DiscAmount.Location = New System.Drawing.Point(8, 24)
        Me.DiscAmount.Name = "DiscAmount"
        Me.DiscAmount.Size = New System.Drawing.Size(74, 21)
        Me.DiscAmount.TabIndex = 0
        Me.DiscAmount.Text = "Amount"
        Me.DiscAmount.UseVisualStyleBackColor = True
        '
        'POS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.DiscountFrame)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ProdCode)
        Me.Controls.Add(Me.lblChange)
        Me.Controls.Add(Me.lblPayment)
        Me.Controls.Add(Me.lblTotalSale)
        Me.Controls.Add(Me.lblSalesTax)
        Me.Controls.Add(Me.lblSubTotal)
        Me.Controls.Add(Me.InvChange)
        Me.Controls.Add(Me.InvPayment)
        Me.Controls.Add(Me.invTotalSale)
        Me.Controls.Add(Me.InvSalesTax)
        Me.Controls.Add(Me.invSubTotal)
        Me.Controls.Add(Me.chkDiscount)
        Me.Controls.Add(Me.btnPrintInvoice)
        Me.Controls.Add(Me.btnDeleteInvoice)
        Me.Controls.Add(Me.btnCancelSale)
        Me.Controls.Add(Me.btnOnAccount)
        Me.Controls.Add(Me.btnEnterPayment)
        Me.Controls.Add(Me.btnProductLookup)
        Me.Controls.Add(Me.InvoiceGrid)
        Me.Controls.Add(Me.InvoiceDate)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.InvoiceNo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.AcctBalance)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.chkTaxExempt)
        Me.Controls.Add(Me.CustomerName)
        Me.Controls.Add(Me.btnFindCustomer)
        Me.Controls.Add(Me.btnMainMenu)
        Me.Controls.Add(Me.POSMenu)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.POSMenu
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "POS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Point of Sale"
        Me.POSMenu.ResumeLayout(False)
        Me.POSMenu.PerformLayout()
        CType(Me.InvoiceGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PInvLinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_POS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PInvHdrBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_Account, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DiscountFrame.ResumeLayout(False)
        Me.DiscountFrame.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnMainMenu As System.Windows.Forms.Button
    Friend WithEvents POSMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents SalesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CancelSaleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RePrintInvoiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteInvoiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseoutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnFindCustomer As System.Windows.Forms.Button
    Friend WithEvents CustomerName As System.Windows.Forms.Label
    Friend WithEvents chkTaxExempt As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AcctBalance As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents InvoiceNo As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents InvoiceDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents InvoiceGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnProductLookup As System.Windows.Forms.Button
    Friend WithEvents btnEnterPayment As System.Windows.Forms.Button
    Friend WithEvents btnOnAccount As System.Windows.Forms.Button
    Friend WithEvents btnCancelSale As System.Windows.Forms.Button
    Friend WithEvents btnDeleteInvoice As System.Windows.Forms.Button
    Friend WithEvents btnPrintInvoice As System.Windows.Forms.Button
    Friend WithEvents chkDiscount As System.Windows.Forms.CheckBox
    Friend WithEvents invSubTotal As System.Windows.Forms.Label
    Friend WithEvents InvSalesTax As System.Windows.Forms.Label
    Friend WithEvents invTotalSale As System.Windows.Forms.Label
    Friend WithEvents InvPayment As System.Windows.Forms.Label
    Friend WithEvents InvChange As System.Windows.Forms.Label
    Friend WithEvents lblSubTotal As System.Windows.Forms.Label
    Friend WithEvents lblSalesTax As System.Windows.Forms.Label
    Friend WithEvents lblTotalSale As System.Windows.Forms.Label
    Friend WithEvents lblPayment As System.Windows.Forms.Label
    Friend WithEvents lblChange As System.Windows.Forms.Label
    Friend WithEvents DB_POS As SolsaDex.DB_POS
    Friend WithEvents PConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PConfigTableAdapter As SolsaDex.DB_POSTableAdapters.PConfigTableAdapter
    Friend WithEvents PInvHdrBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PInvHdrTableAdapter As SolsaDex.DB_POSTableAdapters.PInvHdrTableAdapter
    Friend WithEvents PInvLinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PInvLinesTableAdapter As SolsaDex.DB_POSTableAdapters.PInvLinesTableAdapter
    Friend WithEvents pDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents DB_Account As SolsaDex.DB_Account
    Friend WithEvents AccountBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccountTableAdapter As SolsaDex.DB_AccountTableAdapters.AccountTableAdapter
    Friend WithEvents ProdCode As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents DiscountFrame As System.Windows.Forms.GroupBox
    Friend WithEvents DiscAmt As System.Windows.Forms.TextBox
    Friend WithEvents DiscPercent As System.Windows.Forms.RadioButton
    Friend WithEvents DiscAmount As System.Windows.Forms.RadioButton
End Class
