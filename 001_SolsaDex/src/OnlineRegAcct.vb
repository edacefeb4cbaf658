' Declares, for this part of a partial Windows Forms form, a checkbox, a button and nine masked
' text boxes as event-bound fields, plus five private per-form values that start at False or zero.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class OnlineRegAcct
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets methods in any part of this partial class attach to these controls' events
    ''' through Handles clauses.
    ''' </summary>
    Friend WithEvents chkUpperCase As System.Windows.Forms.CheckBox
    Friend WithEvents btnEnterPayment As System.Windows.Forms.Button
    Friend WithEvents RField21 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents RField19 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents RField17 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents RField15 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents RField13 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents RField12 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents RField10 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents RField9 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents RField6 As System.Windows.Forms.MaskedTextBox

    ''' <summary>
    ''' Dim at class level makes these fields Private, and each form instance keeps its own copies.
    ''' </summary>
    Dim NewAccountFlag As Boolean
    Dim OLRegAcctID As Integer
    Dim ANoStudents As Integer
    Dim StudentAge As Integer
    Dim YearsAtSchool As Integer

End Class
