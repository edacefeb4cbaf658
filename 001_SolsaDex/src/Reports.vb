' Declares part of a designer-generated Windows Forms window named Reports, holding its option
' buttons, labels and checkbox, plus a few private integer and Boolean fields.
Imports MailBee.Mime
Imports MailBee
Imports MailBee.Smtp

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Reports
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers in the partial class bind to these controls through Handles
    ''' clauses; the option numbers skip from 3 to 15.
    ''' </summary>
    Friend WithEvents AcctRepOpt3 As System.Windows.Forms.RadioButton
    Friend WithEvents AcctRepOpt2 As System.Windows.Forms.RadioButton
    Friend WithEvents AcctRepOpt1 As System.Windows.Forms.RadioButton
    Friend WithEvents AcctRepOpt0 As System.Windows.Forms.RadioButton
    Friend WithEvents AcctRepOpt16 As System.Windows.Forms.RadioButton
    Friend WithEvents AcctRepOpt15 As System.Windows.Forms.RadioButton
    Friend WithEvents Processing As System.Windows.Forms.Label
    Friend WithEvents ClassKeys As System.Windows.Forms.Label
    Friend WithEvents AcctKeys As System.Windows.Forms.Label
    Friend WithEvents StuKeys As System.Windows.Forms.Label
    Friend WithEvents StaffKeys As System.Windows.Forms.Label
    Friend WithEvents StuChk10 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Visual Basic starts these fields at zero and False until code assigns them.
    ''' </summary>
    Private LogFile As Integer
    Private Loaded As Boolean
    Private KeyCnt As Integer

    Private DayNo As Integer

End Class
