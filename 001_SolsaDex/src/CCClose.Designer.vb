<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CCClose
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
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Transaction", -1)
        Dim SETTLE_DETAILS As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SETTLE_DETAILS")
        Dim RECNO As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RECNO", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ACCT_LAST_NAME As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ACCT_LAST_NAME")
        Dim ACCT_FIRST_NAME As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ACCT_FIRST_NAME")
        Dim CUST_LAST_NAME As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CUST_LAST_NAME")
        Dim CUST_FIRST_NAME As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CUST_FIRST_NAME")
        Dim ADDRESS As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ADDRESS")
        Dim ZIP As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ZIP")
        Dim SERVICE_DESCRIPTION As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SERVICE_DESCRIPTION")
        Dim EMAIL As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EMAIL")
        Dim PHONE As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PHONE")
        Dim ACCT_NO As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ACCT_NO")
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ACCOUNTID As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ACCOUNTID")
        Dim EXP_DATE1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EXP_DATE")
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim TXN_DATE As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TXN_DATE")
        Dim TXN_TIME As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TXN_TIME")
        Dim TXN_AUTH As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TXN_AUTH")
        Dim TXN_CODE As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TXN_CODE")
        Dim STATUS As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("STATUS")
        Dim REF_ID As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("REF_ID")
        Dim MERCH_REC As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MERCH_REC")
        Dim CARD_TYPE As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CARD_TYPE")
        Dim SALE_TAX As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SALE_TAX")
        Dim SURCHARGE As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SURCHARGE")
        Dim CASHBACK As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CASHBACK")
        Dim SERVER As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SERVER")
        Dim TIP As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TIP")
        Dim PAYMENT_TYPE As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PAYMENT_TYPE")
        Dim DateLastChanged As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DateLastChanged")
        Dim LastChangedBy As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LastChangedBy")
        Dim Void As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Void", 0)
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ACCT_TYPE As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CType", 1)
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ACCT_NAME As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CUST_NAME", 2)
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim DETAIL_AMOUNT As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AMOUNT", 3)
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("SettleHistory", -1)
        Dim REC_NO As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("REC_NO")
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim BATCH_NO1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("BATCH_NO", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Descending, False)
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim SETTLEMENT_RESPONSE As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SETTLEMENT_RESP")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim SETTLEMENT_DATE As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SETTLEMENT_DATE")
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim SETTLEMENT_STATUS As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SETTLEMENT_STATUS")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim SETTLEMENT_AMOUNT As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SETTLEMENT_AMOUNT")
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim VIEW As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("View", 0)
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Transaction", -1)
        Dim RECNO1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RECNO", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim CUST_NAME As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CUST_NAME")
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim CARD_NO As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CARD_NO")
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EXP_DATE As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EXP_DATE")
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AMOUNT1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AMOUNT")
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim CARD_TYPE1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CARD_TYPE")
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim MERCHID As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MERCHID", 0)
        Dim TDATE As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TDATE", 1)
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraDataColumn1 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("RECNO")
        Dim UltraDataColumn2 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("CUST_NAME")
        Dim UltraDataColumn3 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("CARD_NO")
        Dim UltraDataColumn4 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("EXP_DATE")
        Dim UltraDataColumn5 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("AMOUNT")
        Dim UltraDataColumn6 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("CARD_TYPE")
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CCClose))
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.btnPrintCloseout = New System.Windows.Forms.Button()
        Me.DetailGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.TransactionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.btnPrintHistory = New System.Windows.Forms.Button()
        Me.HistoryGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.SettleHistoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.AuthCode = New System.Windows.Forms.TextBox()
        Me.Amount = New System.Windows.Forms.TextBox()
        Me.CVV = New System.Windows.Forms.TextBox()
        Me.ExpDate = New System.Windows.Forms.TextBox()
        Me.CardNo = New System.Windows.Forms.TextBox()
        Me.LName = New System.Windows.Forms.TextBox()
        Me.FName = New System.Windows.Forms.TextBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.EVOGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.btnPrintTransactions = New System.Windows.Forms.Button()
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnMainMenu = New System.Windows.Forms.Button()
        Me.zzz_btnCloseout = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblBatchNo = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.BatchNoList = New System.Windows.Forms.ComboBox()
        Me.ItemCount = New System.Windows.Forms.Label()
        Me.Balance = New System.Windows.Forms.Label()
        Me.BatchStatus = New System.Windows.Forms.Label()
        Me.lblBatchDate = New System.Windows.Forms.Label()
        Me.BatchDate = New System.Windows.Forms.Label()
        Me.ActivityBar = New Infragistics.Win.UltraActivityIndicator.UltraActivityIndicator()
        Me.UltraGridPrintDocument1 = New Infragistics.Win.UltraWinGrid.UltraGridPrintDocument(Me.components)
        Me.STransDate = New System.Windows.Forms.DateTimePicker()
        Me.BatchTab = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.UltraDataSource1 = New Infragistics.Win.UltraWinDataSource.UltraDataSource(Me.components)
        Me.btnLoad = New System.Windows.Forms.Button()
        Me.EVOTransList = New System.Windows.Forms.ComboBox()
        Me.LblEnd = New System.Windows.Forms.Label()
        Me.ETransDate = New System.Windows.Forms.DateTimePicker()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.DetailGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.HistoryGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SettleHistoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.UltraTabPageControl4.SuspendLayout()
        CType(Me.EVOGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatchTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BatchTab.SuspendLayout()
        CType(Me.UltraDataSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.btnPrintCloseout)
        Me.UltraTabPageControl1.Controls.Add(Me.DetailGrid)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(604, 245)
        '
        'btnPrintCloseout
        '
        Me.btnPrintCloseout.Location = New System.Drawing.Point(424, 216)
        Me.btnPrintCloseout.Name = "btnPrintCloseout"
        Me.btnPrintCloseout.Size = New System.Drawing.Size(153, 27)
        Me.btnPrintCloseout.TabIndex = 13
        Me.btnPrintCloseout.Text = "Print Closeout Report"
        Me.btnPrintCloseout.UseVisualStyleBackColor = True
        '
        'DetailGrid
        '
        Me.DetailGrid.DataSource = Me.TransactionBindingSource
        Appearance7.BackColor = System.Drawing.SystemColors.Window
        Appearance7.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.DetailGrid.DisplayLayout.Appearance = Appearance7
        Me.DetailGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        SETTLE_DETAILS.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        SETTLE_DETAILS.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        SETTLE_DETAILS.Header.VisiblePosition = 7
        SETTLE_DETAILS.Hidden = True
        SETTLE_DETAILS.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        SETTLE_DETAILS.Width = 50
        RECNO.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        RECNO.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance23.TextHAlignAsString = "Center"
        RECNO.Header.Appearance = Appearance23
        RECNO.Header.Caption = "Rec"
        RECNO.Header.VisiblePosition = 1
        RECNO.Width = 48
        ACCT_LAST_NAME.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        ACCT_LAST_NAME.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        ACCT_LAST_NAME.Header.VisiblePosition = 10
        ACCT_LAST_NAME.Hidden = True
        ACCT_LAST_NAME.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ACCT_LAST_NAME.Width = 61
        ACCT_FIRST_NAME.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        ACCT_FIRST_NAME.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        ACCT_FIRST_NAME.Header.VisiblePosition = 11
        ACCT_FIRST_NAME.Hidden = True
        ACCT_FIRST_NAME.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ACCT_FIRST_NAME.Width = 59
        CUST_LAST_NAME.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        CUST_LAST_NAME.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        CUST_LAST_NAME.Header.VisiblePosition = 12
        CUST_LAST_NAME.Hidden = True
        CUST_LAST_NAME.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        CUST_LAST_NAME.Width = 50
        CUST_FIRST_NAME.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        CUST_FIRST_NAME.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        CUST_FIRST_NAME.Header.VisiblePosition = 13
        CUST_FIRST_NAME.Hidden = True
        CUST_FIRST_NAME.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        CUST_FIRST_NAME.Width = 50
        ADDRESS.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        ADDRESS.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        ADDRESS.Header.VisiblePosition = 14
        ADDRESS.Hidden = True
        ADDRESS.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ADDRESS.Width = 50
        ZIP.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        ZIP.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        ZIP.Header.VisiblePosition = 15
        ZIP.Hidden = True
        ZIP.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ZIP.Width = 50
        SERVICE_DESCRIPTION.Header.VisiblePosition = 8
        SERVICE_DESCRIPTION.Hidden = True
        SERVICE_DESCRIPTION.Width = 140
        EMAIL.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        EMAIL.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        EMAIL.Header.VisiblePosition = 16
        EMAIL.Hidden = True
        EMAIL.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        EMAIL.Width = 50
        PHONE.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        PHONE.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        PHONE.Header.VisiblePosition = 17
        PHONE.Hidden = True
        PHONE.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        PHONE.Width = 50
        ACCT_NO.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance37.TextHAlignAsString = "Center"
        ACCT_NO.CellAppearance = Appearance37
        ACCT_NO.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance49.TextHAlignAsString = "Center"
        ACCT_NO.Header.Appearance = Appearance49
        ACCT_NO.Header.Caption = "Card No"
        ACCT_NO.Header.VisiblePosition = 3
        ACCT_NO.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ACCT_NO.Width = 72
        ACCOUNTID.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        ACCOUNTID.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        ACCOUNTID.Header.VisiblePosition = 18
        ACCOUNTID.Hidden = True
        ACCOUNTID.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ACCOUNTID.Width = 50
        EXP_DATE1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance99.TextHAlignAsString = "Center"
        EXP_DATE1.CellAppearance = Appearance99
        EXP_DATE1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance50.TextHAlignAsString = "Center"
        EXP_DATE1.Header.Appearance = Appearance50
        EXP_DATE1.Header.Caption = "Exp Date"
        EXP_DATE1.Header.VisiblePosition = 4
        EXP_DATE1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        EXP_DATE1.Width = 72
        TXN_DATE.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        TXN_DATE.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        TXN_DATE.Header.VisiblePosition = 19
        TXN_DATE.Hidden = True
        TXN_DATE.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        TXN_DATE.Width = 50
        TXN_TIME.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        TXN_TIME.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        TXN_TIME.Header.VisiblePosition = 20
        TXN_TIME.Hidden = True
        TXN_TIME.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        TXN_TIME.Width = 50
        TXN_AUTH.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        TXN_AUTH.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        TXN_AUTH.Header.VisiblePosition = 21
        TXN_AUTH.Hidden = True
        TXN_AUTH.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        TXN_AUTH.Width = 50
        TXN_CODE.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        TXN_CODE.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        TXN_CODE.Header.VisiblePosition = 22
        TXN_CODE.Hidden = True
        TXN_CODE.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        TXN_CODE.Width = 50
        STATUS.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        STATUS.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        STATUS.Header.VisiblePosition = 23
        STATUS.Hidden = True
        STATUS.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        STATUS.Width = 50
        REF_ID.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        REF_ID.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        REF_ID.Header.VisiblePosition = 24
        REF_ID.Hidden = True
        REF_ID.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        REF_ID.Width = 50
        MERCH_REC.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        MERCH_REC.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        MERCH_REC.Header.VisiblePosition = 9
        MERCH_REC.Hidden = True
        MERCH_REC.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        MERCH_REC.Width = 50
        CARD_TYPE.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        CARD_TYPE.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        CARD_TYPE.Header.VisiblePosition = 25
        CARD_TYPE.Hidden = True
        CARD_TYPE.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        CARD_TYPE.Width = 64
        SALE_TAX.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        SALE_TAX.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        SALE_TAX.Header.VisiblePosition = 26
        SALE_TAX.Hidden = True
        SALE_TAX.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        SALE_TAX.Width = 50
        SURCHARGE.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        SURCHARGE.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        SURCHARGE.Header.VisiblePosition = 27
        SURCHARGE.Hidden = True
        SURCHARGE.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        SURCHARGE.Width = 50
        CASHBACK.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        CASHBACK.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        CASHBACK.Header.VisiblePosition = 28
        CASHBACK.Hidden = True
        CASHBACK.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        CASHBACK.Width = 50
        SERVER.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        SERVER.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        SERVER.Header.VisiblePosition = 29
        SERVER.Hidden = True
        SERVER.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        SERVER.Width = 50
        TIP.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        TIP.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        TIP.Header.VisiblePosition = 30
        TIP.Hidden = True
        TIP.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        TIP.Width = 50
        PAYMENT_TYPE.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        PAYMENT_TYPE.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        PAYMENT_TYPE.Header.VisiblePosition = 31
        PAYMENT_TYPE.Hidden = True
        PAYMENT_TYPE.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        PAYMENT_TYPE.Width = 50
        DateLastChanged.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        DateLastChanged.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        DateLastChanged.Header.VisiblePosition = 32
        DateLastChanged.Hidden = True
        DateLastChanged.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        DateLastChanged.Width = 50
        LastChangedBy.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        LastChangedBy.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        LastChangedBy.Header.VisiblePosition = 33
        LastChangedBy.Hidden = True
        LastChangedBy.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        LastChangedBy.Width = 50
        Void.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        Void.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance48.TextHAlignAsString = "Center"
        Void.CellButtonAppearance = Appearance48
        Void.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Void.Header.Caption = ""
        Void.Header.VisiblePosition = 0
        Void.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        Void.NullText = "Void"
        Void.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Void.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        Void.Width = 47
        ACCT_TYPE.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        ACCT_TYPE.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance39.TextHAlignAsString = "Center"
        ACCT_TYPE.Header.Appearance = Appearance39
        ACCT_TYPE.Header.Caption = "Card Type"
        ACCT_TYPE.Header.VisiblePosition = 6
        ACCT_TYPE.Width = 98
        ACCT_NAME.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        ACCT_NAME.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance43.TextHAlignAsString = "Center"
        ACCT_NAME.Header.Appearance = Appearance43
        ACCT_NAME.Header.Caption = "Account Name"
        ACCT_NAME.Header.VisiblePosition = 2
        ACCT_NAME.Width = 148
        DETAIL_AMOUNT.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance42.TextHAlignAsString = "Right"
        DETAIL_AMOUNT.CellAppearance = Appearance42
        DETAIL_AMOUNT.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        DETAIL_AMOUNT.Format = "####0.00"
        Appearance17.TextHAlignAsString = "Center"
        DETAIL_AMOUNT.Header.Appearance = Appearance17
        DETAIL_AMOUNT.Header.Caption = "Amount"
        DETAIL_AMOUNT.Header.VisiblePosition = 5
        DETAIL_AMOUNT.Width = 80
        UltraGridBand1.Columns.AddRange(New Object() {SETTLE_DETAILS, RECNO, ACCT_LAST_NAME, ACCT_FIRST_NAME, CUST_LAST_NAME, CUST_FIRST_NAME, ADDRESS, ZIP, SERVICE_DESCRIPTION, EMAIL, PHONE, ACCT_NO, ACCOUNTID, EXP_DATE1, TXN_DATE, TXN_TIME, TXN_AUTH, TXN_CODE, STATUS, REF_ID, MERCH_REC, CARD_TYPE, SALE_TAX, SURCHARGE, CASHBACK, SERVER, TIP, PAYMENT_TYPE, DateLastChanged, LastChangedBy, Void, ACCT_TYPE, ACCT_NAME, DETAIL_AMOUNT})
        Me.DetailGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.DetailGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.DetailGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.DetailGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance40.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance40.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance40.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance40.BorderColor = System.Drawing.SystemColors.Window
        Me.DetailGrid.DisplayLayout.GroupByBox.Appearance = Appearance40
        Appearance21.ForeColor = System.Drawing.SystemColors.GrayText
        Me.DetailGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance21
        Me.DetailGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.DetailGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance22.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance22.BackColor2 = System.Drawing.SystemColors.Control
        Appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance22.ForeColor = System.Drawing.SystemColors.GrayText
        Me.DetailGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance22
        Me.DetailGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.DetailGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance33.BackColor = System.Drawing.SystemColors.Window
        Appearance33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DetailGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance33
        Appearance34.BackColor = System.Drawing.SystemColors.Highlight
        Appearance34.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.DetailGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance34
        Me.DetailGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.WithinBand
        Me.DetailGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.DetailGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.DetailGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance16.BackColor = System.Drawing.SystemColors.Window
        Me.DetailGrid.DisplayLayout.Override.CardAreaAppearance = Appearance16
        Appearance35.BorderColor = System.Drawing.Color.Silver
        Appearance35.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.DetailGrid.DisplayLayout.Override.CellAppearance = Appearance35
        Me.DetailGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Me.DetailGrid.DisplayLayout.Override.CellPadding = 0
        Appearance19.BackColor = System.Drawing.SystemColors.Control
        Appearance19.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance19.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance19.BorderColor = System.Drawing.SystemColors.Window
        Me.DetailGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance19
        Appearance20.TextHAlignAsString = "Left"
        Me.DetailGrid.DisplayLayout.Override.HeaderAppearance = Appearance20
        Me.DetailGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.DetailGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance36.BackColor = System.Drawing.SystemColors.Window
        Appearance36.BorderColor = System.Drawing.Color.Silver
        Me.DetailGrid.DisplayLayout.Override.RowAppearance = Appearance36
        Me.DetailGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance28.BackColor = System.Drawing.SystemColors.ControlLight
        Me.DetailGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance28
        Me.DetailGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Both
        Me.DetailGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.DetailGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.DetailGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.DetailGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailGrid.Location = New System.Drawing.Point(8, 8)
        Me.DetailGrid.Name = "DetailGrid"
        Me.DetailGrid.Size = New System.Drawing.Size(584, 208)
        Me.DetailGrid.TabIndex = 0
        Me.DetailGrid.Text = "Settlement Details"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.btnPrintHistory)
        Me.UltraTabPageControl2.Controls.Add(Me.HistoryGrid)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(604, 245)
        '
        'btnPrintHistory
        '
        Me.btnPrintHistory.AutoSize = True
        Me.btnPrintHistory.Location = New System.Drawing.Point(416, 216)
        Me.btnPrintHistory.Name = "btnPrintHistory"
        Me.btnPrintHistory.Size = New System.Drawing.Size(176, 27)
        Me.btnPrintHistory.TabIndex = 12
        Me.btnPrintHistory.Text = "Print Settlement History"
        Me.btnPrintHistory.UseVisualStyleBackColor = True
        '
        'HistoryGrid
        '
        Me.HistoryGrid.DataSource = Me.SettleHistoryBindingSource
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.HistoryGrid.DisplayLayout.Appearance = Appearance1
        Me.HistoryGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        REC_NO.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        REC_NO.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance24.TextHAlignAsString = "Center"
        REC_NO.Header.Appearance = Appearance24
        REC_NO.Header.VisiblePosition = 1
        REC_NO.Hidden = True
        REC_NO.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        REC_NO.Width = 40
        BATCH_NO1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance26.TextHAlignAsString = "Right"
        BATCH_NO1.CellAppearance = Appearance26
        BATCH_NO1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance27.TextHAlignAsString = "Center"
        BATCH_NO1.Header.Appearance = Appearance27
        BATCH_NO1.Header.Caption = "BATCH"
        BATCH_NO1.Header.VisiblePosition = 2
        BATCH_NO1.Width = 72
        SETTLEMENT_RESPONSE.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        SETTLEMENT_RESPONSE.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance3.TextHAlignAsString = "Center"
        SETTLEMENT_RESPONSE.Header.Appearance = Appearance3
        SETTLEMENT_RESPONSE.Header.Caption = "SETTLEMENT RESPONSE"
        SETTLEMENT_RESPONSE.Header.VisiblePosition = 4
        SETTLEMENT_RESPONSE.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        SETTLEMENT_RESPONSE.Width = 184
        SETTLEMENT_DATE.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance31.TextHAlignAsString = "Center"
        SETTLEMENT_DATE.CellAppearance = Appearance31
        SETTLEMENT_DATE.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance6.TextHAlignAsString = "Center"
        SETTLEMENT_DATE.Header.Appearance = Appearance6
        SETTLEMENT_DATE.Header.Caption = "DATE"
        SETTLEMENT_DATE.Header.VisiblePosition = 3
        SETTLEMENT_DATE.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        SETTLEMENT_DATE.Width = 80
        SETTLEMENT_STATUS.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        SETTLEMENT_STATUS.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance4.TextHAlignAsString = "Center"
        SETTLEMENT_STATUS.Header.Appearance = Appearance4
        SETTLEMENT_STATUS.Header.Caption = "STATUS"
        SETTLEMENT_STATUS.Header.VisiblePosition = 5
        SETTLEMENT_STATUS.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        SETTLEMENT_STATUS.Width = 88
        SETTLEMENT_AMOUNT.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance32.TextHAlignAsString = "Right"
        SETTLEMENT_AMOUNT.CellAppearance = Appearance32
        SETTLEMENT_AMOUNT.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance15.TextHAlignAsString = "Center"
        SETTLEMENT_AMOUNT.Header.Appearance = Appearance15
        SETTLEMENT_AMOUNT.Header.Caption = "AMOUNT"
        SETTLEMENT_AMOUNT.Header.VisiblePosition = 6
        SETTLEMENT_AMOUNT.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        SETTLEMENT_AMOUNT.Width = 88
        VIEW.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        VIEW.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance2.TextHAlignAsString = "Center"
        VIEW.CellButtonAppearance = Appearance2
        VIEW.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance8.TextHAlignAsString = "Center"
        VIEW.Header.Appearance = Appearance8
        VIEW.Header.Caption = ""
        VIEW.Header.VisiblePosition = 0
        VIEW.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        VIEW.NullText = "View"
        VIEW.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        VIEW.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        VIEW.Width = 53
        UltraGridBand2.Columns.AddRange(New Object() {REC_NO, BATCH_NO1, SETTLEMENT_RESPONSE, SETTLEMENT_DATE, SETTLEMENT_STATUS, SETTLEMENT_AMOUNT, VIEW})
        Me.HistoryGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.HistoryGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.HistoryGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.HistoryGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance9.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance9.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance9.BorderColor = System.Drawing.SystemColors.Window
        Me.HistoryGrid.DisplayLayout.GroupByBox.Appearance = Appearance9
        Appearance41.ForeColor = System.Drawing.SystemColors.GrayText
        Me.HistoryGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance41
        Me.HistoryGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.HistoryGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance13.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance13.BackColor2 = System.Drawing.SystemColors.Control
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance13.ForeColor = System.Drawing.SystemColors.GrayText
        Me.HistoryGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance13
        Me.HistoryGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.HistoryGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance14.BackColor = System.Drawing.SystemColors.Window
        Appearance14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HistoryGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance14
        Appearance10.BackColor = System.Drawing.SystemColors.Highlight
        Appearance10.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.HistoryGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance10
        Me.HistoryGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.WithinBand
        Me.HistoryGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.HistoryGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.HistoryGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Me.HistoryGrid.DisplayLayout.Override.CardAreaAppearance = Appearance11
        Appearance12.BorderColor = System.Drawing.Color.Silver
        Appearance12.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.HistoryGrid.DisplayLayout.Override.CellAppearance = Appearance12
        Me.HistoryGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Me.HistoryGrid.DisplayLayout.Override.CellPadding = 0
        Appearance5.BackColor = System.Drawing.SystemColors.Control
        Appearance5.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance5.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance5.BorderColor = System.Drawing.SystemColors.Window
        Me.HistoryGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance5
        Appearance18.TextHAlignAsString = "Left"
        Me.HistoryGrid.DisplayLayout.Override.HeaderAppearance = Appearance18
        Me.HistoryGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.HistoryGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance38.BackColor = System.Drawing.SystemColors.Window
        Appearance38.BorderColor = System.Drawing.Color.Silver
        Me.HistoryGrid.DisplayLayout.Override.RowAppearance = Appearance38
        Me.HistoryGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance52.BackColor = System.Drawing.SystemColors.ControlLight
        Me.HistoryGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance52
        Me.HistoryGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.HistoryGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.HistoryGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.HistoryGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.HistoryGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HistoryGrid.Location = New System.Drawing.Point(8, 8)
        Me.HistoryGrid.Name = "HistoryGrid"
        Me.HistoryGrid.Size = New System.Drawing.Size(584, 208)
        Me.HistoryGrid.TabIndex = 0
        Me.HistoryGrid.Text = "Settlement History"
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.AuthCode)
        Me.UltraTabPageControl3.Controls.Add(Me.Amount)
        Me.UltraTabPageControl3.Controls.Add(Me.CVV)
        Me.UltraTabPageControl3.Controls.Add(Me.ExpDate)
        Me.UltraTabPageControl3.Controls.Add(Me.CardNo)
        Me.UltraTabPageControl3.Controls.Add(Me.LName)
        Me.UltraTabPageControl3.Controls.Add(Me.FName)
        Me.UltraTabPageControl3.Controls.Add(Me.btnSave)
        Me.UltraTabPageControl3.Controls.Add(Me.Label15)
        Me.UltraTabPageControl3.Controls.Add(Me.Label14)
        Me.UltraTabPageControl3.Controls.Add(Me.Label13)
        Me.UltraTabPageControl3.Controls.Add(Me.Label12)
        Me.UltraTabPageControl3.Controls.Add(Me.Label11)
        Me.UltraTabPageControl3.Controls.Add(Me.Label7)
        Me.UltraTabPageControl3.Controls.Add(Me.Label6)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(604, 245)
        '
        'AuthCode
        '
        Me.AuthCode.Location = New System.Drawing.Point(128, 208)
        Me.AuthCode.MaxLength = 6
        Me.AuthCode.Name = "AuthCode"
        Me.AuthCode.Size = New System.Drawing.Size(100, 23)
        Me.AuthCode.TabIndex = 13
        Me.AuthCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Amount
        '
        Me.Amount.Location = New System.Drawing.Point(128, 176)
        Me.Amount.MaxLength = 10
        Me.Amount.Name = "Amount"
        Me.Amount.Size = New System.Drawing.Size(100, 23)
        Me.Amount.TabIndex = 12
        Me.Amount.Text = "0.00"
        Me.Amount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CVV
        '
        Me.CVV.Location = New System.Drawing.Point(128, 144)
        Me.CVV.MaxLength = 4
        Me.CVV.Name = "CVV"
        Me.CVV.Size = New System.Drawing.Size(100, 23)
        Me.CVV.TabIndex = 11
        Me.CVV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ExpDate
        '
        Me.ExpDate.Location = New System.Drawing.Point(128, 112)
        Me.ExpDate.Name = "ExpDate"
        Me.ExpDate.Size = New System.Drawing.Size(100, 23)
        Me.ExpDate.TabIndex = 10
        Me.ExpDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CardNo
        '
        Me.CardNo.Location = New System.Drawing.Point(128, 80)
        Me.CardNo.MaxLength = 16
        Me.CardNo.Name = "CardNo"
        Me.CardNo.Size = New System.Drawing.Size(136, 23)
        Me.CardNo.TabIndex = 9
        '
        'LName
        '
        Me.LName.Location = New System.Drawing.Point(128, 48)
        Me.LName.MaxLength = 35
        Me.LName.Name = "LName"
        Me.LName.Size = New System.Drawing.Size(184, 23)
        Me.LName.TabIndex = 8
        '
        'FName
        '
        Me.FName.Location = New System.Drawing.Point(128, 16)
        Me.FName.MaxLength = 25
        Me.FName.Name = "FName"
        Me.FName.Size = New System.Drawing.Size(136, 23)
        Me.FName.TabIndex = 7
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(320, 208)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 27)
        Me.btnSave.TabIndex = 14
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(32, 208)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(91, 17)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "Authorization"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(32, 176)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 17)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "Amount"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(32, 144)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(35, 17)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "CVV"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(32, 80)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(92, 17)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Card Number"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(32, 112)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(69, 17)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Exp. Date"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(32, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(76, 17)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Last Name"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(32, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 17)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "First Name"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.EVOGrid)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(1, 24)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(604, 245)
        '
        'EVOGrid
        '
        Appearance30.BackColor = System.Drawing.SystemColors.Window
        Appearance30.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.EVOGrid.DisplayLayout.Appearance = Appearance30
        Me.EVOGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        RECNO1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance29.TextHAlignAsString = "Right"
        RECNO1.CellAppearance = Appearance29
        RECNO1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance25.TextHAlignAsString = "Center"
        RECNO1.Header.Appearance = Appearance25
        RECNO1.Header.Caption = "Rec"
        RECNO1.Header.VisiblePosition = 0
        RECNO1.Width = 48
        CUST_NAME.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        CUST_NAME.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance51.TextHAlignAsString = "Center"
        CUST_NAME.Header.Appearance = Appearance51
        CUST_NAME.Header.Caption = "Account Name"
        CUST_NAME.Header.VisiblePosition = 2
        CUST_NAME.Width = 144
        CARD_NO.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance44.TextHAlignAsString = "Center"
        CARD_NO.CellAppearance = Appearance44
        CARD_NO.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance45.TextHAlignAsString = "Center"
        CARD_NO.Header.Appearance = Appearance45
        CARD_NO.Header.Caption = "CardNo"
        CARD_NO.Header.VisiblePosition = 3
        CARD_NO.Width = 64
        EXP_DATE.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        EXP_DATE.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance46.TextHAlignAsString = "Center"
        EXP_DATE.Header.Appearance = Appearance46
        EXP_DATE.Header.Caption = "Exp Date"
        EXP_DATE.Header.VisiblePosition = 4
        EXP_DATE.Width = 64
        AMOUNT1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance47.TextHAlignAsString = "Right"
        AMOUNT1.CellAppearance = Appearance47
        AMOUNT1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        AMOUNT1.Format = "###0.00"
        Appearance53.TextHAlignAsString = "Center"
        AMOUNT1.Header.Appearance = Appearance53
        AMOUNT1.Header.Caption = "Amount"
        AMOUNT1.Header.VisiblePosition = 5
        AMOUNT1.Width = 80
        CARD_TYPE1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        CARD_TYPE1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance55.TextHAlignAsString = "Center"
        CARD_TYPE1.Header.Appearance = Appearance55
        CARD_TYPE1.Header.Caption = "Card Type"
        CARD_TYPE1.Header.VisiblePosition = 6
        CARD_TYPE1.Width = 88
        MERCHID.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        MERCHID.Header.VisiblePosition = 7
        MERCHID.Hidden = True
        MERCHID.Width = 96
        TDATE.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance56.TextHAlignAsString = "Right"
        TDATE.CellAppearance = Appearance56
        Appearance57.TextHAlignAsString = "Center"
        TDATE.Header.Appearance = Appearance57
        TDATE.Header.Caption = "Date"
        TDATE.Header.VisiblePosition = 1
        TDATE.Width = 77
        UltraGridBand3.Columns.AddRange(New Object() {RECNO1, CUST_NAME, CARD_NO, EXP_DATE, AMOUNT1, CARD_TYPE1, MERCHID, TDATE})
        Me.EVOGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.EVOGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.EVOGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.EVOGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance58.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance58.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance58.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance58.BorderColor = System.Drawing.SystemColors.Window
        Me.EVOGrid.DisplayLayout.GroupByBox.Appearance = Appearance58
        Appearance59.ForeColor = System.Drawing.SystemColors.GrayText
        Me.EVOGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance59
        Me.EVOGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.EVOGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance54.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance54.BackColor2 = System.Drawing.SystemColors.Control
        Appearance54.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance54.ForeColor = System.Drawing.SystemColors.GrayText
        Me.EVOGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance54
        Me.EVOGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.EVOGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance60.BackColor = System.Drawing.SystemColors.Window
        Appearance60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EVOGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance60
        Appearance61.BackColor = System.Drawing.SystemColors.Highlight
        Appearance61.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.EVOGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance61
        Me.EVOGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.WithinBand
        Me.EVOGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.EVOGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.EVOGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance62.BackColor = System.Drawing.SystemColors.Window
        Me.EVOGrid.DisplayLayout.Override.CardAreaAppearance = Appearance62
        Appearance63.BorderColor = System.Drawing.Color.Silver
        Appearance63.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.EVOGrid.DisplayLayout.Override.CellAppearance = Appearance63
        Me.EVOGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Me.EVOGrid.DisplayLayout.Override.CellPadding = 0
        Appearance64.BackColor = System.Drawing.SystemColors.Control
        Appearance64.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance64.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance64.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance64.BorderColor = System.Drawing.SystemColors.Window
        Me.EVOGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance64
        Appearance65.TextHAlignAsString = "Left"
        Me.EVOGrid.DisplayLayout.Override.HeaderAppearance = Appearance65
        Me.EVOGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.EVOGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance66.BackColor = System.Drawing.SystemColors.Window
        Appearance66.BorderColor = System.Drawing.Color.Silver
        Me.EVOGrid.DisplayLayout.Override.RowAppearance = Appearance66
        Me.EVOGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance67.BackColor = System.Drawing.SystemColors.ControlLight
        Me.EVOGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance67
        Me.EVOGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.EVOGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.EVOGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.EVOGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.EVOGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EVOGrid.Location = New System.Drawing.Point(8, 8)
        Me.EVOGrid.Name = "EVOGrid"
        Me.EVOGrid.Size = New System.Drawing.Size(584, 232)
        Me.EVOGrid.TabIndex = 1
        Me.EVOGrid.Text = "Captured Transactions"
        '
        'btnPrintTransactions
        '
        Me.btnPrintTransactions.Location = New System.Drawing.Point(328, 412)
        Me.btnPrintTransactions.Name = "btnPrintTransactions"
        Me.btnPrintTransactions.Size = New System.Drawing.Size(186, 27)
        Me.btnPrintTransactions.TabIndex = 14
        Me.btnPrintTransactions.Text = "Print Transactions Report"
        Me.btnPrintTransactions.UseVisualStyleBackColor = True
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
        'btnClose
        '
        Me.btnClose.Enabled = False
        Me.btnClose.Location = New System.Drawing.Point(8, 56)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(104, 27)
        Me.btnClose.TabIndex = 11
        Me.btnClose.Text = "Settle Batch"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnMainMenu
        '
        Me.btnMainMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnMainMenu.Enabled = False
        Me.btnMainMenu.Location = New System.Drawing.Point(520, 412)
        Me.btnMainMenu.Name = "btnMainMenu"
        Me.btnMainMenu.Size = New System.Drawing.Size(88, 27)
        Me.btnMainMenu.TabIndex = 12
        Me.btnMainMenu.Text = "Main Menu"
        Me.btnMainMenu.UseVisualStyleBackColor = False
        '
        'zzz_btnCloseout
        '
        Me.zzz_btnCloseout.Location = New System.Drawing.Point(8, 16)
        Me.zzz_btnCloseout.Name = "zzz_btnCloseout"
        Me.zzz_btnCloseout.Size = New System.Drawing.Size(88, 24)
        Me.zzz_btnCloseout.TabIndex = 10
        Me.zzz_btnCloseout.Text = "Close Batch"
        Me.zzz_btnCloseout.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(152, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(320, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "View Captured Credit Card Transactions"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBatchNo
        '
        Me.lblBatchNo.Location = New System.Drawing.Point(128, 32)
        Me.lblBatchNo.Name = "lblBatchNo"
        Me.lblBatchNo.Size = New System.Drawing.Size(80, 24)
        Me.lblBatchNo.TabIndex = 1
        Me.lblBatchNo.Text = "Start Date"
        Me.lblBatchNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(128, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 24)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Item Count"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(128, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 24)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Total"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(128, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 24)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Status"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BatchNoList
        '
        Me.BatchNoList.FormattingEnabled = True
        Me.BatchNoList.Location = New System.Drawing.Point(8, 104)
        Me.BatchNoList.Name = "BatchNoList"
        Me.BatchNoList.Size = New System.Drawing.Size(121, 24)
        Me.BatchNoList.TabIndex = 6
        Me.BatchNoList.Visible = False
        '
        'ItemCount
        '
        Me.ItemCount.BackColor = System.Drawing.SystemColors.Window
        Me.ItemCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ItemCount.Location = New System.Drawing.Point(208, 56)
        Me.ItemCount.Name = "ItemCount"
        Me.ItemCount.Size = New System.Drawing.Size(120, 24)
        Me.ItemCount.TabIndex = 7
        Me.ItemCount.Text = "0"
        Me.ItemCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Balance
        '
        Me.Balance.BackColor = System.Drawing.SystemColors.Window
        Me.Balance.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Balance.Location = New System.Drawing.Point(208, 80)
        Me.Balance.Name = "Balance"
        Me.Balance.Size = New System.Drawing.Size(120, 24)
        Me.Balance.TabIndex = 8
        Me.Balance.Text = "0.00"
        Me.Balance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BatchStatus
        '
        Me.BatchStatus.BackColor = System.Drawing.SystemColors.Window
        Me.BatchStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BatchStatus.Location = New System.Drawing.Point(208, 104)
        Me.BatchStatus.Name = "BatchStatus"
        Me.BatchStatus.Size = New System.Drawing.Size(288, 24)
        Me.BatchStatus.TabIndex = 9
        Me.BatchStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBatchDate
        '
        Me.lblBatchDate.Location = New System.Drawing.Point(8, 8)
        Me.lblBatchDate.Name = "lblBatchDate"
        Me.lblBatchDate.Size = New System.Drawing.Size(112, 24)
        Me.lblBatchDate.TabIndex = 5
        Me.lblBatchDate.Text = "Batch Date"
        Me.lblBatchDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBatchDate.Visible = False
        '
        'BatchDate
        '
        Me.BatchDate.BackColor = System.Drawing.SystemColors.Window
        Me.BatchDate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BatchDate.Location = New System.Drawing.Point(8, 32)
        Me.BatchDate.Name = "BatchDate"
        Me.BatchDate.Size = New System.Drawing.Size(120, 24)
        Me.BatchDate.TabIndex = 10
        Me.BatchDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BatchDate.Visible = False
        '
        'ActivityBar
        '
        Me.ActivityBar.AnimationEnabled = True
        Me.ActivityBar.AnimationSpeed = 10
        Me.ActivityBar.CausesValidation = True
        Me.ActivityBar.Location = New System.Drawing.Point(8, 80)
        Me.ActivityBar.Name = "ActivityBar"
        Me.ActivityBar.Size = New System.Drawing.Size(100, 23)
        Me.ActivityBar.TabIndex = 14
        Me.ActivityBar.TabStop = True
        Me.ActivityBar.Visible = False
        '
        'STransDate
        '
        Me.STransDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.STransDate.Location = New System.Drawing.Point(208, 32)
        Me.STransDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.STransDate.Name = "STransDate"
        Me.STransDate.Size = New System.Drawing.Size(104, 23)
        Me.STransDate.TabIndex = 15
        Me.STransDate.Visible = False
        '
        'BatchTab
        '
        Me.BatchTab.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.BatchTab.Controls.Add(Me.UltraTabPageControl1)
        Me.BatchTab.Controls.Add(Me.UltraTabPageControl2)
        Me.BatchTab.Controls.Add(Me.UltraTabPageControl3)
        Me.BatchTab.Controls.Add(Me.UltraTabPageControl4)
        Me.BatchTab.Enabled = False
        Me.BatchTab.Location = New System.Drawing.Point(8, 136)
        Me.BatchTab.Name = "BatchTab"
        Me.BatchTab.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.BatchTab.Size = New System.Drawing.Size(608, 272)
        Me.BatchTab.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.VisualStudio2005
        Me.BatchTab.TabIndex = 20
        Me.BatchTab.TabOrientation = Infragistics.Win.UltraWinTabs.TabOrientation.TopLeft
        UltraTab1.Key = "Details"
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Settlement Details"
        UltraTab2.Key = "History"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Settlement History"
        UltraTab3.Key = "Voice"
        UltraTab3.TabPage = Me.UltraTabPageControl3
        UltraTab3.Text = "Voice Authorization"
        UltraTab4.Key = "EVO"
        UltraTab4.TabPage = Me.UltraTabPageControl4
        UltraTab4.Text = "Captured Transactions"
        Me.BatchTab.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4})
        Me.BatchTab.UseHotTracking = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(604, 245)
        '
        'UltraDataSource1
        '
        UltraDataColumn5.DataType = GetType(Decimal)
        Me.UltraDataSource1.Band.Columns.AddRange(New Object() {UltraDataColumn1, UltraDataColumn2, UltraDataColumn3, UltraDataColumn4, UltraDataColumn5, UltraDataColumn6})
        Me.UltraDataSource1.Band.Key = "Transaction"
        '
        'btnLoad
        '
        Me.btnLoad.Location = New System.Drawing.Point(488, 32)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(136, 24)
        Me.btnLoad.TabIndex = 18
        Me.btnLoad.Text = "Load Transactions"
        Me.btnLoad.UseVisualStyleBackColor = True
        '
        'EVOTransList
        '
        Me.EVOTransList.FormattingEnabled = True
        Me.EVOTransList.Items.AddRange(New Object() {"All Transactions", "Card Present Only", "Card Not Present Only"})
        Me.EVOTransList.Location = New System.Drawing.Point(336, 72)
        Me.EVOTransList.Name = "EVOTransList"
        Me.EVOTransList.Size = New System.Drawing.Size(159, 24)
        Me.EVOTransList.TabIndex = 19
        Me.EVOTransList.Visible = False
        '
        'LblEnd
        '
        Me.LblEnd.Location = New System.Drawing.Point(312, 32)
        Me.LblEnd.Name = "LblEnd"
        Me.LblEnd.Size = New System.Drawing.Size(71, 24)
        Me.LblEnd.TabIndex = 16
        Me.LblEnd.Text = "End Date"
        Me.LblEnd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ETransDate
        '
        Me.ETransDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ETransDate.Location = New System.Drawing.Point(384, 32)
        Me.ETransDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.ETransDate.Name = "ETransDate"
        Me.ETransDate.Size = New System.Drawing.Size(104, 23)
        Me.ETransDate.TabIndex = 17
        Me.ETransDate.Visible = False
        '
        'CCClose
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 442)
        Me.Controls.Add(Me.btnPrintTransactions)
        Me.Controls.Add(Me.btnMainMenu)
        Me.Controls.Add(Me.ETransDate)
        Me.Controls.Add(Me.LblEnd)
        Me.Controls.Add(Me.btnLoad)
        Me.Controls.Add(Me.BatchTab)
        Me.Controls.Add(Me.ActivityBar)
        Me.Controls.Add(Me.BatchDate)
        Me.Controls.Add(Me.lblBatchDate)
        Me.Controls.Add(Me.BatchStatus)
        Me.Controls.Add(Me.Balance)
        Me.Controls.Add(Me.ItemCount)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblBatchNo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.STransDate)
        Me.Controls.Add(Me.BatchNoList)
        Me.Controls.Add(Me.EVOTransList)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "CCClose"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "View Captured Credit Cards"
        Me.UltraTabPageControl1.ResumeLayout(False)
        CType(Me.DetailGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.UltraTabPageControl2.PerformLayout()
        CType(Me.HistoryGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SettleHistoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        Me.UltraTabPageControl4.ResumeLayout(False)
        CType(Me.EVOGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatchTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BatchTab.ResumeLayout(False)
        CType(Me.UltraDataSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents btnMainMenu As System.Windows.Forms.Button
    Friend WithEvents btnSend As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents zzz_btnCloseout As System.Windows.Forms.Button
    Friend WithEvents BatchNoList As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblBatchNo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BatchStatus As System.Windows.Forms.Label
    Friend WithEvents Balance As System.Windows.Forms.Label
    Friend WithEvents ItemCount As System.Windows.Forms.Label
    Friend WithEvents DetailGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents HistoryGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents SettleHistoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TransactionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents AuthCode As System.Windows.Forms.TextBox
    Friend WithEvents Amount As System.Windows.Forms.TextBox
    Friend WithEvents CVV As System.Windows.Forms.TextBox
    Friend WithEvents ExpDate As System.Windows.Forms.TextBox
    Friend WithEvents CardNo As System.Windows.Forms.TextBox
    Friend WithEvents LName As System.Windows.Forms.TextBox
    Friend WithEvents FName As System.Windows.Forms.TextBox
    Friend WithEvents BatchDate As System.Windows.Forms.Label
    Friend WithEvents lblBatchDate As System.Windows.Forms.Label
    Friend WithEvents btnPrintHistory As System.Windows.Forms.Button
    Friend WithEvents btnPrintCloseout As System.Windows.Forms.Button
    Friend WithEvents ActivityBar As Infragistics.Win.UltraActivityIndicator.UltraActivityIndicator
    Friend WithEvents UltraGridPrintDocument1 As Infragistics.Win.UltraWinGrid.UltraGridPrintDocument
    Friend WithEvents EVOGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents STransDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnPrintTransactions As System.Windows.Forms.Button
    Friend WithEvents BatchTab As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraDataSource1 As Infragistics.Win.UltraWinDataSource.UltraDataSource
    Friend WithEvents btnLoad As System.Windows.Forms.Button
    Friend WithEvents EVOTransList As System.Windows.Forms.ComboBox
    Friend WithEvents ETransDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents LblEnd As System.Windows.Forms.Label
End Class
