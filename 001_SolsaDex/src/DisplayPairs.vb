''' <summary>
''' Lists the transactions paired with one charge, payment, credit or refund and checks whether they
''' add up. On load the form scales its fonts and size, sits centered over the main menu and calls
''' LoadGrid. LoadGrid fills the grid for TTID, totals the paired amounts and shows a difference
''' message. While rows load, InitializeRow numbers them and flags unusual pairs. A flagged Pair
''' cell can be clicked to delete its pair, and the difference label can be right-clicked to set a
''' new balance; both need a passkey and reload the grid afterwards.
''' </summary>
Public Class DisplayPairs
    ''' <summary>
    ''' Set once a passkey check succeeds and never cleared, so later deletes or balance edits on
    ''' this form skip the prompt.
    ''' </summary>
    Dim isPassKey As Boolean = False

    Private Sub DisplayPairs_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Fonts are only ever shrunk: each control's font is rebuilt at the scaled size, for
        ' example 10pt at a FontScale of 0.8 becomes 8pt.
        If FontScale < 1 Then
            Dim ctrl
            For Each ctrl In Me.Controls
                ctrl.font = New Font(CStr(ctrl.font.name), ctrl.font.size * FontScale)
            Next
        End If

        If Not ScreenSize = 1 Then
            Me.Width = Me.Width * ScreenSize
            Me.Height = Me.Height * ScreenSize
        End If

        Me.Top = MainMenu.Top
        ' A menu at left 100 with width 800 and a form width of 600 gives left 100 + 200 = 300.
        Me.Left = MainMenu.Left + (MainMenu.Width - Me.Width) / 2 'center for menuform

        Me.BackColor = ColorDialog

        ' Both adapters need the connection string before LoadGrid fills either table.
        PmtPairsTableAdapter.Connection.ConnectionString = ConnectionString
        ChgPairsTableAdapter.Connection.ConnectionString = ConnectionString

        Call LoadGrid()

    End Sub
    ''' <summary>
    ''' Shared with InitializeRow, which assigns Pair as the running row number; LoadGrid resets
    ''' both before each fill.
    ''' </summary>
    Dim PTotal As Single = 0
    Dim Pair As Integer = 1
    Private Sub LoadGrid()

        PTotal = 0
        Pair = 1

        ' Headers go back to black because InitializeRow may have turned them red on an earlier
        ' load.
        PairGrid.DisplayLayout.Bands(0).Columns("Pair").Header.Appearance.ForeColor = Color.Black
        PairGrid.DisplayLayout.Bands(0).Columns("TType").Header.Appearance.ForeColor = Color.Black
        ' Charges and refunds show ChgPairs, while payments and credits show PmtPairs; any other
        ' first letter leaves the previous source in place.
        If Strings.Left(TType.Text, 1) = "C" Then

            PairGrid.Text = "Items Paired with Above Charge"
            PairGrid.DataSource = ChgPairsBindingSource
            ChgPairsTableAdapter.Fill(DB_Pairs.ChgPairs, TTID.Text)

        ElseIf Strings.Left(TType.Text, 1) = "P" Then

            PairGrid.Text = "Items Paired with Above Payment"
            PairGrid.DataSource = PmtPairsBindingSource
            PmtPairsTableAdapter.Fill(DB_Pairs.PmtPairs, TTID.Text)

        ElseIf Strings.Left(TType.Text, 1) = "M" Then

            PairGrid.Text = "Items Paired with Above Credit"
            PairGrid.DataSource = PmtPairsBindingSource
            PmtPairsTableAdapter.Fill(DB_Pairs.PmtPairs, TTID.Text)

        ElseIf Strings.Left(TType.Text, 1) = "R" Then

            PairGrid.Text = "Items Paired with Above Pefund"
            PairGrid.DataSource = ChgPairsBindingSource
            ChgPairsTableAdapter.Fill(DB_Pairs.ChgPairs, TTID.Text)

        End If

        ' The PAmt values summed here have been made non-negative by InitializeRow.
        For i = 0 To PairGrid.Rows.Count - 1
            PTotal += PairGrid.Rows(i).Cells("PAmt").Value
        Next

        Total.Text = FormatNumber(PTotal, 2)
        Dim ta As Decimal
        ta = Math.Abs(CDec(TAmt.Text))
        Dim tb As Decimal
        tb = Math.Abs(CDec(TBal.Text))
        Dim tt As Decimal
        tt = Math.Abs(CDec(Total.Text))
        Dim d As Decimal
        ' Absolute amount minus balance minus paired total, so amount 100, balance 20 and total 80
        ' gives 0 and hides the message, while total 70 shows 10.
        d = ta - tb - tt
        ' For a TType ending in V, or a refund, with nothing paired, the difference becomes the
        ' balance, so it balances only when the balance is zero.
        If (Strings.Right(TType.Text, 1) = "V" Or Strings.Left(TType.Text, 1) = "R") And tt = 0 Then d = tb
        If d <> 0 Then
            TDiff.Text = "This transaction's details do not balance. The difference is: " & Math.Abs(d).ToString
            TDiff.Visible = True
        Else
            TDiff.Visible = False
        End If


    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub PairGrid_ClickCell(sender As Object, e As Infragistics.Win.UltraWinGrid.ClickCellEventArgs) Handles PairGrid.ClickCell
        ' Deletion works only from the Pair column of rows InitializeRow would flag: same type
        ' letter as this transaction, or another account.
        If (Strings.Left(TType.Text, 1) = Strings.Left(e.Cell.Row.Cells("TType").Text, 1) Or oGlobal.AcctID <> e.Cell.Row.Cells("AcctID").Value) AndAlso e.Cell.Column.Key = "Pair" Then
            If Not isPassKey Then
                Dim _schoolManager As New _schoolManager
                If _schoolManager.chkPassKey(InputBox("PassKey", "Validate PassKey to Delete Pair", "", , Me.Top)) Then
                    isPassKey = True
                End If
            End If
            If isPassKey Then
                ' For charges and refunds this transaction is the ChgID and the row's TID the
                ' PmtID; for the other types the roles swap.
                If Strings.Left(TType.Text, 1) = "C" Or Strings.Left(TType.Text, 1) = "R" Then
                    If MsgBox("Deleting Pair with ChgID=" & TTID.Text & " and PmtID=" & e.Cell.Row.Cells("TID").Text, vbYesNo, "Delete TransPair") = vbYes Then
                        ExecQuery("DELETE FROM TransPair WHERE ChgID=" & CInt(TTID.Text) & " AND PmtID=" & CInt(e.Cell.Row.Cells("TID").Text))
                        Call Me.LoadGrid()

                    End If
                Else 'Credit or Payment
                    If MsgBox("Deleting Pair with PmtID=" & TTID.Text & " and ChgID=" & e.Cell.Row.Cells("TID").Text, vbYesNo, "Delete TransPair") = vbYes Then
                        ExecQuery("DELETE FROM TransPair WHERE PmtID=" & CInt(TTID.Text) & " AND ChgID=" & CInt(e.Cell.Row.Cells("TID").Text))
                        Call Me.LoadGrid()
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub PairGrid_InitializeRow(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles PairGrid.InitializeRow
        If e.Row.IsDataRow Then
            ' Tax rows with STax 1 or 2 show the school's matching tax description instead of
            ' their own.
            If e.Row.Cells("STax").Value = 1 Then
                e.Row.Cells("TDesc").Value = oGlobal.School.ST1Desc
            ElseIf e.Row.Cells("STax").Value = 2 Then
                e.Row.Cells("TDesc").Value = oGlobal.School.ST2Desc
            End If
            e.Row.Cells("PAmt").Value = Math.Abs(e.Row.Cells("PAmt").Value)
            e.Row.Cells("Pair").Value = Pair
            ' Refunds get no highlighting; otherwise a same-type pair reddens TType, and a pair
            ' from another account reddens Pair and appends that account's ID.
            If Strings.Left(TType.Text, 1) <> "R" Then
                If Strings.Left(TType.Text, 1) = Strings.Left(e.Row.Cells("TType").Text, 1) Then
                    e.Row.Cells("TType").Appearance.ForeColor = Color.Red
                    e.Row.Cells("TType").ActiveAppearance.ForeColor = Color.Red
                    e.Row.Cells("TType").Column.Header.Appearance.ForeColor = Color.Red
                ElseIf oGlobal.AcctID <> e.Row.Cells("AcctID").Value Then
                    e.Row.Cells("Pair").Appearance.ForeColor = Color.Red
                    e.Row.Cells("Pair").ActiveAppearance.ForeColor = Color.Red
                    e.Row.Cells("Pair").Column.Header.Appearance.ForeColor = Color.Red
                    e.Row.Cells("TDesc").Value = e.Row.Cells("TDesc").Value & " AcctID:" & e.Row.Cells("AcctID").Text
                End If
            End If
            Pair += 1
        End If
    End Sub

    Private Sub TDiff_MouseClick(sender As Object, e As MouseEventArgs) Handles TDiff.MouseClick
        If e.Button = MouseButtons.Right Then
            Dim _schoolManager As New _schoolManager
            Dim _transManager As New _transManager
            If Not isPassKey Then
                If _schoolManager.chkPassKey(InputBox("PassKey", "Validate PassKey", "", , Me.Top)) Then
                    isPassKey = True
                End If
            End If
            If isPassKey Then
                ' The suggested balance is the absolute amount minus the paired total, for example
                ' 100 - 80 = 20.
                Dim amt As Decimal = Math.Abs(CDec(TAmt.Text)) - CDec(Total.Text)
                Dim newamt As String = InputBox("New Balance Amount", "Input New Balance", FormatNumber(amt, 2), , Me.Bottom)
                If IsNumeric(newamt) Then
                    ' Charges store a positive balance and every other type a negative one, so 25
                    ' entered for a payment becomes -25.00.
                    If Strings.Left(TType.Text, 1) = "C" Then
                        newamt = FormatNumber(Math.Abs(CDec(newamt)), 2)
                    Else
                        newamt = FormatNumber(-Math.Abs(CDec(newamt)), 2)
                    End If
                    If MsgBox("Set new balance to " & FormatNumber(CDec(newamt), 2), vbYesNo, "Update Transaction Balance") = vbYes Then
                        ' The balance is saved, then TBal is updated and the grid reloaded, so the
                        ' difference is recomputed against the new balance.
                        _transManager.setTransBalance(TTID.Text, newamt)
                        TBal.Text = FormatNumber(CDec(newamt), 2)
                        Call Me.LoadGrid()
                    End If
                End If
            End If
        End If

    End Sub

End Class
