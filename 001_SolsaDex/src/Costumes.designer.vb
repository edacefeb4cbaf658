Partial Class Costume
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand10 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("VendorList", -1)
        Dim UltraGridColumn57 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VID")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Name", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CostumeVendor")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GoToVendor", 0)
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VType", 1)
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Costume", -1)
        Dim UltraGridColumn179 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CostID")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CostumeName")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CatalogNo")
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Color")
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PageNo")
        Dim UltraGridColumn180 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SizeTblNo")
        Dim UltraGridColumn181 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Quantity")
        Dim UltraGridColumn182 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CostumeFor")
        Dim UltraGridColumn183 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VID")
        Dim UltraGridColumn184 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VName")
        Dim UltraGridColumn185 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MaxSize1")
        Dim UltraGridColumn186 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MaxSize2")
        Dim UltraGridColumn187 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MaxSize3")
        Dim UltraGridColumn188 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MaxSize4")
        Dim UltraGridColumn189 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cost1")
        Dim UltraGridColumn190 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cost2")
        Dim UltraGridColumn191 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cost3")
        Dim UltraGridColumn192 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cost4")
        Dim UltraGridColumn193 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price1")
        Dim UltraGridColumn194 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price2")
        Dim UltraGridColumn195 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price3")
        Dim UltraGridColumn196 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price4")
        Dim UltraGridColumn197 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AllowDuplicate")
        Dim UltraGridColumn198 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MaxSize5")
        Dim UltraGridColumn199 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MaxSize6")
        Dim UltraGridColumn200 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MaxSize7")
        Dim UltraGridColumn201 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cost5")
        Dim UltraGridColumn202 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cost6")
        Dim UltraGridColumn203 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cost7")
        Dim UltraGridColumn204 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price5")
        Dim UltraGridColumn205 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price6")
        Dim UltraGridColumn206 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price7")
        Dim UltraGridColumn207 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit", 0)
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn208 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delete", 1)
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.CostumeTab = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.VendorGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.VendorListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_Vendor = New SolsaDex.DB_Vendor()
        Me.btnVendorNew = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.CostumeGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.CostumeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_Costume = New SolsaDex.DB_Costume()
        Me.CostumeFrame = New System.Windows.Forms.GroupBox()
        Me.Price7 = New System.Windows.Forms.TextBox()
        Me.Cost7 = New System.Windows.Forms.TextBox()
        Me.MaxSize7 = New System.Windows.Forms.ComboBox()
        Me.Price6 = New System.Windows.Forms.TextBox()
        Me.Cost6 = New System.Windows.Forms.TextBox()
        Me.MaxSize6 = New System.Windows.Forms.ComboBox()
        Me.Price5 = New System.Windows.Forms.TextBox()
        Me.Cost5 = New System.Windows.Forms.TextBox()
        Me.MaxSize5 = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btnCostumeCancel = New System.Windows.Forms.Button()
        Me.btnCostumeSave = New System.Windows.Forms.Button()
        Me.Price4 = New System.Windows.Forms.TextBox()
        Me.Cost4 = New System.Windows.Forms.TextBox()
        Me.MaxSize4 = New System.Windows.Forms.ComboBox()
        Me.Price3 = New System.Windows.Forms.TextBox()
        Me.Cost3 = New System.Windows.Forms.TextBox()
        Me.MaxSize3 = New System.Windows.Forms.ComboBox()
        Me.Price2 = New System.Windows.Forms.TextBox()
        Me.Cost2 = New System.Windows.Forms.TextBox()
        Me.MaxSize2 = New System.Windows.Forms.ComboBox()
        Me.Price1 = New System.Windows.Forms.TextBox()
        Me.Cost1 = New System.Windows.Forms.TextBox()
        Me.MaxSize1 = New System.Windows.Forms.ComboBox()
        Me.Quantity = New System.Windows.Forms.TextBox()
        Me.CostumeFor = New System.Windows.Forms.ComboBox()
        Me.SizeTbl = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CostumeName = New System.Windows.Forms.TextBox()
        Me.CColor = New System.Windows.Forms.TextBox()
        Me.CatalogNo = New System.Windows.Forms.TextBox()
        Me.PageNo = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AllowDuplicate = New System.Windows.Forms.CheckBox()
        Me.btnCostumeNew = New System.Windows.Forms.Button()
        Me.CostumeVendorGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.ClFrame0 = New System.Windows.Forms.GroupBox()
        Me.ClSortOpt0 = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.MeasurementGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ClMeasurementsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_Class = New SolsaDex.DB_Class()
        Me.ClassGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ClassesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_MainMenu = New SolsaDex.DB_MainMenu()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.btnUpdateSizes0 = New System.Windows.Forms.Button()
        Me.ClFrame1 = New System.Windows.Forms.GroupBox()
        Me.ClSortOpt1 = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.CostumesAssignedGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ClassCostumeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClassGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.btnUpdateSizes1 = New System.Windows.Forms.Button()
        Me.POStudentGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.POStudentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.POCostumeGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.POReportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.btnUpdateSizes2 = New System.Windows.Forms.Button()
        Me.optPostCostumeDesc = New System.Windows.Forms.ComboBox()
        Me.ChgDate = New System.Windows.Forms.DateTimePicker()
        Me.lblPostAmount = New System.Windows.Forms.Label()
        Me.lblPostCount = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PostTab = New System.Windows.Forms.TabControl()
        Me.PostCostume = New System.Windows.Forms.TabPage()
        Me.PostCostumeGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.PostVendor = New System.Windows.Forms.TabPage()
        Me.PostVendorGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.PostClass = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ClSortOpt2 = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.PostClassGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.lblLoading = New System.Windows.Forms.Label()
        Me.EMailProgress = New System.Windows.Forms.ProgressBar()
        Me.btnEMail = New System.Windows.Forms.Button()
        Me.btnDisplay = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.ReportTab = New System.Windows.Forms.TabControl()
        Me.CostumeLists = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.chkCostume3 = New System.Windows.Forms.CheckBox()
        Me.chkCostume4 = New System.Windows.Forms.CheckBox()
        Me.CostumeListType = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.chkCostume2 = New System.Windows.Forms.CheckBox()
        Me.chkCostume0 = New System.Windows.Forms.CheckBox()
        Me.chkCostume1 = New System.Windows.Forms.CheckBox()
        Me.Measurements = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.MeasurementListType = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.Labels = New System.Windows.Forms.TabPage()
        Me.LabelColumn = New System.Windows.Forms.NumericUpDown()
        Me.LabelRow = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CostumeLabelType = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.PurchaseOrders = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.PurchaseOrderType = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.ReportListTab = New System.Windows.Forms.TabControl()
        Me.ClassList = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.btnSelectClasses = New System.Windows.Forms.Button()
        Me.ClSortOptR = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.RepClassList = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.CostumeList = New System.Windows.Forms.TabPage()
        Me.CostumeLabelSort = New System.Windows.Forms.ComboBox()
        Me.RepCostumeList = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.VendorList = New System.Windows.Forms.TabPage()
        Me.RepVendorGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.POVendorsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnMainMenu = New System.Windows.Forms.Button()
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.ClassesTableAdapter = New SolsaDex.DB_MainMenuTableAdapters.ClassesTableAdapter()
        Me.ClMeasurementsTableAdapter = New SolsaDex.DB_ClassTableAdapters.ClMeasurementsTableAdapter()
        Me.VendorListTableAdapter = New SolsaDex.DB_VendorTableAdapters.VendorListTableAdapter()
        Me.CostumeTableAdapter = New SolsaDex.DB_CostumeTableAdapters.CostumeTableAdapter()
        Me.ClassCostumeTableAdapter = New SolsaDex.DB_CostumeTableAdapters.ClassCostumeTableAdapter()
        Me.POReportTableAdapter = New SolsaDex.DB_CostumeTableAdapters.POReportTableAdapter()
        Me.POStudentsTableAdapter = New SolsaDex.DB_CostumeTableAdapters.POStudentsTableAdapter()
        Me.POVendorsTableAdapter = New SolsaDex.DB_CostumeTableAdapters.POVendorsTableAdapter()
        Me.AccountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccountTableAdapter = New SolsaDex.DB_CostumeTableAdapters.AccountTableAdapter()
        Me.ClCostumeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClCostumeTableAdapter = New SolsaDex.DB_CostumeTableAdapters.ClCostumeTableAdapter()
        Me.CostumeTab.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.VendorGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_Vendor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.CostumeGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CostumeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_Costume, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CostumeFrame.SuspendLayout()
        CType(Me.CostumeVendorGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.ClFrame0.SuspendLayout()
        CType(Me.ClSortOpt0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MeasurementGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClMeasurementsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_Class, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_MainMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.ClFrame1.SuspendLayout()
        CType(Me.ClSortOpt1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CostumesAssignedGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassCostumeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.POStudentGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POStudentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POCostumeGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POReportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.PostTab.SuspendLayout()
        Me.PostCostume.SuspendLayout()
        CType(Me.PostCostumeGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PostVendor.SuspendLayout()
        CType(Me.PostVendorGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PostClass.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ClSortOpt2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PostClassGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.ReportTab.SuspendLayout()
        Me.CostumeLists.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.CostumeListType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Measurements.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.MeasurementListType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Labels.SuspendLayout()
        CType(Me.LabelColumn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelRow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.CostumeLabelType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PurchaseOrders.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PurchaseOrderType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ReportListTab.SuspendLayout()
        Me.ClassList.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.ClSortOptR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepClassList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CostumeList.SuspendLayout()
        CType(Me.RepCostumeList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VendorList.SuspendLayout()
        CType(Me.RepVendorGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POVendorsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClCostumeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CostumeTab
        '
        Me.CostumeTab.Controls.Add(Me.TabPage1)
        Me.CostumeTab.Controls.Add(Me.TabPage2)
        Me.CostumeTab.Controls.Add(Me.TabPage3)
        Me.CostumeTab.Controls.Add(Me.TabPage4)
        Me.CostumeTab.Controls.Add(Me.TabPage5)
        Me.CostumeTab.Controls.Add(Me.TabPage6)
        Me.CostumeTab.Controls.Add(Me.TabPage7)
        Me.CostumeTab.Location = New System.Drawing.Point(0, 0)
        Me.CostumeTab.Margin = New System.Windows.Forms.Padding(4)
        Me.CostumeTab.Name = "CostumeTab"
        Me.CostumeTab.SelectedIndex = 0
        Me.CostumeTab.Size = New System.Drawing.Size(784, 536)
        Me.CostumeTab.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.VendorGrid)
        Me.TabPage1.Controls.Add(Me.btnVendorNew)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Size = New System.Drawing.Size(776, 507)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Vendors"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'VendorGrid
        '
        Me.VendorGrid.DataSource = Me.VendorListBindingSource
        Appearance2.BackColor = System.Drawing.SystemColors.Window
        Appearance2.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.VendorGrid.DisplayLayout.Appearance = Appearance2
        Me.VendorGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn57.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn57.Header.VisiblePosition = 0
        UltraGridColumn57.Hidden = True
        UltraGridColumn57.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn57.Width = 40
        UltraGridColumn3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn3.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance14.TextHAlignAsString = "Center"
        UltraGridColumn3.Header.Appearance = Appearance14
        UltraGridColumn3.Header.Caption = "Vendor Name"
        UltraGridColumn3.Header.VisiblePosition = 1
        UltraGridColumn3.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(322, 0)
        UltraGridColumn3.Width = 80
        UltraGridColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn4.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Hidden = True
        UltraGridColumn4.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn4.Width = 40
        UltraGridColumn5.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn5.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance1.TextHAlignAsString = "Center"
        UltraGridColumn5.CellButtonAppearance = Appearance1
        UltraGridColumn5.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance13.TextHAlignAsString = "Center"
        UltraGridColumn5.Header.Appearance = Appearance13
        UltraGridColumn5.Header.Caption = ""
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn5.NullText = "View"
        UltraGridColumn5.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn5.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn5.Width = 56
        Appearance41.TextHAlignAsString = "Center"
        UltraGridColumn1.Header.Appearance = Appearance41
        UltraGridColumn1.Header.Caption = "Type"
        UltraGridColumn1.Header.VisiblePosition = 2
        UltraGridColumn1.Width = 88
        UltraGridBand10.Columns.AddRange(New Object() {UltraGridColumn57, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn1})
        UltraGridBand10.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.ExtendFirstColumn
        UltraGridBand10.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand10.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.VendorGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand10)
        Me.VendorGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.VendorGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.VendorGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance45.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance45.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance45.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalBump
        Appearance45.BorderColor = System.Drawing.SystemColors.Window
        Me.VendorGrid.DisplayLayout.GroupByBox.Appearance = Appearance45
        Appearance30.ForeColor = System.Drawing.SystemColors.GrayText
        Me.VendorGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance30
        Me.VendorGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.VendorGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance43.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance43.BackColor2 = System.Drawing.SystemColors.Control
        Appearance43.BackGradientStyle = Infragistics.Win.GradientStyle.GlassTop50
        Appearance43.ForeColor = System.Drawing.SystemColors.GrayText
        Me.VendorGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance43
        Me.VendorGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.VendorGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Appearance15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.VendorGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance15
        Appearance58.BackColor = System.Drawing.SystemColors.Highlight
        Appearance58.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.VendorGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance58
        Me.VendorGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.VendorGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.VendorGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.VendorGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance7.BackColor = System.Drawing.SystemColors.Window
        Me.VendorGrid.DisplayLayout.Override.CardAreaAppearance = Appearance7
        Appearance39.BorderColor = System.Drawing.Color.Silver
        Appearance39.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.VendorGrid.DisplayLayout.Override.CellAppearance = Appearance39
        Me.VendorGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.VendorGrid.DisplayLayout.Override.CellPadding = 0
        Appearance48.BackColor = System.Drawing.SystemColors.Control
        Appearance48.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance48.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance48.BackGradientStyle = Infragistics.Win.GradientStyle.GlassTop50
        Appearance48.BorderColor = System.Drawing.SystemColors.Window
        Me.VendorGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance48
        Appearance32.TextHAlignAsString = "Left"
        Me.VendorGrid.DisplayLayout.Override.HeaderAppearance = Appearance32
        Me.VendorGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.VendorGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsVista
        Appearance23.BackColor = System.Drawing.SystemColors.Window
        Appearance23.BorderColor = System.Drawing.Color.Silver
        Me.VendorGrid.DisplayLayout.Override.RowAppearance = Appearance23
        Me.VendorGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance53.BackColor = System.Drawing.SystemColors.ControlLight
        Me.VendorGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance53
        Me.VendorGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Automatic
        Me.VendorGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.VendorGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.VendorGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.VendorGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VendorGrid.Location = New System.Drawing.Point(8, 8)
        Me.VendorGrid.Name = "VendorGrid"
        Me.VendorGrid.Size = New System.Drawing.Size(440, 384)
        Me.VendorGrid.TabIndex = 0
        Me.VendorGrid.Text = "Vendor List"
        '
        'VendorListBindingSource
        '
        Me.VendorListBindingSource.DataMember = "VendorList"
        Me.VendorListBindingSource.DataSource = Me.DB_Vendor
        '
        'DB_Vendor
        '
        Me.DB_Vendor.DataSetName = "DB_Vendor"
        Me.DB_Vendor.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnVendorNew
        '
        Me.btnVendorNew.Location = New System.Drawing.Point(456, 32)
        Me.btnVendorNew.Name = "btnVendorNew"
        Me.btnVendorNew.Size = New System.Drawing.Size(96, 26)
        Me.btnVendorNew.TabIndex = 1
        Me.btnVendorNew.Text = "New Vendor"
        Me.btnVendorNew.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.CostumeGrid)
        Me.TabPage2.Controls.Add(Me.CostumeFrame)
        Me.TabPage2.Controls.Add(Me.btnCostumeNew)
        Me.TabPage2.Controls.Add(Me.CostumeVendorGrid)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Size = New System.Drawing.Size(776, 507)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Add/Edit Costumes"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'CostumeGrid
        '
        Me.CostumeGrid.DataSource = Me.CostumeBindingSource
        Appearance27.BackColor = System.Drawing.SystemColors.Window
        Appearance27.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.CostumeGrid.DisplayLayout.Appearance = Appearance27
        Me.CostumeGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn179.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn179.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn179.Header.VisiblePosition = 0
        UltraGridColumn179.Hidden = True
        UltraGridColumn179.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn2.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance3.TextHAlignAsString = "Center"
        UltraGridColumn2.Header.Appearance = Appearance3
        UltraGridColumn2.Header.Caption = "Costume Name"
        UltraGridColumn2.Header.VisiblePosition = 2
        UltraGridColumn2.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn2.Width = 132
        UltraGridColumn6.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn6.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance49.TextHAlignAsString = "Center"
        UltraGridColumn6.Header.Appearance = Appearance49
        UltraGridColumn6.Header.Caption = "Catalog No"
        UltraGridColumn6.Header.VisiblePosition = 1
        UltraGridColumn6.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn6.Width = 88
        UltraGridColumn7.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn7.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance50.TextHAlignAsString = "Center"
        UltraGridColumn7.Header.Appearance = Appearance50
        UltraGridColumn7.Header.VisiblePosition = 3
        UltraGridColumn7.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn7.Width = 72
        UltraGridColumn8.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn8.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn8.Header.VisiblePosition = 5
        UltraGridColumn8.Hidden = True
        UltraGridColumn8.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn180.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn180.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn180.Header.VisiblePosition = 6
        UltraGridColumn180.Hidden = True
        UltraGridColumn180.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn181.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn181.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn181.Header.VisiblePosition = 7
        UltraGridColumn181.Hidden = True
        UltraGridColumn181.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn182.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn182.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn182.Header.VisiblePosition = 8
        UltraGridColumn182.Hidden = True
        UltraGridColumn182.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn183.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn183.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn183.Header.VisiblePosition = 4
        UltraGridColumn183.Hidden = True
        UltraGridColumn183.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn184.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn184.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn184.Header.VisiblePosition = 9
        UltraGridColumn184.Hidden = True
        UltraGridColumn184.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn185.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn185.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn185.Header.VisiblePosition = 10
        UltraGridColumn185.Hidden = True
        UltraGridColumn185.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn186.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn186.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn186.Header.VisiblePosition = 11
        UltraGridColumn186.Hidden = True
        UltraGridColumn186.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn187.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn187.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn187.Header.VisiblePosition = 12
        UltraGridColumn187.Hidden = True
        UltraGridColumn187.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn188.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn188.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn188.Header.VisiblePosition = 19
        UltraGridColumn188.Hidden = True
        UltraGridColumn188.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn189.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn189.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn189.Header.VisiblePosition = 13
        UltraGridColumn189.Hidden = True
        UltraGridColumn189.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn190.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn190.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn190.Header.VisiblePosition = 14
        UltraGridColumn190.Hidden = True
        UltraGridColumn190.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn191.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn191.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn191.Header.VisiblePosition = 15
        UltraGridColumn191.Hidden = True
        UltraGridColumn191.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn192.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn192.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn192.Header.VisiblePosition = 20
        UltraGridColumn192.Hidden = True
        UltraGridColumn192.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn193.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn193.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn193.Header.VisiblePosition = 16
        UltraGridColumn193.Hidden = True
        UltraGridColumn193.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn194.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn194.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn194.Header.VisiblePosition = 17
        UltraGridColumn194.Hidden = True
        UltraGridColumn194.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn195.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn195.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn195.Header.VisiblePosition = 18
        UltraGridColumn195.Hidden = True
        UltraGridColumn195.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn196.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn196.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn196.Header.VisiblePosition = 21
        UltraGridColumn196.Hidden = True
        UltraGridColumn196.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn197.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn197.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn197.Header.VisiblePosition = 22
        UltraGridColumn197.Hidden = True
        UltraGridColumn197.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn198.Header.VisiblePosition = 25
        UltraGridColumn198.Hidden = True
        UltraGridColumn199.Header.VisiblePosition = 26
        UltraGridColumn199.Hidden = True
        UltraGridColumn200.Header.VisiblePosition = 27
        UltraGridColumn200.Hidden = True
        UltraGridColumn201.Header.VisiblePosition = 28
        UltraGridColumn201.Hidden = True
        UltraGridColumn202.Header.VisiblePosition = 29
        UltraGridColumn202.Hidden = True
        UltraGridColumn203.Header.VisiblePosition = 30
        UltraGridColumn203.Hidden = True
        UltraGridColumn204.Header.VisiblePosition = 31
        UltraGridColumn204.Hidden = True
        UltraGridColumn205.Header.VisiblePosition = 32
        UltraGridColumn205.Hidden = True
        UltraGridColumn206.Header.VisiblePosition = 33
        UltraGridColumn206.Hidden = True
        UltraGridColumn207.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn207.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance26.TextHAlignAsString = "Center"
        UltraGridColumn207.CellButtonAppearance = Appearance26
        UltraGridColumn207.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn207.Header.Caption = ""
        UltraGridColumn207.Header.VisiblePosition = 23
        UltraGridColumn207.NullText = "Edit"
        UltraGridColumn207.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn207.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn207.Width = 48
        UltraGridColumn208.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn208.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance52.TextHAlignAsString = "Center"
        UltraGridColumn208.CellButtonAppearance = Appearance52
        UltraGridColumn208.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn208.Header.Caption = ""
        UltraGridColumn208.Header.VisiblePosition = 24
        UltraGridColumn208.NullText = "Delete"
        UltraGridColumn208.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn208.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn208.Width = 56
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn179, UltraGridColumn2, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn180, UltraGridColumn181, UltraGridColumn182, UltraGridColumn183, UltraGridColumn184, UltraGridColumn185, UltraGridColumn186, UltraGridColumn187, UltraGridColumn188, UltraGridColumn189, UltraGridColumn190, UltraGridColumn191, UltraGridColumn192, UltraGridColumn193, UltraGridColumn194, UltraGridColumn195, UltraGridColumn196, UltraGridColumn197, UltraGridColumn198, UltraGridColumn199, UltraGridColumn200, UltraGridColumn201, UltraGridColumn202, UltraGridColumn203, UltraGridColumn204, UltraGridColumn205, UltraGridColumn206, UltraGridColumn207, UltraGridColumn208})
        UltraGridBand1.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.ExtendFirstColumn
        UltraGridBand1.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand1.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.CostumeGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.CostumeGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.CostumeGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.CostumeGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance46.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance46.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance46.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalBump
        Appearance46.BorderColor = System.Drawing.SystemColors.Window
        Me.CostumeGrid.DisplayLayout.GroupByBox.Appearance = Appearance46
        Appearance20.ForeColor = System.Drawing.SystemColors.GrayText
        Me.CostumeGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance20
        Me.CostumeGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.CostumeGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance44.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance44.BackColor2 = System.Drawing.SystemColors.Control
        Appearance44.BackGradientStyle = Infragistics.Win.GradientStyle.GlassTop50
        Appearance44.ForeColor = System.Drawing.SystemColors.GrayText
        Me.CostumeGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance44
        Me.CostumeGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.CostumeGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance47.BackColor = System.Drawing.SystemColors.Window
        Appearance47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CostumeGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance47
        Appearance34.BackColor = System.Drawing.SystemColors.Highlight
        Appearance34.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.CostumeGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance34
        Me.CostumeGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.CostumeGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.CostumeGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.CostumeGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance10.BackColor = System.Drawing.SystemColors.Window
        Me.CostumeGrid.DisplayLayout.Override.CardAreaAppearance = Appearance10
        Appearance40.BorderColor = System.Drawing.Color.Silver
        Appearance40.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.CostumeGrid.DisplayLayout.Override.CellAppearance = Appearance40
        Me.CostumeGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.CostumeGrid.DisplayLayout.Override.CellPadding = 0
        Appearance19.BackColor = System.Drawing.SystemColors.Control
        Appearance19.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance19.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.GlassTop50
        Appearance19.BorderColor = System.Drawing.SystemColors.Window
        Me.CostumeGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance19
        Appearance4.TextHAlignAsString = "Left"
        Me.CostumeGrid.DisplayLayout.Override.HeaderAppearance = Appearance4
        Me.CostumeGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.CostumeGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsVista
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Appearance6.BorderColor = System.Drawing.Color.Silver
        Me.CostumeGrid.DisplayLayout.Override.RowAppearance = Appearance6
        Me.CostumeGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance42.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CostumeGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance42
        Me.CostumeGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Automatic
        Me.CostumeGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.CostumeGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.CostumeGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.CostumeGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CostumeGrid.Location = New System.Drawing.Point(8, 232)
        Me.CostumeGrid.Name = "CostumeGrid"
        Me.CostumeGrid.Size = New System.Drawing.Size(416, 272)
        Me.CostumeGrid.TabIndex = 1
        Me.CostumeGrid.Text = "Costumes"
        '
        'CostumeBindingSource
        '
        Me.CostumeBindingSource.DataMember = "Costume"
        Me.CostumeBindingSource.DataSource = Me.DB_Costume
        '
        'DB_Costume
        '
        Me.DB_Costume.DataSetName = "DB_Costume"
        Me.DB_Costume.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CostumeFrame
        '
        Me.CostumeFrame.Controls.Add(Me.Price7)
        Me.CostumeFrame.Controls.Add(Me.Cost7)
        Me.CostumeFrame.Controls.Add(Me.MaxSize7)
        Me.CostumeFrame.Controls.Add(Me.Price6)
        Me.CostumeFrame.Controls.Add(Me.Cost6)
        Me.CostumeFrame.Controls.Add(Me.MaxSize6)
        Me.CostumeFrame.Controls.Add(Me.Price5)
        Me.CostumeFrame.Controls.Add(Me.Cost5)
        Me.CostumeFrame.Controls.Add(Me.MaxSize5)
        Me.CostumeFrame.Controls.Add(Me.Label11)
        Me.CostumeFrame.Controls.Add(Me.btnCostumeCancel)
        Me.CostumeFrame.Controls.Add(Me.btnCostumeSave)
        Me.CostumeFrame.Controls.Add(Me.Price4)
        Me.CostumeFrame.Controls.Add(Me.Cost4)
        Me.CostumeFrame.Controls.Add(Me.MaxSize4)
        Me.CostumeFrame.Controls.Add(Me.Price3)
        Me.CostumeFrame.Controls.Add(Me.Cost3)
        Me.CostumeFrame.Controls.Add(Me.MaxSize3)
        Me.CostumeFrame.Controls.Add(Me.Price2)
        Me.CostumeFrame.Controls.Add(Me.Cost2)
        Me.CostumeFrame.Controls.Add(Me.MaxSize2)
        Me.CostumeFrame.Controls.Add(Me.Price1)
        Me.CostumeFrame.Controls.Add(Me.Cost1)
        Me.CostumeFrame.Controls.Add(Me.MaxSize1)
        Me.CostumeFrame.Controls.Add(Me.Quantity)
        Me.CostumeFrame.Controls.Add(Me.CostumeFor)
        Me.CostumeFrame.Controls.Add(Me.SizeTbl)
        Me.CostumeFrame.Controls.Add(Me.Label10)
        Me.CostumeFrame.Controls.Add(Me.Label9)
        Me.CostumeFrame.Controls.Add(Me.Label8)
        Me.CostumeFrame.Controls.Add(Me.Label7)
        Me.CostumeFrame.Controls.Add(Me.Label6)
        Me.CostumeFrame.Controls.Add(Me.Label5)
        Me.CostumeFrame.Controls.Add(Me.CostumeName)
        Me.CostumeFrame.Controls.Add(Me.CColor)
        Me.CostumeFrame.Controls.Add(Me.CatalogNo)
        Me.CostumeFrame.Controls.Add(Me.PageNo)
        Me.CostumeFrame.Controls.Add(Me.Label4)
        Me.CostumeFrame.Controls.Add(Me.Label3)
        Me.CostumeFrame.Controls.Add(Me.Label2)
        Me.CostumeFrame.Controls.Add(Me.Label1)
        Me.CostumeFrame.Controls.Add(Me.AllowDuplicate)
        Me.CostumeFrame.Location = New System.Drawing.Point(432, 8)
        Me.CostumeFrame.Name = "CostumeFrame"
        Me.CostumeFrame.Size = New System.Drawing.Size(344, 496)
        Me.CostumeFrame.TabIndex = 3
        Me.CostumeFrame.TabStop = False
        Me.CostumeFrame.Visible = False
        '
        'Price7
        '
        Me.Price7.Location = New System.Drawing.Point(208, 440)
        Me.Price7.MaxLength = 6
        Me.Price7.Name = "Price7"
        Me.Price7.Size = New System.Drawing.Size(56, 22)
        Me.Price7.TabIndex = 38
        Me.Price7.Text = "0.00"
        Me.Price7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Cost7
        '
        Me.Cost7.Location = New System.Drawing.Point(136, 440)
        Me.Cost7.MaxLength = 6
        Me.Cost7.Name = "Cost7"
        Me.Cost7.Size = New System.Drawing.Size(56, 22)
        Me.Cost7.TabIndex = 37
        Me.Cost7.Text = "0.00"
        Me.Cost7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MaxSize7
        '
        Me.MaxSize7.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.MaxSize7.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MaxSize7.FormattingEnabled = True
        Me.MaxSize7.Items.AddRange(New Object() {"NoSiz", "Accessory"})
        Me.MaxSize7.Location = New System.Drawing.Point(8, 440)
        Me.MaxSize7.Name = "MaxSize7"
        Me.MaxSize7.Size = New System.Drawing.Size(112, 24)
        Me.MaxSize7.TabIndex = 36
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

End Class
