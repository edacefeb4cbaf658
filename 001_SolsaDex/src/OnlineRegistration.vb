' Declares the controls, public data fields and disposal logic for a Windows Forms window built
' with Infragistics editors, Chilkat and System.Drawing.Printing. The public fields hold one
' account's contact, card and note values, plus parallel arrays with seven student slots, so other
' code can fill or read them directly on the form instance. A private constant, two flags and a
' print string are kept for use elsewhere in the class. Construction runs InitializeComponent, and
' Dispose releases the components container before the base form.
Imports Infragistics.Win
Imports Chilkat
Imports System.Drawing.Printing
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class OnlineRegistration
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ClSortOpt As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents btnCancelClasses As System.Windows.Forms.Button
    Friend WithEvents lblSelectedClasses As System.Windows.Forms.Label
    Friend WithEvents lblTotalClasses As System.Windows.Forms.Label
    Friend WithEvents lblRegistrationsReceived As System.Windows.Forms.Label
    Friend WithEvents RegFileName As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents lblStatus0 As System.Windows.Forms.Label
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents demolabel0 As System.Windows.Forms.Label
    Friend WithEvents lblPowerPay As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents UltraMessageBoxManager1 As Infragistics.Win.UltraMessageBox.UltraMessageBoxManager
    Friend WithEvents optPmtRequired As Infragistics.Win.UltraWinEditors.UltraOptionSet

#Region "Variables"
    ''' <summary>
    ''' Public so callers can set the account number before the form is used, with no property
    ''' checks.
    ''' </summary>
    Public CurAcctNo As String
    'Account Variables
    Public AFName As String
    Public ALName As String
    Public AAddress As String
    Public ACity As String
    Public AState As String
    Public AZip As String
    Public APhone As String
    Public AEMail As String
    Public P1Name As String
    Public P1Phone As String
    Public P1Cell As String
    Public P2Name As String
    Public P2Phone As String
    Public P2Cell As String
    Public E1Name As String
    Public E1Phone As String
    Public E2Name As String
    Public E2Phone As String
    Public E3Name As String
    Public E3Phone As String
    Public E4Name As String
    Public E4Phone As String
    Public Card1 As String
    Public Card2 As String
    Public Card3 As String
    Public Card4 As String
    Public CCardNo As String
    Public CCExpDate As String
    Public CCTrail As String
    Public CCCVV As String
    Public AcctNote As String
    ''' <summary>
    ''' PTerm is held as a number, separate from the text PaymentTerm.
    ''' </summary>
    Public PTerm As Integer
    Public PaymentTerm As String
    Public NoofStudents As Integer
    'Student Arrays
    Public SID(6) As Integer
    ''' <summary>
    ''' Every student array is declared with upper bound 6, giving seven slots at indices 0 to 6,
    ''' and the arrays stay parallel by index.
    ''' </summary>
    Public SFName(6) As String
    Public SLName(6) As String
    Public StuName(6) As String
    Public SAddress(6) As String
    Public SCity(6) As String
    Public SState(6) As String
    Public SZip(6) As String
    Public SPhone(6) As String
    Public SCell(6) As String
    Public SEMail(6) As String
    Public SBDate(6) As String
    Public SGender(6) As String
    Public SSchool(6) As String
    Public SGrade(6) As String
    Public SAllergy(6) As String
    Public SMedical(6) As String
    Public SDrName(6) As String
    Public SDrPhone(6) As String
    ''' <summary>
    ''' One Integer per student slot, matching the student arrays' index range.
    ''' </summary>
    Public NoClasses(6) As Integer
    ''' <summary>
    ''' A two-dimensional array giving each of the seven student slots 21 entries, at second indices
    ''' 0 to 20.
    ''' </summary>
    Public ClassNo(6, 20) As Integer
#End Region
#Region "FTP"
    ''' <summary>
    ''' Constant root path, fixed at compile time.
    ''' </summary>
    Private Const RemoteDirectory As String = "/"
#End Region

#Region "Try-Catch Variables"
    ''' <summary>
    ''' Starts False, so the flag is off until code in the class sets it.
    ''' </summary>
    Private ErrorDetails As Boolean = False
#End Region

#Region "Printing Variables"
    ''' <summary>
    ''' Starts False and is paired with stringToPrint for printing state.
    ''' </summary>
    Private isActivated As Boolean = False
    Private stringToPrint As String
#End Region

    ''' <summary>
    ''' InitializeComponent must run first so the WithEvents controls exist before any handler or
    ''' caller touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally ensures the base form is disposed even if releasing the components container
        ' throws.
        Try
            ' Skipped when disposing is False or when no container was created, so a Nothing
            ' container is never dereferenced.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
