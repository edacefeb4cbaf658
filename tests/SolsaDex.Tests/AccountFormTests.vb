Imports SolsaDex
Imports Infragistics.Win.UltraWinGrid

''' <summary>
''' The account jobs on the program's screens: adding, editing, navigating, mail codes, notes, custom
''' tuition, deleting, e-mailing a receipt or confirmation. Accounts come from MailData.Seed.
''' </summary>
Public Class AccountFormTests

#Region "Jobs"

    ''' <summary>
    ''' Adding from the menu's second tab saves the account with the Prospect box ticked. It makes
    ''' the new ID the current account and swaps the menu for the Account screen opened on that
    ''' account.
    ''' </summary>
    <Fact>
    Public Sub AddAccountFromMenuOpensTheNewAccount()
        TestDb.NewSession()
        Dim menu As MainMenu = SolsaDex.My.MyProject.Forms.MainMenu
        menu.MainMenuTabs.SelectTab(1)
        ' The onForm handler gets the AddAccount dialog while it is modal, so the names are typed
        ' and Add is clicked from inside it. Ui.Run returns only once the dialog has closed.
        Ui.Run(Sub() menu.btnAddAccount.PerformClick(), onForm:=
            Sub(f)
                Dim a As AddAccount = f
                a.FName.Text = "Ann"
                a.LName.Text = "Smith"
                a.AcctProspect.Checked = True
                a.btnAdd.PerformClick()
            End Sub)

        ' The Add click leaves the new account's ID in oGlobal.AcctID, which is how the test finds
        ' the row it just made.
        Dim id As Integer = oGlobal.AcctID
        ' Row turns each column into text with CStr, so the ticked Prospect box reads as the
        ' stored Status 2, while the screen below shows the word Prospect.
        Assert.Equal("Ann|Smith|2", Row("SELECT FName, LName, Status FROM Account WHERE AcctID=?", id))
        Dim acct As Account = SolsaDex.My.MyProject.Forms.Account
        Assert.True(acct.Visible)
        Assert.False(menu.Visible)
        Assert.Equal({"Ann", "Smith", "Prospect"}, {acct.FName.Text, acct.LName.Text, acct.AcctStat.Text})
    End Sub

    ''' <summary>Name, address, parent and emergency contacts are saved on close; Yes copies the address to the students.</summary>
    <Fact>
    Public Sub EditsAreSavedOnCloseAndAddressCopiedToStudents()
        TestDb.NewSession()
        Seed()
        Dim f As Account = OpenAccount(Smith)
        f.Address.Text = "12 Oak St"
        f.City.Text = "Springfield"
        f.P1Name.Text = "Ann Smith"
        f.AcctOptionsTab.SelectedTab = f.AcctOptionsTab.Tabs("Emergency")
        f.E1Name.Text = "Grandma"
        f.E1Phone.Text = "2175550000"
        ' Closing asks one Yes/No question about copying to the students, and only the Yes answer
        ' sends the new address to Sue's student row.
        Dim said As List(Of String) = Ui.Run(Sub() f.Close(), DialogResult.Yes)

        Assert.Equal({"Account information has been changed." & vbCr & "Do you want to copy those changes to the students?"}, said)
        Assert.True(f.IsDisposed)
        Assert.True(SolsaDex.My.MyProject.Forms.MainMenu.Visible)
        ' The phone typed as ten bare digits, 2175550000, is stored formatted as (217) 555-0000,
        ' so the saved text differs from what was typed.
        Assert.Equal("12 Oak St|Springfield|Ann Smith|Grandma|(217) 555-0000",
                     Row("SELECT Address, City, P1Name, E1Name, E1Phone FROM Account WHERE AcctID=?", Smith))
        Assert.Equal("12 Oak St|Springfield", Row("SELECT Address, City FROM Student WHERE StuID=?", Sue))
    End Sub

    ''' <summary>Next and Previous follow the menu's order (last name), saving the account left.</summary>
    <Fact>
    Public Sub NextAndPreviousMoveByNameAndSaveTheAccountLeft()
        TestDb.NewSession()
        Seed()
        ' By last name the seed sorts as Brown, Jones, Smith, so starting at Jones leaves one
        ' account on each side.
        Dim f As Account = OpenAccount(Jones)
        f.City.Text = "Ogden"
        ' Next saves the edited city before it loads Smith, and the check of Jones's row below
        ' depends on that.
        f.btnAcctNext.PerformClick()
        Assert.Equal({Smith.ToString, "Smith"}, {oGlobal.AcctID.ToString, f.LName.Text})
        Assert.Equal("Ogden", ExecScalarStr("SELECT City FROM Account WHERE AcctID=?", Jones))
        ' Smith is last, so a further Next stays on Smith and reports the end in one message box.
        Assert.Equal({"End of Accounts."}, Ui.Run(Sub() f.btnAcctNext.PerformClick()))
        f.btnAcctPrev.PerformClick()
        ' Two steps back from Smith pass Jones and land on Brown, whose student grid is empty.
        f.btnAcctPrev.PerformClick()
        Assert.Equal({Brown.ToString, "Brown", "0"}, {oGlobal.AcctID.ToString, f.LName.Text, f.StudentGrid.Rows.Count.ToString})
    End Sub

    ''' <summary>A mail code is added once from the available list and removed from the account's list.</summary>
    <Fact>
    Public Sub MailCodesAreAddedOnceAndRemoved()
        TestDb.NewSession()
        Seed()
        ' A code that no seeded account uses is added, so it must appear in the available list.
        ExecQuery("INSERT INTO MailCode (SchID, MailCode, Description) VALUES (1,?,?)", "RCTL", "Recital")
        Dim f As Account = OpenAccount(Jones)
        f.AcctOptionsTab.SelectedTab = f.AcctOptionsTab.Tabs("MailCodes")
        f.btnGroupAdd.PerformClick()
        ' The grid row is found by its code rather than by position, since nothing here fixes the
        ' list's order.
        Dim row As Integer = f.AvailableMCGrid.Rows.Cast(Of UltraGridRow)().Single(Function(r) r.Cells("MailCode").Value = "RCTL").Index
        ClickCell(f.AvailableMCGrid, "Add", row)
        ' The second click on the same row must not add a second AcctMail row, and the count of 1
        ' below checks that.
        ClickCell(f.AvailableMCGrid, "Add", row)
        f.btnGroupDone.PerformClick()
        Assert.Equal("RCTL", ExecScalarStr("SELECT MCode FROM AcctMail WHERE AcctID=?", Jones))
        Assert.Equal(1, ExecScalarI("SELECT COUNT(*) FROM AcctMail WHERE AcctID=?", Jones))
        Assert.Equal("RCTL", f.AcctMCGrid.Rows.Cast(Of UltraGridRow)().Single().Cells("MCode").Value)

        ClickCell(f.AcctMCGrid, "Delete", 0)
        Assert.Equal(0, ExecScalarI("SELECT COUNT(*) FROM AcctMail WHERE AcctID=?", Jones))
        Assert.Equal(0, f.AcctMCGrid.Rows.Count)
        ' Smith's seeded mail code is untouched, so Delete removes rows only for the open account.
        Assert.Equal(1, ExecScalarI("SELECT COUNT(*) FROM AcctMail WHERE AcctID=?", Smith))
    End Sub

    ''' <summary>A note typed on the Notes tab is saved on close and then lights the note button, which shows it.</summary>
    <Fact>
    Public Sub NoteIsSavedAndShownByTheNoteButton()
        TestDb.NewSession()
        Seed()
        Dim f As Account = OpenAccount(Brown)
        ' Brown starts with no note, and the note button is off until a note is saved.
        Assert.False(f.btnAcctNote.Enabled)
        f.AcctOptionsTab.SelectedTab = f.AcctOptionsTab.Tabs("Notes")
        f.Notes.Text = "Pays by check"
        Ui.Run(Sub() f.Close())
        Assert.Equal("Pays by check", ExecScalarStr("SELECT Notes FROM Account WHERE AcctID=?", Brown))

        ' The account is opened afresh, so the button's state comes from the saved note and not
        ' from text typed on the tab.
        f = OpenAccount(Brown)
        f.btnViewTransactions.PerformClick()
        Assert.True(f.btnAcctNote.Enabled)
        Assert.Equal(Drawing.Color.Yellow, f.btnAcctNote.BackColor)
        Dim shown As String = Nothing
        ' The note button opens an AccountNote dialog. Its text is read and the dialog closed
        ' inside the handler, so Ui.Run can return.
        Ui.Run(Sub() f.btnAcctNote.PerformClick(), onForm:=
            Sub(n)
                shown = CType(n, AccountNote).AcctNote.Text
                n.Close()
            End Sub)
        Assert.Equal("Pays by check", shown)
    End Sub

    ''' <summary>Custom tuition: the net tuition spread over the chosen months is saved with the selection.</summary>
    <Fact>
    Public Sub CustomTuitionIsDistributedAndSaved()
        TestDb.NewSession()
        Seed()
        Dim f As Account = OpenAccount(Jones)
        ' The Custom tab stays disabled until the tuition choice at index 5 is picked, and that
        ' choice is saved as TuitionSel 5.
        Assert.False(f.AcctOptionsTab.Tabs("Custom").Enabled)
        f.TuitionCalc.SelectedIndex = 5
        Assert.True(f.AcctOptionsTab.Tabs("Custom").Enabled)
        f.AcctOptionsTab.SelectedTab = f.AcctOptionsTab.Tabs("Custom")
        f.NetTuition.Text = "1,200.00"
        ' The asserted values make index 8 month 9, index 9 ten payments and index 0 a one-month
        ' interval. So 1,200.00 / 10 gives 120.00 for each of months 9 to 12 and 1 to 6, while
        ' months 7 and 8 stay 0.00.
        f.StartingMonth.SelectedIndex = 8
        f.NoofPayments.SelectedIndex = 9
        f.PaymentInterval.SelectedIndex = 0
        f.btnCTDistribute.PerformClick()
        Assert.Equal({"120.00", "0.00", "1,200.00"}, {f.CT09.Text, f.CT07.Text, f.CTuition.Text})
        Ui.Run(Sub() f.Close())

        ' Stored amounts come back through CStr without formatting, so 120.00 reads as 120 and the
        ' total as 1200.
        Assert.Equal("5|120|0|120|1200", Row("SELECT TuitionSel, CT01, CT08, CT12, CTuition FROM Account WHERE AcctID=?", Jones))
    End Sub

    ''' <summary>Deleting an account takes its students, their classes, its transactions and mail codes, then shows a neighbour.</summary>
    <Fact>
    Public Sub DeleteAccountRemovesItsRowsAndShowsANeighbour()
        TestDb.NewSession()
        Seed()
        Dim f As Account = OpenAccount(Smith)
        ' Yes answers both questions: the first names the account and its students, and the second
        ' asks for confirmation.
        Dim said As List(Of String) = Ui.Run(Sub() f.btnDeleteAccount.PerformClick(), DialogResult.Yes)

        Assert.Equal({" Do you want to permanently delete account:" & vbCrLf & "Ann Smith and all students in the account?", "Are you sure?"}, said)
        ' Each table is checked by AcctID, and ClRoster is checked again by StuID, so class rows
        ' reached only through the student are gone too.
        For Each t As String In {"Account", "Student", "Trans", "AcctMail", "ClRoster"}
            Assert.Equal(0, ExecScalarI("SELECT COUNT(*) FROM " & t & " WHERE AcctID=?", Smith))
        Next
        Assert.Equal(0, ExecScalarI("SELECT COUNT(*) FROM ClRoster WHERE StuID=?", Sue))
        ' After Smith, the last by name, is deleted, the screen moves to Jones, the account before
        ' it.
        Assert.Equal({Jones.ToString, "Jones"}, {oGlobal.AcctID.ToString, f.LName.Text})
        ' The count leaves out account 10000 and expects only Brown and Jones to remain.
        Assert.Equal(2, ExecScalarI("SELECT COUNT(*) FROM Account WHERE AcctID<>10000"))
    End Sub

    ''' <summary>The receipt of the payment row picked on the transactions tab goes to the account's address.</summary>
    <Fact>
    Public Sub ReceiptOfAPaymentIsEMailed()
        TestDb.NewSession()
        Seed()
        UseTestMailServer()
        ' The mail count taken before the account opens lets MailsSince pick out only this test's
        ' message.
        Dim before As Integer = Ui.Mails().Count
        Dim f As Account = OpenAccount(Smith)
        f.btnViewTransactions.PerformClick()
        ' The receipt follows the active row, so the seed's single PC row is made active before
        ' Print Receipt is clicked.
        f.TransGrid.ActiveRow = f.TransGrid.Rows.Cast(Of UltraGridRow)().Single(Function(r) r.Cells("TType").Value = "PC")
        ' Later posts the E-Mail click, so it runs after the handler returns and while the receipt
        ' form is modal. That lets Ui.Run answer the success message.
        Dim said As List(Of String) = Ui.Run(Sub() f.btnPrintRecpt.PerformClick(), onForm:=Sub(r) Later(r, AddressOf CType(r, PrintReceipt).btnEMail.PerformClick))

        Assert.Equal({"Email message sent successfully."}, said)
        Dim mail As String = MailsSince(before).Single()
        ' Header reads one header out of the raw message; the To address is the account's own
        ' e-mail.
        Assert.Equal("ann@example.com", Header(mail, "To"))
        Assert.Equal("New School: Payment Receipt", Header(mail, "Subject"))
        Assert.Contains("Account balance: 25.00", mail)
    End Sub

    ''' <summary>With no receipt printer chosen, a payment's receipt goes to the printer the print dialog offers.</summary>
    <Fact>
    Public Sub ReceiptOfAPaymentIsPrinted()
        TestDb.NewSession()
        Seed()
        Dim f As Account = OpenAccount(Smith)
        f.btnViewTransactions.PerformClick()
        f.TransGrid.ActiveRow = f.TransGrid.Rows.Cast(Of UltraGridRow)().Single(Function(r) r.Cells("TType").Value = "PC")
        ' The start time is taken one second early, so a print stamped in the same second as the
        ' click still counts.
        Dim since As Date = Date.UtcNow.AddSeconds(-1)
        Dim said As List(Of String) = Ui.Run(Sub() f.btnPrintRecpt.PerformClick(), onForm:=
            Sub(r)
                ' Two forms come up in turn: the PrintReceipt form, whose Print is clicked later,
                ' and then the print dialog, which is accepted with OK.
                If TypeOf r Is PrintReceipt Then Later(r, AddressOf CType(r, PrintReceipt).btnPrint.PerformClick) Else r.DialogResult = DialogResult.OK
            End Sub)
        ' Printing raises no message box, unlike the e-mail path.
        Assert.Empty(said)
        Assert.NotNull(Ui.PrintedSince(since))
    End Sub

    ''' <summary>The long-form confirmation lists the account's students and classes.</summary>
    <Fact>
    Public Sub ConfirmationIsEMailed()
        TestDb.NewSession()
        Seed()
        UseTestMailServer()
        Dim before As Integer = Ui.Mails().Count
        Dim f As Account = OpenAccount(Smith)
        ' Print Confirmation opens a PrintConfirm form, and its E-Mail button is clicked once the
        ' form is modal.
        Dim said As List(Of String) = Ui.Run(Sub() f.btnPrintConf.PerformClick(), onForm:=Sub(c) Later(c, AddressOf CType(c, PrintConfirm).btnEMail.PerformClick))

        Assert.Equal({"Email message sent successfully."}, said)
        Dim mail As String = MailsSince(before).Single()
        Assert.Equal("ann@example.com", Header(mail, "To"))
        Assert.Equal("New School: Account Confirmation", Header(mail, "Subject"))
        Assert.Contains("Class Confirmation", mail)
        Assert.Contains("BALLET 1", mail)
    End Sub

#End Region

#Region "Rules"

    ''' <summary>Add needs a last name; a name in use (any case) is listed and added only on Yes; no first name saves "-".</summary>
    <Fact>
    Public Sub AddAccountChecksTheNames()
        TestDb.NewSession()
        Seed()
        Dim menu As MainMenu = SolsaDex.My.MyProject.Forms.MainMenu
        menu.MainMenuTabs.SelectTab(1)
        ' It records whether Add was enabled each time the dialog opened, before any name was
        ' typed.
        Dim addEnabled As New List(Of Boolean)
        ' AddAs opens the AddAccount dialog with the given button, types the names and answers
        ' every message box with the given answer. It returns the texts of those message boxes.
        Dim AddAs = Function(button As Button, first As String, last As String, answer As DialogResult)
                        Return Ui.Run(Sub() button.PerformClick(), answer,
                            Sub(f)
                                Dim a As AddAccount = f
                                addEnabled.Add(a.btnAdd.Enabled)
                                a.FName.Text = first
                                a.LName.Text = last
                                Later(a, Sub()
                                             a.btnAdd.PerformClick()
                                             ' When Add leaves the dialog open, as after a
                                             ' duplicate question answered No, Cancel closes it so
                                             ' Ui.Run can return.
                                             If a.DialogResult = DialogResult.None Then a.btnCancel.PerformClick()
                                         End Sub)
                            End Sub)
                    End Function

        ' These names differ from the seeded Ann Smith only in case, yet the duplicate is still
        ' found and listed with its ID and status.
        Dim said As List(Of String) = AddAs(menu.btnAddAccount, "ann", "SMITH", DialogResult.No)
        Assert.Equal({"1 duplicates found." & vbCrLf & "Acct " & Smith & ": Ann Smith (Active)" & vbCrLf & vbCrLf & "Do you want to add this account anyway?"}, said)
        Assert.Equal(1, ExecScalarI("SELECT COUNT(*) FROM Account WHERE LName='Smith'"))
        ' Answering No adds nothing and leaves the menu showing, with no Account screen opened.
        Assert.True(menu.Visible)

        AddAs(menu.btnAddAccount, "Ann", "Smith", DialogResult.Yes)
        Assert.Equal(2, ExecScalarI("SELECT COUNT(*) FROM Account WHERE LName='Smith'"))
        Dim acct As Account = SolsaDex.My.MyProject.Forms.Account
        ' This uses the Account screen's own Add button, and a blank first name is stored as a
        ' dash.
        AddAs(acct.btnAddAccount, "", "Lee", DialogResult.Yes)
        Assert.Equal("-", ExecScalarStr("SELECT FName FROM Account WHERE AcctID=?", oGlobal.AcctID))
        Assert.Equal("Lee", acct.LName.Text)
        ' Add was off each of the three times the dialog opened, before a last name had been
        ' typed.
        Assert.Equal({False, False, False}, addEnabled)
    End Sub

    ''' <summary>No keeps the students' address, while a name change still reaches them.</summary>
    <Fact>
    Public Sub AddressIsNotCopiedOnNoButNameIs()
        TestDb.NewSession()
        Seed()
        ' Sue's city is first made different from the account's, so Boston surviving proves the
        ' address was not copied.
        ExecQuery("UPDATE Student SET City=? WHERE StuID=?", "Boston", Sue)
        Dim f As Account = OpenAccount(Smith)
        f.LName.Text = "Smyth"
        f.City.Text = "Denver"
        ' No turns down the address copy, yet the name change still reaches the student, including
        ' the joined AcctName.
        Ui.Run(Sub() f.Close(), DialogResult.No)
        Assert.Equal("Boston|Smyth|Ann Smyth", Row("SELECT City, LName, AcctName FROM Student WHERE StuID=?", Sue))
        Assert.Equal("Denver|Smyth", Row("SELECT City, LName FROM Account WHERE AcctID=?", Smith))
    End Sub

    ''' <summary>Parent e-mail addresses stored on the account are kept when the account is saved.</summary>
    <Fact>
    Public Sub ParentEMailsAreKeptOnSave()
        TestDb.NewSession()
        Seed()
        ' The e-mails are written straight into the table, so saving on close must keep them
        ' rather than blank them.
        ExecQuery("UPDATE Account SET P1EMail=?, P2EMail=? WHERE AcctID=?", "mom@example.com", "dad@example.com", Jones)
        Dim f As Account = OpenAccount(Jones)
        f.City.Text = "Ogden"
        Ui.Run(Sub() f.Close())
        Assert.Equal("mom@example.com|dad@example.com|Ogden", Row("SELECT P1EMail, P2EMail, City FROM Account WHERE AcctID=?", Jones))
    End Sub

    ''' <summary>Loading keeps the account's own fee amount; only a fee the user picks takes the list amount.</summary>
    <Fact>
    Public Sub FeeTakesTheListAmountOnlyWhenPicked()
        TestDb.NewSession()
        Seed()
        ExecQuery("INSERT INTO AcctStuFee (SchID, FeeDesc, Amount) VALUES (1,?,?)", "Family", 25)
        ExecQuery("INSERT INTO AcctStuFee (SchID, FeeDesc, Amount) VALUES (1,?,?)", "Single", 15)
        ' The account's stored amount of 12 differs from the list's 15 for Single, which shows
        ' that loading does not take the list amount.
        ExecQuery("UPDATE Account SET AccountFee=?, AccountFeeAmount=? WHERE AcctID=?", "Single", 12, Jones)
        Dim f As Account = OpenAccount(Jones)
        Assert.Equal({"Single", "12.00"}, {f.AcctFee.Text, f.AcctFeeAmount.Text})
        f.City.Text = "Ogden"
        Ui.Run(Sub() f.Close())
        Assert.Equal("Single|12", Row("SELECT AccountFee, AccountFeeAmount FROM Account WHERE AcctID=?", Jones))

        f = OpenAccount(Jones)
        ' Picking Family from the list fills in its list amount, 25.00, and that amount is saved.
        f.AcctFee.SelectedIndex = f.AcctFee.FindStringExact("Family")
        Assert.Equal("25.00", f.AcctFeeAmount.Text)
        Ui.Run(Sub() f.Close())
        Assert.Equal("Family|25", Row("SELECT AccountFee, AccountFeeAmount FROM Account WHERE AcctID=?", Jones))
    End Sub

    ''' <summary>Balance and last payment come from the transactions not void; voided ones show only with Display Deleted.</summary>
    <Fact>
    Public Sub BalanceFollowsTheTransactions()
        TestDb.NewSession()
        Seed()
        ' A voided charge of 50 is added; it must count neither toward the balance nor as a grid
        ' row by default.
        ExecQuery("INSERT INTO Trans (SchID, AcctID, TDate, TDesc, GLNo, ChkNo, Amount, Balance, Status, Type, Kind) VALUES (1,?,?,?,?,?,?,?,?,?,?)",
                  Smith, Now.Date.AddDays(-5), "Costume", "4100", "", 50, 50, "V", "C", "")
        ' Stale totals are planted so the test shows they are worked out again from the
        ' transactions on opening and written back.
        ExecQuery("UPDATE Account SET Balance=999, LastPmtAmt=0 WHERE AcctID=?", Smith)
        Dim f As Account = OpenAccount(Smith)
        ' With the 50 void left out, the seed's transactions give a balance of 25.00 and a last
        ' payment of 15.00 dated ten days back, in two grid rows.
        Assert.Equal({"25.00", "15.00", Now.Date.AddDays(-10).ToShortDateString, "2"},
                     {f.AcctBalance.Text, f.LastPmtAmt.Text, f.LastPmtDate.Text, f.TransGrid.Rows.Count.ToString})
        Assert.Equal("25|15", Row("SELECT Balance, LastPmtAmt FROM Account WHERE AcctID=?", Smith))
        f.btnViewTransactions.PerformClick()
        f.chkDisplayDeleted.Checked = True
        ' Display Deleted brings the void into the grid as a third row.
        Assert.Equal(3, f.TransGrid.Rows.Count)
    End Sub

    ''' <summary>Payments times interval may not pass 12 months; the rounding remainder goes to the last payment.</summary>
    <Fact>
    Public Sub DistributionIsLimitedToAYearAndKeepsTheCents()
        TestDb.NewSession()
        Seed()
        ' TuitionSel 5 is set in the table, so the Custom tab is usable without picking it on
        ' screen.
        ExecQuery("UPDATE Account SET TuitionSel=5 WHERE AcctID=?", Jones)
        Dim f As Account = OpenAccount(Jones)
        f.AcctOptionsTab.SelectedTab = f.AcctOptionsTab.Tabs("Custom")
        f.NetTuition.Text = "1,000.00"
        f.StartingMonth.SelectedIndex = 0
        f.NoofPayments.SelectedIndex = 4
        ' The values below make index 4 five payments and index 2 a three-month interval. Since 5
        ' × 3 = 15 passes 12, the spread is refused and the total stays 0.00.
        f.PaymentInterval.SelectedIndex = 2
        Assert.Equal({"'Number of Payments' times 'Payment Interval' cannot be greater than 12"}, Ui.Run(Sub() f.btnCTDistribute.PerformClick()))
        Assert.Equal("0.00", f.CTuition.Text)

        f.NoofPayments.SelectedIndex = 2
        f.PaymentInterval.SelectedIndex = 3
        ' Three payments every four months from month 1 fall on months 1, 5 and 9. 1,000.00 / 3
        ' rounds to 333.33 twice, and the last payment takes 333.34, so the total stays 1,000.00.
        f.btnCTDistribute.PerformClick()
        Assert.Equal({"333.33", "333.33", "333.34", "0.00", "1,000.00"}, {f.CT01.Text, f.CT05.Text, f.CT09.Text, f.CT12.Text, f.CTuition.Text})
    End Sub

    ''' <summary>An account without students gets the short question; No keeps it; deleting the last account closes the form.</summary>
    <Fact>
    Public Sub DeleteAsksFirstAndClosesWhenNoAccountIsLeft()
        TestDb.NewSession()
        Dim id As Integer = NewAccount("Cy", "Brown", "")
        Dim f As Account = OpenAccount(id)
        Dim question As String = " Do you want to permanently delete account:" & vbCrLf & "Cy Brown?"
        ' Answering No stops after the first question, so "Are you sure?" never shows.
        Assert.Equal({question}, Ui.Run(Sub() f.btnDeleteAccount.PerformClick(), DialogResult.No))
        Assert.Equal(1, ExecScalarI("SELECT COUNT(*) FROM Account WHERE AcctID=?", id))

        Assert.Equal({question, "Are you sure?"}, Ui.Run(Sub() f.btnDeleteAccount.PerformClick(), DialogResult.Yes))
        ' With no account left but 10000, the form closes itself and the menu shows again.
        Assert.Equal(0, ExecScalarI("SELECT COUNT(*) FROM Account WHERE AcctID<>10000"))
        Assert.True(f.IsDisposed)
        Assert.True(SolsaDex.My.MyProject.Forms.MainMenu.Visible)
    End Sub

    ''' <summary>No e-mail goes out for an account without an address, nor when the school has no mail server.</summary>
    <Fact>
    Public Sub EMailNeedsAnAddressAndAServer()
        TestDb.NewSession()
        Seed()
        Dim f As Account = OpenAccount(Brown)
        ' It starts True, so the assert fails if the handler never ran.
        Dim enabled As Boolean = True
        Ui.Run(Sub() f.btnPrintConf.PerformClick(), onForm:=
            Sub(c)
                ' Brown has no e-mail address, so the E-Mail button is disabled.
                enabled = CType(c, PrintConfirm).btnEMail.Enabled
                c.Close()
            End Sub)
        Assert.False(enabled)

        Ui.Run(Sub() f.Close())
        ' The mail server is changed only on the in-memory school record, and the E-Mail click is
        ' expected to obey it.
        oGlobal.School.EMailSrvr = "none"
        f = OpenAccount(Jones)
        Dim said As List(Of String) = Ui.Run(Sub() f.btnPrintConf.PerformClick(), onForm:=
            Sub(c)
                Later(c, Sub()
                             ' The click is posted, and the form is closed after it so its modal
                             ' loop ends and Ui.Run returns.
                             CType(c, PrintConfirm).btnEMail.PerformClick()
                             c.Close()
                         End Sub)
            End Sub)
        Assert.Single(said)
        Assert.EndsWith("Go to Setup System and click on 'Setup Email'", said(0))
    End Sub

#End Region

    ''' <summary>Opens the account as the menu's Go To Account does.</summary>
    Private Shared Function OpenAccount(ByVal AcctID As Integer) As Account
        ' It is set before Show, so the screen opens on this account.
        oGlobal.AcctID = AcctID
        Dim f As Account = SolsaDex.My.MyProject.Forms.Account
        f.Show()
        ' This lets the form finish loading before the test reads its controls.
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Clicks on a modal form after Ui.Run's handler returns, so the click's message boxes get answered.</summary>
    Private Shared Sub Later(ByVal f As Form, ByVal Click As Action)
        ' BeginInvoke queues the action on the form's thread and returns at once.
        f.BeginInvoke(Click)
    End Sub

    ''' <summary>The first row's columns joined by "|".</summary>
    Private Shared Function Row(ByVal Sql As String, ByVal ParamArray Values() As Object) As String
        Using dr = ExecQueryReturnDR(Sql, Values)
            dr.Read()
            ' Columns are joined in select order, and each value goes through CStr, so numbers
            ' appear without formatting.
            Return String.Join("|", Enumerable.Range(0, dr.FieldCount).Select(Function(i) CStr(dr(i))))
        End Using
    End Function

End Class
