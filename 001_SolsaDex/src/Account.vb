' Declares the layout and per-form state of a Windows Forms form. The layout is a tab control with
' six tab pages, plus buttons, labels, combo boxes and text boxes, and the state is a set of
' private flags and values. Every control is a Friend WithEvents field, so code in the class can
' handle its events through Handles clauses, and code elsewhere in the assembly can reach it.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Account
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' UltraTabSharedControlsPage1 is the Infragistics page whose controls appear on every tab,
    ''' while the six UltraTabPageControl fields are the individual tab pages.
    ''' </summary>
    Friend WithEvents AcctOptionsTab As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl5 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl6 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents btnCTClear As System.Windows.Forms.Button
    Friend WithEvents CCCard As System.Windows.Forms.Label
    Friend WithEvents btnCardClear As System.Windows.Forms.Button
    Friend WithEvents PaymentInterval As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' TextBox values are strings, so the numeric entries here must be parsed before any
    ''' arithmetic.
    ''' </summary>
    Friend WithEvents NetTuition As System.Windows.Forms.TextBox
    Friend WithEvents DiscountAmount As System.Windows.Forms.TextBox
    Friend WithEvents DiscountType As System.Windows.Forms.ComboBox
    Friend WithEvents NoofPayments As System.Windows.Forms.ComboBox
    Friend WithEvents StartingMonth As System.Windows.Forms.ComboBox
    Friend WithEvents AnnualTuition As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnCTDistribute As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents CCCVV As System.Windows.Forms.TextBox
    Friend WithEvents Zip As System.Windows.Forms.TextBox
    Friend WithEvents State As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents AcctSSN As System.Windows.Forms.TextBox
    Friend WithEvents LName As System.Windows.Forms.TextBox

    'Stores forms bits
    Private FormActivated As Boolean
    ''' <summary>
    ''' Boolean fields start as False and the String field as Nothing, so each one reads as unset
    ''' until the form's code assigns it.
    ''' </summary>
    Private FormLoaded As Boolean
    Private FormClose As Boolean
    Private UpdateOK As Boolean
    Private FormSaved As Boolean
    Private TransUpdateOK As Boolean
    Private StatusChanged As Boolean
    Private AcctChanged As Boolean
    Private NameChanged As Boolean
    Private AddrChanged As Boolean
    Private CTChanged As Boolean
    Private NoteChanged As Boolean
    Private OriginalLName As String
    Private TotalClassMinutes As Integer
    ''' <summary>
    ''' Single is single precision, so decimal amounts held here are approximated in binary and can
    ''' differ slightly after arithmetic.
    ''' </summary>
    Private CTLast As Single
    Private DiscAmt As Single

    ''' <summary>
    ''' Like the flags above, starts as False until assigned.
    ''' </summary>
    Private isrightClick As Boolean

End Class
