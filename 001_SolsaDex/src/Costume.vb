<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Costume
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container for the form's components; whatever it holds is tied to the form's lifetime rather
    ''' than to any one control.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each field is declared WithEvents, so a method with a Handles clause on it stays attached if
    ''' the field is assigned a new control, because VB moves the handlers to the new instance.
    ''' </summary>
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' MeasurementListType, CostumeLabelType and PurchaseOrderType are option sets, so each holds
    ''' one choice among several items rather than an on/off state.
    ''' </summary>
    Friend WithEvents MeasurementListType As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CostumeLabelType As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents PurchaseOrderType As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents chkCostume4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkCostume2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkCostume1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' chkCostume0 to chkCostume4 are also declared out of order, and chkCostume3 comes last, so
    ''' match these check boxes by their suffix.
    ''' </summary>
    Friend WithEvents chkCostume0 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal kept between the control's Minimum and Maximum, so
    ''' LabelColumn and LabelRow need conversion before they are used as integer positions.
    ''' </summary>
    Friend WithEvents LabelColumn As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelRow As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ReportListTab As System.Windows.Forms.TabControl
    Friend WithEvents ClassList As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents ClSortOptR As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents RepClassList As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents CostumeList As System.Windows.Forms.TabPage
    Friend WithEvents RepCostumeList As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents VendorList As System.Windows.Forms.TabPage
    Friend WithEvents btnEMail As System.Windows.Forms.Button
    Friend WithEvents btnDisplay As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnSelectClasses As System.Windows.Forms.Button
    Friend WithEvents btnUpdateSizes2 As System.Windows.Forms.Button
    Friend WithEvents CostumeLabelSort As System.Windows.Forms.ComboBox
    Friend WithEvents RepVendorGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    ''' <summary>
    ''' Binding sources and table adapters come in pairs for POVendors, Account and ClCostume, each
    ''' adapter typed from the DB_Costume data set.
    ''' </summary>
    Friend WithEvents POVendorsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents POVendorsTableAdapter As SolsaDex.DB_CostumeTableAdapters.POVendorsTableAdapter
    ''' <summary>
    ''' Setting ProgressBar.Value outside Minimum to Maximum throws ArgumentOutOfRangeException, so
    ''' any update of EMailProgress must stay within that range.
    ''' </summary>
    Friend WithEvents EMailProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents AccountBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccountTableAdapter As SolsaDex.DB_CostumeTableAdapters.AccountTableAdapter
    Friend WithEvents CostumeGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents VendorGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents ClCostumeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClCostumeTableAdapter As SolsaDex.DB_CostumeTableAdapters.ClCostumeTableAdapter
    ''' <summary>
    ''' Price and Cost boxes hold free text, so numeric use must parse them and handle blank or
    ''' non-numeric entries.
    ''' </summary>
    Friend WithEvents Price7 As System.Windows.Forms.TextBox
    Friend WithEvents Cost7 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each MaxSize combo box shares the suffix of the Price and Cost boxes in its group, here 7,
    ''' then 6 and 5.
    ''' </summary>
    Friend WithEvents MaxSize7 As System.Windows.Forms.ComboBox
    Friend WithEvents Price6 As System.Windows.Forms.TextBox
    Friend WithEvents Cost6 As System.Windows.Forms.TextBox
    Friend WithEvents MaxSize6 As System.Windows.Forms.ComboBox
    Friend WithEvents Price5 As System.Windows.Forms.TextBox
    Friend WithEvents Cost5 As System.Windows.Forms.TextBox
    Friend WithEvents MaxSize5 As System.Windows.Forms.ComboBox
    Friend WithEvents lblLoading As System.Windows.Forms.Label
    ''' <summary>
    ''' As a WithEvents field declared apart from the other check boxes, chkCostume3 still takes
    ''' Handles clauses in the same way.
    ''' </summary>
    Friend WithEvents chkCostume3 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' These fields hold form state rather than controls. Until code assigns them, CostumeEditOK is
    ''' False and PrevVendorName is Nothing, not an empty string, so any check made before the first
    ''' assignment sees those defaults.
    ''' </summary>
    Private CostumeEditOK As Boolean
    Private PrevVendorName As String
    ''' <summary>
    ''' LogFile is 0 until code assigns it.
    ''' </summary>
    Private LogFile As Integer
End Class
