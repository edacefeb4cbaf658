' Event handlers on the setup form for charge codes, G/L and sales-tax account fields, mail codes,
' and two tuition tables (one keyed by class number, one by time range). Each editor follows the
' same cycle: a New/Add button or a grid Edit cell button shows a frame and sets its save button
' caption to "Save" or "Update". The save handler branches on that caption, calls a new
' _setupManager, refills the matching table adapter into DB_Setup and hides the frame. KeyPress
' handlers filter keystrokes and LostFocus handlers normalise the text. Sales-tax rates are
' written straight into the first School row of DB_Setup.
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win

Partial Public Class SetupSystem

    ''' <summary>
    ''' Fills the display-only Type and Taxable cells from the stored Kind letter and Tax number. A
    ''' Kind or Tax value not listed leaves the display cell as it was.
    ''' </summary>
    Private Sub ChgCodeGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles ChgCodeGrid.InitializeRow
        If e.Row.IsDataRow Then
            Select Case e.Row.Cells("Kind").Value
                Case "R"
                    e.Row.Cells("Type").Value = "Registration"
                Case "T"
                    e.Row.Cells("Type").Value = "Tuition"
                Case "C"
                    e.Row.Cells("Type").Value = "Costume"
                Case "L"
                    e.Row.Cells("Type").Value = "Late Fee"
                Case "M"
                    e.Row.Cells("Type").Value = "Miscellaneous"
            End Select

            ' Tax is saved from ChgSalesTax.SelectedIndex in btnChgCodeSave_Click, so 0 to 4 here
            ' line up with the combo's item positions.
            Select Case e.Row.Cells("Tax").Value
                Case 0
                    e.Row.Cells("Taxable").Value = "Non-Taxable"
                Case 1
                    e.Row.Cells("Taxable").Value = "Sales Tax 1"
                Case 2
                    e.Row.Cells("Taxable").Value = "Sales Tax 2"
                Case 3
                    e.Row.Cells("Taxable").Value = "Sales Tax 1 & 2"
                Case 4
                    e.Row.Cells("Taxable").Value = "Compound Taxes"
            End Select
            ' Rows with ChgID 4 or less lose their Delete button, so ChgID 3 shows none while
            ' ChgID 5 does.
            If e.Row.Cells("ChgID").Value <= 4 Then
                e.Row.Cells("Delete").Hidden = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Puts the frame in add mode. The "Save" caption is what btnChgCodeSave_Click tests, and
    ''' ChgCodeLine = 0 tells it to select the last grid row after refilling.
    ''' </summary>
    Private Sub btnChgCodeNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChgCodeNew.Click
        ChgCodeFrame.Visible = True
        btnChgCodeSave.Text = "Save"
        ChgCodeFrame.Text = "New Charge Code"
        ChgDesc.Enabled = True
        ChgKind.Enabled = True
        GLNo.Text = ""
        ChgDesc.Text = ""
        ChgAmount.Text = "0.00"
        ChgKind.SelectedIndex = 0
        ChgSalesTax.SelectedIndex = 0
        ChgCodeID.Text = "0"
        ChgCodeLine = 0
        GLNo.Focus()
    End Sub

    ''' <summary>
    ''' Rejects input unless GLNo has exactly four characters and the description and amount are
    ''' non-empty. GLNo_LostFocus pads to four, so an emptied GLNo becomes "0000" and passes.
    ''' </summary>
    Private Sub btnChgCodeSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnChgCodeSave.Click
        Dim oSetupMgr As New _setupManager
        If GLNo.Text.Length <> 4 Or ChgDesc.Text.Length = 0 Or ChgAmount.Text.Length = 0 Then
            MsgBox("Please provide the following: G/L No, Charge Code Description and Charge Code Amount.", MsgBoxStyle.Information, "Save Charge Code")
            Exit Sub
        End If

        ' Only the first letter of the kind text is stored, e.g. "Tuition" gives "T", which
        ' ChgCodeGrid_InitializeRow maps back to a label.
        Dim kd As String = Mid(ChgKind.Text, 1, 1)
        If btnChgCodeSave.Text = "Save" Then
            ' A result above zero is reported as a G/L number already in use, and the frame stays
            ' open for correction.
            If oSetupMgr.addChgCode(oGlobal.SchID, GLNo.Text, ChgDesc.Text, kd, ChgAmount.Text, ChgSalesTax.SelectedIndex) > 0 Then
                MsgBox("G/L No:" & GLNo.Text & " is already in use." & vbCr & "Please select another number.", MsgBoxStyle.Information, "Save Charge Code")
                Exit Sub
            End If
        ElseIf btnChgCodeSave.Text = "Update" Then
            oSetupMgr.updateChgCode(oGlobal.SchID, ChgCodeID.Text, OldGLNo.Text, GLNo.Text, ChgDesc.Text, kd, ChgAmount.Text, ChgSalesTax.SelectedIndex)
        End If

        ChgCodeFrame.Visible = False

        ' After the refill, a nonzero ChgCodeLine is used directly as the row index to reselect.
        ' Zero selects the last row, e.g. 6 rows gives index 5.
        ChgCodeTableAdapter.Fill(Me.DB_Setup.ChgCode)

        If ChgCodeLine = 0 Then
            ChgCodeLine = ChgCodeGrid.Rows.Count - 1
        End If
        ChgCodeGrid.ActiveRow = ChgCodeGrid.Rows(ChgCodeLine)
        ChgCodeGrid.ActiveRowScrollRegion.ScrollRowIntoView(ChgCodeGrid.ActiveRow)
    End Sub

    ''' <summary>
    ''' Closes the frame without saving. The field values stay until the next New resets them.
    ''' </summary>
    Private Sub btnChgCodeCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnChgCodeCancel.Click
        ChgCodeFrame.Visible = False
    End Sub

    ''' <summary>
    ''' Accepts only digits and backspace. Any other key is blanked out.
    ''' </summary>
    Private Sub GLNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GLNo.KeyPress
        If IsNumeric(e.KeyChar) = False And e.KeyChar <> Chr(Keys.Back) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Pads on the right with zeros, then cuts to four characters: "12" becomes "1200" and "123456"
    ''' becomes "1234".
    ''' </summary>
    Private Sub GLNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GLNo.LostFocus
        GLNo.Text = Mid(GLNo.Text & "0000", 1, 4)
    End Sub

    Private Sub GLNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GLNo.TextChanged

    End Sub

    ''' <summary>
    ''' Allows digits, the decimal point and backspace. Repeated points can still be typed and are
    ''' caught by the LostFocus check.
    ''' </summary>
    Private Sub ChgAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ChgAmount.KeyPress
        If IsNumeric(e.KeyChar) = False And e.KeyChar <> "." And e.KeyChar <> Chr(Keys.Back) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Non-numeric text such as "1.2.3" falls back to 0. The result is shown with two decimals, so
    ''' "12.5" becomes "12.50".
    ''' </summary>
    Private Sub ChgAmount_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChgAmount.LostFocus
        If IsNumeric(ChgAmount.Text) = False Then
            ChgAmount.Text = "0"
        End If
        ChgAmount.Text = FormatNumber(CDec(ChgAmount.Text), 2)
    End Sub

    Private Sub ChgAmount_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChgAmount.TextChanged

    End Sub

    ''' <summary>
    ''' PadRight fills short input with zeros but does not shorten longer input: "7" becomes "7000"
    ''' and "12345" stays as typed.
    ''' </summary>
    Private Sub ST1Acct_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ST1Acct.LostFocus
        ST1Acct.Text = ST1Acct.Text.PadRight(4, "0")
    End Sub

    Private Sub ST1Rate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ST1Rate.KeyPress
        If IsNumeric(e.KeyChar) = False And e.KeyChar <> "." And e.KeyChar <> Chr(Keys.Back) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' A value above 1 is read as a percentage and divided by 100, so "6.5" stores 0.065. A value
    ''' of 1 or less is stored as given, so "0.065" also stores 0.065 and "1" stores 1.
    ''' </summary>
    Private Sub ST1Rate_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ST1Rate.LostFocus
        If IsNumeric(ST1Rate.Text) Then
            If CSng(ST1Rate.Text) > 1 Then
                DB_Setup.School(0).ST1Rate = CSng(ST1Rate.Text) / 100
            Else
                DB_Setup.School(0).ST1Rate = CSng(ST1Rate.Text)
            End If
        End If
        ' The field always redisplays the stored rate as a percentage with three decimals, e.g.
        ' 0.065 shows as "6.500%". Non-numeric input leaves the stored rate unchanged.
        ST1Rate.Text = FormatPercent(DB_Setup.School(0).ST1Rate, 3)

    End Sub

    Private Sub ST2Acct_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ST2Acct.LostFocus
        ST2Acct.Text = ST2Acct.Text.PadRight(4, "0")
    End Sub

    Private Sub ST2Rate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ST2Rate.KeyPress
        If IsNumeric(e.KeyChar) = False And e.KeyChar <> "." And e.KeyChar <> Chr(Keys.Back) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Follows the same rules as ST1Rate_LostFocus, but for the second sales-tax rate.
    ''' </summary>
    Private Sub ST2Rate_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ST2Rate.LostFocus
        If IsNumeric(ST2Rate.Text) Then
            If CSng(ST2Rate.Text) > 1 Then
                DB_Setup.School(0).ST2Rate = CSng(ST2Rate.Text) / 100
            Else
                DB_Setup.School(0).ST2Rate = CSng(ST2Rate.Text)
            End If
        End If
        ST2Rate.Text = FormatPercent(DB_Setup.School(0).ST2Rate, 3)

    End Sub

    ''' <summary>
    ''' BankAcct and the account fields after it get the same four-character right padding as
    ''' ST1Acct.
    ''' </summary>
    Private Sub BankAcct_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles BankAcct.LostFocus
        BankAcct.Text = BankAcct.Text.PadRight(4, "0")
    End Sub

    Private Sub CustDepAcct_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CustDepAcct.LostFocus
        CustDepAcct.Text = CustDepAcct.Text.PadRight(4, "0")
    End Sub

    Private Sub RefundAcct_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RefundAcct.LostFocus
        RefundAcct.Text = RefundAcct.Text.PadRight(4, "0")
    End Sub

    Private Sub ARAcct_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ARAcct.LostFocus
        ARAcct.Text = ARAcct.Text.PadRight(4, "0")
    End Sub

    Private Sub DiscountAcct_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DiscountAcct.LostFocus
        DiscountAcct.Text = DiscountAcct.Text.PadRight(4, "0")
    End Sub

    ''' <summary>
    ''' Dispatches on the grid column key of the clicked button. The mail code comes from the
    ''' clicked row.
    ''' </summary>
    Private Sub GroupGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles GroupGrid.ClickCellButton
        Dim oSetupMgr As New _setupManager
        Dim mc As String = e.Cell.Row.Cells("MailCode").Value

        If e.Cell.Column.Key = "Delete" Then
            Dim rec As Integer = 0
            Dim acct As Integer = 0
            ' Doubling single quotes keeps the code inside the SQL string literal, so O'B is sent
            ' as 'O''B'. The counts of student and account assignments choose which confirmation
            ' is shown.
            rec = __DataBaseCore.ExecScalarI("SELECT COUNT(StuID) FROM StuMail WHERE MCode='" & Replace(mc, "'", "''") & "'")
            acct = __DataBaseCore.ExecScalarI("SELECT COUNT(AcctID) FROM AcctMail WHERE MCode='" & Replace(mc, "'", "''") & "'")
            If rec > 0 Or acct > 0 Then

                If MsgBox("Mail Code '" & mc.Trim & "' " & e.Cell.Row.Cells("Description").Value & vbCr & "is in use by " & acct.ToString & " accounts and " & rec.ToString & " students." & vbCr & "Do you want to delete it anyway?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete Mail Code") = MsgBoxResult.No Then
                    Exit Sub
                End If
            Else
                If MsgBox("Mail Code '" & mc.Trim & "' " & e.Cell.Row.Cells("Description").Value & vbCr & "is not in use." & vbCr & "Do you want to delete it?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete Mail Code") = MsgBoxResult.No Then
                    Exit Sub
                End If
            End If
            ' Runs only after the user answers Yes. The mail code grid is then refilled.
            oSetupMgr.deleteMailCode(oGlobal.SchID, mc)
            MailCodeTableAdapter.Fill(Me.DB_Setup.MailCode)
        ElseIf e.Cell.Column.Key = "Edit" Then
            ' The code field is disabled in edit mode because btnMCSave_Click passes MailCode.Text
            ' to updateMailCode to identify the record.
            MCFrame.Text = "Edit Mail Code"
            MailCode.Text = mc
            MCDescription.Text = e.Cell.Row.Cells("Description").Value
            btnMCSave.Text = "Update"
            MCFrame.Visible = True
            MailCode.Enabled = False
            MCDescription.Focus()
        ElseIf e.Cell.Column.Key = "ClrAccount" Then
            ' Removes every account assignment of this code after confirmation. No table adapter
            ' is refilled afterwards.
            If MsgBox("Clear Mail Code '" & mc.Trim & "' " & e.Cell.Row.Cells("Description").Value & vbCr & "from all accounts it is assigned to?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Clear Mail Code from Accounts") = MsgBoxResult.Yes Then
                __DataBaseCore.ExecQuery("DELETE FROM AcctMail WHERE MCode='" & Replace(mc, "'", "''") & "'")
            End If
        ElseIf e.Cell.Column.Key = "ClrStudent" Then
            ' Does the same for student assignments.
            If MsgBox("Clear Mail Code '" & mc.Trim & "' " & e.Cell.Row.Cells("Description").Value & vbCr & "from all students it is assigned to?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Clear Mail Code from Students") = MsgBoxResult.Yes Then
                __DataBaseCore.ExecQuery("DELETE FROM StuMail WHERE MCode='" & Replace(mc, "'", "''") & "'")
            End If
        End If
    End Sub

    Private Sub GroupGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles GroupGrid.InitializeLayout

    End Sub

    ''' <summary>
    ''' Edit loads the row's class number and amount into the frame in Update mode. Delete removes
    ''' the row by ClNo immediately, with no confirmation, and refills the grid.
    ''' </summary>
    Private Sub TuitionClassGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles TuitionClassGrid.ClickCellButton
        Dim oSetupMgr As New _setupManager
        If e.Cell.Column.Key = "Edit" Then
            TCFrame.Visible = True
            btnTCSave.Text = "Update"
            TCClNo.Text = e.Cell.Row.Cells("ClNo").Value
            TCTuition.Text = FormatNumber(e.Cell.Row.Cells("Amount").Value, 2)
            TCTuition.Focus()
        ElseIf e.Cell.Column.Key = "Delete" Then
            oSetupMgr.deleteTuitionTbl(oGlobal.SchID, e.Cell.Row.Cells("ClNo").Value)
            TuitionClassTableAdapter.Fill(Me.DB_Setup.TuitionClass)
        End If
    End Sub

    Private Sub TuitionClassGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles TuitionClassGrid.InitializeLayout

    End Sub

    ''' <summary>
    ''' Hides Delete on the row at display position 0, whatever its ClNo, so that row cannot be
    ''' removed from the grid.
    ''' </summary>
    Private Sub TuitionClassGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles TuitionClassGrid.InitializeRow
        If e.Row.IsDataRow Then
            If e.Row.Index = 0 Then
                e.Row.Cells("Delete").Hidden = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Edit loads Start, Stop and Amount as two-decimal text and focuses Stop. Delete identifies
    ''' the row by its Start value and runs without confirmation.
    ''' </summary>
    Private Sub TuitionTimeGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles TuitionTimeGrid.ClickCellButton
        Dim oSetupMgr As New _setupManager
        If e.Cell.Column.Key = "Edit" Then
            TTFrame.Visible = True
            btnTTSave.Text = "Update"
            TTStart.Text = FormatNumber(e.Cell.Row.Cells("Start").Value, 2)
            TTStop.Text = FormatNumber(e.Cell.Row.Cells("Stop").Value, 2)
            TTTuition.Text = FormatNumber(e.Cell.Row.Cells("Amount").Value, 2)
            TTStop.Focus()
        ElseIf e.Cell.Column.Key = "Delete" Then
            oSetupMgr.deleteTuitionTime(oGlobal.SchID, e.Cell.Row.Cells("Start").Value)
            TuitionTimeTableAdapter.Fill(Me.DB_Setup.TuitionTime)
        End If
    End Sub

    Private Sub TuitionTimeGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles TuitionTimeGrid.InitializeLayout

    End Sub

    ''' <summary>
    ''' Like the class grid, the first displayed time row has no Delete button.
    ''' </summary>
    Private Sub TuitionTimeGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles TuitionTimeGrid.InitializeRow
        If e.Row.IsDataRow Then
            If e.Row.Index = 0 Then
                e.Row.Cells("Delete").Hidden = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Upper-cases each character as it is typed, so mail codes are entered in capitals.
    ''' </summary>
    Private Sub MailCode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MailCode.KeyPress
        e.KeyChar = Char.ToUpper(e.KeyChar)
    End Sub

    Private Sub MailCode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MailCode.TextChanged

    End Sub

    ''' <summary>
    ''' Resets the frame to add mode and re-enables the code field that the Edit path disables.
    ''' </summary>
    Private Sub btnMCNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMCNew.Click
        MCFrame.Text = "New Mail Code"
        MailCode.Text = ""
        MCDescription.Text = ""
        btnMCSave.Text = "Save"
        MCFrame.Visible = True
        MailCode.Enabled = True
        MailCode.Focus()
    End Sub

    Private Sub btnMCCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMCCancel.Click
        MCFrame.Visible = False
    End Sub

    ''' <summary>
    ''' In Save mode, an addMailCode result above zero means the code exists. The frame stays open
    ''' and the grid is not refilled. Any other caption updates the description of the existing
    ''' code.
    ''' </summary>
    Private Sub btnMCSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMCSave.Click
        Dim oSetupMgr As New _setupManager
        If btnMCSave.Text = "Save" Then
            If oSetupMgr.addMailCode(oGlobal.SchID, MailCode.Text, MCDescription.Text) > 0 Then
                MsgBox("Mail Code '" & MailCode.Text & "' is already defined.", MsgBoxStyle.Information, "New Mail Code")
                Exit Sub
            End If
        Else
            oSetupMgr.updateMailCode(oGlobal.SchID, MailCode.Text, MCDescription.Text)
        End If
        MailCodeTableAdapter.Fill(Me.DB_Setup.MailCode)
        MCFrame.Visible = False
    End Sub

    Private Sub btnTCCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTCCancel.Click
        TCFrame.Visible = False
    End Sub

    ''' <summary>
    ''' A caption other than "Save" or "Update" saves nothing, but the grid is still refilled and
    ''' the frame closed.
    ''' </summary>
    Private Sub btnTCSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTCSave.Click
        Dim oSetupMgr As New _setupManager
        If btnTCSave.Text = "Save" Then
            oSetupMgr.addTuitionTbl(oGlobal.SchID, TCClNo.Text, TCTuition.Text)
        ElseIf btnTCSave.Text = "Update" Then
            oSetupMgr.updateTuitionTbl(oGlobal.SchID, TCClNo.Text, TCTuition.Text)
        End If
        TuitionClassTableAdapter.Fill(Me.DB_Setup.TuitionClass)
        TCFrame.Visible = False
    End Sub

    Private Sub TCTuition_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TCTuition.KeyPress
        If IsNumeric(e.KeyChar) = False And e.KeyChar <> "." And e.KeyChar <> Chr(Keys.Back) Then
            e.KeyChar = ""
        End If
    End Sub

    Private Sub TCTuition_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TCTuition.LostFocus
        If IsNumeric(TCTuition.Text) = False Then
            TCTuition.Text = "0"
        End If
        TCTuition.Text = FormatNumber(CDec(TCTuition.Text), 2)
    End Sub

    Private Sub TCTuition_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TCTuition.TextChanged

    End Sub

    ''' <summary>
    ''' Selects the last row, proposes the next class number as row count plus one (5 rows gives
    ''' "6"), and prefills the tuition with that last row's amount.
    ''' </summary>
    Private Sub btnTCAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTCAdd.Click
        TCFrame.Visible = True
        btnTCSave.Text = "Save"
        TuitionClassGrid.ActiveRow = TuitionClassGrid.Rows(TuitionClassGrid.Rows.Count - 1)
        TCClNo.Text = (TuitionClassGrid.Rows.Count + 1).ToString
        TCTuition.Text = FormatNumber(TuitionClassGrid.ActiveRow.Cells("Amount").Value, 2)
        TCTuition.Focus()
    End Sub

    ''' <summary>
    ''' Clears the whole tuition-by-class table for the school immediately, with no confirmation,
    ''' then reloads the grid.
    ''' </summary>
    Private Sub btnTCClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTCClear.Click
        Dim oSetupMgr As New _setupManager
        oSetupMgr.clearTuitionTbl(oGlobal.SchID)
        TuitionClassTableAdapter.Fill(Me.DB_Setup.TuitionClass)
    End Sub

    Private Sub TTStop_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TTStop.KeyPress
        If IsNumeric(e.KeyChar) = False And e.KeyChar <> "." And e.KeyChar <> Chr(Keys.Back) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Truncates the stop time to a multiple of 0.25. For example, "2.6" gives CInt(260) = 260, and
    ''' DivRem by 25 gives 10 quarters, so "2.50". CInt rounds first, so "2.374" becomes 237, which
    ''' is 9 quarters, or "2.25".
    ''' </summary>
    Private Sub TTStop_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TTStop.LostFocus
        Dim remainder As Integer
        Dim quarterHrs As Integer = Math.DivRem(CInt(Val(TTStop.Text) * 100), 25, remainder)
        TTStop.Text = FormatNumber(quarterHrs * 0.25, 2)
        ' Only a start greater than the stop is rejected, so equal times pass. On rejection the
        ' stop becomes start plus a quarter, e.g. start 3.00 gives stop 3.25.
        If Val(TTStart.Text) > Val(TTStop.Text) Then
            MsgBox("Stop time must be greater than start time.", MsgBoxStyle.Information, "Save Tuition Time")
            TTStop.Text = FormatNumber(Val(TTStart.Text) + 0.25, 2)
        End If
    End Sub

    Private Sub TTStop_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TTStop.TextChanged

    End Sub

    Private Sub TTTuition_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TTTuition.KeyPress
        If IsNumeric(e.KeyChar) = False And e.KeyChar <> "." And e.KeyChar <> Chr(Keys.Back) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Uses the same non-numeric fallback and two-decimal formatting as ChgAmount_LostFocus.
    ''' </summary>
    Private Sub TTTuition_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TTTuition.LostFocus
        If IsNumeric(TTTuition.Text) = False Then
            TTTuition.Text = "0"
        End If
        TTTuition.Text = FormatNumber(CDec(TTTuition.Text), 2)
    End Sub

    Private Sub TTTuition_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TTTuition.TextChanged

    End Sub

    ''' <summary>
    ''' Hides the time frame without saving anything.
    ''' </summary>
    Private Sub btnTTCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTTCancel.Click
        TTFrame.Visible = False
    End Sub

End Class
