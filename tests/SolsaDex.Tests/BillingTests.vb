Imports SolsaDex

''' <summary>
''' What the billing, student and class tests start from, beside FormInput's: accounts, students and classes made
''' through the program's own managers, the Account screen opened as Go To Account opens it, and message boxes
''' answered in turn.
''' </summary>
Public MustInherit Class JobTestBase

    ''' <summary>
    ''' It makes the account through the program's own manager and returns its new ID.
    ''' </summary>
    Protected Shared Function Acct(ByVal fName As String, ByVal lName As String) As Integer
        Return New _accountManager().addAccount(1, fName, lName, 0)
    End Function

    Protected Shared Function Stu(ByVal acctID As Integer, ByVal fName As String) As Integer
        ' Every student made here gets the last name Smith, whatever the account is called.
        Return New _studentManager().addStudent(acctID, fName, "Smith", 0, True, False)
    End Function

    ''' <summary>A class on day dayNo (1 Monday) at hhmm for the minutes given.</summary>
    Protected Shared Function Cls(ByVal clType As String, ByVal dayNo As Integer, ByVal hhmm As String, ByVal minutes As Integer,
                                  ByVal tuition As Single, Optional ByVal max As Integer = 20) As Integer
        ' hhmm must be four digits: "1600" becomes "16:00" before CDate parses it.
        Dim start As Date = CDate(hhmm.Insert(2, ":"))
        ' For "1600", 60 minutes and day 1, the class gets ClDay "Mon", ClStart " 4:00pm" and
        ' ClStop " 5:00pm". Each time is lower-cased and padded on the left to seven characters.
        Return New _classManager().addClass(New ClassRec With {.ClType = clType, .ClLevel = "1", .ClRoom = "", .ClDayNo = dayNo,
            .ClDay = WeekdayName(dayNo, True, FirstDayOfWeek.Monday), .ClTime = hhmm, .ClLength = minutes, .ClTuition = tuition, .ClMax = max,
            .ClLAge = 1, .ClUAge = 99, .ClStart = start.ToString("h:mmtt").ToLower().PadLeft(7), .ClStop = start.AddMinutes(minutes).ToString("h:mmtt").ToLower().PadLeft(7)})
    End Function

    Protected Shared Function OpenAccount(ByVal acctID As Integer) As SolsaDex.Account
        oGlobal.AcctID = acctID
        Dim screen As SolsaDex.Account = SolsaDex.My.MyProject.Forms.Account
        screen.Show()
        ' The screen is put on its transactions tab before DoEvents, so the billing tests start
        ' where the transaction buttons are.
        screen.AcctTab.SelectedTab = screen.AcctTrans
        Application.DoEvents()
        Return screen
    End Function

    Protected Shared Function Num(ByVal sql As String, ByVal ParamArray values() As Object) As Decimal
        ' Val reads the leading number of the text and gives 0 when there is none, so Num cannot
        ' tell a zero from text with no number.
        Return CDec(Val(DbStr(sql, values)))
    End Function


End Class

''' <summary>Posting tuition, charges, payments, credits and refunds, each entered on the program's own screens.</summary>
Public Class BillingTests
    Inherits JobTestBase

    ''' <summary>Pays on the Account screen: Enter Payment takes the cash, then Apply Payment applies it.</summary>
    Private Shared Sub Pay(ByVal screen As SolsaDex.Account, ByVal amount As String, ByVal apply As Action(Of ApplyPayment))
        ' Every message box is answered Yes. The handler gets the EnterPayment dialog first and
        ' then the ApplyPayment dialog that follows it.
        Ui.Run(Sub() screen.btnEnterPayment.PerformClick(), DialogResult.Yes,
            Sub(f)
                If TypeOf f Is EnterPayment Then
                    ' OnDialog turns the typed handler into the Action(Of Form) that Ui.Run takes,
                    ' and here it is called at once with f.
                    OnDialog(Of EnterPayment)(Sub(p)
                                                  ' The first payment type in the list is taken; the
                                                  ' payment test later expects its stored Kind to be
                                                  ' "$".
                                                  p.PmtTypeList.SelectedIndex = 0
                                                  p.TAmt.Text = amount
                                                  p.btnEnter.PerformClick()
                                              End Sub)(f)
                Else
                    OnDialog(Of ApplyPayment)(Sub(a)
                                                  apply(a)
                                                  ' Exit closes the ApplyPayment dialog after the
                                                  ' caller's apply step has run.
                                                  a.btnExit.PerformClick()
                                              End Sub)(f)
                End If
            End Sub)
    End Sub

    Private Shared Sub ChargeOnScreen(ByVal screen As SolsaDex.Account, ByVal code As String, ByVal amount As String)
        Ui.Run(Sub() screen.btnEnterCharge.PerformClick(), onForm:=OnDialog(Of EnterCharge)(
            Sub(c)
                ' The charge code is picked by its exact text in the list.
                c.ChgCodeList.SelectedIndex = c.ChgCodeList.FindStringExact(code)
                c.TAmt.Text = amount
                c.btnEnter.PerformClick()
                ' Cancel comes after Enter to leave the dialog once the one charge is in.
                c.btnCancel.PerformClick()
            End Sub))
    End Sub

    ''' <summary>
    ''' Posting for cycle 1 charges only the account on that cycle and leaves the cycle-2 account
    ''' untouched. It also writes one ChgHist row for the run.
    ''' </summary>
    <Fact>
    Public Sub PostTuitionChargesTheCycleAccountsAndRecordsTheRun()
        TestDb.NewSession()
        Dim monthly As Integer = Acct("Ann", "Smith"), other As Integer = Acct("Bo", "Jones")
        ' The second account moves to cycle 2, so the cycle-1 posting skips it.
        __DataBaseCore.ExecQuery("UPDATE Account SET BillingFreq=2 WHERE AcctID=?", other)
        Dim ballet As Integer = Cls("Ballet", 1, "1600", 60, 50)
        Enrol(Stu(monthly, "Amy"), monthly, ballet)
        Enrol(Stu(other, "Bea"), other, ballet)

        ' Post Tuition runs from the main menu, with every message box answered Yes.
        Dim said As List(Of String) = Ui.Run(Sub() Application.OpenForms.OfType(Of MainMenu)().Single().MMPostTuition.PerformClick(), DialogResult.Yes,
            OnDialog(Of PostTuition)(Sub(p)
                                         ' Index 0 is cycle 1, as the ChgHist check below shows.
                                         p.BillingFreqList.SelectedIndex = 0
                                         p.btnPostTuition.PerformClick()
                                         p.btnCancel.PerformClick()
                                     End Sub))

        ' Only the one cycle-1 account is counted as posted.
        Assert.Contains(said, Function(s) s.StartsWith("Tuition posted to 1 accounts."))
        Assert.Equal(50D, Num("SELECT Amount FROM Trans WHERE AcctID=? AND Type='C' AND Kind='T'", monthly))
        Assert.Equal(0, DbInt("SELECT COUNT(TID) FROM Trans WHERE AcctID=?", other))
        Assert.Equal(50D, New _accountManager().getAcctBalance(monthly))
        Assert.Equal(1, DbInt("SELECT COUNT(*) FROM ChgHist WHERE ChgBillingCycle=1 AND ChgType='T' AND ChgAccts=1 AND ChgTotal=50"))
    End Sub

    ''' <summary>
    ''' The cycle's multiplier and fixed discount, the student fee and classes counted by the days of the posting month
    ''' (May 2024 has five Wednesdays) make the charge; posting the cycle again asks first.
    ''' </summary>
    <Fact>
    Public Sub PostTuitionAppliesTheCycleRulesAndWarnsOfARepeat()
        TestDb.NewSession()
        Dim ann As Integer = Acct("Ann", "Smith")
        __DataBaseCore.ExecQuery("UPDATE Account SET BillingFreq=2 WHERE AcctID=?", ann)
        ' Cycle 2 gets a fixed discount of 5.
        __DataBaseCore.ExecQuery("UPDATE AcctBilling SET DiscType=True, DiscAmount=5 WHERE CycleNo=2")
        Dim amy As Integer = Stu(ann, "Amy")
        __DataBaseCore.ExecQuery("UPDATE Student SET StudentFeeAmount=10 WHERE StuID=?", amy)
        ' The class falls on day 3, a Wednesday, at 50 a class; with the posting date in May 2024,
        ' five such days fall in the month.
        Enrol(amy, ann, Cls("Tap", 3, "1700", 60, 50))
        Dim post As Action(Of Form) = OnDialog(Of PostTuition)(
            Sub(p)
                ' Index 1 picks cycle 2, which is the account's cycle.
                p.BillingFreqList.SelectedIndex = 1
                p.TDate.Value = #5/1/2024#
                p.chkClassesPerMonth.Checked = True
                p.chkStudentFee.Checked = True
                p.btnPostTuition.PerformClick()
                p.btnCancel.PerformClick()
            End Sub)
        Dim menu As MainMenu = Application.OpenForms.OfType(Of MainMenu)().Single()

        Ui.Run(Sub() menu.MMPostTuition.PerformClick(), DialogResult.Yes, post)
        ' The expected 505 combines the cycle's multiplier, the discount of 5, the student fee of
        ' 10 and five classes in the month.
        Assert.Equal(505D, Num("SELECT Amount FROM Trans WHERE AcctID=? AND Kind='T'", ann))
        ' The description is the posting month's name followed by "Tuition".
        Assert.Equal("May Tuition", DbStr("SELECT TDesc FROM Trans WHERE AcctID=?", ann))

        ' Posting the same cycle again brings a warning that says when it was last posted.
        Dim said As List(Of String) = Ui.Run(Sub() menu.MMPostTuition.PerformClick(), DialogResult.Yes, post)
        Assert.Contains(said, Function(s) s.StartsWith("Tuition was last Posted for:"))
    End Sub

    ''' <summary>Custom monthly tuition is charged once: the month's amount is marked posted, so posting again charges nothing.</summary>
    <Fact>
    Public Sub CustomTuitionIsPostedOncePerMonth()
        TestDb.NewSession()
        Dim ann As Integer = Acct("Ann", "Smith")
        ' The account is put on custom tuition, with 80 due in May (CT05).
        __DataBaseCore.ExecQuery("UPDATE Account SET TuitionSel=5, CT05=80 WHERE AcctID=?", ann)
        Dim post As Action(Of Form) = OnDialog(Of PostTuition)(
            Sub(p)
                p.BillingFreqList.SelectedIndex = 0
                p.TDate.Value = #5/1/2024#
                p.btnPostTuition.PerformClick()
                p.btnCancel.PerformClick()
            End Sub)
        Dim menu As MainMenu = Application.OpenForms.OfType(Of MainMenu)().Single()
        Ui.Run(Sub() menu.MMPostTuition.PerformClick(), DialogResult.Yes, post)
        ' The same May posting runs a second time.
        Ui.Run(Sub() menu.MMPostTuition.PerformClick(), DialogResult.Yes, post)
        Assert.Equal(80D, Num("SELECT SUM(Amount) FROM Trans WHERE AcctID=? AND Kind='T'", ann))
        ' Posting turns the month's amount negative, which marks it as posted and stops the second
        ' run from charging it again.
        Assert.Equal(-80D, Num("SELECT CT05 FROM Account WHERE AcctID=?", ann))
    End Sub

    ''' <summary>
    ''' Enter Charge on the Account screen records one charge whose balance equals its amount.
    ''' </summary>
    <Fact>
    Public Sub EnterChargeAddsTheChargeToTheAccount()
        TestDb.NewSession()
        Dim ann As Integer = Acct("Ann", "Smith")
        ChargeOnScreen(OpenAccount(ann), "Late Fee", "15.00")
        Using dr = __DataBaseCore.ExecQueryReturnDR("SELECT * FROM Trans WHERE AcctID=?", ann)
            Assert.True(dr.Read())
            ' Late Fee is stored as type C with kind L.
            Assert.Equal("C", CStr(dr("Type"))) : Assert.Equal("L", CStr(dr("Kind"))) : Assert.Equal("Late Fee", CStr(dr("TDesc")))
            Assert.Equal(15D, CDec(dr("Amount"))) : Assert.Equal(15D, CDec(dr("Balance")))
            Assert.False(dr.Read())
        End Using
        Assert.Equal(15D, New _accountManager().getAcctBalance(ann))
    End Sub

    ''' <summary>
    ''' A 30 cash payment applied to a 50 charge pairs its 30 against that charge.
    ''' </summary>
    <Fact>
    Public Sub CashPaymentAppliedToAChargeLowersItsBalance()
        TestDb.NewSession()
        Dim ann As Integer = Acct("Ann", "Smith")
        ' The charge is made straight through the manager, not on screen.
        Call New _transManager().addCharge(1, ann, Now.Date, "Tuition", "", 50, "T", 0, False, 0, 0, 0, 0)
        Dim chg As Integer = DbInt("SELECT TID FROM Trans WHERE AcctID=?", ann)

        ' RowOf finds the grid row that holds the charge's ID, so that row's Apply cell is
        ' clicked.
        Pay(OpenAccount(ann), "30.00", Sub(a) ClickCell(a.TransGrid, "Apply", RowOf(a.TransGrid, "TID", chg)))

        Dim pmt As Integer = DbInt("SELECT TID FROM Trans WHERE AcctID=? AND Type='P'", ann)
        Assert.Equal("$", DbStr("SELECT Kind FROM Trans WHERE TID=?", pmt))
        ' Payments are stored as negative amounts, and the payment's balance is 0 once all of it
        ' is applied.
        Assert.Equal(-30D, Num("SELECT Amount FROM Trans WHERE TID=?", pmt))
        Assert.Equal(0D, Num("SELECT Balance FROM Trans WHERE TID=?", pmt))
        Assert.Equal(20D, Num("SELECT Balance FROM Trans WHERE TID=?", chg))
        ' The pair row links the charge and the payment; STax 0 marks the net part.
        Assert.Equal(30D, Num("SELECT Amount FROM TransPair WHERE ChgID=? AND PmtID=? AND Status='N' AND STax=0", chg, pmt))
        Assert.Equal(20D, New _accountManager().getAcctBalance(ann))
    End Sub

    ''' <summary>
    ''' A charge under a compound-tax code carries both taxes (tax 2 also on tax 1); half of it paid applies half of the
    ''' net and of each tax, each in its own pair.
    ''' </summary>
    <Fact>
    Public Sub TaxedChargeIsSplitIntoNetAndTaxWhenPartPaid()
        TestDb.NewSession()
        __DataBaseCore.ExecQuery("UPDATE ChgCode SET Tax=4 WHERE ChgID=2")
        ' The rates go on the in-memory school record, which the charge entry is expected to use.
        oGlobal.School.ST1Rate = 0.05
        oGlobal.School.ST2Rate = 0.1
        Dim screen As SolsaDex.Account = OpenAccount(Acct("Ann", "Smith"))
        ChargeOnScreen(screen, "Late Fee", "100.00")
        Dim chg As Integer = DbInt("SELECT TID FROM Trans")
        ' 100 at 5% gives tax 1 of 5, and tax 2 is 10% of 105, which is 10.5, so the total is
        ' 115.5.
        Assert.Equal(115.5D, Num("SELECT Amount FROM Trans WHERE TID=?", chg))
        Assert.Equal(5D, Num("SELECT STax1 FROM Trans WHERE TID=?", chg))
        Assert.Equal(10.5D, Num("SELECT STax2 FROM Trans WHERE TID=?", chg))

        ' Half of the total is paid and applied to the charge.
        Pay(screen, "57.75", Sub(a) ClickCell(a.TransGrid, "Apply", RowOf(a.TransGrid, "TID", chg)))

        Assert.Equal(50D, Num("SELECT Amount FROM TransPair WHERE ChgID=? AND STax=0", chg))
        Assert.Equal(2.5D, Num("SELECT Amount FROM TransPair WHERE ChgID=? AND STax=1", chg))
        ' The 57.75 splits into 50 of net, 2.5 of tax 1 and 5.25 of tax 2, each half of its own
        ' part.
        Assert.Equal(5.25D, Num("SELECT Amount FROM TransPair WHERE ChgID=? AND STax=2", chg))
        Assert.Equal(57.75D, Num("SELECT Balance FROM Trans WHERE TID=?", chg))
    End Sub

    ''' <summary>Auto Apply pays the oldest charge first and stops when the payment is used up.</summary>
    <Fact>
    Public Sub AutoApplyPaysTheOldestChargesFirst()
        TestDb.NewSession()
        Dim ann As Integer = Acct("Ann", "Smith")
        Dim tm As New _transManager
        tm.addCharge(1, ann, Now.Date, "New", "", 50, "T", 0, False, 0, 0, 0, 0)
        ' The older charge is added second, so the order of insertion does not decide which charge
        ' is paid first.
        tm.addCharge(1, ann, Now.Date.AddDays(-30), "Old", "", 30, "T", 0, False, 0, 0, 0, 0)

        Pay(OpenAccount(ann), "60.00", Sub(a) a.btnAutoApply.PerformClick())

        ' The 60 pays Old's 30 in full, and the other 30 takes New from 50 down to 20.
        Assert.Equal(0D, Num("SELECT Balance FROM Trans WHERE TDesc='Old'"))
        Assert.Equal(20D, Num("SELECT Balance FROM Trans WHERE TDesc='New'"))
        Assert.Equal(0D, Num("SELECT Balance FROM Trans WHERE Type='P'"))
    End Sub

    ''' <summary>
    ''' A credit applied to a charge is stored as a negative type M row and paired with status M.
    ''' </summary>
    <Fact>
    Public Sub CreditAppliedToAChargeIsPairedAsCredit()
        TestDb.NewSession()
        Dim ann As Integer = Acct("Ann", "Smith")
        Call New _transManager().addCharge(1, ann, Now.Date, "Tuition", "", 50, "T", 0, False, 0, 0, 0, 0)
        Dim chg As Integer = DbInt("SELECT TID FROM Trans WHERE AcctID=?", ann)
        Dim screen As SolsaDex.Account = OpenAccount(ann)

        ' The handler gets EnterCredit first and then the ApplyPayment dialog.
        Ui.Run(Sub() screen.btnEnterCredit.PerformClick(), DialogResult.Yes,
            Sub(f)
                If TypeOf f Is EnterCredit Then
                    OnDialog(Of EnterCredit)(Sub(c)
                                                 c.TAmt.Text = "10.00"
                                                 c.btnEnter.PerformClick()
                                             End Sub)(f)
                Else
                    OnDialog(Of ApplyPayment)(Sub(a)
                                                  ClickCell(a.TransGrid, "Apply", RowOf(a.TransGrid, "TID", chg))
                                                  a.btnExit.PerformClick()
                                              End Sub)(f)
                End If
            End Sub)

        Dim cr As Integer = DbInt("SELECT TID FROM Trans WHERE AcctID=? AND Type='M'", ann)
        Assert.Equal(-10D, Num("SELECT Amount FROM Trans WHERE TID=?", cr))
        Assert.Equal(0D, Num("SELECT Balance FROM Trans WHERE TID=?", cr))
        Assert.Equal(40D, Num("SELECT Balance FROM Trans WHERE TID=?", chg))
        ' A credit's pair has status M, while the cash payment's pair above has N.
        Assert.Equal(10D, Num("SELECT Amount FROM TransPair WHERE ChgID=? AND PmtID=? AND Status='M'", chg, cr))
    End Sub

    ''' <summary>
    ''' Refunding a payment's unapplied balance records a negative refund and pairs it with that
    ''' payment.
    ''' </summary>
    <Fact>
    Public Sub RefundOfAPaymentBalanceClosesThePayment()
        TestDb.NewSession()
        Dim ann As Integer = Acct("Ann", "Smith")
        ' The payment is made through the manager and left wholly unapplied at 40.
        Dim pmt As Integer = New _transManager().addPayment(1, ann, Now.Date, "Payment", "Cash", 40, "$", "", "", "", ".", False, 0)
        Dim screen As SolsaDex.Account = OpenAccount(ann)

        ' OK answers the message boxes, one of which reports that the refund was recorded.
        Dim said As List(Of String) = Ui.Run(Sub() screen.btnEnterRefund.PerformClick(), DialogResult.OK,
            Sub(f)
                If TypeOf f Is EnterRefund Then
                    OnDialog(Of EnterRefund)(Sub(r)
                                                 ' Payment Balance and Enter run on the EnterRefund
                                                 ' form; the handler's other form is EnterRefundPmt,
                                                 ' where the payment is chosen.
                                                 r.btnPaymentBalance.PerformClick()
                                                 r.btnEnter.PerformClick()
                                             End Sub)(f)
                Else
                    ' The payment is picked by clicking Select in its own row.
                    OnDialog(Of EnterRefundPmt)(Sub(p) ClickCell(p.PaymentGrid, "Select", RowOf(p.PaymentGrid, "TID", pmt)))(f)
                End If
            End Sub)

        Assert.Contains("Refund Recorded.", said)
        Dim ref As Integer = DbInt("SELECT TID FROM Trans WHERE AcctID=? AND Type='R'", ann)
        Assert.Equal(-40D, Num("SELECT Amount FROM Trans WHERE TID=?", ref))
        ' The description is "Refund- " followed by the payment's description.
        Assert.Equal("Refund- Payment", DbStr("SELECT TDesc FROM Trans WHERE TID=?", ref))
        ' The refund takes the charge's place in the pair, with the payment as PmtID.
        Assert.Equal(40D, Num("SELECT Amount FROM TransPair WHERE ChgID=? AND PmtID=?", ref, pmt))
        Assert.Equal(0D, Num("SELECT Balance FROM Trans WHERE TID=?", pmt))
        ' With the refund paired against the whole payment, the account nets to zero.
        Assert.Equal(0D, New _accountManager().getAcctBalance(ann))
    End Sub

End Class
