' A Windows Forms inventory screen whose controls are declared here as fields: a report option
' set, a grid, a date-range group with two pickers, category and sort combo boxes, key labels, and
' buttons for display, print, item edit/copy/delete, issue, receive and adjust. The constructor
' calls InitializeComponent to build the form, and Dispose releases the component container before
' the base form cleans up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Inventory
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses on other methods bind to these controls' events, and Friend
    ''' exposes them to the rest of the assembly.
    ''' </summary>
    Friend WithEvents InventoryReports As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents InventoryGrid3 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents DateGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents FDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents btnDisplay As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnPrintLabels As System.Windows.Forms.Button
    Friend WithEvents CategoryList1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents SortBy1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents InvKeys1 As System.Windows.Forms.Label
    Friend WithEvents btnItemDelete As System.Windows.Forms.Button
    Friend WithEvents btnItemCopy As System.Windows.Forms.Button
    Friend WithEvents btnItemEdit As System.Windows.Forms.Button
    Friend WithEvents CategoryList2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents SortBy2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents InvKeys2 As System.Windows.Forms.Label
    Friend WithEvents btnIssue As System.Windows.Forms.Button
    Friend WithEvents btnReceive As System.Windows.Forms.Button
    Friend WithEvents lblLoading As System.Windows.Forms.Label
    Friend WithEvents btnAdjust As System.Windows.Forms.Button

    ''' <summary>
    ''' Starts at zero for each new form instance.
    ''' </summary>
    Dim KeyCnt As Integer = 0
    ''' <summary>
    ''' Defaults to False until code sets it.
    ''' </summary>
    Dim SortByClicked As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if disposing the container throws.
        Try
            ' The container is disposed only on an explicit Dispose call, not during finalization,
            ' and the check skips it when it is Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
