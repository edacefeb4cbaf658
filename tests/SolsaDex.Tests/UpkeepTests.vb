Imports SolsaDex

''' <summary>
''' The upkeep and transfer jobs of the File and Help menus: backup, compact and clear of a session, data export,
''' the QuickBooks transfer, school statistics, the update check against the test FTP server that tests/run starts
''' on 127.0.0.1:2121 (root $SOLSADEX_TEST_FTPROOT), and the About and Register boxes over the licence file. Each
''' form is opened directly, behind the menu's licence and network checks.
''' </summary>
Public Class UpkeepTests

    ''' <summary>Ann Smith, with a 100.00 tuition charge of today paid 60.00 by cheque 1234; returns her AcctID.</summary>
    Private Shared Function Family(ByRef ChgID As Integer, ByRef PmtID As Integer) As Integer
        Dim acct As Integer = New _accountManager().addAccount(oGlobal.SchID, "Ann", "Smith", 0)
        Dim t As New _transManager
        t.addCharge(oGlobal.SchID, acct, Today, "Tuition", "4000", 100, "T", 0, False, 0, 0, 0, 0)
        ChgID = ExecScalarI("SELECT MAX(TID) FROM Trans")
        PmtID = t.addPayment(oGlobal.SchID, acct, Today, "Check 1234", "1234", 60, "C", "", "", "", ".", False, 0)
        t.addTransPair(oGlobal.SchID, acct, Today, ChgID, PmtID, 60, "N", 0, False)
        t.updateTransBalance(ChgID, acct, -60)
        t.updateTransBalance(PmtID, acct, 60)
        Return acct
    End Function

    Private Shared Function InSession(ByVal Name As String) As String
        Return Path.Combine(oGlobal.DBPath, Name)
    End Function

    ''' <summary>Shows the form; a failure of its Load is answered, so the test goes on to fail rather than wait.</summary>
    Private Shared Function Open(Of T As Form)(ByVal f As T) As T
        Ui.Run(AddressOf f.Show)
        Return f
    End Function

    ''' <summary>The lines the report viewer shows.</summary>
    Private Shared Function Viewer() As String()
        Return SolsaDex.My.MyProject.Forms.ReportDisplay.CrystalReportViewer1.Controls(0).Text.Split({vbCrLf}, StringSplitOptions.None)
    End Function

#Region "Backup, compact and clear"

    ''' <summary>The checked session and the inventory go to a zip each on the chosen drive; the session keeps the date.</summary>
    <Fact>
    Public Sub BackupZipsCheckedDatabasesAndDatesTheSession()
        Dim drive As String = Directory.CreateDirectory(Path.Combine(TestDb.NewSession(), "stick")).FullName & "/"
        Dim b As DBBackup = Open(SolsaDex.My.MyProject.Forms.DBBackup)
        b.btnNext1.PerformClick()
        Assert.StartsWith("DBase01 New Session ", CStr(b.DBList.Items(0)))
        Assert.StartsWith("DBaseIN Product Inventory Records", CStr(b.DBList.Items(1)))
        Assert.Equal({0}, b.DBList.CheckedIndices.Cast(Of Integer).ToArray())
        b.DBList.SetItemChecked(1, True)
        b.btnNext2.PerformClick()
        b.BackupDrive.Text = drive   ' as Change Drive leaves it for a mounted stick
        Dim said As List(Of String) = Ui.Run(AddressOf b.btnBackup.PerformClick)
        Assert.Equal("Requested files have been successfully backed up.", said.Last())
        Dim zip As String = File.ReadAllText(drive & "DBASE01.Zip", Text.Encoding.Default)
        Assert.Contains("backup.accdb", zip)
        Assert.EndsWith("New Session", zip)
        Assert.Contains("DBaseIN.accdb", File.ReadAllText(drive & "DBASEIN.Zip", Text.Encoding.Default))
        Assert.Equal(Today, ExecScalarDate("SELECT BackupDate FROM School WHERE SchID=?", oGlobal.SchID).Date)
        Assert.Equal(oGlobal.Provider & "Data Source=" & oGlobal.DBPath & oGlobal.DBName, oGlobal.ConnectionString)
    End Sub

    ''' <summary>A backup that fails part way stops there, and the session keeps its former backup date.</summary>
    <Fact>
    Public Sub FailedBackupKeepsTheFormerDate()
        Dim drive As String = Directory.CreateDirectory(Path.Combine(TestDb.NewSession(), "stick")).FullName & "/"
        Directory.CreateDirectory(Path.Combine(oGlobal.INIPath, "backup.accdb"))
        Dim b As DBBackup = Open(SolsaDex.My.MyProject.Forms.DBBackup)
        b.btnNext1.PerformClick()
        b.btnNext2.PerformClick()
        b.BackupDrive.Text = drive
        Dim said As List(Of String) = Ui.Run(AddressOf b.btnBackup.PerformClick)
        Assert.StartsWith("Error copying database DBase01.accdb", said(1))
        Assert.Equal("Error backing up: DBase01.accdb", said.Last())
        Assert.Equal("Back up error - on file: DBase01.accdb", b.BackupFile.Text)
        Assert.NotEqual(Today, ExecScalarDate("SELECT BackupDate FROM School WHERE SchID=?", oGlobal.SchID).Date)
    End Sub

    ''' <summary>The session logged into is the one checked to back up, also when an earlier session was deleted.</summary>
    <Fact>
    Public Sub BackupChecksTheCurrentSessionAmongOthers()
        TestDb.NewSession()
        File.Copy(InSession("DBase01.accdb"), InSession("DBase03.accdb"))
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            f.Dispose()
        Next
        Dim login As Login = Open(SolsaDex.My.MyProject.Forms.Login)
        login.SessionList.SelectedIndex = 1
        login.UsernameTextBox.Text = "ADMIN"
        login.PasswordTextBox.Text = "ADMIN"
        Ui.Run(AddressOf login.OK.PerformClick)
        Assert.Equal(3, oGlobal.DBNumber)
        Dim b As DBBackup = Open(SolsaDex.My.MyProject.Forms.DBBackup)
        b.btnNext1.PerformClick()
        Assert.Equal(3, b.DBList.Items.Count)
        Assert.StartsWith("DBase03 ", CStr(b.DBList.CheckedItems.Cast(Of Object).Single()))
    End Sub

    ''' <summary>Compact rewrites the session and the inventory through JRO.JetEngine; the data stay, the space goes.</summary>
    <Fact>
    Public Sub CompactShrinksTheSessionAndKeepsItsData()
        TestDb.NewSession()
        Dim acct As Integer = New _accountManager().addAccount(oGlobal.SchID, "Ann", "Smith", 0)
        ExecQuery("UPDATE Account SET Notes=? WHERE AcctID=?", New String("x"c, 1000000), acct)
        ExecQuery("UPDATE Account SET Notes='' WHERE AcctID=?", acct)
        Dim before As Long = New FileInfo(InSession("DBase01.accdb")).Length
        Dim c As CompactDBase = Open(SolsaDex.My.MyProject.Forms.CompactDBase)
        Dim said As List(Of String) = Ui.Run(AddressOf c.btnCompact.PerformClick)
        Assert.Equal({"Compact Session Data complete."}, said)
        Assert.True(New FileInfo(InSession("DBase01.accdb")).Length < before / 2)
        Assert.EndsWith(" Kbytes", c.INSize2.Text)
        Assert.Equal("Smith", ExecScalarStr("SELECT LName FROM Account WHERE AcctID=?", acct))
        Assert.Equal(1, ExecScalarII("SELECT COUNT(*) FROM InvDepartment"))
        Assert.False(File.Exists(Path.Combine(oGlobal.INIPath, "Temp.accdb")) Or File.Exists(Path.Combine(oGlobal.INIPath, "CompactDB.accdb")))
    End Sub

    Private Shared Function OpenClear() As ClearDBase
        Dim cd As ClearDBase = SolsaDex.My.MyProject.Forms.ClearDBase
        Dim said As List(Of String) = Ui.Run(AddressOf cd.Show, DialogResult.Yes)
        Assert.StartsWith("This form allows you to select data", said.Single())
        Return cd
    End Function

    ''' <summary>
    ''' The ticked items are cleared after a backup beside the session: with closed transactions, the paid payment
    ''' goes and the open charge carries its balance forward; the counts are read again.
    ''' </summary>
    <Fact>
    Public Sub ClearSessionClearsTickedDataAfterABackup()
        TestDb.NewSession()
        Dim chg, pmt As Integer
        Dim acct As Integer = Family(chg, pmt)
        ExecQuery("UPDATE Account SET Notes='Call after six' WHERE AcctID=?", acct)
        Dim cd As ClearDBase = OpenClear()
        Assert.Equal({"1", "1"}, {cd.Chg.Text, cd.Pmt.Text})
        cd.chkAcctNotes.Checked = True
        cd.chkTrans.Checked = True
        cd.rbClosedTrans.Checked = True
        Dim said As List(Of String) = Ui.Run(AddressOf cd.btnClearDB.PerformClick, DialogResult.Yes)
        Assert.Equal("Requested fields have been cleared" & Chr(13) & "Session: New Session", said.Last())
        Assert.Equal({"1", "0"}, {cd.Chg.Text, cd.Pmt.Text})
        Assert.Equal("", ExecScalarStr("SELECT Notes FROM Account WHERE AcctID=?", acct))
        Assert.Equal("Balance Foward 40", ExecScalarStr("SELECT TDesc & ' ' & Amount FROM Trans WHERE TID=?", chg))
        Assert.Equal(0, ExecScalarI("SELECT COUNT(*) FROM Trans WHERE TID<>?", chg) + ExecScalarI("SELECT COUNT(*) FROM TransPair"))
        Dim session As String = oGlobal.ConnectionString
        oGlobal.ConnectionString = oGlobal.Provider & "Data Source=" & InSession("DBase01-SCB.accdb")
        Try
            Assert.Equal("Call after six", ExecScalarStr("SELECT Notes FROM Account WHERE AcctID=?", acct))
            Assert.Equal(2, ExecScalarI("SELECT COUNT(*) FROM Trans"))
        Finally
            oGlobal.ConnectionString = session
        End Try
    End Sub

    ''' <summary>
    ''' Deleting inactive accounts takes those inactive before the cut-off, prospects those registered before theirs,
    ''' each with its students and transactions; the point-of-sale account 10000 stays and is not counted.
    ''' </summary>
    <Fact>
    Public Sub ClearSessionDeletesAccountsBeforeTheCutoffs()
        TestDb.NewSession()
        Dim accounts As New _accountManager
        Dim oldInactive As Integer = accounts.addAccount(oGlobal.SchID, "Old", "Gone", 1)
        ExecQuery("UPDATE Account SET InactiveDate=? WHERE AcctID=?", Today.AddDays(-2), oldInactive)
        Dim stuID As Integer = New _studentManager().addStudent(oldInactive, "Kid", "Gone", 1, True, False)
        Dim t As New _transManager
        t.addCharge(oGlobal.SchID, oldInactive, Today, "Tuition", "", 10, "T", 0, False, 0, 0, 0, 0)
        Dim newInactive As Integer = accounts.addAccount(oGlobal.SchID, "New", "Left", 1)
        Dim oldProspect As Integer = accounts.addAccount(oGlobal.SchID, "Old", "Asked", 2)
        ExecQuery("UPDATE Account SET DateReg=? WHERE AcctID=?", Today.AddDays(-400), oldProspect)
        Dim newProspect As Integer = accounts.addAccount(oGlobal.SchID, "New", "Asked", 2)
        Dim active As Integer = accounts.addAccount(oGlobal.SchID, "Ann", "Smith", 0)
        Dim cd As ClearDBase = OpenClear()
        Assert.Equal({"1", "2", "2"}, {cd.AcctAct.Text, cd.AcctInact.Text, cd.AcctPro.Text})
        cd.btnDelAccts.PerformClick()
        cd.chkDelInactive.Checked = True
        cd.chkDelProspect.Checked = True
        Dim said As List(Of String) = Ui.Run(AddressOf cd.btnClearDB.PerformClick, DialogResult.Yes)
        Assert.StartsWith("This will permanently delete Accounts and Students.", said(1))
        Dim left As New List(Of Integer)
        Using dr = ExecQueryReturnDR("SELECT AcctID FROM Account ORDER BY AcctID")
            While dr.Read
                left.Add(CInt(dr("AcctID")))
            End While
        End Using
        Assert.Equal({newInactive, newProspect, active, 10000}, left)
        Assert.Equal(0, ExecScalarI("SELECT COUNT(*) FROM Student WHERE StuID=?", stuID) + ExecScalarI("SELECT COUNT(*) FROM Trans"))
        Assert.Equal({"1", "1", "1"}, {cd.AcctAct.Text, cd.AcctInact.Text, cd.AcctPro.Text})
    End Sub

#End Region

#Region "Export"

    ''' <summary>Clicks Export and saves under FileName in the file dialog as a user types it; returns the messages.</summary>
    Private Shared Function Export(ByVal de As DataExport, ByVal FileName As String) As List(Of String)
        Return Ui.Run(AddressOf de.btnExport.PerformClick, onForm:=
            Sub(f)
                Dim dialog As Object = Field(f, "owner")
                CType(Field(dialog, "fileNameComboBox"), ComboBox).Text = FileName
                CType(Field(dialog, "openSaveButton"), Button).PerformClick()
            End Sub)
    End Function

    ''' <summary>A private field of the framework's dialog, declared in its type or a base type.</summary>
    Private Shared Function Field(ByVal Owner As Object, ByVal Name As String) As Object
        Dim t As Type = Owner.GetType()
        While t.GetField(Name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) Is Nothing
            t = t.BaseType
        End While
        Return t.GetField(Name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Owner)
    End Function

    Private Shared Function OpenExport(ByVal ParamArray Columns() As Integer) As DataExport
        Dim de As DataExport = Open(SolsaDex.My.MyProject.Forms.DataExport)
        For Each i As Integer In Columns
            de.AccountList.SetItemChecked(i, True)
        Next
        Return de
    End Function

    ''' <summary>The checked columns of the active accounts go to the CSV file, by name.</summary>
    <Fact>
    Public Sub ExportWritesCheckedColumnsOfActiveAccounts()
        Dim csv As String = Path.Combine(TestDb.NewSession(), "accounts.csv")
        Dim accounts As New _accountManager
        accounts.addAccount(oGlobal.SchID, "Ann", "Smith", 0)
        accounts.addAccount(oGlobal.SchID, "Bob", "Brown", 0)
        accounts.addAccount(oGlobal.SchID, "Cy", "Adams", 1)
        Dim de As DataExport = OpenExport(0, 1, 2, 13)
        de.optActive.Checked = True
        Assert.Equal("Export complete." & vbCr & "2 records exported.", Export(de, csv).Single())
        Assert.Equal({"""Account Number"",""First Name"",""Last Name"",""Account Balance"",", """2"",""Bob"",""Brown"",""0"",", """1"",""Ann"",""Smith"",""0"","},
                     File.ReadAllLines(csv))
    End Sub

    ''' <summary>Accounts registered in the date range are exported; a range that ends before it starts is refused.</summary>
    <Fact>
    Public Sub ExportByRegistrationDateTakesTheRange()
        Dim csv As String = Path.Combine(TestDb.NewSession(), "new.csv")
        Dim accounts As New _accountManager
        accounts.addAccount(oGlobal.SchID, "Ann", "Smith", 0)
        ExecQuery("UPDATE Account SET DateReg=? WHERE AcctID=?", Today.AddDays(-30), accounts.addAccount(oGlobal.SchID, "Bob", "Brown", 0))
        Dim de As DataExport = OpenExport(2)
        de.optActiveReg.Checked = True
        de.FDate.Value = Today.AddDays(1)
        Assert.Equal("'From Date' must be earlier that 'To Date'", Export(de, csv).Single())
        Assert.False(File.Exists(csv))
        de.FDate.Value = Today.AddDays(-7)
        Assert.Equal("Export complete." & vbCr & "1 records exported.", Export(de, csv).Single())
        Assert.Equal({"""Last Name"",", """Smith"","}, File.ReadAllLines(csv))
    End Sub

    ''' <summary>Export by class with no class row chosen asks for a class instead of failing.</summary>
    <Fact>
    Public Sub ExportByClassAsksForAClassWhenNoneIsChosen()
        Dim csv As String = Path.Combine(TestDb.NewSession(), "class.csv")
        Dim de As DataExport = OpenExport(2)
        de.optActiveClass.Checked = True
        Assert.Equal("Please select a class.", Export(de, csv).Single())
    End Sub

#End Region

#Region "QuickBooks transfer"

    ''' <summary>A QuickBooks school whose transfer folder is set on this computer; opens the transfer form.</summary>
    Private Shared Function OpenTransfer(ByVal Folder As String) As QBTransfer
        With oGlobal.School
            .AcctProg = 1
            .BankAcct = "1000"
            .CustDepAcct = "2100"
            .ARAcct = "1200"
            .RefundAcct = "1010"
        End With
        oGlobal.Computer.AcctLinkPath = Folder & "\old.iif"
        Return Open(New QBTransfer)
    End Function

    ''' <summary>Step 1 lists the payment and what it paid in the register; step 2 writes the IIF file and marks them posted.</summary>
    <Fact>
    Public Sub TransferWritesPaymentsToTheIifFile()
        Dim dir As String = TestDb.NewSession()
        Dim chg, pmt As Integer
        Family(chg, pmt)
        Dim q As QBTransfer = OpenTransfer(dir)
        Assert.Equal(dir & "\DancWrks" & Format(Today, "-yy-MM-dd") & ".iif", q.AccountingPath.Text)
        Ui.Run(AddressOf q.btnPrint.PerformClick, DialogResult.Yes)
        Assert.Equal("1", q.RecCount.Text)
        Assert.Contains("Report: " & oGlobal.ReportPath & "GlLink.rpt", Viewer())
        Assert.Equal(2, ExecScalarI("SELECT COUNT(*) FROM GLLink WHERE (GLNo='1000' AND Amount=60) OR (GLNo='4000' AND Amount=-60)"))
        Dim said As List(Of String) = Ui.Run(AddressOf q.btnPostTransactions.PerformClick, DialogResult.Yes)
        Assert.StartsWith("The Transfer File is complete.", said.Last())
        Dim day As String = Format(Today, "MM/dd/yyyy")
        Dim iif As String() = File.ReadAllLines(q.AccountingPath.Text)
        Assert.Contains("CUST,Ann Smith,""Ann"",""Smith""", iif)
        Assert.Contains("TRNS,CASH SALE," & day & ",1000,Ann Smith,60.00,1234,""Check 1234"",N,N,Check", iif)
        Assert.Contains("SPL,CASH SALE," & day & ",4000,Ann Smith,-60.00," & chg & ",""Tuition"",N", iif)
        Assert.Equal("PP", ExecScalarStr("SELECT Status FROM Trans WHERE TID=?", chg) & ExecScalarStr("SELECT Status FROM Trans WHERE TID=?", pmt))
        Assert.Equal("P", ExecScalarStr("SELECT Status FROM TransPair"))
        Assert.Equal(1, ExecScalarI("SELECT COUNT(*) FROM GLHist"))
    End Sub

    ''' <summary>A credit applied to a charge goes as a journal entry; once posted it is not transferred again.</summary>
    <Fact>
    Public Sub CreditGoesAsJournalAndIsNotTransferredTwice()
        Dim dir As String = TestDb.NewSession()
        Dim acct As Integer = New _accountManager().addAccount(oGlobal.SchID, "Ann", "Smith", 0)
        Dim t As New _transManager
        t.addCharge(oGlobal.SchID, acct, Today, "Tuition", "4000", 100, "T", 0, False, 0, 0, 0, 0)
        Dim chg As Integer = ExecScalarI("SELECT MAX(TID) FROM Trans")
        Dim credit As Integer = t.addCredit(oGlobal.SchID, acct, Today, "Sibling discount", 25, False, 0)
        t.addTransPair(oGlobal.SchID, acct, Today, chg, credit, 25, "N", 0, False)
        Dim q As QBTransfer = OpenTransfer(dir)
        Ui.Run(AddressOf q.btnPrint.PerformClick, DialogResult.Yes)
        Ui.Run(AddressOf q.btnPostTransactions.PerformClick, DialogResult.Yes)
        Dim day As String = Format(Today, "MM/dd/yyyy")
        Dim iif As String() = File.ReadAllLines(q.AccountingPath.Text)
        Assert.Contains("TRNS,GENERAL JOURNAL," & day & ",2100,Ann Smith,25.00," & credit, iif)
        Assert.Contains("SPL,GENERAL JOURNAL," & day & ",4000,Ann Smith,-25.00," & chg, iif)
        q.Close()

        q = OpenTransfer(dir)
        Assert.StartsWith("Last Transfer was: ", q.LastTransfer.Text)
        Assert.Equal(Today, q.SDate.Value.Date)
        Assert.Equal({"There were no payments in the" & Chr(13) & "specified date range to transfer."}, Ui.Run(AddressOf q.btnPrint.PerformClick))
        Assert.False(q.btnPostTransactions.Enabled)
    End Sub

    ''' <summary>A point-of-sale invoice goes as a journal split by its department's accounts in the inventory data.</summary>
    <Fact>
    Public Sub SaleIsSplitByTheDepartmentsAccounts()
        Dim dir As String = TestDb.NewSession()
        Dim acct As Integer = New _accountManager().addAccount(oGlobal.SchID, "Ann", "Smith", 0)
        ExecQuery("INSERT INTO PInvHdr (SchID, InvoiceID, AcctID, InvDate, InvTotal, ST1, Status) VALUES (1, 7, ?, ?, 21.2, 1.2, 'N')", acct, Today)
        ExecQuery("INSERT INTO PInvLines (SchID, InvoiceID, AcctID, InvLineNo, Description, Qty, Amount, Cost, Department, Status) VALUES (1, 7, ?, 1, 'Ballet shoes', 2, 20, 4, 'None', 'N')", acct)
        ExecQuery("INSERT INTO PInvHdr (SchID, InvoiceID, AcctID, InvDate, InvTotal, Status) VALUES (2, 7, ?, ?, 5, 'N')", acct, Today.AddYears(-1))
        ExecQuery("INSERT INTO PInvLines (SchID, InvoiceID, AcctID, InvLineNo, Description, Qty, Amount, Cost, Department, Status) VALUES (2, 7, ?, 1, 'Tights', 1, 5, 2, 'None', 'N')", acct)
        ExecQueryI("UPDATE InvDepartment SET SalesGLNo='4100', CostGLNo='5000', InvGLNo='1300' WHERE Department='None'")
        oGlobal.School.ST1Acct = "2200"
        Dim q As QBTransfer = OpenTransfer(dir)
        Ui.Run(AddressOf q.btnPrint.PerformClick, DialogResult.Yes)
        Ui.Run(AddressOf q.btnPostTransactions.PerformClick, DialogResult.Yes)
        Dim journal As String = "GENERAL JOURNAL," & Format(Today, "MM/dd/yyyy") & ","
        Assert.Equal({"TRNS," & journal & "1200,Ann Smith,21.20,7", "SPL," & journal & "2200,Ann Smith,-1.20,7", "SPL," & journal & "4100,Ann Smith,-20.00,7",
                      "SPL," & journal & "5000,Ann Smith,8.00,7", "SPL," & journal & "1300,Ann Smith,-8.00,7", "ENDTRNS"}, File.ReadAllLines(q.AccountingPath.Text).Skip(3))
        Assert.Equal("PP NN", ExecScalarStr("SELECT GROUP_CONCAT(s, ' ') FROM (SELECT h.Status || l.Status AS s FROM PInvHdr h JOIN PInvLines l ON l.SchID=h.SchID AND l.InvoiceID=h.InvoiceID ORDER BY h.SchID)"))
    End Sub

#End Region

#Region "Statistics"

    ''' <summary>Start fills receivables and this month's income by kind, the counts, students by classes and classes.</summary>
    <Fact>
    Public Sub StatisticsShowReceivablesIncomeAndCounts()
        TestDb.NewSession()
        Dim chg, pmt As Integer
        Dim acct As Integer = Family(chg, pmt)
        Dim stuID As Integer = New _studentManager().addStudent(acct, "Amy", "Smith", 0, True, False)
        ExecQuery("UPDATE Student SET NoClasses=2 WHERE StuID=?", stuID)
        Dim clID As Integer = New _classManager().addClass(New ClassRec With {.ClType = "Ballet", .ClLevel = "1", .ClRoom = "A", .ClDay = "Mon"})
        ExecQuery("UPDATE Class SET ClCur=1 WHERE ClID=?", clID)
        Dim s As Statistics = Open(SolsaDex.My.MyProject.Forms.Statistics)
        Assert.Equal("Monthly", s.CycleName1.Text)
        s.btnStart.PerformClick()
        Assert.Equal({"40.00", "0.00", "60.00", "60.00"}, {s.lblTui_R.Text, s.lblPmt_O.Text, s.lblTui_I.Text, s.lblTot_I.Text})
        Assert.Equal({"1", "1"}, {s.Acct_Act.Text, s.Stu_Act.Text})
        Assert.Contains("Students taking 2 Classes:     1", s.ListBox1.Items.Cast(Of String))
        Assert.Equal({"Ballet     1       1     1"}, s.ClassList.Items.Cast(Of String).ToArray())
        Assert.Equal({"1", "1"}, {s.ClassTotal.Text, s.StudentTotal.Text})
    End Sub

    ''' <summary>A statistics report is shown with the dates and sort its option takes.</summary>
    <Fact>
    Public Sub StatisticsReportShowsChosenReport()
        TestDb.NewSession()
        Dim p As PrintStatistics = Open(SolsaDex.My.MyProject.Forms.PrintStatistics)
        p.optReport.CheckedIndex = 2
        Assert.True(p.DateFrame.Visible)
        p.btnDisplay.PerformClick()
        Dim page As String() = Viewer()
        Assert.Equal("Report: " & oGlobal.ReportPath & "\SchStat1.rpt", page(0))
        Assert.Contains("  SDate = " & CStr(New Date(Today.Year, Today.Month, 1)), page)
        Assert.Contains("  Sort = 1", page)
    End Sub

#End Region

#Region "Updates, About and Register"

    Private Shared Function PutUpdate(ByVal Written As Date) As String
        Dim update As String = Path.Combine(Environment.GetEnvironmentVariable("SOLSADEX_TEST_FTPROOT"), "pelsalor610.exe")
        File.WriteAllText(update, "update 6.1.2")
        File.SetLastWriteTime(update, Written)
        Return update
    End Function

    Private Shared Function CheckForUpdate(Optional ByVal Host As String = Nothing) As CheckUpdate
        SolsaDex.My.MySettings.Default.Item("UpdateFtpHost") = If(Host, "127.0.0.1:" & If(Environment.GetEnvironmentVariable("SOLSADEX_TEST_FTP_PORT"), "2121"))
        Return Open(New CheckUpdate)
    End Function

    ''' <summary>A newer update on the server is offered and downloaded; here its installer cannot start, which is said.</summary>
    <Fact>
    Public Sub UpdateIsOfferedAndDownloaded()
        TestDb.NewSession()
        Dim update As String = PutUpdate(Now.AddDays(1))
        Try
            Dim cu As CheckUpdate = CheckForUpdate()
            Assert.Equal("SolsaDex update available.", cu.lblStatus0.Text)
            Dim said As List(Of String) = Ui.Run(AddressOf cu.btnDownload.PerformClick)
            Assert.StartsWith("SolsaDex update file download complete.", said(0))
            Assert.StartsWith("We were unable to successfully start the installation", said.Last())
            Assert.Equal("update 6.1.2", File.ReadAllText(Path.Combine(oGlobal.INIPath, "PelsaLor610.exe")))
            Assert.True(cu.IsDisposed)
        Finally
            File.Delete(update)
        End Try
    End Sub

    ''' <summary>No update on the server, one no newer than the program, and no server are each said as such.</summary>
    <Fact>
    Public Sub UpdateCheckSaysWhenThereIsNothingToGet()
        TestDb.NewSession()
        Assert.Equal("No SolsaDex update available.", CheckForUpdate().lblStatus0.Text)
        Dim update As String = PutUpdate(New Date(2001, 1, 1))
        Try
            Assert.Equal("SolsaDex is up to date.", CheckForUpdate().lblStatus0.Text)
        Finally
            File.Delete(update)
        End Try
        Dim cu As CheckUpdate = CheckForUpdate("127.0.0.1:1")
        Assert.Equal("SolsaDex cannot connect to Internet.", cu.lblStatus0.Text)
        Assert.False(cu.btnDownload.Enabled)
    End Sub

    ''' <summary>About shows the session's database and the licence as the licence file holds it.</summary>
    <Fact>
    Public Sub AboutShowsTheLicenceState()
        TestDb.NewSession()
        Dim a As AboutPelsaLor = Open(SolsaDex.My.MyProject.Forms.AboutPelsaLor)
        Assert.Equal(oGlobal.DBPath & "\DBase01.accdb", a.DataPath.Text)
        Assert.Equal("Database Version: 6.1", a.DBVersion.Text)
        Assert.Equal("UnRegistered", a.lblProgMode.Text)
        Assert.Equal("Demonstration mode", a.lblOnlineRegistration.Text)
        Dim licence As SKCLNET.LFile = SolsaDex.My.MyProject.Forms.Login.LFile1
        Assert.Equal(licence.FloatingUsersCount & " / " & licence.FloatingUsersAllowed, a.lblNetworkUsers.Text)
    End Sub

    ''' <summary>A made-up licence number is refused and the program stays unregistered.</summary>
    <Fact>
    Public Sub RegisterRefusesAMadeUpLicence()
        TestDb.NewSession()
        Dim r As RegisterPelsaLor = Open(SolsaDex.My.MyProject.Forms.RegisterPelsaLor)
        Assert.Matches("^61\d{7}$", r.EntryNo.Text)
        r.LicenseNo.Text = "5551234"
        r.LicenseData.Text = "8192"
        Assert.Equal({"Invalid License Number"}, Ui.Run(AddressOf r.btnUnlock.PerformClick))
        Assert.Equal("UnRegistered", r.lblProgMode.Text)
        Dim licence As SKCLNET.LFile = SolsaDex.My.MyProject.Forms.Login.LFile1
        Assert.Equal("D", licence.ExpireMode)
        Assert.False(licence.GetUserOption(1) Or licence.GetUserOption(4))
    End Sub

#End Region

End Class
