''' <summary>
''' The forms the first commit called but lacked: module password, add/delete session, late charges,
''' restore, statement and daily payments display, e-mail error answers, closeout, recital roster and
''' the costume screen of Apply Payment.
''' </summary>
Public Class MaintenanceTests

    ''' <summary>
    ''' The application's default MainMenu instance. Tests click its menu items so that each form
    ''' opens the way a user would open it.
    ''' </summary>
    Private Shared ReadOnly Property Menu As MainMenu
        Get
            Return SolsaDex.My.MyProject.Forms.MainMenu
        End Get
    End Property

    ''' <summary>
    ''' Runs a scalar query through ExecScalarStr and converts the text to Decimal. An empty string
    ''' reads as 0, so asserts can compare amounts directly. Any other non-numeric text makes CDec
    ''' throw.
    ''' </summary>
    Private Shared Function Dec(ByVal sql As String, ByVal ParamArray values() As Object) As Decimal
        Dim s As String = __DataBaseCore.ExecScalarStr(sql, values)
        Return If(s = "", 0D, CDec(s))
    End Function

    ''' <summary>
    ''' Adds an account to the current school with the given last name and returns the ID that
    ''' addAccount gives back. Later queries use that ID as AcctID.
    ''' </summary>
    Private Shared Function NewAccount(ByVal lName As String) As Integer
        Return New _accountManager().addAccount(oGlobal.SchID, "Pat", lName, 0)
    End Function

    ''' <summary>
    ''' Posts a tuition charge of kind "T" dated tDate. It then recalculates the stored account
    ''' balance, so Account.Balance reflects the charge in later asserts.
    ''' </summary>
    Private Shared Sub Charge(ByVal acctID As Integer, ByVal tDate As Date, ByVal amount As Decimal)
        Call New _transManager().addCharge(oGlobal.SchID, acctID, tDate, "Tuition", "", amount, "T", 0, False, 0, 0, 0, 0)
        Call New _accountManager().setAcctBalance(acctID)
    End Sub

    ''' <summary>
    ''' Records a payment of kind "C" with check number "101", dated today, then recalculates the
    ''' balance the same way Charge does. The closeout test shows kind "C" listed as Check.
    ''' </summary>
    Private Shared Sub Pay(ByVal acctID As Integer, ByVal amount As Decimal)
        Call New _transManager().addPayment(oGlobal.SchID, acctID, Today, "Payment", "101", amount, "C", "", "", "", ".", False, 0)
        Call New _accountManager().setAcctBalance(acctID)
    End Sub

#Region "Password"

    <Fact>
    Public Sub PasswordOpensPostLateFeesForUserWithoutTheRight()
        ' NewSession builds a fresh session database for each test and returns the folder that
        ' holds its files.
        TestDb.NewSession()
        Call New _setupManager().addUserName(oGlobal.SchID, "CLERK", "CLERK", "", 0)
        ' The system password goes into the School row before the clerk logs in below.
        __DataBaseCore.ExecQuery("UPDATE School SET SPassWord=? WHERE SchID=?", "Studio9", oGlobal.SchID)
        ' The clerk logs in through Change Session.
        Menu.btnChangeSession.PerformClick()
        Dim login As Login = SolsaDex.My.MyProject.Forms.Login
        login.UsernameTextBox.Text = "CLERK"
        login.PasswordTextBox.Text = "CLERK"
        login.OK.PerformClick()
        ' The clerk's login leaves the late-charge right off, so Post Late Fees has to ask for a
        ' password.
        Assert.False(oGlobal.AccF_LateChg)

        ' Every form shown during the menu click is recorded by type name. The password dialog is
        ' answered and any other form is closed at once, so the expected list is the dialog
        ' followed by PostLateFees.
        Dim shown As New List(Of String)
        Ui.Run(Sub() Menu.MMPostLateFees.PerformClick(), onForm:=
            Sub(f)
                shown.Add(f.GetType.Name)
                If TypeOf f Is ChkPassword Then
                    CType(f, ChkPassword).PassWord.Text = "Studio9"
                    CType(f, ChkPassword).btnOK.PerformClick()
                Else
                    f.Close()
                End If
            End Sub)
        Assert.Equal({"ChkPassword", "PostLateFees"}, shown)
        ' The correct system password leaves AccessOK set after the form has opened.
        Assert.True(oGlobal.AccessOK)
    End Sub

    ''' <summary>Opens the password dialog for the module as its callers do and types each try in turn.</summary>
    Private Shared Function CheckPassword(ByVal moduleName As String, ByVal ParamArray tries() As String) As List(Of String)
        ' The dialog decides which password to check from this global, so it must be set before
        ' ShowDialog.
        oGlobal.ModuleName = moduleName
        Dim said As New List(Of String)
        ' Inside the modal dialog, each try is typed and OK is clicked in a nested Ui.Run. The
        ' messages returned by each click are gathered in order.
        Ui.Run(Sub() SolsaDex.My.MyProject.Forms.ChkPassword.ShowDialog(), onForm:=
            Sub(f)
                Dim p As ChkPassword = CType(f, ChkPassword)
                For Each t As String In tries
                    p.PassWord.Text = t
                    said.AddRange(Ui.Run(Sub() p.btnOK.PerformClick()))
                Next
                ' When no try was accepted the dialog is still open, so Cancel closes it and the
                ' outer ShowDialog can return.
                If Not oGlobal.AccessOK Then p.btnCancel.PerformClick()
            End Sub)
        ' Disposing the default instance makes the next My.Forms access create a new dialog with
        ' an empty password box.
        SolsaDex.My.MyProject.Forms.ChkPassword.Dispose()
        Return said
    End Function

    <Fact>
    Public Sub PasswordWrongOrUnsetIsRefusedAndDeletePaymentTakesItsOwn()
        TestDb.NewSession()
        oGlobal.School.SPassword = "system"
        oGlobal.School.OPassword = "delete"
        ' A wrong password for Post Late Fees gives exactly one "Invalid Password." message and
        ' leaves access refused.
        Assert.Equal({"Invalid Password."}, CheckPassword("Post Late Fees", "wrong"))
        Assert.False(oGlobal.AccessOK)
        ' Deleting a payment takes the Delete Payment password, not the system one.
        Assert.Equal({"Invalid Password."}, CheckPassword("Delete Payment", "system", "delete"))
        ' "system" is refused once and "delete" is then accepted. That gives exactly one message
        ' and access granted.
        Assert.True(oGlobal.AccessOK)
        ' A password the school has not set opens nothing, not even an empty entry.
        oGlobal.School.OPassword = ""
        Dim said As List(Of String) = CheckPassword("Delete Payment", "")
        ' Single also proves the empty entry raised only this one message.
        Assert.StartsWith("No password is set up for 'Delete Payment'", said.Single())
        Assert.False(oGlobal.AccessOK)
    End Sub

#End Region

#Region "Sessions"

    <Fact>
    Public Sub AddSessionCopiesSetupAndChangesToIt()
        Dim dir As String = TestDb.NewSession()
        ' The school name is changed here so the later check on SName proves the setup was copied
        ' into the new session.
        __DataBaseCore.ExecQuery("UPDATE School SET SName=? WHERE SchID=?", "Dance Co", oGlobal.SchID)

        Dim offered As String = ""
        Ui.Run(Sub() Menu.MMAddDeleteSession.PerformClick(), onForm:=
            Sub(f)
                Dim s As AddDelSession = CType(f, AddDelSession)
                ' The form proposes the next session number before the add. With one session
                ' present it offers DBase02.
                offered = s.NewSessionNo.Text
                s.NewSessionName.Text = "Fall"
                s.CopySetup.Checked = True
                ' Yes answers the question raised by the Add click. CopySetup must be checked so
                ' that the school setup goes into DBase02.
                Ui.Run(Sub() s.btnAdd.PerformClick(), DialogResult.Yes)
            End Sub)
        Assert.Equal("DBase02", offered)
        Assert.True(File.Exists(Path.Combine(dir, "DBase02.accdb")))

        ' Change Session: Login offers the new session to the same user.
        Dim login As Login = SolsaDex.My.MyProject.Forms.Login
        Assert.True(login.Visible)
        Assert.StartsWith("DBase02", login.SessionList.Text)
        Assert.Equal("ADMIN", login.UsernameTextBox.Text)
        login.PasswordTextBox.Text = "ADMIN"
        login.OK.PerformClick()
        ' DBName holds the file name with a leading backslash. It is the session file inside the
        ' session folder, not a full path.
        Assert.Equal("\DBase02.accdb", oGlobal.DBName)
        Assert.Equal("Fall", oGlobal.School.SessionName)
        Assert.Equal("Dance Co", oGlobal.School.SName)
    End Sub

    <Fact>
    Public Sub OnlySessionIsKeptAndDeletingCurrentReturnsToLogin()
        Dim dir As String = TestDb.NewSession()
        ' The form is shown directly rather than through the menu, so the test keeps the instance
        ' and checks its list and visibility afterwards.
        Dim s As AddDelSession = SolsaDex.My.MyProject.Forms.AddDelSession
        s.Show()
        s.SessionList.SelectedIndex = 0
        ' With a single session, Delete is refused even though Yes is queued, and the file stays
        ' on disk.
        Assert.Equal({"The only session cannot be deleted."}, Ui.Run(Sub() s.btnDelete.PerformClick(), DialogResult.Yes))
        Assert.True(File.Exists(Path.Combine(dir, "DBase01.accdb")))

        s.NewSessionName.Text = "Spring"
        ' Answering No after the add keeps the user in the current session. The list grows to two
        ' entries but ChangeSession stays False.
        Ui.Run(Sub() s.btnAdd.PerformClick(), DialogResult.No)
        Assert.Equal(2, s.SessionList.Items.Count)
        Assert.False(oGlobal.ChangeSession)

        ' Index 0 is the current session, DBase01, marked "(current)" in the list.
        s.SessionList.SelectedIndex = 0
        Assert.EndsWith("(current)", s.SessionList.Text)
        ' Deleting the current session removes its file and switches to session 2 by setting
        ' DBNumber and ChangeSession. The form is then hidden so Login can take over.
        Ui.Run(Sub() s.btnDelete.PerformClick(), DialogResult.Yes)
        Assert.False(File.Exists(Path.Combine(dir, "DBase01.accdb")))
        Assert.True(File.Exists(Path.Combine(dir, "DBase02.accdb")))
        Assert.True(oGlobal.ChangeSession)
        Assert.Equal(2, oGlobal.DBNumber)
        Assert.False(s.Visible)
    End Sub

#End Region

#Region "Late charges"

    <Fact>
    Public Sub PostLateFeesChargesPastDueAccountsOnly()
        TestDb.NewSession()
        ' With LateChgType True, LateChgAmt is posted as a flat amount. Here that is 5 per
        ' past-due account.
        oGlobal.School.LateChgType = True
        oGlobal.School.LateChgAmt = 5
        Dim pastDue As Integer = NewAccount("Late")
        ' A charge dated the first of last month counts as past due, while today's charge does
        ' not. DateSerial rolls month 0 back to December of the previous year, so the date is
        ' valid in January.
        Charge(pastDue, DateSerial(Today.Year, Today.Month - 1, 1), 100)
        Dim current As Integer = NewAccount("Current")
        Charge(current, Today, 80)

        Dim listed As New List(Of Integer)
        Dim said As New List(Of String)
        Ui.Run(Sub() Menu.MMPostLateFees.PerformClick(), onForm:=
            Sub(f)
                Dim p As PostLateFees = CType(f, PostLateFees)
                ' Find fills AcctGrid with the accounts that qualify. Only these accounts are
                ' posted.
                p.btnFind.PerformClick()
                For Each row As DataGridViewRow In p.AcctGrid.Rows
                    listed.Add(CInt(row.Cells("colAcctID").Value))
                Next
                ' Yes confirms the posting. The messages are collected so the summary line can be
                ' checked.
                said = Ui.Run(Sub() p.btnPost.PerformClick(), DialogResult.Yes)
                p.Close()
            End Sub)
        Assert.Equal({pastDue}, listed)
        Assert.Contains(said, Function(m) m.StartsWith("Late charges posted to 1 accounts."))
        ' The flat fee posts as one 'L' transaction of 5. The balance becomes 100 + 5 = 105, and
        ' ChgHist records a total of 5 over 1 account.
        Assert.Equal(5D, Dec("SELECT SUM(Amount) FROM Trans WHERE AcctID=? AND Kind='L'", pastDue))
        Assert.Equal(105D, Dec("SELECT Balance FROM Account WHERE AcctID=?", pastDue))
        Assert.Equal(0, __DataBaseCore.ExecScalarI("SELECT COUNT(*) FROM Trans WHERE AcctID=? AND Kind='L'", current))
        Assert.Equal(5D, Dec("SELECT ChgTotal FROM ChgHist WHERE ChgType='L' AND ChgAccts=1"))
    End Sub

    <Fact>
    Public Sub LateFeePercentIsOfPastDueBalanceAndNeedsLateCode()
        TestDb.NewSession()
        oGlobal.School.LateChgType = False
        ' With LateChgType False, LateChgAmt is a rate: 0.015 is 1.5%.
        oGlobal.School.LateChgAmt = 0.015
        Dim partlyPaid As Integer = NewAccount("Partly")
        Charge(partlyPaid, DateSerial(Today.Year, Today.Month - 2, 10), 200)
        ' The account owes 200 - 120 = 80 from charges dated two months back.
        Pay(partlyPaid, 120)
        Dim paidUp As Integer = NewAccount("PaidUp")
        Charge(paidUp, DateSerial(Today.Year, Today.Month - 2, 10), 100)
        ' This account is paid in full, so it owes nothing past due and gets no grid row.
        Pay(paidUp, 100)

        Dim p As PostLateFees = SolsaDex.My.MyProject.Forms.PostLateFees
        p.Show()
        p.btnFind.PerformClick()
        ' Only what is still owed of the old charges counts: 1.5% of 80.
        Assert.Equal(1, p.AcctGrid.Rows.Count)
        Assert.Equal(partlyPaid, CInt(p.AcctGrid.Rows(0).Cells("colAcctID").Value))
        Assert.Equal(80D, CDec(p.AcctGrid.Rows(0).Cells("colPastDue").Value))
        Assert.Equal(1.2D, CDec(p.AcctGrid.Rows(0).Cells("colFee").Value))
        ' Disposing drops the default instance, so the next My.Forms.PostLateFees is a new form
        ' that searches again.
        p.Dispose()

        ' Without a late charge code nothing is posted.
        __DataBaseCore.ExecQuery("DELETE FROM ChgCode WHERE Kind='L'")
        p = SolsaDex.My.MyProject.Forms.PostLateFees
        p.Show()
        p.btnFind.PerformClick()
        ' Even with Yes queued, the only message is the missing-code notice, and no 'L'
        ' transaction is written anywhere.
        Dim said As List(Of String) = Ui.Run(Sub() p.btnPost.PerformClick(), DialogResult.Yes)
        Assert.StartsWith("There is no Late Fee charge code.", said.Single())
        Assert.Equal(0, __DataBaseCore.ExecScalarI("SELECT COUNT(*) FROM Trans WHERE Kind='L'"))
    End Sub

#End Region

#Region "Restore"

    <Fact>
    Public Sub RestoreBringsBackTheBackedUpSession()
        Dim dir As String = TestDb.NewSession()
        ' The backup folder is made inside the session folder, so each test gets its own.
        Dim backupDir As String = Directory.CreateDirectory(Path.Combine(dir, "backup")).FullName
        ' The "Before" account exists when the backup is taken, so it must survive the restore.
        NewAccount("Before")

        ' Backup Data writes DBASE01.Zip to the folder picked in its folder browser.
        Dim b As DBBackup = SolsaDex.My.MyProject.Forms.DBBackup
        b.Show()
        b.BackupDrive.Text = backupDir & "\"
        ' The two Next clicks walk the wizard to the page whose Backup button writes the zip.
        b.btnNext1.PerformClick()
        b.btnNext2.PerformClick()
        Assert.Contains("Requested files have been successfully backed up.", Ui.Run(Sub() b.btnBackup.PerformClick()))
        b.Close()
        Assert.True(File.Exists(Path.Combine(backupDir, "DBASE01.Zip")))

        ' The "After" account is created after the backup, so a successful restore must remove it.
        NewAccount("After")
        Dim said As New List(Of String)
        Dim listed As New List(Of String)
        Ui.Run(Sub() Menu.MMRestore.PerformClick(), onForm:=
            Sub(f)
                Dim r As DBRestore = CType(f, DBRestore)
                r.RestoreFolder.Text = backupDir
                listed.AddRange(r.BackupList.Items.Cast(Of Object).Select(Function(i) CStr(i)))
                ' The first and only listed zip is ticked. Yes then confirms the restore.
                r.BackupList.SetItemChecked(0, True)
                said = Ui.Run(Sub() r.btnRestore.PerformClick(), DialogResult.Yes)
                r.Close()
            End Sub)
        Assert.StartsWith("DBase01", listed.Single())
        Assert.Contains("Requested files have been successfully restored.", said)
        ' chkAccount returns 1 when the named account exists and 0 when it does not. That shows
        ' the data went back to the state at backup time.
        Assert.Equal(1, New _accountManager().chkAccount(oGlobal.SchID, "Before", "Pat"))
        Assert.Equal(0, New _accountManager().chkAccount(oGlobal.SchID, "After", "Pat"))
    End Sub

    <Fact>
    Public Sub RestoreListsOnlySessionZipsAndKeepsDataOnBadZip()
        Dim dir As String = TestDb.NewSession()
        Dim backupDir As String = Directory.CreateDirectory(Path.Combine(dir, "backup")).FullName
        ' Of these three files only one gets listed. The failed restore below names DBase01.accdb,
        ' so the listed one is the DBASE01 zip, which is not a valid zip file.
        File.WriteAllText(Path.Combine(backupDir, "DBASE01.Zip"), "not a zip")
        File.WriteAllText(Path.Combine(backupDir, "DBASE11.Zip"), "")
        File.WriteAllText(Path.Combine(backupDir, "photos.zip"), "")
        NewAccount("Kept")
        ' The session file's bytes are kept so the test can prove the failed restore left the file
        ' unchanged.
        Dim before As Byte() = File.ReadAllBytes(Path.Combine(dir, "DBase01.accdb"))

        Dim r As DBRestore = SolsaDex.My.MyProject.Forms.DBRestore
        r.Show()
        r.RestoreFolder.Text = backupDir
        Assert.Equal(1, r.BackupList.Items.Count)
        ' With nothing ticked, Restore only reports that nothing is selected.
        Assert.StartsWith("Nothing is selected to restore.", Ui.Run(Sub() r.btnRestore.PerformClick()).Single())

        r.BackupList.SetItemChecked(0, True)
        Dim said As List(Of String) = Ui.Run(Sub() r.btnRestore.PerformClick(), DialogResult.Yes)
        Assert.Contains(said, Function(m) m.StartsWith("Error restoring: DBase01.accdb"))
        Assert.DoesNotContain("Requested files have been successfully restored.", said)
        ' The form's status label names the file that failed.
        Assert.Equal("Restore error - on file: DBase01.accdb", r.RestoreFile.Text)
        Assert.Equal(before, File.ReadAllBytes(Path.Combine(dir, "DBase01.accdb")))
        Assert.Equal(1, New _accountManager().chkAccount(oGlobal.SchID, "Kept", "Pat"))
    End Sub

    ''' <summary>File > Backup Data to a folder picked with Change Drive writes the zips there, and Restore looks there.</summary>
    <Fact>
    Public Sub BackupToAFolderPickedWithChangeDriveIsWhereRestoreLooks()
        ' The backup goes to a "stick" folder inside the session folder, picked through the folder
        ' browser rather than typed in.
        Dim stick As String = Directory.CreateDirectory(Path.Combine(TestDb.NewSession(), "stick")).FullName
        Dim said As New List(Of String)
        Dim restoreFrom As String = Nothing
        Dim listed As New List(Of String)
        Ui.Run(Sub() Menu.MMBackup.PerformClick(), onForm:=
            Sub(f)
                Dim b As DBBackup = CType(f, DBBackup)
                ' The backup form stays open; in the folder browser the user picks the stick and clicks OK.
                said = Ui.Run(Sub()
                                  b.btnChangeDrive.PerformClick()
                                  b.btnNext1.PerformClick()
                                  b.btnNext2.PerformClick()
                                  b.btnBackup.PerformClick()
                              End Sub, onForm:=
                    Sub(d)
                        ' The callback also sees the backup form itself and ignores it. For the
                        ' browser, the picked folder is set on the backup form's FolderBrowser and
                        ' the shown form's AcceptButton is clicked.
                        If d Is b Then Return
                        b.FolderBrowser.SelectedPath = stick
                        d.AcceptButton.PerformClick()
                    End Sub)
                b.Close()
            End Sub)
        Assert.Equal("Requested files have been successfully backed up.", said.Last())
        Assert.True(File.Exists(Path.Combine(stick, "DBASE01.Zip")))
        Ui.Run(Sub() Menu.MMRestore.PerformClick(), onForm:=
            Sub(f)
                Dim r As DBRestore = CType(f, DBRestore)
                ' The folder Restore opens with is read without typing anything, so it must come
                ' from the backup just made.
                restoreFrom = r.RestoreFolder.Text
                listed.AddRange(r.BackupList.Items.Cast(Of Object).Select(Function(i) CStr(i)))
                r.Close()
            End Sub)
        ' RestoreFolder may carry a trailing slash, so it is trimmed before comparing.
        Assert.Equal(stick, restoreFrom.TrimEnd("/"c))
        Assert.StartsWith("DBase01", listed.Single())
    End Sub

#End Region

#Region "Reports and e-mail"

    <Fact>
    Public Sub PrintStatementDisplaysTheAccountsOpenCharges()
        TestDb.NewSession()
        Dim acct As Integer = NewAccount("Stmt")
        Charge(acct, Today, 40)
        ' PrintStatement takes its account from oGlobal.AcctID. AccountName then starts with
        ' "Account <id> ".
        oGlobal.AcctID = acct

        Dim p As PrintStatement = SolsaDex.My.MyProject.Forms.PrintStatement
        p.Show()
        Assert.StartsWith("Account " & acct & " ", p.AccountName.Text)
        ' Index 2 picks the statement type whose report, per the asserts, is stmtrbal.rpt. Its
        ' filter keeps type 'C' transactions with a balance above 0.009.
        p.StmtTypeList.SelectedIndex = 2
        Dim page As String = ""
        Ui.Run(Sub() p.btnDisplay.PerformClick(), onForm:=
            Sub(f)
                ' The first child control of the viewer carries the report file, selection formula
                ' and parameters as text. The asserts search that text.
                page = CType(f, ReportDisplay).CrystalReportViewer1.Controls(0).Text
                f.Close()
            End Sub)
        Assert.Contains("stmtrbal.rpt", page)
        Assert.Contains("{Account.AcctID}=" & acct & " and ({Trans.Type}='C' and {Trans.Balance}>0.009)", page)
        Assert.Contains("Type = C", page)
    End Sub

    <Fact>
    Public Sub DailyPaymentsDisplaysTodaysPaymentsOrNothing()
        TestDb.NewSession()
        Dim pages As New List(Of String)
        ' Opens Daily Payments from the menu and either displays or cancels. Any ReportDisplay
        ' that follows has its page text captured and is then closed.
        Dim Answer = Sub(display As Boolean)
                         Ui.Run(Sub() Menu.MMDailyPayments.PerformClick(), onForm:=
                             Sub(f)
                                 Dim d As DailyPaymentsDialog = TryCast(f, DailyPaymentsDialog)
                                 If d Is Nothing Then
                                     pages.Add(CType(f, ReportDisplay).CrystalReportViewer1.Controls(0).Text)
                                     f.Close()
                                 ElseIf display Then
                                     d.btnDisplay.PerformClick()
                                 Else
                                     d.btnCancel.PerformClick()
                                 End If
                             End Sub)
                     End Sub
        ' Cancel shows no report, so no page is captured.
        Answer(False)
        Assert.Empty(pages)
        Answer(True)
        Dim page As String = pages.Single()
        Assert.Contains("Payments.rpt", page)
        ' The report is limited to today's date and to transaction types P, R and M.
        Assert.Contains("SDate = " & CStr(Today), page)
        Assert.Contains("({Trans.Type}='P' or {Trans.Type}='R' or {Trans.Type}='M')", page)
    End Sub

    ''' <summary>Retry sends the refused group again; Skip goes on with the next group.</summary>
    <Fact>
    Public Sub EMailErrorRetriesThenSkipsTheFailedAddress()
        TestDb.NewSession()
        ' Mail goes to the test server, whose received messages Ui.Mails reads at the end.
        UseTestMailServer()
        ' A unique subject makes sure only this test's mail matches in the final check.
        Dim subject As String = "Recital news " & Guid.NewGuid().ToString("N")
        Dim m As EMailScrn = SolsaDex.My.MyProject.Forms.EMailScrn
        m.Show()
        m.ToList.Text = "amy@family.example, bad@"
        ' A group size of 1 sends each address as its own message. "bad@" is therefore message 2
        ' of 2.
        m.GroupSize.Value = 1
        m.Subject.Text = subject
        m.Message.Text = "Dress rehearsal is on Friday."

        Dim errors As New List(Of String)
        Dim said As List(Of String) = Ui.Run(Sub() m.btnSend.PerformClick(), onForm:=
            Sub(f)
                Dim d As EmailErrorDialog = CType(f, EmailErrorDialog)
                errors.Add(d.EmailError.Text)
                ' The first error is retried and fails again. The second error is skipped, so
                ' message 2 produces exactly two error dialogs.
                If errors.Count = 1 Then d.btnRetry.PerformClick() Else d.btnSkip.PerformClick()
            End Sub)
        Assert.Equal(2, errors.Count)
        Assert.All(errors, Sub(t) Assert.StartsWith("Unable to send message 2 of 2 to" & vbCr & "bad@", t))
        Assert.Equal({"Messages sent: 1 of 2"}, said)
        ' Only the message to the first address arrives.
        Assert.Single(Ui.Mails(), Function(mail) mail.Contains(subject))
    End Sub

#End Region

#Region "Point of sale closeout"

    ''' <summary>
    ''' Records a payment on account 10000 and returns its TID for voiding. The pos flag marks it as
    ''' a point-of-sale payment.
    ''' </summary>
    Private Shared Function PosPayment(ByVal amount As Decimal, ByVal kind As String, ByVal tDate As Date, Optional ByVal pos As Boolean = True) As Integer
        Return New _transManager().addPayment(oGlobal.SchID, 10000, tDate, "Payment", "", amount, kind, "", "", "", ".", pos, 1)
    End Function

    <Fact>
    Public Sub CloseoutCountsOnlyTheDaysLivePosCashAndAsksBeforeRepeating()
        TestDb.NewSession()
        ' Counted: 50 cash and 20 check, both live POS payments today. Not counted: 40 that is not
        ' POS, 30 from yesterday, and 25 that is voided.
        PosPayment(50, "$", Now)
        PosPayment(20, "C", Now)
        PosPayment(40, "$", Now, pos:=False)
        PosPayment(30, "$", Today.AddDays(-1))
        Call New _transManager().voidTransByID(PosPayment(25, "$", Now), 10000)
        ' The 5 cash refund lowers the cash total, so Cash is 50 - 5 = 45.
        Call New _transManager().addRefund(oGlobal.SchID, 10000, Now, "Refund", "", "", 5, 0, 0, "$", "", "", "", ".", 1, 0)

        Dim c As POSCloseout = SolsaDex.My.MyProject.Forms.POSCloseout
        c.Show()
        ' Column 0 holds the payment kind name and column 4 its amount. Keying by name also shows
        ' each kind appears once.
        Dim kinds = c.PaymentGrid.Rows.Cast(Of DataGridViewRow).ToDictionary(Function(r) CStr(r.Cells(0).Value), Function(r) CDec(r.Cells(4).Value))
        Assert.Equal(2, kinds.Count)
        Assert.Equal(45D, kinds("Cash"))
        Assert.Equal(20D, kinds("Check"))
        Assert.Equal("45.00", c.CashTaken.Text)

        c.Drawer.Text = "100"
        ' The first closeout records a drawer of 100.
        Ui.Run(Sub() c.btnCloseout.PerformClick(), DialogResult.No)
        c.Drawer.Text = "80"
        ' A second closeout on the same day raises a notice. Answering No keeps the first
        ' closeout, so Drawer stays 100 rather than 80.
        Dim said As List(Of String) = Ui.Run(Sub() c.btnCloseout.PerformClick(), DialogResult.No)
        Assert.StartsWith("The point of sale was closed out on", said.Single())
        Assert.Equal(100D, Dec("SELECT Drawer FROM School WHERE SchID=?", oGlobal.SchID))
    End Sub

#End Region

#Region "Recital and costumes"

    <Fact>
    Public Sub RecitalRosterListsActiveStudentsOfTheClass()
        TestDb.NewSession()
        Dim acct As Integer = NewAccount("Family")
        Dim classes As New _classManager
        Dim students As New _studentManager
        Dim clID As Integer = classes.addClass(New ClassRec With {.ClType = "Ballet", .ClLevel = "1", .ClDay = "Mon", .ClStart = "4:00 PM", .ClInstructor = "Ms. Lee"})
        Dim other As Integer = classes.addClass(New ClassRec With {.ClType = "Tap", .ClLevel = "2"})
        ' Only the first two students are active members of clID. The status-1 student and the
        ' student in the other class must both be left out.
        For Each stu In {New With {.Name = "Amy", .Status = 0, .Recital = True, .ClID = clID},
                         New With {.Name = "Bea", .Status = 0, .Recital = False, .ClID = clID},
                         New With {.Name = "Cat", .Status = 1, .Recital = True, .ClID = clID},
                         New With {.Name = "Dot", .Status = 0, .Recital = True, .ClID = other}}
            Dim stuID As Integer = students.addStudent(acct, stu.Name, "Family", stu.Status, False, False)
            classes.addClRoster(New ClRoster With {.SchID = oGlobal.SchID, .ClID = stu.ClID, .StuID = stuID, .AcctID = acct, .Recital = stu.Recital})
        Next

        Dim names As New List(Of String)
        Dim count As String = ""
        Dim roster As RecitalRoster = SolsaDex.My.MyProject.Forms.RecitalRoster
        ' ClID must be set before ShowDialog so the form loads that class's roster.
        roster.ClID = clID
        Ui.Run(Sub() roster.ShowDialog(), onForm:=
            Sub(f)
                For Each row As DataGridViewRow In roster.RosterGrid.Rows
                    ' Column 0 is "Last, First" and column 2 is the recital flag, shown here as "
                    ' *".
                    names.Add(CStr(row.Cells(0).Value) & If(CBool(row.Cells(2).Value), " *", ""))
                Next
                count = roster.RosterCount.Text
                roster.btnOK.PerformClick()
            End Sub)
        Assert.Equal({"Family, Amy *", "Family, Bea"}, names)
        Assert.Equal("2 students, 1 in the recital", count)
    End Sub

    <Fact>
    Public Sub PaymentAppliedToCostumeChargeMarksTheTickedCostumePaid()
        TestDb.NewSession()
        Dim acct As Integer = NewAccount("Costume")
        For Each costume In {New With {.CostID = 1, .Name = "Tutu"}, New With {.CostID = 2, .Name = "Tap Vest"}}
            ' Two unpaid costume rows for student 7 on this account. Only the one ticked below may
            ' be marked paid.
            __DataBaseCore.ExecQuery("INSERT INTO POReport (SchID, Type, CostID, CostumeName, VName, StuID, StudentName, ClID, ClassName, AcctID, Paid) VALUES (?, 1, ?, ?, 'Vendor', 7, 'Amy Costume', 3, 'Ballet 1', ?, 0)",
                                     oGlobal.SchID, costume.CostID, costume.Name, acct)
        Next
        Dim trans As New _transManager
        ' The costume charge's TID is predicted as the current MAX(TID) + 1. This expects the
        ' charge added next to get exactly that number.
        Dim chgID As Integer = __DataBaseCore.ExecScalarI("SELECT MAX(TID) FROM Trans") + 1
        trans.addCharge(oGlobal.SchID, acct, Today, "Costume", "", 60, "C", 0, False, 0, 0, 0, 0)
        ' The payment being applied, as the Account form hands it over.
        oGlobal.TID = trans.addPayment(oGlobal.SchID, acct, Today, "Payment", "101", 60, "C", "", "", "", ".", False, 0)
        ' ApplyPayment reads the payment from these globals. Amount and balance are negative 60,
        ' the payment's full open credit.
        oGlobal.TType = "P" : oGlobal.TDate = Today : oGlobal.TAmount = -60 : oGlobal.TBalance = -60
        oGlobal.TDesc = "Payment" : oGlobal.TChkNo = "101"

        Dim apply As ApplyPayment = SolsaDex.My.MyProject.Forms.ApplyPayment
        ' AcctID must be set before Show so the grid loads this account's transactions.
        apply.AcctID = acct
        apply.Show()
        Dim listed As New List(Of String)
        ' Clicking Apply on the costume charge row opens the costume screen. The callback handles
        ' that screen.
        Ui.Run(Sub() ClickCell(apply.TransGrid, "Apply", RowOf(apply.TransGrid, "TID", chgID)), onForm:=
            Sub(f)
                Dim c As ApplyPaymentCostume = CType(f, ApplyPaymentCostume)
                listed.AddRange(c.ClCostumeGrid.Rows.Cast(Of Infragistics.Win.UltraWinGrid.UltraGridRow).Select(Function(r) CStr(r.Cells("CostumeName").Value)))
                ' Only Tutu is ticked as paid. Tap Vest is left unticked to prove the flag is set
                ' per costume.
                EditCell(c.ClCostumeGrid, "Paid", RowOf(c.ClCostumeGrid, "CostumeName", "Tutu"), True)
                c.btnExit.PerformClick()
            End Sub)
        Assert.Equal({"Tap Vest", "Tutu"}, listed.OrderBy(Function(n) n))
        ' Applying 60 to the 60 charge leaves its balance at 0.
        Assert.Equal(0, __DataBaseCore.ExecScalarI("SELECT Balance FROM Trans WHERE TID=?", chgID))
        Assert.NotEqual(0, __DataBaseCore.ExecScalarI("SELECT Paid FROM POReport WHERE CostID=1 AND StuID=7"))
        Assert.Equal(0, __DataBaseCore.ExecScalarI("SELECT Paid FROM POReport WHERE CostID=2 AND StuID=7"))
    End Sub

#End Region

End Class
