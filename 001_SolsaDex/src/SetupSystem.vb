' Declares the state of a Windows Forms setup screen: four private fields, plus the controls and
' data components the form uses. Because the class is Partial, any other declaration of
' SetupSystem in the assembly shares these fields, and Handles clauses there can bind to any
' WithEvents field here. The data side uses two typed datasets. DB_Setup has four table adapters
' (School, AcctAlert, AcctSource, AcctBilling), and three of them are paired with a BindingSource.
' DB_Account has its own adapter. The UI side is built from tab controls, address and e-mail
' inputs, print and conversion buttons, and progress bars.
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Environment


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SetupSystem
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Dim at class level declares Private fields, so these four are reachable only inside
    ''' SetupSystem. Until assigned, they hold False, 0, 0 and Nothing.
    ''' </summary>
    Dim isLoaded As Boolean
    Dim LogFile As Integer
    Dim ChgCodeLine As Integer
    Dim stringToPrint As String

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets a Handles clause attach to each field's events. Assigning a new object to
    ''' the field moves those handlers to the new object, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents btnMainMenu As System.Windows.Forms.Button
    Friend WithEvents btnRestore As System.Windows.Forms.Button
    ''' <summary>
    ''' A BindingSource sits between a data source and the controls bound to it and tracks the
    ''' current row. Moving it or ending an edit changes what those controls show.
    ''' </summary>
    Friend WithEvents SchoolBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Inside this class, DB_Setup in an expression means this field, not the dataset type. That is
    ''' why the type is written with its namespace, as SolsaDex.DB_Setup.
    ''' </summary>
    Friend WithEvents DB_Setup As SolsaDex.DB_Setup
    ''' <summary>
    ''' These adapters come from the typed dataset's TableAdapters namespace, and each is generated
    ''' for one table of the DB_Setup dataset.
    ''' </summary>
    Friend WithEvents SchoolTableAdapter As SolsaDex.DB_SetupTableAdapters.SchoolTableAdapter
    Friend WithEvents AcctAlertTableAdapter As SolsaDex.DB_SetupTableAdapters.AcctAlertTableAdapter
    Friend WithEvents AcctAlertBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AcctSourceTableAdapter As SolsaDex.DB_SetupTableAdapters.AcctSourceTableAdapter
    Friend WithEvents AcctSourceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AcctBillingTableAdapter As SolsaDex.DB_SetupTableAdapters.AcctBillingTableAdapter
    Friend WithEvents AcctBillingBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Tab page names run from 0 through 10. A page's position on screen follows its index in its
    ''' TabControl's TabPages collection, not the number in its name.
    ''' </summary>
    Friend WithEvents SetupTab As System.Windows.Forms.TabControl
    Friend WithEvents TabPage0 As System.Windows.Forms.TabPage
    Friend WithEvents AddressTab As System.Windows.Forms.TabControl
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents SCity As System.Windows.Forms.TextBox
    Friend WithEvents SAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents SAddress As System.Windows.Forms.TextBox
    Friend WithEvents SName As System.Windows.Forms.TextBox
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' What a MaskedTextBox returns in Text, with or without mask literals and prompts, depends on
    ''' its TextMaskFormat. Code that reads these values should match that setting.
    ''' </summary>
    Friend WithEvents SFax As System.Windows.Forms.MaskedTextBox
    Friend WithEvents SPhone As System.Windows.Forms.MaskedTextBox
    Friend WithEvents SZip As System.Windows.Forms.MaskedTextBox
    Friend WithEvents SState As System.Windows.Forms.MaskedTextBox
    ''' <summary>
    ''' These are plain TextBoxes with no mask, so any text is accepted as typed.
    ''' </summary>
    Friend WithEvents STaxID As System.Windows.Forms.TextBox
    Friend WithEvents SessionName As System.Windows.Forms.TextBox
    Friend WithEvents SWebSite As System.Windows.Forms.TextBox
    Friend WithEvents SEMail As System.Windows.Forms.TextBox
    Friend WithEvents SContact As System.Windows.Forms.TextBox
    Friend WithEvents BackGroundColor As System.Windows.Forms.Panel
    Friend WithEvents btnSetColor As System.Windows.Forms.Button
    ''' <summary>
    ''' The Ship fields mirror the S address fields with a second set of controls. There is a
    ''' ShipPhone but no shipping fax.
    ''' </summary>
    Friend WithEvents ShipZip As System.Windows.Forms.MaskedTextBox
    Friend WithEvents ShipState As System.Windows.Forms.MaskedTextBox
    Friend WithEvents ShipPhone As System.Windows.Forms.MaskedTextBox
    Friend WithEvents ShipCity As System.Windows.Forms.TextBox
    Friend WithEvents ShipAddr2 As System.Windows.Forms.TextBox
    Friend WithEvents ShipAddr As System.Windows.Forms.TextBox
    Friend WithEvents ShipName As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ScreenSizeList As System.Windows.Forms.ComboBox
    Friend WithEvents lblScreenSize As System.Windows.Forms.Label
    Friend WithEvents btnSetupEMail As System.Windows.Forms.Button
    Friend WithEvents EMailPanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' Size and port are MaskedTextBoxes, so their contents arrive as strings and must be parsed
    ''' before any numeric use. A partly filled mask can give text that a parse rejects.
    ''' </summary>
    Friend WithEvents EMailSize As System.Windows.Forms.MaskedTextBox
    Friend WithEvents EMailPort As System.Windows.Forms.MaskedTextBox
    Friend WithEvents EMailPwrd As System.Windows.Forms.TextBox
    Friend WithEvents EMailAcct As System.Windows.Forms.TextBox
    Friend WithEvents EMailSrvr As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents btnPrintGLAccts As System.Windows.Forms.Button
    Friend WithEvents btnDisplayGLAccts As System.Windows.Forms.Button
    Friend WithEvents btnCConvert As System.Windows.Forms.Button
    Friend WithEvents btnSetupDisplay As System.Windows.Forms.Button
    Friend WithEvents btnSetupPrint As System.Windows.Forms.Button
    Friend WithEvents btnCCTest As System.Windows.Forms.Button
    ''' <summary>
    ''' A ProgressBar throws ArgumentOutOfRangeException if Value is set outside Minimum..Maximum.
    ''' With Minimum 0 and Maximum 100, setting 101 fails instead of showing a full bar.
    ''' </summary>
    Friend WithEvents ConvertProgress As System.Windows.Forms.ProgressBar
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal. Setting it outside Minimum..Maximum in code throws, while
    ''' user entry is clamped to the range.
    ''' </summary>
    Friend WithEvents ReceiptCopies As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents lblConvertComplete As System.Windows.Forms.Label
    ''' <summary>
    ''' PrintDocument prints through its PrintPage event, raised once per page while the handler
    ''' sets HasMorePages to True.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents EMailChr As System.Windows.Forms.ComboBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents chkTearBar As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A ComboBox reports SelectedIndex as -1 and SelectedItem as Nothing when no entry is chosen.
    ''' </summary>
    Friend WithEvents EMailAuthentication As System.Windows.Forms.ComboBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents AcctAlertFrame As System.Windows.Forms.GroupBox
    Friend WithEvents btnAlertColor As System.Windows.Forms.Button
    Friend WithEvents chkAlertPopup As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' AlertID is a Label, so any identifier shown there is held as a string in Text and needs
    ''' parsing to be used as a number.
    ''' </summary>
    Friend WithEvents AlertID As System.Windows.Forms.Label
    Friend WithEvents btnAlertCancel As System.Windows.Forms.Button
    Friend WithEvents btnAlertSave As System.Windows.Forms.Button
    Friend WithEvents AcctAlert As System.Windows.Forms.TextBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents btnUpdateAccountBalance As System.Windows.Forms.Button
    Friend WithEvents ProgressBar3 As System.Windows.Forms.ProgressBar
    Friend WithEvents btnCCSnapConvert As System.Windows.Forms.Button
    ''' <summary>
    ''' This adapter comes from DB_Account's TableAdapters namespace, not DB_Setup's. It works
    ''' against the separate DB_Account dataset declared below.
    ''' </summary>
    Friend WithEvents AccountTableAdapter As SolsaDex.DB_AccountTableAdapters.AccountTableAdapter
    ''' <summary>
    ''' The type name here is written without a namespace, unlike DB_Setup. It resolves through the
    ''' enclosing SolsaDex namespace.
    ''' </summary>
    Friend WithEvents DB_Account As DB_Account
    ''' <summary>
    ''' These labels hold only display strings; any count or maximum shown in them has to be
    ''' formatted into Text.
    ''' </summary>
    Friend WithEvents LblDBase As System.Windows.Forms.Label
    Friend WithEvents Lblof As System.Windows.Forms.Label
    Friend WithEvents LblMax As System.Windows.Forms.Label
    Friend WithEvents LblCount As System.Windows.Forms.Label
    ''' <summary>
    ''' The bare name Button resolves to the same System.Windows.Forms.Button that the other fields
    ''' spell out in full.
    ''' </summary>
    Friend WithEvents btnCCEdit As Button
End Class
