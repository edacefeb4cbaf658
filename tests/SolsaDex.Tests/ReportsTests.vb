Imports SolsaDex

''' <summary>
''' The report centre: each tab shows its report in the report viewer with the file, parameters and
''' selection formula its options give; the e-mail button sends statements, confirmations, tax credit
''' reports and registration forms through the school's mail server.
''' </summary>
Public Class ReportsTests

    ''' <summary>
    ''' Creates a new Reports form each time and shows it without blocking, then pumps the message
    ''' queue so the messages queued by Show are handled before the test sets any option on the
    ''' form.
    ''' </summary>
    Private Shared Function Open() As Reports
        Dim r As New Reports
        r.Show()
        Application.DoEvents()
        Return r
    End Function

    ''' <summary>
    ''' Picks a tab by its position in ReportTab, then pumps messages so the tab change is handled
    ''' before options on that tab are set.
    ''' </summary>
    Private Shared Sub ChooseTab(ByVal r As Reports, ByVal Index As Integer)
        r.ReportTab.SelectedTab = r.ReportTab.Tabs(Index)
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Sets the selection of every row, not just the listed ones: a row ends up selected exactly
    ''' when its value in Column is among IDs. Rows selected earlier but not listed are deselected.
    ''' For example, Pick(AccountGrid, "AcctID", Smith, Brown) leaves only those two rows selected,
    ''' and a call with no IDs clears the selection.
    ''' </summary>
    Private Shared Sub Pick(ByVal Grid As Infragistics.Win.UltraWinGrid.UltraGrid, ByVal Column As String, ByVal ParamArray IDs() As Integer)
        For Each row In Grid.Rows
            row.Selected = IDs.Contains(CInt(row.Cells(Column).Value))
        Next
    End Sub

    ''' <summary>Clicks Display and returns the lines the report viewer shows.</summary>
    Private Shared Function Display(ByVal r As Reports) As String()
        ' Starts as Nothing, so if no form opens during the click the Assert.NotNull below fails
        ' instead of Split failing on a null string.
        Dim page As String = Nothing
        ' Ui.Run passes each form opened by the click to the handler. The handler copies the text
        ' of the viewer's first child control, then sets DialogResult to Cancel, which closes the
        ' modal form so the click can return.
        Ui.Run(Sub() r.btnDisplay.PerformClick(), onForm:=
            Sub(f)
                page = CType(f, ReportDisplay).CrystalReportViewer1.Controls(0).Text
                f.DialogResult = DialogResult.Cancel
            End Sub)
        Assert.NotNull(page)
        ' Splitting with None keeps empty lines, so element 0 is always the first line of the
        ' page, which is the line Shows compares against the report path.
        Return page.Split({vbCrLf}, StringSplitOptions.None)
    End Function

    ''' <summary>
    ''' The first line must name the report file under oGlobal.ReportPath exactly. The formula and
    ''' each parameter must each match a whole line somewhere on the page, and parameters are
    ''' matched with a two-space indent in any order, so "nowaitlist = True" is found as "
    ''' nowaitlist = True".
    ''' </summary>
    Private Shared Sub Shows(ByVal Page() As String, ByVal FileName As String, ByVal Formula As String, ByVal ParamArray Parameters() As String)
        Assert.Equal("Report: " & oGlobal.ReportPath & FileName, Page(0))
        Assert.Contains("Selection formula: " & Formula, Page)
        For Each p As String In Parameters
            Assert.Contains("  " & p, Page)
        Next
    End Sub

    ''' <summary>Clicks E-Mail, answers No to printing for accounts without an address, and returns what was said.</summary>
    Private Shared Function EMail(ByVal r As Reports) As List(Of String)
        ' The list returned holds the texts of the messages shown during the send, which the tests
        ' search for counts such as "Statements E-Mailed: 1".
        Return Ui.Run(Sub() r.btnEMail.PerformClick(), DialogResult.No)
    End Function

    ''' <summary>
    ''' Reads the To header of every mail that arrived after position Before and sorts the
    ''' addresses, so tests can compare them with a fixed array whatever order they were sent in.
    ''' </summary>
    Private Shared Function Recipients(ByVal Before As Integer) As String()
        Return MailsSince(Before).Select(Function(m) Header(m, "To")).OrderBy(Function(x) x).ToArray()
    End Function

#Region "Display"

    <Fact>
    Public Sub ClassListShowsRosterOfChosenClass()
        ' Seed runs before Open, so the seeded classes and accounts are in the database when the
        ' form shows them and Pick looks for their IDs.
        TestDb.NewSession()
        Seed()
        Dim r As Reports = Open()
        ' With roster option 5 and one class picked, the formula is only the parenthesised list of
        ' chosen class IDs, with no school filter.
        r.ClassListType.CheckedIndex = 5
        Pick(r.ClassGrid, "ClID", Ballet)
        Shows(Display(r), "clasrost.rpt", "( {Class.ClID}=" & Ballet & " )", "FirstLast = False", "nowaitlist = True", "pagebreak = False")
    End Sub

    <Fact>
    Public Sub ClassListPrintsOnThePrinter()
        TestDb.NewSession()
        Seed()
        Dim r As Reports = Open()
        r.ClassListType.CheckedIndex = 5
        Pick(r.ClassGrid, "ClID", Ballet)
        ' Taken a second before the click, so a print job stamped in the same second still counts
        ' as printed since this point.
        Dim since As Date = Date.UtcNow.AddSeconds(-1)
        ' The form handler answers OK to the dialog the print opens, and Assert.Empty checks that
        ' no message was shown during printing.
        Assert.Empty(Ui.Run(Sub() r.btnPrint.PerformClick(), onForm:=Sub(f) f.DialogResult = DialogResult.OK))
        Assert.NotNull(Ui.PrintedSince(since))
    End Sub

    <Fact>
    Public Sub AttendanceListShowsSheetForChosenClass()
        TestDb.NewSession()
        Seed()
        Dim r As Reports = Open()
        ChooseTab(r, 1)
        r.AttendPrintClasses.Checked = True
        Pick(r.ClassGrid, "ClID", Ballet)
        r.AttendChk1.Checked = True
        ' On the attendance tab the school filter {Class.SchID}=1 comes before the class list,
        ' unlike the roster formula above.
        Shows(Display(r), "atnd10co.rpt", "{Class.SchID}=1 and ( {Class.ClID}=" & Ballet & " )", "sphone = True", "sage = False")
    End Sub

    <Fact>
    Public Sub AccountListShowsChosenAccounts()
        TestDb.NewSession()
        Seed()
        Dim r As Reports = Open()
        ChooseTab(r, 2)
        r.AcctStatusList.SelectedIndex = 5
        Pick(r.AccountGrid, "AcctID", Smith, Brown)
        ' Brown comes before Smith in the expected formula although Pick was given Smith first, so
        ' the order of the OR terms does not follow the order passed to Pick.
        Shows(Display(r), "acctphon.rpt", "( {Account.AcctID}=" & Brown & " OR {Account.AcctID}=" & Smith & " )",
              "Selection = For Selected Accounts", "nophone = True")
    End Sub

    <Fact>
    Public Sub StudentBirthdayListShowsMonthChosen()
        TestDb.NewSession()
        Dim r As Reports = Open()
        ChooseTab(r, 3)
        r.StuReportOpt.CheckedIndex = 9
        ' The month list is zero-based: index 3 gives Month(...)=4 in the formula and April as the
        ' parameter.
        r.MonthListBox.SelectedIndex = 3
        Shows(Display(r), "stubday.rpt", "{Student.SchID}=1 and Month({Student.BirthDate})=4 and {Student.Status}=0", "Month = April")
    End Sub

    <Fact>
    Public Sub AccountLabelsShowMailCodeOnTwoColumnSheet()
        TestDb.NewSession()
        Seed()
        Dim r As Reports = Open()
        ChooseTab(r, 4)
        r.LabelTab.SelectedIndex = 1
        r.MLAccounts.CheckedIndex = 2
        ' Making the first mail code row active chooses that code. The formula then joins AcctMail
        ' and filters on MCode 'NEWS', so this test relies on NEWS being the first row after
        ' seeding.
        r.MailCodeGrid.ActiveRow = r.MailCodeGrid.Rows(0)
        r.MLType1.Checked = True
        r.LblCol.Value = 2
        Shows(Display(r), "Label2A.rpt",
              "{Account.SchID}=1 and {Account.AcctID}<>10000 and {Account.Status}=0 and {AcctMail.AcctID}={Account.AcctID} and {AcctMail.MCode}='NEWS'",
              "lstart = 10")
    End Sub

    <Fact>
    Public Sub UnpaidMonthlyTuitionShowsMonthAndLateFees()
        TestDb.NewSession()
        Dim r As Reports = Open()
        ChooseTab(r, 5)
        r.ARReportOpt.CheckedIndex = 10
        r.chkARIncludeLate.Checked = True
        ' The same zero-based offset applies here: index 1 becomes Month = 2.
        r.ARMonthList.SelectedIndex = 1
        Shows(Display(r), "unpdmtui.rpt", "{Account.SchID}=1 and {Account.AcctID}<>10000 and {Account.Status}=0", "LateFee = True", "Month = 2")
    End Sub

    <Fact>
    Public Sub StatementsShowOpenBalancesOfChosenAccount()
        TestDb.NewSession()
        Seed()
        Dim r As Reports = Open()
        ChooseTab(r, 6)
        r.StmtOpt.CheckedIndex = 1
        r.StmtSelOpt2.Checked = True
        Pick(r.AccountGrid, "AcctID", Smith)
        ' SDate and nostudents are read back from the form's own controls, so the test holds for
        ' whatever defaults they load with; nostudents is the negation of StmtChk2.
        Shows(Display(r), "stmtrbal.rpt", "{Account.SchID}=1 and {Account.AcctID}<>10000 and Abs({Trans.Balance})>0.009 and ( {Account.AcctID}=" & Smith & " )",
              "Type = B", "SDate = " & CStr(r.StmtSDate.Value), "nostudents = " & (Not r.StmtChk2.Checked).ToString)
    End Sub

    <Fact>
    Public Sub PaymentsShowTheKindsTicked()
        TestDb.NewSession()
        Dim r As Reports = Open()
        ChooseTab(r, 7)
        ' Clearing these three kinds leaves payments of kind '$' or 'O' and transactions of type
        ' 'R' in the formula; the expected SDate is today, the date left unchanged.
        r.PmtChk1.Checked = False
        r.PmtChk2.Checked = False
        r.PmtChk5.Checked = False
        Shows(Display(r), "Payments.rpt", "{Trans.SchID}=1 and (({Trans.Type}='P' and ({Trans.Kind}='$' or {Trans.Kind}='O')) or {Trans.Type}='R')",
              "Open = False", "SDate = " & CStr(Now.Date))
    End Sub

    <Fact>
    Public Sub IncomeShowsChosenChargeCodeOrSalesTax()
        TestDb.NewSession()
        Seed()
        Dim r As Reports = Open()
        ChooseTab(r, 8)
        r.IncOpt2.Checked = True
        r.ChgCodes2.SelectedIndex = r.ChgCodes2.FindStringExact("Tuition")
        ' Start and end both format today's date, because the test leaves both at their defaults.
        ' The "yyyy,M,d" format writes month and day without leading zeros, as the Date() call
        ' expects.
        Dim dates As String = " and {Trans.TDate}>=Date(" & Format(Now, "yyyy,M,d") & ") and {Trans.TDate}<=Date(" & Format(Now, "yyyy,M,d") & ")"
        Shows(Display(r), "incdetl.rpt", "{Trans.SchID}=1 and {Trans.Status}<>'V' and {Trans.GLNo}='4000'" & dates & " and {Trans.POSTrans}=false")
        ' The last code in the list replaces the GL number filter with the sales tax filter
        ' {TransPair.STax}=2.
        r.ChgCodes2.SelectedIndex = r.ChgCodes2.Items.Count - 1
        Shows(Display(r), "incdetl.rpt", "{Trans.SchID}=1 and {Trans.Status}<>'V' and {TransPair.STax}=2" & dates & " and {Trans.POSTrans}=false")
    End Sub

#End Region

#Region "E-Mail"

    <Fact>
    Public Sub EMailsStatementsToAccountsWithOpenBalances()
        TestDb.NewSession()
        Seed()
        UseTestMailServer()
        Dim r As Reports = Open()
        ChooseTab(r, 6)
        r.StmtOpt.CheckedIndex = 1
        ' Records how many mails the test server already holds, so MailsSince(before) returns only
        ' the mails sent by this click.
        Dim before As Integer = Ui.Mails().Count
        ' One seeded account has an open balance, so one statement is mailed and none printed; the
        ' two count lines are separated by vbCr.
        Assert.Contains("Statements E-Mailed: 1" & vbCr & "Statements Printed:  0", EMail(r))
        Dim mail As String = MailsSince(before).Single()
        Assert.Equal("ann@example.com", Header(mail, "To"))
        Assert.Equal("New School: Account Statement", Header(mail, "Subject"))

        ' Selecting by mail code with the first code active reaches the same single address.
        r.StmtSelOpt4.Checked = True
        r.MailCodeGrid.ActiveRow = r.MailCodeGrid.Rows(0)
        before = Ui.Mails().Count
        Assert.Contains("Statements E-Mailed: 1" & vbCr & "Statements Printed:  0", EMail(r))
        Assert.Equal({"ann@example.com"}, Recipients(before))
    End Sub

    <Fact>
    Public Sub EMailsConfirmationsOfClasses()
        TestDb.NewSession()
        Seed()
        UseTestMailServer()
        Dim r As Reports = Open()
        ChooseTab(r, 2)
        r.AcctRepOpt1.Checked = True
        Dim before As Integer = Ui.Mails().Count
        Assert.Contains("Confirmations E-Mailed: 2" & vbCr & "Confirmations Printed:  0", EMail(r))
        Assert.Equal({"ann@example.com", "bob@example.com"}, Recipients(before))
        ' Single with a condition also checks that exactly one mail went to that address; its body
        ' names the class in capitals.
        Assert.Contains("BALLET", MailsSince(before).Single(Function(m) Header(m, "To") = "ann@example.com"))

        r.AcctSelOpt2.Checked = True
        r.MailCodeGrid.ActiveRow = r.MailCodeGrid.Rows(0)
        before = Ui.Mails().Count
        EMail(r)
        Assert.Equal({"ann@example.com"}, Recipients(before))
    End Sub

    ''' <summary>An account whose e-mail is null in the data is passed over like one with a blank address.</summary>
    <Fact>
    Public Sub ConfirmationsPassOverANullEMail()
        TestDb.NewSession()
        Seed()
        ' A NULL address plus the NEWS code puts this account inside the mail code selection. The
        ' counts of 2 and then 1, with nothing printed, show it is skipped without being mailed or
        ' counted as printed.
        ExecQuery("UPDATE Account SET EMail=NULL WHERE AcctID=?", Brown)
        ExecQuery("INSERT INTO AcctMail (SchID, AcctID, MCode) VALUES (1,?,?)", Brown, "NEWS")
        UseTestMailServer()
        Dim r As Reports = Open()
        ChooseTab(r, 2)
        r.AcctRepOpt1.Checked = True
        Assert.Contains("Confirmations E-Mailed: 2" & vbCr & "Confirmations Printed:  0", EMail(r))
        r.AcctSelOpt2.Checked = True
        r.MailCodeGrid.ActiveRow = r.MailCodeGrid.Rows(0)
        Assert.Contains("Confirmations E-Mailed: 1" & vbCr & "Confirmations Printed:  0", EMail(r))
    End Sub

    <Fact>
    Public Sub EMailsTaxCreditReportsToAccountsThatPaid()
        TestDb.NewSession()
        Seed()
        UseTestMailServer()
        Dim r As Reports = Open()
        ChooseTab(r, 2)
        r.AcctRepOpt14.Checked = True
        ' The period runs from one month back to today, and one account paid within it.
        r.TaxFDate.Value = Now.Date.AddMonths(-1)
        r.TaxTDate.Value = Now.Date
        Dim before As Integer = Ui.Mails().Count
        Assert.Contains("Tax Credit Reports E-Mailed: 1" & vbCr & "Tax Credit Reports Printed:  0", EMail(r))
        Dim mail As String = MailsSince(before).Single()
        Assert.Equal("ann@example.com", Header(mail, "To"))
        Assert.Equal("New School: Tax Credit Report", Header(mail, "Subject"))
        Assert.Contains("Tax Credit Statement", mail)
    End Sub

    <Fact>
    Public Sub EMailsRegistrationFormsWithoutClasses()
        TestDb.NewSession()
        Seed()
        UseTestMailServer()
        Dim r As Reports = Open()
        ChooseTab(r, 2)
        r.AcctRepOpt6.Checked = True
        ' Form option 1 with two accounts picked sends a single mail and prints none, so one of
        ' the picked accounts produces no form.
        r.RegFormList.SelectedIndex = 1
        r.AcctStatusList.SelectedIndex = 5
        Pick(r.AccountGrid, "AcctID", Jones, Brown)
        Dim before As Integer = Ui.Mails().Count
        Assert.Contains("Registration Forms E-Mailed: 1" & vbCr & "Registration Forms Printed:  0", EMail(r))
        Dim mail As String = MailsSince(before).Single()
        Assert.Equal("bob@example.com", Header(mail, "To"))
        Assert.Equal("New School: Registration Forms", Header(mail, "Subject"))

        r.AcctSelOpt2.Checked = True
        r.MailCodeGrid.ActiveRow = r.MailCodeGrid.Rows(0)
        before = Ui.Mails().Count
        EMail(r)
        Assert.Equal({"ann@example.com"}, Recipients(before))
    End Sub

#End Region

#Region "Rules"

    ''' <summary>
    ''' Which accounts get a statement: all charges and payments need activity in the period or a balance;
    ''' open balances an open item, debit or credit; open charges an unpaid charge; one charge code an
    ''' unpaid charge of that code.
    ''' </summary>
    <Fact>
    Public Sub StatementTypeDecidesWhichAccountsGetOne()
        TestDb.NewSession()
        Seed()
        ' The first payment falls inside the period that starts seven days back. Lee's payment
        ' falls before it, and Lee receives no statement of any type.
        AddTrans(Jones, Now.Date.AddDays(-5), "Payment", "", -30, -30, "P", "$")
        AddTrans(NewAccount("Al", "Lee", "al@example.com"), Now.Date.AddDays(-30), "Payment", "", -10, 0, "P", "$")
        UseTestMailServer()
        Dim r As Reports = Open()
        ChooseTab(r, 6)
        r.StmtSDate.Value = Now.Date.AddDays(-7)
        ' Sets the statement type and charge code, mails, and returns the sorted new recipients.
        ' When no item matches Charge, FindStringExact gives -1, which clears the charge
        ' selection.
        Dim sent = Function(Type As Integer, Charge As String) As String()
                       r.StmtOpt.CheckedIndex = Type
                       r.StmtChargeList.SelectedIndex = r.StmtChargeList.FindStringExact(Charge)
                       Dim before As Integer = Ui.Mails().Count
                       EMail(r)
                       Return Recipients(before)
                   End Function
        Assert.Equal({"ann@example.com", "bob@example.com"}, sent(0, ""))
        Assert.Equal({"ann@example.com", "bob@example.com"}, sent(1, ""))
        Assert.Equal({"ann@example.com"}, sent(2, ""))
        Assert.Equal({"ann@example.com"}, sent(3, "Tuition"))
        ' No account has an unpaid Late Fee charge, so choosing that code sends nothing.
        Assert.Empty(sent(3, "Late Fee"))
    End Sub

    ''' <summary>
    ''' Once Select All has picked every class the class reports run on all classes, and the open class
    ''' list on the classes with room left.
    ''' </summary>
    <Fact>
    Public Sub ClassReportsRunOnAllOrOpenClasses()
        TestDb.NewSession()
        Seed()
        Dim r As Reports = Open()
        r.ClassListType.CheckedIndex = 2
        ' Select All picks every class, so the formula drops the list of class IDs and keeps only
        ' the school filter; option 3 then adds ClCur<ClMax.
        r.btnSelectClass.PerformClick()
        Shows(Display(r), "claslist.rpt", "{Class.SchID}=1", "Title = Class List")
        r.ClassListType.CheckedIndex = 3
        Shows(Display(r), "claslist.rpt", "{Class.SchID}=1 and {Class.ClCur}<{Class.ClMax}", "Title = Class List - Open Classes")
    End Sub

    ''' <summary>E-mailing statements by class or day is refused; confirmations only go to active or picked accounts.</summary>
    <Fact>
    Public Sub EMailRefusesSelectionsItCannotSend()
        TestDb.NewSession()
        UseTestMailServer()
        Dim r As Reports = Open()
        ChooseTab(r, 6)
        ' The by-class selection is refused before anything is sent, and that refusal is the only
        ' message returned.
        r.StmtSelOpt3.Checked = True
        Assert.Equal({"E-Mail Statements by Class is not supported."}, EMail(r))
        ChooseTab(r, 2)
        r.AcctRepOpt1.Checked = True
        ' Status index 2 is not one of the selections the refusal message allows, so no
        ' confirmation is sent.
        r.AcctStatusList.SelectedIndex = 2
        Assert.Contains("Confirmation forms may be e-mailed only" & vbCr & "to 'Active' or 'Individual' accounts.", EMail(r))
    End Sub

#End Region

End Class
