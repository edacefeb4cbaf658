' Handles moving to the next or previous account, edits that mark the account as changed, the
' student and mail code grids, and setting up the credit card entry panel. Most handlers write the
' chosen value into the single loaded row DB_Account.Account(0) and set AcctChanged. Most of those
' writes are gated by UpdateOK, so values set during loading are not counted as user edits. Moving
' to another account, and opening a student, first call SaveAccount for the current account and
' only then replace oGlobal.AcctID or open the student form. Grid actions change the database
' through _accountManager and then refill the matching table adapter, so the grid shows the stored
' rows.
Imports SolsaDex.DB_Account
Imports SolsaDex.DB_AccountTableAdapters
Imports Newtonsoft.Json

Partial Public Class Account
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Asks _accountManager for the account after the current one, using the current last and first
    ''' name and MainMenu's sort choice, filtered by status. A result of 0 means there is no next
    ''' account, so the form stays where it is and nothing is saved.
    ''' </summary>
    Private Sub btnAcctNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAcctNext.Click
        Dim NextAcctID As Integer
        Dim oDB As New _accountManager

        ' When StatusChanged is set, the filter is active-or-inactive whatever the menu says.
        ' Otherwise the checked menu item picks status 0, 1, 0 or 1, or 2. With none checked,
        ' Status<3 admits statuses 0 through 2.
        If StatusChanged Then
            NextAcctID = oDB.getNextAcct(oGlobal.AcctID, LName.Text, FName.Text, "(Status=0 or Status=1)", MainMenu.AcctSortOpt.CheckedIndex)
        ElseIf MainMenu.AcctActive.Checked Then
            NextAcctID = oDB.getNextAcct(oGlobal.AcctID, LName.Text, FName.Text, "Status=0", MainMenu.AcctSortOpt.CheckedIndex)
        ElseIf MainMenu.AcctInactive.Checked Then
            NextAcctID = oDB.getNextAcct(oGlobal.AcctID, LName.Text, FName.Text, "Status=1", MainMenu.AcctSortOpt.CheckedIndex)
        ElseIf MainMenu.AcctActiveInactive.Checked Then
            NextAcctID = oDB.getNextAcct(oGlobal.AcctID, LName.Text, FName.Text, "(Status=0 or Status=1)", MainMenu.AcctSortOpt.CheckedIndex)
        ElseIf MainMenu.AcctProspect.Checked Then
            NextAcctID = oDB.getNextAcct(oGlobal.AcctID, LName.Text, FName.Text, "Status=2", MainMenu.AcctSortOpt.CheckedIndex)
        Else
            NextAcctID = oDB.getNextAcct(oGlobal.AcctID, LName.Text, FName.Text, "Status<3", MainMenu.AcctSortOpt.CheckedIndex)
        End If

        ' 0 is the sentinel for no further account. Only the message is shown; the current account
        ' is neither saved nor reloaded.
        If NextAcctID = 0 Then
            MsgBox("End of Accounts.", MsgBoxStyle.Information, "Next Account")
            Exit Sub
        End If

        ' The current account is saved under its old ID before oGlobal.AcctID is overwritten.
        ' Swapping these steps would save the edits against the next account.
        Call SaveAccount(oGlobal.AcctID)

        oGlobal.AcctID = NextAcctID
        FormClose = True
        ' Account_Load is called directly with the same sender and event args to refill every
        ' control for the new ID.
        Account_Load(sender, e)

    End Sub

    ''' <summary>
    ''' A second Previous button that shares all of its logic with btnAcctPrev_Click.
    ''' </summary>
    Private Sub btnAcctPrev1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAcctPrev1.Click
        Call btnAcctPrev_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Mirror of btnAcctNext_Click using getPrevAcct. It uses the same choice of status filter, the
    ''' same 0 sentinel meaning no earlier account, and the same order of saving before switching.
    ''' </summary>
    Private Sub btnAcctPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAcctPrev.Click
        Dim PrevAcctID As Integer
        Dim oDB As New _accountManager

        If StatusChanged Then
            PrevAcctID = oDB.getPrevAcct(oGlobal.AcctID, LName.Text, FName.Text, "(Status=0 or Status=1)", MainMenu.AcctSortOpt.CheckedIndex)
        ElseIf MainMenu.AcctActive.Checked Then
            PrevAcctID = oDB.getPrevAcct(oGlobal.AcctID, LName.Text, FName.Text, "Status=0", MainMenu.AcctSortOpt.CheckedIndex)
        ElseIf MainMenu.AcctInactive.Checked Then
            PrevAcctID = oDB.getPrevAcct(oGlobal.AcctID, LName.Text, FName.Text, "Status=1", MainMenu.AcctSortOpt.CheckedIndex)
        ElseIf MainMenu.AcctActiveInactive.Checked Then
            PrevAcctID = oDB.getPrevAcct(oGlobal.AcctID, LName.Text, FName.Text, "(Status=0 or Status=1)", MainMenu.AcctSortOpt.CheckedIndex)
        ElseIf MainMenu.AcctProspect.Checked Then
            PrevAcctID = oDB.getPrevAcct(oGlobal.AcctID, LName.Text, FName.Text, "Status=2", MainMenu.AcctSortOpt.CheckedIndex)
        Else
            PrevAcctID = oDB.getPrevAcct(oGlobal.AcctID, LName.Text, FName.Text, "Status<3", MainMenu.AcctSortOpt.CheckedIndex)
        End If

        If PrevAcctID = 0 Then
            MsgBox("Beginning of Accounts.", MsgBoxStyle.Information, "Previous Account")
            Exit Sub
        End If

        Call SaveAccount(oGlobal.AcctID)

        oGlobal.AcctID = PrevAcctID
        FormClose = True
        Account_Load(sender, e)

    End Sub

    Private Sub AcctStat_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcctStat.SelectedIndexChanged

        ' Index 0 is active, 1 inactive and 2 prospect, matching the Status values used by the
        ' navigation filters and the student grid.
        Select Case AcctStat.SelectedIndex
            Case 0
                AcctStat.ForeColor = oGlobal.ColorActive
            Case 1
                AcctStat.ForeColor = oGlobal.ColorInactive
            Case 2
                AcctStat.ForeColor = oGlobal.ColorProspect
        End Select

        ' Status is written to the row whether or not UpdateOK is set. Only the student update and
        ' the change flags below are gated.
        Me.DB_Account.Account.Item(0).Status = AcctStat.SelectedIndex

        If AcctStat.SelectedIndex = 0 Then
            ' Active hides the inactive date and re-enables the student, charge, tuition and fee
            ' controls.
            InactiveDate.Visible = False

            btnAddStudent.Enabled = True
            btnRegistrationChg.Enabled = True
            btnTuitionChg.Enabled = True
            btnRecalculateTuition.Enabled = True
            AcctFee.Enabled = True
            AcctFeeAmount.Enabled = True

        Else
            ' Both inactive (1) and prospect (2) reach this branch, so choosing prospect also goes
            ' through the student update below.
            InactiveDate.Visible = True

            ' Only a user change marks the account's students inactive in the database, refills
            ' the student grid and puts today's date in InactiveDate for the user to adjust. A
            ' status set during load leaves the students untouched.
            If UpdateOK Then
                Dim oDB As New _accountManager

                oDB.setStudentInactive(oGlobal.AcctID)
                StudentTableAdapter.Fill(Me.DB_Account.Student, oGlobal.AcctID)
                InactiveDate.Value = Now.Date
                InactiveDate.Focus()
            End If

            btnAddStudent.Enabled = False
            btnRegistrationChg.Enabled = False
            btnTuitionChg.Enabled = False
            btnRecalculateTuition.Enabled = False
            AcctFee.Enabled = False
            AcctFeeAmount.Enabled = False
            ' Setting the index to -1 is ignored by AcctFee_SelectedIndexChanged, so the fee name
            ' and amount stored on the row are not changed here. Only the displayed amounts are
            ' zeroed.
            AcctFee.SelectedIndex = -1
            AcctFeeAmount.Text = "0.00"
            StuTuitionTotal.Text = "0.00"
        End If

        ' Prospect reverses two effects of the branch above: the inactive date is hidden again and
        ' students can still be added. Charges, tuition and fees stay disabled.
        If AcctStat.SelectedIndex = 2 Then  ' prospect
            InactiveDate.Visible = False
            btnAddStudent.Enabled = True
        End If

        If UpdateOK Then
            ' StatusChanged makes later Next and Previous clicks use the active-or-inactive
            ' filter.
            StatusChanged = True
            AcctChanged = True
        End If
    End Sub

    Private Sub AcctDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcctDate.ValueChanged
        ' As in the source, alert and billing handlers, the row value and AcctChanged are updated
        ' only when UpdateOK is set.
        If UpdateOK Then
            AcctChanged = True
            Me.DB_Account.Account.Item(0).DateReg = AcctDate.Value
        End If
    End Sub

    Private Sub AcctSource_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcctSource.SelectedIndexChanged
        If UpdateOK Then
            AcctChanged = True
            Me.DB_Account.Account.Item(0).Source = AcctSource.Text
        End If
    End Sub

    Private Sub AcctAlert_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcctAlert.SelectedIndexChanged

        ' A SelectedIndex of 0 or -1 (first entry or no selection) keeps the normal window colour.
        ' Otherwise SelectedValue is treated as a colour number.
        If AcctAlert.SelectedIndex <= 0 Then
            AcctAlert.BackColor = System.Drawing.SystemColors.Window
        Else
            If AcctAlert.SelectedValue = 0 Then
                AcctAlert.BackColor = System.Drawing.SystemColors.Window
            ElseIf AcctAlert.SelectedValue < 0 Then     ' Color value too low for known colors
                ' A negative value is passed to Color.FromArgb as is, so its top byte becomes the
                ' alpha.
                AcctAlert.BackColor = Color.FromArgb(CInt(AcctAlert.SelectedValue))
            Else
                ' A positive value is taken as RGB, and adding &HFF000000 sets alpha to 255 so the
                ' colour is opaque. Example: 255 becomes &HFF0000FF, opaque blue.
                AcctAlert.BackColor = Color.FromArgb(CInt(&HFF000000 + AcctAlert.SelectedValue))
            End If
        End If

        If UpdateOK Then
            AcctChanged = True
            Me.DB_Account.Account.Item(0).Alert = AcctAlert.Text
        End If

    End Sub

    Private Sub AcctBilling_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcctBilling.SelectedIndexChanged
        If UpdateOK Then
            AcctChanged = True
            ' BillingFreq is stored one-based: list index 0 is saved as 1, and index 2 as 3.
            Me.DB_Account.Account.Item(0).BillingFreq = AcctBilling.SelectedIndex + 1
        End If
    End Sub

    Private Sub FName_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles FName.Enter
        ' Puts the caret after the existing text on entry instead of selecting it; LName_Enter
        ' does the same.
        FName.SelectionStart = FName.TextLength
    End Sub

    Private Sub FName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FName.TextChanged
        ' Name edits set AcctChanged and NameChanged with no UpdateOK check. They keep TAcctName
        ' showing the first name, then the last name.
        AcctChanged = True
        NameChanged = True
        TAcctName.Text = FName.Text & " " & LName.Text
    End Sub

    Private Sub LName_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LName.Enter
        LName.SelectionStart = LName.TextLength
    End Sub

    Private Sub LName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LName.TextChanged
        ' Same as FName_TextChanged, so either box keeps TAcctName in step.
        AcctChanged = True
        NameChanged = True
        TAcctName.Text = FName.Text & " " & LName.Text
    End Sub

    Private Sub Address_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Address.TextChanged
        ' Each address field and Phone sets both AcctChanged and AddrChanged, with no UpdateOK
        ' check.
        AcctChanged = True
        AddrChanged = True
    End Sub

    Private Sub City_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles City.TextChanged
        AcctChanged = True
        AddrChanged = True
    End Sub

    Private Sub State_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles State.TextChanged
        AcctChanged = True
        AddrChanged = True
    End Sub

    Private Sub Zip_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Zip.TextChanged
        AcctChanged = True
        AddrChanged = True
    End Sub

    Private Sub Phone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Phone.Click
        ' Digits are counted by stripping parentheses, spaces and hyphens. If only as many digits
        ' as the default area code are present, the caret goes one position past the area code's
        ' length, ready for the rest of the number.
        If Phone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length = oGlobal.School.DefaultAreaCode.Length Then
            Phone.SelectionStart = oGlobal.School.DefaultAreaCode.Length + 1
        End If
    End Sub

    Private Sub Phone_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Phone.GotFocus
        ' An empty phone box is prefilled with the school's default area code on focus.
        ' Phone_LostFocus clears it again if nothing more was typed, so an untouched field is not
        ' left holding a bare area code.
        If Phone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length = 0 Then
            Phone.Text = oGlobal.School.DefaultAreaCode
            If oGlobal.School.DefaultAreaCode.Length > 0 Then
                Phone.SelectionStart = 1 + oGlobal.School.DefaultAreaCode.Length
            End If
        End If
    End Sub

    Private Sub Phone_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Phone.LostFocus

        If Phone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "") = oGlobal.School.DefaultAreaCode Then
            Phone.Text = ""
        End If

        Dim l As Integer = Phone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length
        If l > 0 Then
            ' Masks starting with ###-#### or eight & characters allow a local number, so 7 digits
            ' is the minimum; any other mask needs 10. Example: under a 10-digit mask, 555-1234
            ' has 7 digits, so the message shows and focus returns to Phone.
            If Strings.Left(Phone.Mask, 8) = "###-####" Or Strings.Left(Phone.Mask, 8) = "&&&&&&&&" Then    ' at least 7 digit phone
                If l < 7 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    Phone.Focus()
                    Exit Sub
                End If
            Else    ' at least (nnn) nnn-nnnn)
                If l < 10 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    Phone.Focus()
                    Exit Sub
                End If
            End If

            ' A valid phone is copied into P1Phone and P2Phone only where they hold no digits, so
            ' numbers already entered there are kept.
            If P1Phone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "") = "" Then
                P1Phone.Text = Phone.Text
            End If

            If P2Phone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "") = "" Then
                P2Phone.Text = Phone.Text
            End If

        End If
    End Sub

    Private Sub Phone_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Phone.TextChanged
        AcctChanged = True
        AddrChanged = True
    End Sub

    Private Sub TuitionCalc_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TuitionCalc.SelectedIndexChanged
        ' A user change sends the new tuition selection for the account to setStuTuitionSel,
        ' refills the student grid, stores the selection on the account row and then recalculates
        ' tuition.
        If UpdateOK Then
            Dim oDB As New _accountManager

            AcctChanged = True

            oDB.setStuTuitionSel(oGlobal.AcctID, TuitionCalc.SelectedIndex)
            StudentTableAdapter.Fill(Me.DB_Account.Student, oGlobal.AcctID)

            Me.DB_Account.Account.Item(0).TuitionSel = TuitionCalc.SelectedIndex

            Call btnRecalculateTuition_Click(sender, e)
            ' Recalculation runs before the Custom tab is toggled. Index 5 is the only choice that
            ' enables that tab and loads its custom tuition.
            If TuitionCalc.SelectedIndex = 5 Then
                Me.AcctOptionsTab.Tabs("Custom").Enabled = True
                Call LoadCustomTuition()
            Else
                Me.AcctOptionsTab.Tabs("Custom").Enabled = False

            End If
        End If
    End Sub

    Private Sub AcctOptionsTab_SelectedTabChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcctOptionsTab.SelectedTabChanged
        ' Students and Custom need no setup. MailCodes resets the add panel to its closed state
        ' each time it is shown, as btnGroupDone_Click does, and CCard ends any card edit in
        ' progress.
        Select Case AcctOptionsTab.SelectedTab.Key
            Case "Students"
            Case "MailCodes"
                btnGroupAdd.Visible = True
                btnGroupDone.Visible = False
                Me.AvailableMCGrid.Visible = False
                Me.AcctMCGrid.Enabled = True
            Case "Notes"
                Notes.Focus()
            Case "Emergency"
                E1Name.Focus()
            Case "Custom"
            Case "CCard"
                Call CardEditEnd()
        End Select
    End Sub

    Private Sub StudentGrid_ClickCellButton(ByVal sender As System.Object, _
                                            ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) _
                                            Handles StudentGrid.ClickCellButton

        Dim RecID As Integer = e.Cell.Row.Cells("StuID").Value

        ' The Student button saves the account, puts the student ID in oGlobal.StuID for the
        ' student form, sets FormSaved and FormClose, opens Student and closes this form.
        If e.Cell.Column.Key = "Student" Then
            If Not IsNothing(e.Cell.Row.Cells("StuID").Value) Then
                oGlobal.StuID = e.Cell.Row.Cells("StuID").Value
                Call SaveAccount(oGlobal.AcctID)
                FormSaved = True
                FormClose = False
                Student.Show()
                Me.Close()
            End If
        ElseIf e.Cell.Column.Key = "Delete" Then
            Dim r As MsgBoxResult
            Dim cClass As Integer = e.Cell.Row.Cells("NoClasses").Value
            Dim sClass As String
            Dim sName As String = e.Cell.Row.Cells("FName").Value & " " & e.Cell.Row.Cells("LName").Value

            ' The prompt gives the student's class count when there is one, singular for 1; for
            ' example, a count of 3 reads "3 classes."
            If cClass = 0 Then
                r = MsgBox("Do you want to delete " & sName & vbCr & "from this account?", _
                           MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Delete Student")
            Else
                If cClass = 1 Then
                    sClass = "1 class."
                Else
                    sClass = cClass.ToString & " classes."
                End If
                r = MsgBox(sName & " is enrolled in " & sClass & vbCr & vbCr & _
                           "Do you want to delete " & sName & " from this account?", _
                           MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Delete Student")
            End If
            If r = MsgBoxResult.Yes Then
                Dim oDB As New _accountManager

                ' After the delete the grid is refilled, and its row count, which covers every
                ' status, becomes NoStudents both on the in-memory row and in the database.
                oDB.delAcctStudent(RecID, oGlobal.AcctID)
                StudentTableAdapter.Fill(Me.DB_Account.Student, oGlobal.AcctID)

                Me.DB_Account.Account.Item(0).NoStudents = Me.StudentGrid.Rows.Count
                oDB.SaveAcctNoStudents(oGlobal.AcctID, Me.StudentGrid.Rows.Count)
            End If

        End If


    End Sub

    Private Sub StudentGrid_DoubleClickRow(ByVal sender As Object, _
                                           ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles StudentGrid.DoubleClickRow

        ' Double-clicking a row opens the student exactly as the Student cell button does.
        If Not IsNothing(e.Row.Cells("StuID").Value) Then
            oGlobal.StuID = e.Row.Cells("StuID").Value
            Call SaveAccount(oGlobal.AcctID)
            FormSaved = True
            FormClose = False
            Student.Show()
            Me.Close()
        End If

    End Sub

    Private Sub StudentGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles StudentGrid.InitializeLayout
        ' Gives the active row the system caption colours; both mail code grids use the same
        ' setting.
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

    Private Sub StudentGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles StudentGrid.InitializeRow

        ' The footer boxes are running totals: the first data row resets them, and each active row
        ' then adds its classes, monthly tuition and class minutes. This depends on rows being
        ' initialised in index order after every refill.
        If e.Row.IsDataRow Then
            If e.Row.Index = 0 Then
                StuClassTotal.Text = 0
                StuTuitionTotal.Text = 0
                TotalClassMinutes = 0
                StuTimeTotal.Text = "0:00"
            End If

            Dim mm As Integer
            ' ClassTime is in minutes and is shown as h:mm. Example: 135 gives a DivRem quotient
            ' of 2 and remainder 15, shown as 2:15.
            Dim hh As Integer = Math.DivRem(CInt(e.Row.Cells("ClassTime").Value), 60, mm)
            e.Row.Cells("ClTime").Value = hh.ToString("#0") & ":" & mm.ToString("00")

            ' Inactive and prospect students are labelled and coloured but left out of every
            ' total.
            Select Case e.Row.Cells("Status").Value
                Case 0  ' active
                    StuClassTotal.Text = CInt(StuClassTotal.Text) + e.Row.Cells("NoClasses").Value
                    StuTuitionTotal.Text = FormatNumber(CDec(StuTuitionTotal.Text) + e.Row.Cells("MTuition").Value, 2)
                    TotalClassMinutes = TotalClassMinutes + e.Row.Cells("ClassTime").Value
                    hh = Math.DivRem(TotalClassMinutes, 60, mm)
                    StuTimeTotal.Text = hh.ToString("#0") & ":" & mm.ToString("00")
                    e.Row.Cells("AStatus").Value = "Active"
                    e.Row.Cells("AStatus").Appearance.ForeColor = oGlobal.ColorActive
                Case 1  ' inactive
                    e.Row.Cells("AStatus").Value = "Inactive"
                    e.Row.Cells("AStatus").Appearance.ForeColor = oGlobal.ColorInactive
                Case 2  ' prospect
                    e.Row.Cells("AStatus").Value = "Prospect"
                    e.Row.Cells("AStatus").Appearance.ForeColor = oGlobal.ColorProspect
            End Select

            ' If the student's last name matches the account's, ignoring case, only the first name
            ' is shown; otherwise the full name is.
            If e.Row.Cells("LName").Value.ToString.ToLower = Me.LName.Text.ToLower Then
                e.Row.Cells("Student").Value = e.Row.Cells("FName").Value
            Else
                e.Row.Cells("Student").Value = e.Row.Cells("FName").Value & " " & e.Row.Cells("LName").Value
            End If
        End If

    End Sub

    Private Sub AcctFee_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcctFee.SelectedIndexChanged
        ' Picking a fee copies its list value into the amount box in Standard format (two
        ' decimals) and stores both name and amount on the row. The -1 set when the selection is
        ' cleared, and changes made during load, are skipped.
        If AcctFee.SelectedIndex > -1 AndAlso UpdateOK Then
            AcctFeeAmount.Text = Format(AcctFee.SelectedValue, "Standard")
            Me.DB_Account.Account.Item(0).AccountFee = AcctFee.Text
            Me.DB_Account.Account.Item(0).AccountFeeAmount = CDec(AcctFeeAmount.Text)
            AcctChanged = True
        End If
    End Sub

    Private Sub AcctFeeAmount_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AcctFeeAmount.GotFocus
        ' Selecting all of the text on focus lets a typed amount replace the old one.
        AcctFeeAmount.Select(0, AcctFeeAmount.TextLength)
    End Sub

    Private Sub AcctFeeAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AcctFeeAmount.KeyPress

        ' Only digits, a decimal point and backspace get through; any other key is swallowed by
        ' setting KeyChar to Chr(0). More than one point can still be typed, and LostFocus turns
        ' such text into 0.00.
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub AcctFeeAmount_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AcctFeeAmount.LostFocus

        ' Example: 12.5 becomes 12.50, while 1.2.3 fails IsNumeric and becomes 0.00. The amount is
        ' written to the row whether or not UpdateOK is set.
        If IsNumeric(AcctFeeAmount.Text) Then
            AcctFeeAmount.Text = FormatNumber(CDec(AcctFeeAmount.Text), 2)
        Else
            AcctFeeAmount.Text = "0.00"
        End If
        Me.DB_Account.Account.Item(0).AccountFeeAmount = CDec(AcctFeeAmount.Text)

    End Sub

    Private Sub AcctFeeAmount_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AcctFeeAmount.TextChanged
        AcctChanged = True
    End Sub

    Private Sub btnGroupAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGroupAdd.Click
        ' Add mode shows the available mail codes and disables the account's own grid until Done
        ' is clicked. btnGroupDone_Click and the MailCodes tab case restore that state.
        btnGroupAdd.Visible = False
        btnGroupDone.Visible = True
        Me.AvailableMCGrid.Visible = True
        Me.AcctMCGrid.Enabled = False
    End Sub

    Private Sub btnGroupDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGroupDone.Click
        btnGroupAdd.Visible = True
        btnGroupDone.Visible = False
        Me.AvailableMCGrid.Visible = False
        Me.AcctMCGrid.Enabled = True
    End Sub

    Private Sub AcctGroupGrid_ClickCellButton(ByVal sender As System.Object, _
                                              ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles AcctMCGrid.ClickCellButton
        If e.Cell.Column.Key = "Delete" Then
            Dim oDB As New _accountManager

            ' Removes the clicked code from the account in the database and refills AcctMail so
            ' the grid matches it.
            oDB.delAcctMailCode(oGlobal.AcctID, CStr(e.Cell.Row.Cells("MCode").Value))
            AcctMailTableAdapter.Fill(Me.DB_Account.AcctMail, oGlobal.AcctID)
        End If

    End Sub

    Private Sub AcctGroupGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles AcctMCGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

    Private Sub AvailableGroupGrid_ClickCellButton(ByVal sender As System.Object, _
                                                   ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles AvailableMCGrid.ClickCellButton
        If e.Cell.Column.Key = "Add" Then
            Dim oDB As New _accountManager

            ' Adds the clicked code under the current school and account, then refills AcctMail.
            ' The available grid stays open, so several codes can be added in turn.
            oDB.addAcctMailCode(oGlobal.SchID, oGlobal.AcctID, CStr(e.Cell.Row.Cells("MailCode").Value))
            AcctMailTableAdapter.Fill(Me.DB_Account.AcctMail, oGlobal.AcctID)
        End If
    End Sub

    Private Sub AvailableMCGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles AvailableMCGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

    '-------- Credit Card Events-------------------


    Private Sub btnCardNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCardNew.Click

        ' Both oGlobal.isPresent and oGlobal.isSwipe are cleared before a new card is entered.
        oGlobal.isPresent = False
        oGlobal.isSwipe = False

        CCCard.Text = ""
        ' CCTrail and CCName are hidden, and the editable number box and the separate first and
        ' last name boxes are shown in their place.
        CCTrail.Visible = False
        CCCardNo.Visible = True
        CCCardNo.Text = ""
        CCMonth.Enabled = True
        CCMonth.SelectedIndex = -1
        CCYear.Enabled = True
        CCYear.SelectedIndex = -1
        CCCVV.Text = ""
        CCCVV.Enabled = True
        CCName.Visible = False
        CCFName.Visible = True
        CCLName.Visible = True
        CCAddress.Enabled = True
        CCCity.Enabled = True
        CCState.Enabled = True
        CCZip.Enabled = True
        CCRecurr.Enabled = True
        CCRDate.Enabled = True

        ' When oGlobal.isEVO is set and the stored CCToken contains a hyphen, the billing fields
        ' come from the card details saved on the account. Otherwise they come from the account
        ' holder's name and address, with recurrence and date at their first entries.
        If oGlobal.isEVO And InStr(DB_Account.Account(0).CCToken, "-") > 0 Then
            CCFName.Text = DB_Account.Account(0).CCFName
            CCLName.Text = DB_Account.Account(0).CCLName
            CCAddress.Text = DB_Account.Account(0).CCAddress
            CCCity.Text = DB_Account.Account(0).CCCity
            CCState.Text = DB_Account.Account(0).CCState
            CCZip.Text = DB_Account.Account(0).CCZip
            If DB_Account.Account(0).CCMonthly = True Then
                CCRecurr.SelectedIndex = 1
            Else
                CCRecurr.SelectedIndex = 0
            End If
            ' CCDate is one-based and the list index zero-based, so a stored CCDate of 1 selects
            ' index 0.
            CCRDate.SelectedIndex = DB_Account.Account(0).CCDate - 1
        Else
            CCFName.Text = DB_Account.Account(0).FName
            CCLName.Text = DB_Account.Account(0).LName
            CCAddress.Text = DB_Account.Account(0).Address
            CCCity.Text = DB_Account.Account(0).City
            CCState.Text = DB_Account.Account(0).State
            CCZip.Text = DB_Account.Account(0).ZipCode
            CCRecurr.SelectedIndex = 0
            CCRDate.SelectedIndex = 0
        End If

        ' Swapping the buttons leaves Save and Cancel as the only ways to end the card edit.
        btnCardCancel.Visible = True
        btnCardSave.Visible = True
        btnCardNew.Visible = False
        btnCardClear.Visible = False

        CCCardNo.Focus()
    End Sub

    Private Sub ClearCCDisplay()

        ' Blanks every card field, resets recurrence and date to their first entries and removes
        ' the CCard tab's image.
        CCCardNo.Text = ""
        CCCard.Text = ""
        CCMonth.SelectedIndex = -1
        CCYear.SelectedIndex = -1
        CCCVV.Text = ""
        CCFName.Text = ""
        CCLName.Text = ""
        CCAddress.Text = ""
        CCCity.Text = ""
        CCState.Text = ""
        CCZip.Text = ""
        CCRecurr.SelectedIndex = 0
        CCRDate.SelectedIndex = 0
        CCTrail.Text = ""
        CCName.Text = ""

        Me.AcctOptionsTab.Tabs("CCard").Appearance.Image = Nothing

    End Sub

End Class
