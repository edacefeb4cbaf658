Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Shared
Imports Infragistics.Win
Imports Newtonsoft.Json

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Classes
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods elsewhere in this partial class attach to these controls' events
    ''' with a Handles clause. Assigning a new instance to one of these fields moves those handlers
    ''' onto the new object, so a designer-created control replaced at runtime keeps its event
    ''' wiring.
    ''' </summary>
    Friend WithEvents TeacherBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents btnEditCancel As System.Windows.Forms.Button
    Friend WithEvents btnEditSave As System.Windows.Forms.Button
    ''' <summary>
    ''' ClLevel, ClType and ClKey are MaskedTextBox controls, so any input mask given to them limits
    ''' what the user can type into these three fields.
    ''' </summary>
    Friend WithEvents ClLevel As MaskedTextBox
    Friend WithEvents ClType As MaskedTextBox
    Friend WithEvents ClKey As MaskedTextBox
    Friend WithEvents ClRoomBindingSource As BindingSource
    ''' <summary>
    ''' The table adapters come from the generated TableAdapters namespace of the typed DB_Class
    ''' dataset. Each one is declared beside a BindingSource whose name shares its prefix.
    ''' </summary>
    Friend WithEvents ClRoomTableAdapter As DB_ClassTableAdapters.ClRoomTableAdapter
    Friend WithEvents ClRoom As ComboBox
    Friend WithEvents ClMeasurementsBindingSource As BindingSource
    Friend WithEvents btnEMailStudents As Button
    Friend WithEvents btnAddGroup As Button
    Friend WithEvents btnCreditClass As Button
    Friend WithEvents btnChargeClass As Button
    Friend WithEvents btnDeleteClass As Button
    Friend WithEvents ClAttendBindingSource As BindingSource
    Friend WithEvents ClAttendTableAdapter As DB_ClassTableAdapters.ClAttendTableAdapter
    Friend WithEvents ClCostumeBindingSource As BindingSource
    Friend WithEvents ClCostumeTableAdapter As DB_ClassTableAdapters.ClCostumeTableAdapter
    ''' <summary>
    ''' These four fields are columns for the standard WinForms DataGridView, unlike the
    ''' Infragistics UltraGrid fields that follow.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' ClCostumeGrid, RecitalGrid, StudentGrid and GroupGrid are Infragistics UltraGrid controls.
    ''' Their layout, rows and events follow the UltraWinGrid API imported at the top, not the
    ''' DataGridView API.
    ''' </summary>
    Friend WithEvents ClCostumeGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents RecitalGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnEMailAccounts As Button
    Friend WithEvents btnEnroll As Button
    Friend WithEvents StudentGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents StudentBindingSource As BindingSource
    Friend WithEvents StudentTableAdapter As DB_ClassTableAdapters.StudentTableAdapter
    Friend WithEvents btnGroupDone As Button
    Friend WithEvents GroupGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents MailCodeBindingSource As BindingSource
    Friend WithEvents MailCodeTableAdapter As DB_ClassTableAdapters.MailCodeTableAdapter
    Friend WithEvents btnUpdateSizes As Button
    Friend WithEvents btnAddCostume As Button
    Friend WithEvents btnTeacher As Button
    ''' <summary>
    ''' The ClSong and ClSLen text boxes are declared in pairs that share a trailing number, from 4
    ''' down to 1 for the ClSLen boxes.
    ''' </summary>
    Friend WithEvents ClSLen4 As TextBox
    Friend WithEvents ClSong4 As TextBox
    Friend WithEvents ClSLen3 As TextBox
    Friend WithEvents ClSong3 As TextBox
    Friend WithEvents ClSLen2 As TextBox
    Friend WithEvents ClSong2 As TextBox
    Friend WithEvents ClSLen1 As TextBox
    ''' <summary>
    ''' These five Infragistics tab page containers are numbered 4 through 8.
    ''' </summary>
    Friend WithEvents UltraTabPageControl4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl5 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl6 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl7 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl8 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents btnInactivateAll As Button
    Friend WithEvents lblLoading As Label
    Friend WithEvents btnPrintMeasurementList As Button

End Class
