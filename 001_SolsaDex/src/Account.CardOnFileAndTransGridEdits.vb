Partial Public Class Account
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the first character of CCCardNo is read, so any length works, and three things are set
    ''' together: the CCCard label, oGlobal.PmtKind and the returned code. The codes are the ones
    ''' DisplayCardTypeFromCCType maps back to names. For example, a number starting "4" gives
    ''' "Visa", PmtKind "V" and 4. Empty text makes Left return "", which falls to Case Else and
    ''' gives "None", 0 and a null PmtKind.
    ''' </summary>
    Private Function DisplayCardType() As Integer
        Dim CardPrefix As String, CardType As Integer

        ' Display card type
        CardPrefix = Microsoft.VisualBasic.Left(CCCardNo.Text, 1)
        Select Case CardPrefix
            Case "3" ' If "3" then AMEX
                CCCard.Text = "AMEX"
                CardType = 1
                oGlobal.PmtKind = "A"c
            Case "4" ' If "4" then VS
                CCCard.Text = "Visa"
                CardType = 4
                oGlobal.PmtKind = "V"c
            Case "5" ' If "5" then MC
                CCCard.Text = "M/C"
                CardType = 3
                oGlobal.PmtKind = "M"c
            Case "6" ' If "6" then Discover
                CCCard.Text = "Discover"
                CardType = 2
                oGlobal.PmtKind = "D"c
            Case Else
                CCCard.Text = "None"
                CardType = 0
                oGlobal.PmtKind = ControlChars.NullChar
        End Select
        Return CardType
    End Function
    ''' <summary>
    ''' Turns a stored CCType back into a label when no card number is at hand. Codes 1, 2 and 3
    ''' match DisplayCardType. Every other value, 0 and 4 included, returns "Visa".
    ''' </summary>
    Private Function DisplayCardTypeFromCCType(ByVal CCType As Integer) As String
        Select Case CCType
            Case 1
                Return "AMEX"
            Case 2
                Return "Discover"
            Case 3
                Return "M/C"
            Case Else
                Return "Visa"
        End Select
    End Function
    Private Sub CCCardNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CCCardNo.KeyPress
        ' Accept only digits, spaces and dashes in the control
        If Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = " " Or e.KeyChar = "-" Or e.KeyChar = vbBack Or e.KeyChar = Chr(127)) Then
            ' Setting KeyChar to Chr(0) swallows the key. Backspace (vbBack) and Delete (Chr(127))
            ' pass the test above, so the box can still be edited.
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Separators are removed first so the length checks below count digits only.
    ''' </summary>
    Private Sub CCCardNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CCCardNo.LostFocus
        ' Strip separators, then split off an expiry date (YYMM) typed after the card number
        CCCardNo.Text = CCCardNo.Text.Replace("-", "").Replace(" ", "")
        ' Called for its side effects on CCCard and PmtKind. The returned code is not used here.
        DisplayCardType()
        Dim CardYear As String, CardMonth As String
        ' Numbers starting with "3" are cut at 15 digits and all others at 16; the next four
        ' characters are read as year then month. For example, fifteen digits followed by "2712"
        ' has length 19, giving year "27" from position 16 and month "12" from position 18.
        ' Shorter input is left as typed. Characters after the expiry are dropped with the cut.
        If Microsoft.VisualBasic.Left(CCCardNo.Text, 1) = "3" Then
            If CCCardNo.Text.Length >= 19 Then
                CardYear = Mid(CCCardNo.Text, 16, 2)
                CardMonth = Mid(CCCardNo.Text, 18, 2)
                CCCardNo.Text = Microsoft.VisualBasic.Left(CCCardNo.Text, 15)
                ' FindStringExact returns -1 when no entry matches, which clears the selection
                ' rather than failing.
                CCMonth.SelectedIndex = CCMonth.FindStringExact(CardMonth)
                CCYear.SelectedIndex = CCYear.FindStringExact(CardYear)
            End If
        ElseIf CCCardNo.Text.Length >= 20 Then
            ' For other numbers, sixteen digits plus four expiry characters make 20, so the year
            ' starts at position 17 and the month at 19.
            CardYear = Mid(CCCardNo.Text, 17, 2)
            CardMonth = Mid(CCCardNo.Text, 19, 2)
            CCCardNo.Text = Microsoft.VisualBasic.Left(CCCardNo.Text, 16)
            CCMonth.SelectedIndex = CCMonth.FindStringExact(CardMonth)
            CCYear.SelectedIndex = CCYear.FindStringExact(CardYear)
        End If
    End Sub
    Private Sub CCCVV_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CCCVV.KeyPress
        ' Accept only digits in the control
        If Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = vbBack Or e.KeyChar = Chr(127)) Then
            ' The CVV box accepts digits only; unlike the card number, spaces and dashes are
            ' rejected.
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Returns the card panel to display mode: the masked trail and combined name are shown, the
    ''' raw number and the separate name boxes are hidden, and the edit fields are disabled.
    ''' </summary>
    Private Sub CardEditEnd()
        btnCardNew.Visible = True
        btnCardClear.Visible = True
        btnCardSave.Visible = False
        btnCardCancel.Visible = False
        CCTrail.Visible = True
        CCCardNo.Visible = False
        CCMonth.Enabled = False
        CCYear.Enabled = False
        CCCVV.Enabled = False
        CCName.Visible = True
        CCFName.Visible = False
        CCLName.Visible = False
        CCAddress.Enabled = False
        CCCity.Enabled = False
        CCState.Enabled = False
        CCZip.Enabled = False
        ' A "-" in CCToken marks a stored token. The cleared value "." has none, so after a clear
        ' these three controls are disabled.
        If oGlobal.isEVO And InStr(DB_Account.Account(0).CCToken, "-") > 0 Then
            btnCardClear.Enabled = True
            CCRecurr.Enabled = True
            CCRDate.Enabled = True
        Else
            btnCardClear.Enabled = False
            CCRecurr.Enabled = False
            CCRDate.Enabled = False
        End If
    End Sub
    Private Sub btnCardClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCardClear.Click
        ' Remove all credit card info for this account.
        Dim CardAcct As New _accountManager, CardTrans As New _transManager

        ' If EVO, remove EVO credit card token from account.
        If oGlobal.isEVO And InStr(DB_Account.Account(0).CCToken, "-") > 0 Then
            If MsgBox("Do you want to clear credit card on file?", vbQuestion + vbYesNo, "Clear Credit Card on File") = vbYes Then
                ' "." is the same placeholder the cancel path writes, so Account_Load and
                ' CardEditEnd then treat the account as having no card. Name and address fields
                ' are left in the row.
                DB_Account.Account(0).CCToken = "."
                DB_Account.Account(0).CCConsentID = 0
                DB_Account.Account(0).CCTrail = ""
                DB_Account.Account(0).CCExpire = ""
                DB_Account.Account(0).CCCVV = ""
                ClearCCDisplay()
                ' The cleared row is saved at once through SaveAcctCCard, without waiting for
                ' SaveAccount when the form closes.
                CardAcct.SaveAcctCCard(oGlobal.AcctID, DB_Account.Account(0))
            End If
        End If
    End Sub
    Private Sub btnCardSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCardSave.Click
        Dim CCExp As String

        ' If month, year or number is missing, the handler does nothing, not even CardEditEnd, so
        ' the panel stays in edit mode. With isEVO False, no card is authorized but CardEditEnd
        ' still runs.
        If IsNumeric(CCMonth.Text) And IsNumeric(CCYear.Text) And CCCardNo.Text.Length > 0 Then
            Dim CardAcct As New _accountManager, CardTrans As New _transManager
            ' Month then year, so month "07" and year "27" give "0727". The restore code reads it
            ' back with Substring(0, 2) for the month and Substring(2, 2) for the year.
            CCExp = CCMonth.Text & CCYear.Text ' Format required by EVO
            If oGlobal.isEVO Then
                ' If EVO
                Dim EVOStoredToken As String = "", EVOCardTrail As String = ""
                Dim EVOSoftDescriptor As String = "", EVOResult As String = ""
                ' On True, EVOStoredToken and EVOCardTrail become the new token and trail. On
                ' False, EVOResult is shown in the message.
                If CardTrans.EVOAuthorizeCard(CCCardNo.Text, CCExp, CCCVV.Text, 1, "", "",
                            CCFName.Text, CCLName.Text, CCAddress.Text, CCCity.Text, CCState.Text, CCZip.Text,
                            EVOStoredToken, EVOCardTrail, EVOSoftDescriptor, EVOResult) Then
                    DB_Account.Account(0).CCToken = EVOStoredToken
                    DB_Account.Account(0).CCConsentID = 0
                    ' DisplayCardType is called again here for its code; it also refreshes CCCard
                    ' and PmtKind from the entered number.
                    DB_Account.Account(0).CCType = DisplayCardType() 'EVO
                    DB_Account.Account(0).CCTrail = EVOCardTrail ' EVO
                    ' The on-screen trail is built from the typed number, while the stored CCTrail
                    ' comes from EVO.
                    CCTrail.Text = "...." & Microsoft.VisualBasic.Right(CCCardNo.Text, 4)
                    DB_Account.Account(0).CCExpire = CCExp
                    DB_Account.Account(0).CCCVV = CCCVV.Text
                    DB_Account.Account(0).CCFName = CCFName.Text
                    DB_Account.Account(0).CCLName = CCLName.Text
                    CCName.Text = CCFName.Text & " " & CCLName.Text
                    DB_Account.Account(0).CCAddress = CCAddress.Text
                    DB_Account.Account(0).CCCity = CCCity.Text
                    DB_Account.Account(0).CCState = CCState.Text
                    DB_Account.Account(0).CCZip = CCZip.Text

                    ' Card data is written straight away, separate from the account save done when
                    ' the form closes.
                    CardAcct.SaveAcctCCard(oGlobal.AcctID, DB_Account.Account(0))
                    MsgBox("Credit Card Number Saved", MsgBoxStyle.Information, "Save Credit Card On Account")
                    ' Change icon to show card has been saved
                    AcctOptionsTab.Tabs("CCard").Appearance.Image = Image.FromFile(Application.StartupPath & "/Icons/crcard.ico")
                Else
                    ' Row fields are assigned only on success, so on failure the row still holds
                    ' the previous card. If it has a token, the display is rebuilt from it;
                    ' otherwise the panel is blanked. Neither branch writes to the store.
                    If InStr(DB_Account.Account(0).CCToken, "-") > 0 Then
                        MsgBox("Unable to save credit card" & Chr(13) & EVOResult & Chr(13) & _
                               "Card No: " & CCCardNo.Text & " ExpDate: " & CCExp & Chr(13) & _
                               "Restoring previously saved credit card.", MsgBoxStyle.Information, "Save Account Credit Card")

                        CCCard.Text = DisplayCardTypeFromCCType(DB_Account.Account(0).CCType)

                        CCTrail.Text = "...." & Microsoft.VisualBasic.Right(DB_Account.Account(0).CCTrail, 4)
                        ' CCExpire must hold at least four characters here, or Substring throws
                        ' out of the handler.
                        CCMonth.SelectedIndex = CCMonth.FindStringExact(DB_Account.Account(0).CCExpire.Substring(0, 2))
                        CCYear.SelectedIndex = CCYear.FindStringExact(DB_Account.Account(0).CCExpire.Substring(2, 2))
                        CCCVV.Text = DB_Account.Account(0).CCCVV
                        CCName.Text = DB_Account.Account(0).CCFName & " " & DB_Account.Account(0).CCLName
                        CCAddress.Text = DB_Account.Account(0).CCAddress
                        CCCity.Text = DB_Account.Account(0).CCCity
                        CCState.Text = DB_Account.Account(0).CCState
                        CCZip.Text = DB_Account.Account(0).CCZip
                        If DB_Account.Account(0).CCMonthly Then
                            CCRecurr.SelectedIndex = 1
                        Else
                            CCRecurr.SelectedIndex = 0
                        End If
                        ' CCDate is stored one-based (SaveAccount writes SelectedIndex + 1), so a
                        ' stored 15 selects index 14.
                        CCRDate.SelectedIndex = DB_Account.Account(0).CCDate - 1
                    Else
                        MsgBox("Unable to save credit card" & Chr(13) & EVOResult & Chr(13) & _
                               "Card No: " & CCCardNo.Text & " ExpDate: " & CCExp, _
                               MsgBoxStyle.Information, "Save Account Credit Card")

                        CCCard.Text = "None"
                        CCTrail.Text = ""
                        CCMonth.SelectedIndex = -1
                        CCYear.SelectedIndex = -1
                        CCCVV.Text = ""
                        CCName.Text = ""
                        CCAddress.Text = ""
                        CCCity.Text = ""
                        CCState.Text = ""
                        CCZip.Text = ""
                        CCRecurr.SelectedIndex = 0
                        CCRDate.SelectedIndex = 0
                    End If
                    ' The raw number is cleared after either failure. After success it stays in
                    ' the box, which CardEditEnd hides.
                    CCCardNo.Text = ""
                End If
            End If
            CardEditEnd()
        End If
    End Sub
    ''' <summary>
    ''' Account_Load also calls this handler at the end of loading, so it is what first fills the
    ''' card panel from the loaded row.
    ''' </summary>
    Private Sub btnCardCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCardCancel.Click

        ' - Abort the edit of credit card data.  Re-display
        ' - existing card data, truncated.
        CCCardNo.Text = ""

        ' Any exception inside, such as a short CCExpire or an unreadable column, ends in the
        ' catch. The catch blanks the row and saves it. The plain Else branch below only changes
        ' the row in memory.
        Try ' During testing, user data was not saved if card editing was aborted.
            With DB_Account.Account(0)
                If oGlobal.isEVO And InStr(.CCToken, "-") > 0 Then
                    ' If EVO, From CardTrail string, if first character is a digit, card likely has been saved.
                    If Not IsNumeric(Microsoft.VisualBasic.Left(.CCTrail, 6)) Then
                        MsgBox("The credit card for " & FName.Text & " " & LName.Text _
                               & " was not properly saved." & Chr(13) & _
                               "You should clear the card number and save it again.", MsgBoxStyle.Information, "Card Not Saved Properly")
                    End If
                    CCCard.Text = DisplayCardTypeFromCCType(.CCType)

                    CCTrail.Text = "...." & Microsoft.VisualBasic.Right(.CCTrail, 4)
                    CCMonth.SelectedIndex = CCMonth.FindStringExact(.CCExpire.Substring(0, 2))
                    CCYear.SelectedIndex = CCYear.FindStringExact(.CCExpire.Substring(2, 2))
                    ' A stored year outside the ten CCYear entries, such as one already past, is
                    ' written into the text so it still shows.
                    If CCYear.SelectedIndex = -1 Then
                        CCYear.Text = .CCExpire.Substring(2, 2)
                    End If
                    CCCVV.Text = .CCCVV
                    CCName.Text = .CCFName & " " & .CCLName
                    ' Each address field has its own Try, so one unreadable column is blanked in
                    ' the row and box without stopping the rest of the restore.
                    Try
                        CCAddress.Text = .CCAddress
                    Catch ex As Exception
                        .CCAddress = ""
                        CCAddress.Text = ""
                    End Try
                    Try
                        CCCity.Text = .CCCity
                    Catch ex As Exception
                        .CCCity = ""
                        CCCity.Text = ""
                    End Try
                    Try
                        CCState.Text = .CCState
                    Catch ex As Exception
                        .CCState = ""
                        CCState.Text = ""
                    End Try
                    Try
                        CCZip.Text = .CCZip
                    Catch ex As Exception
                        .CCZip = ""
                        CCZip.Text = ""
                    End Try
                    If .CCMonthly Then
                        CCRecurr.SelectedIndex = 1
                    Else
                        CCRecurr.SelectedIndex = 0
                    End If
                    CCRDate.SelectedIndex = .CCDate - 1
                Else
                    ' These defaults match the catch below: a four-space trail and CCDate 1, which
                    ' maps to day index 0.
                    .CCToken = "."
                    .CCConsentID = 0
                    .CCType = 0
                    .CCTrail = "    "
                    .CCExpire = ""
                    .CCCVV = ""
                    .CCFName = ""
                    .CCLName = ""
                    .CCAddress = ""
                    .CCCity = ""
                    .CCState = ""
                    .CCZip = ""
                    .CCMonthly = False
                    .CCDate = 1

                    CCCard.Text = "None"
                    CCTrail.Text = ""
                    CCMonth.SelectedIndex = -1
                    CCYear.SelectedIndex = -1
                    CCCVV.Text = ""
                    CCName.Text = ""
                    CCAddress.Text = ""
                    CCCity.Text = ""
                    CCState.Text = ""
                    CCZip.Text = ""
                    CCRecurr.SelectedIndex = 0
                    CCRDate.SelectedIndex = 0
                End If

            End With
        Catch ex As Exception
            DB_Account.Account(0).CCToken = "."
            DB_Account.Account(0).CCConsentID = 0
            DB_Account.Account(0).CCType = 0
            DB_Account.Account(0).CCTrail = "    "
            DB_Account.Account(0).CCExpire = ""
            DB_Account.Account(0).CCCVV = ""
            DB_Account.Account(0).CCFName = ""
            DB_Account.Account(0).CCLName = ""
            DB_Account.Account(0).CCAddress = ""
            DB_Account.Account(0).CCCity = ""
            DB_Account.Account(0).CCState = ""
            DB_Account.Account(0).CCZip = ""
            DB_Account.Account(0).CCMonthly = False
            DB_Account.Account(0).CCDate = 1
            Dim CardAcct As New _accountManager
            ' Only the failure path saves the reset row to the store.
            CardAcct.SaveAcctCCard(oGlobal.AcctID, DB_Account.Account(0))

            CCCard.Text = "None"
            CCTrail.Text = ""
            CCMonth.SelectedIndex = -1
            CCYear.SelectedIndex = -1
            CCCVV.Text = ""
            CCName.Text = ""
            CCAddress.Text = ""
            CCCity.Text = ""
            CCState.Text = ""
            CCZip.Text = ""
            CCRecurr.SelectedIndex = 0
            CCRDate.SelectedIndex = 0
        End Try

        ' Runs on every path, so cancelling always leaves edit mode.
        CardEditEnd()
    End Sub
    Private Sub TransGrid_AfterCellUpdate(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles TransGrid.AfterCellUpdate
        ' TransUpdateOK is True only between BeforeExitEditMode and AfterExitEditMode, so only
        ' edits committed by leaving a cell are saved, not changes made in code such as a refill.
        ' The description of the active row is written whichever cell changed.
        If TransUpdateOK Then
            Dim TransNote As New _transManager
            TransNote.UpdateTransDesc(TransGrid.ActiveRow.Cells("TID").Value, oGlobal.AcctID, TransGrid.ActiveRow.Cells("TDesc").Value)
        End If

    End Sub
    Private Sub TransGrid_AfterExitEditMode(ByVal sender As Object, ByVal e As System.EventArgs) Handles TransGrid.AfterExitEditMode
        ' Cleared after the edit ends so later cell updates are not written back.
        TransUpdateOK = False
    End Sub
    Private Sub TransGrid_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles TransGrid.AfterRowActivate

        'Determine if this is a payment or a Refund.  If so, enable the Print Receipt button
        If Microsoft.VisualBasic.Left(TransGrid.ActiveRow.Cells("TTYpe").Value, 1) = "P" Or _
           Microsoft.VisualBasic.Left(TransGrid.ActiveRow.Cells("TTYpe").Value, 1) = "R" Then
            ' Receipts are offered for types starting with "P" or "R".
            btnPrintRecpt.Enabled = True
        Else
            btnPrintRecpt.Enabled = False
        End If

    End Sub
    Private Sub TransGrid_BeforeExitEditMode(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles TransGrid.BeforeExitEditMode
        ' Set before edit mode ends, because AfterCellUpdate fires between this event and
        ' AfterExitEditMode.
        TransUpdateOK = True
    End Sub
    Private Sub TransGrid_ClickCell(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.ClickCellEventArgs) Handles TransGrid.ClickCell
        Dim AdjTransAmt As String

        If e.Cell.Column.Key = "TID" And Not IsNothing(e.Cell.Row.Cells("TID").Value) Then
            ' ^^^ When TID column Clicked, open transaction details window.

            oGlobal.TID = e.Cell.Row.Cells("TID").Value
            DisplayPairs.TDate.Text = e.Cell.Row.Cells("TDate").Value
            DisplayPairs.TType.Text = e.Cell.Row.Cells("TType").Value
            DisplayPairs.TDesc.Text = e.Cell.Row.Cells("TDesc").Value
            DisplayPairs.TAmt.Text = FormatNumber(e.Cell.Row.Cells("Amount").Value, 2)
            DisplayPairs.TBal.Text = FormatNumber(e.Cell.Row.Cells("Balance").Value, 2)
            DisplayPairs.TTID.Text = e.Cell.Row.Cells("TID").Value

            ' The dialog is modal, so the checks below run only after it closes. A changed TBal is
            ' the signal used next.
            DisplayPairs.ShowDialog()

            ' A balance that differs after the dialog means the transaction changed. The grid is
            ' refilled, totals are recomputed, and the row with the same TID is made active again.
            ' For example, row balance 50.00 and dialog text "0.00" trigger the refresh. If that
            ' TID is no longer listed, the loop ends without moving.
            If CDec(DisplayPairs.TBal.Text) <> e.Cell.Row.Cells("Balance").Value Then   ' Tran Voided or Removed from Acct
                ' The TID is saved before the refill because the refill replaces the rows that
                ' e.Cell belongs to.
                Dim ReturnedTID As Integer = e.Cell.Row.Cells("TID").Value
                ' Refresh Trans Grid displayed data
                If chkDisplayDeleted.Checked Then
                    Me.AcctTransTableAdapter.FillAll(DB_Account.AcctTrans, oGlobal.AcctID)
                Else
                    Me.AcctTransTableAdapter.FillNotVoid(DB_Account.AcctTrans, oGlobal.AcctID)
                End If

                ' update AcctInfoSide display with balance and credit difference.
                GetTransBalance()

                ' Reposition cursor to row with updated amount.
                Dim rowColl As Infragistics.Win.UltraWinGrid.RowEnumerator
                Dim rowObj As Infragistics.Win.UltraWinGrid.UltraGridRow
                rowColl = TransGrid.Rows.GetEnumerator
                Do While rowColl.MoveNext
                    rowObj = rowColl.Current
                    If rowObj.Cells("TID").Value = ReturnedTID Then
                        TransGrid.Selected.Rows.Clear()
                        TransGrid.ActiveRow = rowObj
                        TransGrid.ActiveRowScrollRegion.ScrollRowIntoView(TransGrid.ActiveRow)
                        Exit Do
                    End If
                Loop
            End If

            ' DisplayPairs is disposed only after its fields have been read.
            DisplayPairs.Dispose()
        ElseIf e.Cell.Column.Key = "Amount" And e.Cell.Row.Cells("Amount").Value = e.Cell.Row.Cells("Balance").Value Then
            ' 'Amount' column clicked for current transaction which has only one payment to apply.
            ' This column is only clickable when there is only one payment, and the amount applied for that payment is
            ' the full balance of the payment.

            ' Allow editing the 'Amount' field only when the right mouse button was used.

            If isrightClick Then
                ' Pass key validation required
                Dim AuthKey As New _schoolManager
                Dim AdjustTrans As New _transManager
                Dim RowIndex As Integer = e.Cell.Row.Index

                ' Positions the input boxes near the form's center, offset by 125 and 75. For
                ' example, Left 100 and Width 800 give 375; Top 50 and Height 600 give 275.
                Dim LeftEdge As Double = Left + (Width / 2) - 125
                Dim TopEdge As Integer = Top + (Height / 2) - 75

                TransGrid.ActiveRow = e.Cell.Row ' Fixes bug with grid row not being selected when amount edit canceled.

                ' A cancelled InputBox returns "", and that value is passed to chkPassKey.
                If AuthKey.chkPassKey(InputBox("Enter PassKey to edit transaction amount.",
                                               "Validate PassKey", , LeftEdge, TopEdge)) Then
                    ' The prompt starts with the current cell text.
                    AdjTransAmt = InputBox("Enter new Transaction Amount",
                                    "New Transaction Amount", e.Cell.Text, LeftEdge, TopEdge)

                    ' A cancelled or non-numeric entry ends without any change.
                    If IsNumeric(AdjTransAmt) Then
                        ' Require refund amounts to be negative
                        If Microsoft.VisualBasic.Left(e.Cell.Row.Cells("TType").Value, 1) = "C" Then
                            AdjTransAmt = FormatNumber(Math.Abs(CDec(AdjTransAmt)), 2)
                        Else
                            AdjTransAmt = FormatNumber(-Math.Abs(CDec(AdjTransAmt)), 2)
                        End If
                        If MsgBox("Set new transaction amount to " & FormatNumber(CDec(AdjTransAmt), 2),
                                  MsgBoxStyle.YesNo, "Update Transaction Amount") = MsgBoxResult.Yes Then
                            ' Amount and Balance get the same value, so the Amount = Balance
                            ' condition still holds and the cell stays editable. Invariant culture
                            ' puts "." as the decimal point in the SQL text whatever the locale.
                            ' CDec reads back the comma-grouped FormatNumber text, for example
                            ' "-1,234.50".
                            ExecQuery("UPDATE Trans SET Balance=" & CDec(AdjTransAmt).ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " &
                                      "Amount=" & CDec(AdjTransAmt).ToString(System.Globalization.CultureInfo.InvariantCulture) & " WHERE TID=" & e.Cell.Row.Cells("TID").Value)
                            If chkDisplayDeleted.Checked Then
                                Me.AcctTransTableAdapter.FillAll(DB_Account.AcctTrans, oGlobal.AcctID)
                            Else
                                Me.AcctTransTableAdapter.FillNotVoid(DB_Account.AcctTrans, oGlobal.AcctID)
                            End If
                            GetTransBalance() ' Updates Income Received value on Acct form as well.
                            TransGrid.Selected.Rows.Clear()
                            ' The row is found again by its old position, not by TID.
                            TransGrid.ActiveRow = TransGrid.Rows(RowIndex)
                            TransGrid.ActiveRowScrollRegion.ScrollRowIntoView(TransGrid.ActiveRow)
                        End If
                    End If
                End If ' Pass Key validation
            End If ' Only when right mouse button pushed

            ' Cleared after every Amount click in this branch, whether or not an edit took place,
            ' so each edit needs a fresh right-click.
            isrightClick = False
        End If
    End Sub ' Handles TransGrid.ClickCell


End Class
