''' <summary>
''' Records a credit, either against the current account or, when ClID is nonzero, against every
''' account returned for that class. The amount box filters keystrokes and resets bad text on
''' leaving. The Enter button is enabled only while the amount parses as a number above zero. A
''' single-account credit stores the new transaction's ID and fields in oGlobal, while Cancel resets
''' those fields to zero or empty values.
''' </summary>
Public Class EnterCredit

    ''' <summary>
    ''' Zero selects a single-account credit; any other value goes to getAcctIDByClass, and the
    ''' credit is posted to each account it returns.
    ''' </summary>
    Public ClID As Integer = 0
    Private Sub AddCredit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim transM As New _transManager
        Dim c As Object

        ' Fonts are only ever shrunk, never enlarged: at scale 0.8 a 10pt font becomes 8pt.
        If oGlobal.FontScale < 1 Then
            For Each c In Me.Controls
                c.font = New Font(CStr(c.font.name), c.font.size * oGlobal.FontScale)
            Next
        End If
        If oGlobal.ScreenSize <> 1 Then
            Me.Width = (Me.Width * oGlobal.ScreenSize)
            Me.Height = (Me.Height * oGlobal.ScreenSize)
        End If
        CenterToParent()
        Me.BackColor = oGlobal.colordialog
        TDate.Value = Now.Date
        TDesc.Text = "Credit"
        TAmt.Text = "0.00"

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        oGlobal.TID = 0
        oGlobal.TType = ""
        ' Unlike the other fields, the date keeps the picked value even on cancel.
        oGlobal.TDate = TDate.Value
        oGlobal.TChkNo = ""
        oGlobal.TDesc = ""
        oGlobal.TAmount = 0
        oGlobal.TBalance = 0
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnter.Click
        Dim transM As New _transManager
        Dim aMgr As _accountManager
        Dim rdr As OleDb.OleDbDataReader


        If ClID = 0 Then            'Not a class or program
            oGlobal.TID = transM.addCredit(oGlobal.SchID, oGlobal.AcctID, TDate.Value, TDesc.Text, CDec(TAmt.Text), False, 0)
            oGlobal.TType = "M"
            oGlobal.TDate = TDate.Value
            oGlobal.TChkNo = "Credit"
            oGlobal.TDesc = TDesc.Text
            oGlobal.TAmount = CDec(TAmt.Text)
            ' The balance is set to the credit amount itself, not to a running total.
            oGlobal.TBalance = CDec(TAmt.Text)
        Else                        'This is a class
            aMgr = New _accountManager
            rdr = aMgr.getAcctIDByClass(ClID)
            While rdr.Read = True
                transM.addCredit(oGlobal.SchID, rdr.Item("AcctID"), TDate.Value, TDesc.Text, CDec(TAmt.Text), False, 0)
                ' Each account's balance is recomputed right after its credit; this branch leaves
                ' the oGlobal transaction fields untouched.
                aMgr.setAcctBalance(rdr.Item("AcctID"))
            End While
            rdr.Close()
        End If

        Me.Close()
    End Sub

    Private Sub TDesc_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDesc.GotFocus
        TDesc.SelectAll()
    End Sub

    Private Sub TDesc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TDesc.TextChanged

    End Sub

    Private Sub TAmt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TAmt.GotFocus
        TAmt.SelectAll()
    End Sub

    Private Sub TAmt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TAmt.KeyPress
        ' Only digits, period and backspace pass. A second period can still be typed, but
        ' TextChanged then disables Enter because the text is no longer numeric.
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = Chr(8)) Then e.KeyChar = ""
    End Sub

    Private Sub TAmt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TAmt.LostFocus
        If IsNumeric(TAmt.Text) Then
            TAmt.Text = Format(TAmt.Text, "Standard")
        Else
            ' Empty or non-numeric text becomes 0.00, which also disables Enter through
            ' TextChanged.
            TAmt.Text = "0.00"
        End If
    End Sub

    Private Sub TAmt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAmt.TextChanged
        ' Empty, non-numeric, zero or negative amounts disable Enter, so the CDec calls in
        ' btnOK_Click only ever see positive numbers.
        If TAmt.TextLength = 0 Or IsNumeric(TAmt.Text) = False Then
            btnEnter.Enabled = False
        ElseIf CDec(TAmt.Text) > 0 Then
            btnEnter.Enabled = True
        Else
            btnEnter.Enabled = False
        End If
    End Sub

End Class
