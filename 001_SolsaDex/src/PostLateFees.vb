Imports System.Data.OleDb

''' <summary>
''' Posts the school's late charge to every account whose charges dated on or before the due date
''' are still open. The charge follows the Late Charge Method of Setup System: a set amount per
''' account (School.LateChgType True) or a fraction of the past due balance (LateChgAmt 0.015 is
''' 1.5%). It is posted under the school's late charge code (kind "L") and the run is kept in the
''' posting history as type "L". Only the ticked accounts of the list are charged.
''' </summary>
Public Class PostLateFees
    Private LateCode As New ChgCode
    Private HaveLateCode As Boolean = False

    Private Sub PostLateFees_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Application.ProductName & " -Post Late Charges V" & Application.ProductVersion
        Me.BackColor = oGlobal.ColorDialog

        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT * FROM ChgCode WHERE SchID=? AND Kind='L' ORDER BY ChgID", oGlobal.SchID)
            If dr.Read Then
                LateCode.SetFromDataReader(dr)
                HaveLateCode = True
            End If
        End Using

        ' Charges of past months still open are past due.
        DueDate.Value = DateSerial(Now.Year, Now.Month, 1).AddDays(-1)
        TDate.Value = Now.Date
        If HaveLateCode Then TDesc.Text = LateCode.ChgDesc Else TDesc.Text = "Late Charge"
        If oGlobal.School.LateChgType Then
            LateMethod.Text = FormatCurrency(oGlobal.School.LateChgAmt, 2) & " per account"
        Else
            LateMethod.Text = FormatPercent(oGlobal.School.LateChgAmt, 3) & " of the past due balance"
        End If

        Dim LastPosted As Date = __DataBaseCore.ExecScalarDate("SELECT MAX(ChgDate) FROM ChgHist WHERE SchID=? AND ChgType='L'", oGlobal.SchID)
        If LastPosted.Year > 1900 Then LastPost.Text = "Late charges last posted " & Format(LastPosted, "MMM d, yyyy")
        btnPost.Enabled = False
    End Sub

    ''' <summary>
    ''' Lists the accounts with a past due balance: their charges dated on or before the due date
    ''' still open, but no more than the account owes in all. Account 10000 is the point of sale's
    ''' customer who is not the school's and is left out.
    ''' </summary>
    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        Dim oTrans As New _transManager
        Me.UseWaitCursor = True
        AcctGrid.Rows.Clear()
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT AcctID, FName, LName, Balance FROM Account WHERE SchID=? AND AcctID<>10000 AND Balance>0 ORDER BY LName, FName", oGlobal.SchID)
            Do While dr.Read
                Dim AcctID As Integer = CInt(dr.Item("AcctID"))
                Dim Balance As Decimal = CDec(dr.Item("Balance"))
                Dim PastDue As Decimal = Math.Min(oTrans.getChgBal(AcctID, "A", #1/1/1900#, DueDate.Value.Date), Balance)
                Dim Fee As Decimal = LateFee(PastDue)
                If PastDue > 0 AndAlso Fee > 0 Then
                    AcctGrid.Rows.Add(True, AcctID, dr.Item("LName").ToString & ", " & dr.Item("FName").ToString, Balance, PastDue, Fee)
                End If
            Loop
        End Using
        Me.UseWaitCursor = False
        ShowTotals()
        btnPost.Enabled = AcctGrid.Rows.Count > 0
    End Sub

    Private Function LateFee(ByVal PastDue As Decimal) As Decimal
        If oGlobal.School.LateChgType Then Return Math.Round(CDec(oGlobal.School.LateChgAmt), 2)
        Return Math.Round(PastDue * CDec(oGlobal.School.LateChgAmt), 2)
    End Function

    Private Sub ShowTotals()
        Dim Count As Integer = 0
        Dim Total As Decimal = 0
        For Each row As DataGridViewRow In AcctGrid.Rows
            If CBool(row.Cells("colPost").Value) Then
                Count += 1
                Total += CDec(row.Cells("colFee").Value)
            End If
        Next
        Totals.Text = Count & " accounts to charge, total " & FormatCurrency(Total, 2)
    End Sub

    Private Sub AcctGrid_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AcctGrid.CurrentCellDirtyStateChanged
        ' A tick counts at once, not only when the cell is left.
        If AcctGrid.IsCurrentCellDirty Then AcctGrid.CommitEdit(DataGridViewDataErrorContexts.Commit)
    End Sub

    Private Sub AcctGrid_CellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles AcctGrid.CellValueChanged
        If e.RowIndex >= 0 Then ShowTotals()
    End Sub

    Private Sub btnPost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPost.Click
        If Not HaveLateCode Then
            MsgBox("There is no Late Fee charge code." & vbCr & "Please add one in Setup System > Charge Codes.", MsgBoxStyle.Information, "Post Late Charges")
            Exit Sub
        End If
        If TDesc.Text.Trim.Length = 0 Then TDesc.Text = LateCode.ChgDesc
        If MsgBox("This operation CANNOT be reversed." & vbCr & "Are you sure you want to proceed?", vbQuestion + vbYesNo, "Post Late Charges") <> vbYes Then Exit Sub

        Dim AcctManager As New _accountManager
        Dim TransManager As New _transManager
        Dim Count As Integer = 0
        Dim TotAmt As Decimal = 0

        btnPost.Enabled = False
        btnFind.Enabled = False
        btnMainMenu.Enabled = False
        Me.UseWaitCursor = True
        ProgressBar1.Maximum = AcctGrid.Rows.Count
        ProgressBar1.Value = 0
        For Each row As DataGridViewRow In AcctGrid.Rows
            If CBool(row.Cells("colPost").Value) Then
                Dim AcctID As Integer = CInt(row.Cells("colAcctID").Value)
                TotAmt += TransManager.addCharge(oGlobal.SchID, AcctID, TDate.Value.Date, TDesc.Text.Trim, LateCode.GLNo, CDec(row.Cells("colFee").Value), _
                                                 CStr(LateCode.Kind), LateCode.Tax, False, 0, oGlobal.School.ST1Rate, oGlobal.School.ST2Rate, 0)
                AcctManager.setAcctBalance(AcctID)
                Count += 1
            End If
            ProgressBar1.Value += 1
            Application.DoEvents()
        Next
        If Count > 0 Then
            TransManager.addChgHist(oGlobal.SchID, TDate.Value.Date, TotAmt, Count, 0, "L"c)
            LastPost.Text = "Late charges last posted " & Format(TDate.Value.Date, "MMM d, yyyy")
        End If
        Me.UseWaitCursor = False

        ' The list is cleared so the same accounts cannot be charged twice by a second click.
        AcctGrid.Rows.Clear()
        ShowTotals()
        btnFind.Enabled = True
        btnMainMenu.Enabled = True
        MsgBox("Late charges posted to " & Count & " accounts." & vbCr & "Total: " & FormatCurrency(TotAmt, 2), MsgBoxStyle.Information, "Post Late Charges")
    End Sub

    Private Sub btnMainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainMenu.Click
        Me.Close()
    End Sub

End Class
