Imports Infragistics.Win.UltraWinGrid
Partial Public Class Account
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Precondition: oGlobal.AcctID names an existing account. Item(0) on an empty Account table
    ''' throws, and the student count check below is not in a Try.
    ''' </summary>
    Private Sub Account_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim oAcct As New _accountManager
        ' ****************************************************************************************************
        ' *** If this is the first time form is opened - normal events and scale it
        ' ****************************************************************************************************
        If FormLoaded = False Then
            ' Set this so we don't do this again
            FormLoaded = True
            ' Scale fonts of form
            If oGlobal.FontScale < 1 Then
                ' FormLoaded guards the scaling because each pass multiplies the current size: a
                ' 10 pt font at FontScale 0.8 becomes 8 pt, then 6.4 pt on a second pass.
                ' Me.Controls holds only direct children, so the four grids are scaled on their
                ' own below.
                For Each oControl In Me.Controls
                    oControl.font = New System.Drawing.Font(CStr(oControl.font.name), oControl.font.size * oGlobal.FontScale)
                Next
                StudentGrid.Font = New System.Drawing.Font(StudentGrid.Font.Name, StudentGrid.Font.Size * oGlobal.FontScale)
                AcctMCGrid.Font = New System.Drawing.Font(AcctMCGrid.Font.Name, AcctMCGrid.Font.Size * oGlobal.FontScale)
                AvailableMCGrid.Font = New System.Drawing.Font(AvailableMCGrid.Font.Name, AvailableMCGrid.Font.Size * oGlobal.FontScale)
                TransGrid.Font = New System.Drawing.Font(TransGrid.Font.Name, TransGrid.Font.Size * oGlobal.FontScale)
            End If

        End If
        If oGlobal.ScreenSize <> 1 Then
            ' Size is always derived from an 800 x 600 base rather than the current size, so
            ' repeating it on every load does not compound. ScreenSize 1.25 gives 1000 x 750.
            Me.Width = CInt(800 * oGlobal.ScreenSize)
            Me.Height = CInt(600 * oGlobal.ScreenSize)
        End If
        ' Center on screen
        Me.CenterToParent()
        Me.Text = Application.ProductName & " -Account V" & Application.ProductVersion
        Me.BackColor = oGlobal.BackColor

        ' Set backcolor for tabs
        AcctTab.TabPages("AcctInfo").BackColor = oGlobal.BackColor
        AcctTab.TabPages("AcctTrans").BackColor = oGlobal.BackColor
        AcctOptionsTab.TabHeaderAreaAppearance.BackColor = oGlobal.BackColor

        ' Stays False while the controls are filled and is set back to True at the end of loading.
        UpdateOK = False
        TotalClassMinutes = 0

        ' Set connectionstring for tables
        AccountTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        AcctAlertTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        AcctBillingTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        AcctMailTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        AcctSourceTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        AcctStuFeeTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        AcctTransTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        MailCodeTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        StudentTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString

        oAcct.setAcctBalance(oGlobal.AcctID)

        ' Fill all tables
        AccountTableAdapter.Fill(DB_Account.Account, oGlobal.AcctID)
        AcctAlertTableAdapter.Fill(DB_Account.AcctAlert)
        AcctSourceTableAdapter.Fill(DB_Account.AcctSource)
        AcctBillingTableAdapter.Fill(DB_Account.AcctBilling)
        AcctStuFeeTableAdapter.Fill(DB_Account.AcctStuFee)

        ' StuTuitionTotal is later converted with CDec, so it must always hold a number.
        StuClassTotal.Text = "0"
        StuTimeTotal.Text = "0:00"
        StuTuitionTotal.Text = "0.00"
        StudentTableAdapter.Fill(Me.DB_Account.Student, oGlobal.AcctID)
        ' If the number of students is NOT right, fix it
        If DB_Account.Account.Item(0).NoStudents <> StudentGrid.Rows.Count Then
            ' The stored student count is taken from the grid row count and saved. CShort throws
            ' on more than 32767 rows.
            DB_Account.Account.Item(0).NoStudents = CShort(StudentGrid.Rows.Count)
            oAcct.SaveAcctNoStudents(oGlobal.AcctID, StudentGrid.Rows.Count)
        End If
        ' Enforce that no initial column sort has been done on the UltraGrid before calling this
        StudentGrid.DisplayLayout.Bands(0).SortedColumns.Clear()
        StudentGrid.DisplayLayout.Bands(0).Columns("Student").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending

        ' Now select the first row in the grid
        If StudentGrid.Rows.Count > 0 Then
            StudentGrid.Selected.Rows.Clear()
            StudentGrid.ActiveRow = StudentGrid.Rows(0)
        End If

        ' Get the Mailcode and Account mailcode tables
        AcctMailTableAdapter.Fill(Me.DB_Account.AcctMail, oGlobal.AcctID)
        MailCodeTableAdapter.Fill(Me.DB_Account.MailCode)

        btnGroupAdd.Visible = True
        btnGroupDone.Visible = False
        AvailableMCGrid.Visible = False
        AcctMCGrid.Enabled = True

        ' Now fill the account transaction table
        If chkDisplayDeleted.Checked Then
            ' FillAll includes voided transactions; FillNotVoid leaves them out.
            AcctTransTableAdapter.FillAll(Me.DB_Account.AcctTrans, oGlobal.AcctID)
        Else
            AcctTransTableAdapter.FillNotVoid(Me.DB_Account.AcctTrans, oGlobal.AcctID)
        End If
        ' Move to last row - most current transaction
        If TransGrid.Rows.Count > 0 Then
            ' Guarded by the count check, so Count - 1 is never negative.
            TransGrid.ActiveRow = TransGrid.Rows(TransGrid.Rows.Count - 1)
            TransGrid.ActiveRowScrollRegion.ScrollRowIntoView(TransGrid.ActiveRow)
        End If

        ' Set masks for phones
        Phone.Mask = oGlobal.School.PhoneMask
        P1Phone.Mask = oGlobal.School.PhoneMask
        P1Cell.Mask = oGlobal.School.PhoneMask
        P1Work.Mask = oGlobal.School.PhoneMask
        P2Phone.Mask = oGlobal.School.PhoneMask
        P2Cell.Mask = oGlobal.School.PhoneMask
        P2Work.Mask = oGlobal.School.PhoneMask
        E1Phone.Mask = oGlobal.School.PhoneMask
        E2Phone.Mask = oGlobal.School.PhoneMask
        E3Phone.Mask = oGlobal.School.PhoneMask
        E4Phone.Mask = oGlobal.School.PhoneMask

        ' Each phone block follows the same rule. A mask containing "&" is treated as
        ' international and the stored value is used unchanged. Otherwise spaces, hyphens and
        ' parentheses are stripped so the masked box receives digits only, so "(555) 123-4567"
        ' becomes "5551234567". A null column throws when read through the typed row, and the
        ' catch blanks both the row and the box.
        Try
            ' If we are using intl phones, no cleaning need be done
            If oGlobal.School.PhoneMask.Contains("&") Then
                Phone.Text = DB_Account.Account.Item(0).Phone
            Else
                ' For US & CAN, strip off mask characters
                Phone.Text = DB_Account.Account.Item(0).Phone.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "")
            End If
        Catch ex As Exception
            DB_Account.Account.Item(0).Phone = ""
            Phone.Text = ""
        End Try

        Try
            P1Name.Text = DB_Account.Account.Item(0).P1Name
        Catch ex As Exception
            P1Name.Text = ""
            DB_Account.Account.Item(0).P1Name = ""
        End Try
        Try
            ' If we are using intl phones, no cleaning need be done
            If oGlobal.School.PhoneMask.Contains("&") Then
                P1Phone.Text = DB_Account.Account.Item(0).P1Phone
            Else
                ' For US & CAN, strip off mask characters
                P1Phone.Text = DB_Account.Account.Item(0).P1Phone.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "")
            End If
        Catch ex As Exception
            DB_Account.Account.Item(0).P1Phone = ""
            P1Phone.Text = ""
        End Try
        Try
            ' If we are using intl phones, no cleaning need be done
            If oGlobal.School.PhoneMask.Contains("&") Then
                P1Cell.Text = DB_Account.Account.Item(0).P1Cell
            Else
                ' For US & CAN, strip off mask characters
                P1Cell.Text = DB_Account.Account.Item(0).P1Cell.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "")
            End If
        Catch ex As Exception
            DB_Account.Account.Item(0).P1Cell = ""
            P1Cell.Text = ""
        End Try
        Try
            ' If we are using intl phones, no cleaning need be done
            If oGlobal.School.PhoneMask.Contains("&") Then
                P1Work.Text = DB_Account.Account.Item(0).P1Work
            Else
                ' For US & CAN, strip off mask characters
                P1Work.Text = DB_Account.Account.Item(0).P1Work.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "")
            End If
        Catch ex As Exception
            DB_Account.Account.Item(0).P1Work = ""
            P1Work.Text = ""
        End Try
        If IsDBNull(DB_Account.Account.Item(0)("P1EMail")) Then DB_Account.Account.Item(0).P1EMail = ""
        If IsDBNull(DB_Account.Account.Item(0)("P2EMail")) Then DB_Account.Account.Item(0).P2EMail = ""
        Try
            P2Name.Text = DB_Account.Account.Item(0).P2Name
        Catch ex As Exception
            P2Name.Text = ""
            DB_Account.Account.Item(0).P2Name = ""
        End Try
        Try
            ' If we are using intl phones, no cleaning need be done
            If oGlobal.School.PhoneMask.Contains("&") Then
                P2Phone.Text = DB_Account.Account.Item(0).P2Phone
            Else
                ' For US & CAN, strip off mask characters
                P2Phone.Text = DB_Account.Account.Item(0).P2Phone.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "")
            End If
        Catch ex As Exception
            DB_Account.Account.Item(0).P2Phone = ""
            P2Phone.Text = ""
        End Try
        Try
            ' If we are using intl phones, no cleaning need be done
            If oGlobal.School.PhoneMask.Contains("&") Then
                P2Cell.Text = DB_Account.Account.Item(0).P2Cell
            Else
                ' For US & CAN, strip off mask characters
                P2Cell.Text = DB_Account.Account.Item(0).P2Cell.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "")
            End If
        Catch ex As Exception
            DB_Account.Account.Item(0).P2Cell = ""
            P2Cell.Text = ""
        End Try
        Try
            ' If we are using intl phones, no cleaning need be done
            If oGlobal.School.PhoneMask.Contains("&") Then
                P2Work.Text = DB_Account.Account.Item(0).P2Work
            Else
                ' For US & CAN, strip off mask characters
                P2Work.Text = DB_Account.Account.Item(0).P2Work.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "")
            End If
        Catch ex As Exception
            DB_Account.Account.Item(0).P2Work = ""
            P2Work.Text = ""
        End Try
        Try
            ' If we are using intl phones, no cleaning need be done
            If oGlobal.School.PhoneMask.Contains("&") Then
                E1Phone.Text = DB_Account.Account.Item(0).E1Phone
            Else
                ' For US & CAN, strip off mask characters
                E1Phone.Text = DB_Account.Account.Item(0).E1Phone.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "")
            End If
        Catch ex As Exception
            DB_Account.Account.Item(0).E1Phone = ""
            E1Phone.Text = ""
        End Try
        Try
            E1Name.Text = DB_Account.Account.Item(0).E1Name
        Catch ex As Exception
            E1Name.Text = ""
            DB_Account.Account.Item(0).E1Name = ""
        End Try
        Try
            ' If we are using intl phones, no cleaning need be done
            If oGlobal.School.PhoneMask.Contains("&") Then
                E2Phone.Text = DB_Account.Account.Item(0).E2Phone
            Else
                ' For US & CAN, strip off mask characters
                E2Phone.Text = DB_Account.Account.Item(0).E2Phone.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "")
            End If
        Catch ex As Exception
            DB_Account.Account.Item(0).E2Phone = ""
            E2Phone.Text = ""
        End Try
        Try
            E2Name.Text = DB_Account.Account.Item(0).E2Name
        Catch ex As Exception
            E2Name.Text = ""
            DB_Account.Account.Item(0).E2Name = ""
        End Try
        Try
            ' If we are using intl phones, no cleaning need be done
            If oGlobal.School.PhoneMask.Contains("&") Then
                E3Phone.Text = DB_Account.Account.Item(0).E3Phone
            Else
                ' For US & CAN, strip off mask characters
                E3Phone.Text = DB_Account.Account.Item(0).E3Phone.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "")
            End If
        Catch ex As Exception
            DB_Account.Account.Item(0).E3Phone = ""
            E3Phone.Text = ""
        End Try
        Try
            E3Name.Text = DB_Account.Account.Item(0).E3Name
        Catch ex As Exception
            E3Name.Text = ""
            DB_Account.Account.Item(0).E3Name = ""
        End Try
        Try
            ' If we are using intl phones, no cleaning need be done
            If oGlobal.School.PhoneMask.Contains("&") Then
                E4Phone.Text = DB_Account.Account.Item(0).E4Phone
            Else
                ' For US & CAN, strip off mask characters
                E4Phone.Text = DB_Account.Account.Item(0).E4Phone.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "")
            End If
        Catch ex As Exception
            DB_Account.Account.Item(0).E4Phone = ""
            E4Phone.Text = ""
        End Try
        Try
            E4Name.Text = DB_Account.Account.Item(0).E4Name
        Catch ex As Exception
            E4Name.Text = ""
            DB_Account.Account.Item(0).E4Name = ""
        End Try

        ' Now set combos for account
        AcctStat.Items.Clear()
        AcctStat.Items.Add("Active")
        AcctStat.Items.Add("Inactive")
        ' Prospect is offered only to an account already in that state, so no other account can be
        ' moved to it from this combo.
        If DB_Account.Account.Item(0).Status = 2 Then
            AcctStat.Items.Add("Prospect")
        End If
        ' Status doubles as the combo index: 0 Active, 1 Inactive, 2 Prospect. A Status above 2
        ' has no matching item and throws here, since this line is not in a Try.
        AcctStat.SelectedIndex = DB_Account.Account.Item(0).Status
        If AcctStat.SelectedIndex = 1 Then
            InactiveDate.Value = DB_Account.Account.Item(0).InactiveDate
            InactiveDate.Visible = True
        Else
            InactiveDate.Visible = False
        End If
        ' BillingFreq is kept within 1 to 9 and maps to combo index BillingFreq - 1, so 3 selects
        ' index 2. Anything outside is reset to 1, so the combo needs nine entries.
        If DB_Account.Account.Item(0).BillingFreq < 1 Or DB_Account.Account.Item(0).BillingFreq > 9 Then
            DB_Account.Account.Item(0).BillingFreq = 1
        End If
        AcctBilling.SelectedIndex = DB_Account.Account.Item(0).BillingFreq - 1
        ' For account 10000, status, dates, alert, source, tuition, billing, delete and the name,
        ' address, phone and e-mail fields are locked.
        If oGlobal.AcctID = 10000 Then
            AcctStat.Enabled = False
            AcctDate.Enabled = False
            AcctAlert.Enabled = False
            AcctSource.Enabled = False
            TuitionCalc.Enabled = False
            AcctBilling.Enabled = False
            btnDeleteAccount.Enabled = False
            ' No changes to Account Name, Address and Phone
            FName.Enabled = False
            LName.Enabled = False
            Address.Enabled = False
            City.Enabled = False
            State.Enabled = False
            Zip.Enabled = False
            Phone.Enabled = False
            EMail.Enabled = False

        Else
            ' Both branches set every control, so a later load never inherits the locked state.
            AcctStat.Enabled = True
            AcctDate.Enabled = True
            AcctAlert.Enabled = True
            AcctSource.Enabled = True
            TuitionCalc.Enabled = True
            AcctBilling.Enabled = True
            btnDeleteAccount.Enabled = True

            FName.Enabled = True
            LName.Enabled = True
            Address.Enabled = True
            City.Enabled = True
            State.Enabled = True
            Zip.Enabled = True
            Phone.Enabled = True
            EMail.Enabled = True
        End If
        ' Set last payment 
        LastPmtAmt.Text = "0.00"
        LastPmtDate.Text = "none"
        GetTransBalance()

        ' Cleared only after all fields are filled, so these flags start False once loading ends.
        StatusChanged = False
        AcctChanged = False
        NameChanged = False
        AddrChanged = False
        ' "." is treated as empty here, as it is for e-mail and notes below.
        If AcctSSN.TextLength = 0 Or AcctSSN.Text = "." Then
            AcctSSN.Text = ""
            DB_Account.Account.Item(0).AcctSSN = ""
        End If
        If EMail.TextLength = 0 Or EMail.Text = "." Then
            EMail.Text = ""
            btnEMail.Enabled = False
        Else
            btnEMail.Enabled = True
        End If
        ' Select Source

        Try
            ' FindStringExact returns -1 when no item matches, which leaves no selection. Only a
            ' failure to read Source falls back to index 0.
            AcctSource.SelectedIndex = AcctSource.FindStringExact(DB_Account.Account.Item(0).Source)
        Catch ex As Exception
            DB_Account.Account.Item(0).Source = ""
            AcctSource.SelectedIndex = 0
        End Try
        Try
            AcctAlert.SelectedIndex = AcctAlert.FindStringExact(DB_Account.Account.Item(0).Alert)
        Catch ex As Exception
            DB_Account.Account.Item(0).Alert = ""
            AcctAlert.SelectedIndex = 0
        End Try
        Try
            TuitionCalc.SelectedIndex = DB_Account.Account.Item(0).TuitionSel
        Catch ex As Exception
            DB_Account.Account.Item(0).TuitionSel = 0
            TuitionCalc.SelectedIndex = 0
        End Try
        ' Selections below 5 disable the Custom tab, zero the custom amounts and take monthly
        ' tuition from the student total. A selection of 5 enables the tab and zeroes MTuition.
        ' Higher values change neither.
        If DB_Account.Account.Item(0).TuitionSel < 5 Then
            AcctOptionsTab.Tabs("Custom").Enabled = False
            ' Set the custom tuition to 0 on the Account Table
            With DB_Account.Account.Item(0)
                .CTuition = 0
                .CT01 = 0
                .CT02 = 0
                .CT03 = 0
                .CT04 = 0
                .CT05 = 0
                .CT06 = 0
                .CT07 = 0
                .CT08 = 0
                .CT09 = 0
                .CT10 = 0
                .CT11 = 0
                .CT12 = 0

            End With
            ' keep montly tuition up to date
            DB_Account.Account.Item(0).MTuition = CDec(StuTuitionTotal.Text)
        ElseIf DB_Account.Account.Item(0).TuitionSel = 5 Then
            AcctOptionsTab.Tabs("Custom").Enabled = True
            DB_Account.Account.Item(0).MTuition = 0
        End If
        ' Load custom tuitions
        LoadCustomTuition()
        Try
            ' The catch resets AccountFeeAmount, not AccountFee. A fee name not in the list gives
            ' -1, which the next line turns into 0.
            AcctFee.SelectedIndex = AcctFee.FindStringExact(DB_Account.Account.Item(0).AccountFee)
        Catch ex As Exception
            DB_Account.Account.Item(0).AccountFeeAmount = 0
            AcctFee.SelectedIndex = 0
        End Try
        If AcctFee.SelectedIndex = -1 Then AcctFee.SelectedIndex = 0
        ' Two decimals, so 25 shows as "25.00".
        AcctFeeAmount.Text = FormatNumber(DB_Account.Account.Item(0).AccountFeeAmount, 2, , , )

        OriginalLName = LName.Text
        TAcctName.Text = FName.Text + " " + LName.Text
        TAcctStat.Text = AcctStat.Text
        TAcctDate.Text = AcctDate.Text
        TAcctNo.Text = AcctNo.Text

        ' Load combo box for years - 2 digits
        CCYear.Items.Clear()
        ' Allow the current year + 9 years in the future
        For iYr As Integer = Year(Now) To Year(Now) + 9
            ' Ten entries: the current year and the nine after it, each cut to its last two
            ' digits.
            CCYear.Items.Add(iYr.ToString.Substring(2))
        Next iYr

        ' no selection
        CCYear.SelectedIndex = -1
        CCYear.Text = ""

        ' Clear CC panel
        btnCardCancel_Click(sender, e)

        SchSession.Text = "Session Name: " & oGlobal.School.SessionName
        SchUserName.Text = "User: " & oGlobal.UserName
        SchDate.Text = Now.ToShortDateString
        SchTime.Text = Now.ToShortTimeString

        ' Reset flag so we know when the form is closing why
        FormClose = True

        ' Initialize FormSaved flag
        FormSaved = False

        ' Set only after every control has been filled.
        UpdateOK = True
        CTChanged = False

        NoteChanged = False
        ' An empty or "." note is normalized to "" in the row and NoteChanged is set.
        If Notes.TextLength = 0 Or Notes.Text = "." Then
            DB_Account.Account.Item(0).Notes = ""
            NoteChanged = True
            btnAcctNote.Enabled = False
            btnAcctNote.BackColor = SystemColors.ButtonFace
            AcctOptionsTab.Tabs("Notes").Appearance.Image = Nothing
        Else
            btnAcctNote.Enabled = True
            btnAcctNote.BackColor = Color.Yellow
            ' Image.FromFile throws when the icon is missing under the startup folder, and this
            ' call is not in a Try.
            AcctOptionsTab.Tabs("Notes").Appearance.Image = System.Drawing.Image.FromFile(Application.StartupPath & "/Icons/note.ico")
        End If
        ' And evaluates both operands, so CCToken is read even when isEVO is False. A token
        ' containing "-" shows the card icon.
        If oGlobal.isEVO And InStr(DB_Account.Account.Item(0).CCToken, "-") > 0 Then
            AcctOptionsTab.Tabs("CCard").Appearance.Image = System.Drawing.Image.FromFile(Application.StartupPath & "/Icons/crcard.ico")
        Else
            AcctOptionsTab.Tabs("CCard").Appearance.Image = Nothing
        End If
        ' The form is shown before the alert so the message box appears over it.
        Me.Show()
        If AcctAlert.SelectedIndex >= 0 Then
            ' The combo's SelectedIndex is used as a row index into the AcctAlert table, so the
            ' combo items must stay in the table's row order.
            If DB_Account.AcctAlert.Item(AcctAlert.SelectedIndex).Popup Then
                MsgBox(AcctAlert.Text, MsgBoxStyle.Information, "Account Alert")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each time the transaction tab is selected, the sort and last-row position are reapplied and
    ''' the note button is refreshed from the row.
    ''' </summary>
    Private Sub AcctTab_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles AcctTab.SelectedIndexChanged
        ' *****************************************************************************************************
        ' ***** If we go to the AcctTrans tab, make sure the last row is in view
        ' *****************************************************************************************************
        If AcctTab.SelectedTab.Name = "AcctTrans" Then
            ' Enforce that no initial column sort has been done on the UltraGrid before calling this
            TransGrid.DisplayLayout.Bands(0).SortedColumns.Clear()
            ' Ascending by TDate, so the last row is the latest entry.
            TransGrid.DisplayLayout.Bands(0).Columns("TDate").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending

            If TransGrid.Rows.Count > 0 Then
                TransGrid.Selected.Rows.Clear()
                TransGrid.ActiveRow = TransGrid.Rows(TransGrid.Rows.Count - 1)
                TransGrid.ActiveRowScrollRegion.ScrollRowIntoView(TransGrid.ActiveRow)
            End If
            ' *** Now check on Note button state
            If String.IsNullOrWhiteSpace(DB_Account.Account(0).Notes) Then
                btnAcctNote.Enabled = False
                btnAcctNote.BackColor = SystemColors.ButtonFace

            Else
                btnAcctNote.Enabled = True
                btnAcctNote.BackColor = Color.Yellow

            End If
        End If
    End Sub

    Private Sub btnAcctNext1_Click(sender As System.Object, e As System.EventArgs) Handles btnAcctNext1.Click
        ' Reuses the handler of the other Next button.
        btnAcctNext_Click(sender, e)
    End Sub


End Class
