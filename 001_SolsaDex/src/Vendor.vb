' Holds the designer-declared state of a vendor form: two size sections, each pairing an UltraGrid
' with a BindingSource and a typed table adapter from the DB_Vendor dataset. The second section
' adds a group box, a size combo, a girth box and new, save and cancel buttons. The constructor
' builds these controls, and Dispose releases the shared component container.
Imports System.Data.SqlClient
Imports LarcomAndYoung.Windows.Forms
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinDataSource
Imports Infragistics.Win

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Vendor
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Girth1 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents SizeTbl1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents VSize1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VSize1TableAdapter As SolsaDex.DB_VendorTableAdapters.VSize1TableAdapter
    Friend WithEvents VSize2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VSize2TableAdapter As SolsaDex.DB_VendorTableAdapters.VSize2TableAdapter
    Friend WithEvents btnNew2 As System.Windows.Forms.Button
    Friend WithEvents VSize2Frame As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancel2 As System.Windows.Forms.Button
    Friend WithEvents btnSave2 As System.Windows.Forms.Button
    Friend WithEvents Size2 As System.Windows.Forms.ComboBox
    Friend WithEvents Girth2 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents SizeTbl2 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnInsertDate As System.Windows.Forms.Button
    Friend WithEvents Zip As System.Windows.Forms.TextBox
    Friend WithEvents State As System.Windows.Forms.TextBox
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnPrevious As System.Windows.Forms.Button

    Private FormActivated As Boolean = False
    Private FormClose As Boolean = True

    Dim UpdateOK As Boolean = False

    Dim STaxAmt As Single = 0

    Private HourID As Integer = 0

    ''' <summary>
    ''' InitializeComponent creates and wires every WithEvents control, and those fields are Nothing
    ''' until it runs, so it must come first.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base form is disposed even if releasing the component container
        ' throws.
        Try
            ' When disposing is False the call comes from finalization, so the managed components
            ' are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
