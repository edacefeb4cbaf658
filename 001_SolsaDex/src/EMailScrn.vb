' A designer-generated partial Windows Forms class for an e-mail screen that imports the MailBee
' SMTP and POP3 namespaces. It declares the form's tabs, grids, radio buttons, check boxes,
' buttons and labels, along with a MailCode binding source and table adapter. It also holds a few
' form-level counters and an attachment array, builds the controls in its constructor and releases
' its component container on dispose.
Imports MailBee
Imports MailBee.SmtpMail
Imports MailBee.Pop3Mail
Imports MailBee.Global
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class EMailScrn
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets procedures with Handles clauses receive these controls' events, and
    ''' assigning a new object to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents ClClass As System.Windows.Forms.RadioButton
    Friend WithEvents ClassGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents Tab3 As System.Windows.Forms.TabPage
    Friend WithEvents Tab4 As System.Windows.Forms.TabPage
    Friend WithEvents TotalStaff As System.Windows.Forms.Label
    Friend WithEvents btnAddStaff As System.Windows.Forms.Button
    Friend WithEvents StaffGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnCopy As System.Windows.Forms.Button
    Friend WithEvents btnSelectAccounts As System.Windows.Forms.Button
    Friend WithEvents btnSelectStudents As System.Windows.Forms.Button
    Friend WithEvents btnSelectClasses As System.Windows.Forms.Button
    Friend WithEvents AcctEMails As System.Windows.Forms.CheckBox
    Friend WithEvents AvailableGroupGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    ''' <summary>
    ''' The adapter type comes from the adapters namespace generated for the DB_MainMenu dataset.
    ''' </summary>
    Friend WithEvents MailCodeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MailCodeTableAdapter As SolsaDex.DB_MainMenuTableAdapters.MailCodeTableAdapter
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents rbStuProspectByGroup As System.Windows.Forms.RadioButton
    Friend WithEvents rbStuInactiveByGroup As System.Windows.Forms.RadioButton
    Friend WithEvents rbStuActiveByGroup As System.Windows.Forms.RadioButton
    Friend WithEvents rbAcctProspectByGroup As System.Windows.Forms.RadioButton
    Friend WithEvents rbAcctInactiveByGroup As System.Windows.Forms.RadioButton
    Friend WithEvents rbAcctActiveByGroup As System.Windows.Forms.RadioButton
    Friend WithEvents AcctAll As System.Windows.Forms.RadioButton
    Friend WithEvents AcctRegSort As System.Windows.Forms.CheckBox
    Friend WithEvents StuRegSort As System.Windows.Forms.CheckBox
    Friend WithEvents StuAll As System.Windows.Forms.RadioButton
    Friend WithEvents AcctKeys As System.Windows.Forms.Label
    Friend WithEvents StuKeys As System.Windows.Forms.Label
    Friend WithEvents StaffKeys As System.Windows.Forms.Label
    Friend WithEvents ClassKeys As System.Windows.Forms.Label

    ''' <summary>
    ''' Shared form state starts with MsgEnd and KeyCnt at 0 and DayNo at 1. In VB, AttachFiles(0)
    ''' makes a one-element array holding index 0, not an empty one.
    ''' </summary>
    Dim MsgEnd As Integer = 0
    Dim AttachFiles(0) As String
    Dim GroupString As String
    Dim KeyCnt As Integer = 0
    Dim DayNo As Integer = 1

    ''' <summary>
    ''' The control fields hold Nothing until they are assigned, so InitializeComponent must run
    ''' before any code uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if components.Dispose throws. The guard skips
        ' the container when disposing is False or no container was created.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
