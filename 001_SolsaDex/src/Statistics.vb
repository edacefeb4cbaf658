' Shows school statistics in a form that scales itself on load, fills in the school name, session
' and billing cycle names, and hides the main menu. Clicking Start runs six query phases in a
' fixed order: open receivables, this month's income, account and student counts, a histogram of
' classes per student, class totals, and projected payments per billing cycle. Each phase does its
' work once and then keeps pumping messages until Timer1 ticks, so TimerDone is the state shared
' between btnStart_Click and Timer1_Tick. The group box backgrounds change to oGlobal.BackColor as
' phases finish, and the buttons stay disabled until the last one ends.
Imports ADODB

Public Class Statistics
    ''' <summary>
    ''' Set only by Timer1_Tick and cleared by btnStart_Click before each wait loop, so each loop
    ''' ends on the first tick that is handled after the flag is cleared.
    ''' </summary>
    Dim TimerDone As Boolean = False

    ''' <summary>
    ''' Font scaling is applied only when FontScale is below 1, so a scale above 1 leaves fonts at
    ''' their design size, while ScreenSize resizes the form in either direction.
    ''' </summary>
    Private Sub Statistics_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Controls inside a group box are not in Me.Controls, so each box's children are rescaled
        ' in a separate loop; ListBox1 gets its own assignment.
        If FontScale < 1 Then
            'change font size for all controls except groupbox
            For Each ctl In Me.Controls
                ctl.font = New Font(CStr(ctl.font.name), ctl.font.size * FontScale)
            Next
            For Each ctl In GroupBox1.Controls
                ctl.font = New Font(CStr(ctl.font.name), ctl.font.size * FontScale)
            Next
            For Each ctl In GroupBox2.Controls
                ctl.font = New Font(CStr(ctl.font.name), ctl.font.size * FontScale)
            Next
            For Each ctl In GroupBox3.Controls
                ctl.font = New Font(CStr(ctl.font.name), ctl.font.size * FontScale)
            Next
            For Each ctl In GroupBox5.Controls
                ctl.font = New Font(CStr(ctl.font.name), ctl.font.size * FontScale)
            Next
            ListBox1.Font = New Font(ListBox1.Font.Name, ListBox1.Font.Size * FontScale)
        End If
        If ScreenSize <> 1.0 Then
            Width = Width * ScreenSize
            Height = Height * ScreenSize
        End If
        ' Centering comes after the resize so it uses the final Width and Height.
        CenterToParent()

        Me.Text = Application.ProductName & " -School Statistics V" & Application.ProductVersion
        lblSchool.Text = oGlobal.School.SName
        lblSession.Text = oGlobal.School.SessionName

        Dim Data As New _accountManager
        ' The first nine rows of the billing table are read in order to label cycles 1 to 9; the
        ' Start button overwrites these labels later from getAcctBillingData.
        Dim rs As OleDb.OleDbDataReader = Data.getAcctBillingTbl(SchID)
        rs.Read()
        CycleName1.Text = rs.Item("CycleName")
        rs.Read()
        CycleName2.Text = rs.Item("CycleName")
        rs.Read()
        CycleName3.Text = rs.Item("CycleName")
        rs.Read()
        CycleName4.Text = rs.Item("CycleName")
        rs.Read()
        CycleName5.Text = rs.Item("CycleName")
        rs.Read()
        CycleName6.Text = rs.Item("CycleName")
        rs.Read()
        CycleName7.Text = rs.Item("CycleName")
        rs.Read()
        CycleName8.Text = rs.Item("CycleName")
        rs.Read()
        CycleName9.Text = rs.Item("CycleName")
        ' MainMenu is hidden while this form is open; btnMainMenu only closes this form.
        MainMenu.Hide()
    End Sub

    Private Sub btnMainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainMenu.Click

        Me.Close()
    End Sub
    ''' <summary>
    ''' Scales the open balance down to its pre-tax share by the ratio of balance to amount.
    ''' Example: Amt 110, Bal 55, STax1 10, STax2 0 gives 55 / 110 * 100 = 50.
    ''' </summary>
    Private Function getBalance(ByVal Amt As Single, ByVal Bal As Single, _
                                ByVal STax1 As Single, ByVal STax2 As Single) As Single
        getBalance = Bal / Amt * (Amt - STax1 - STax2)
    End Function

    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        Dim School As New _schoolManager, One As Boolean = True
        Dim TransData As _transManager

        ' Both buttons are disabled so neither Start nor Close can run while the DoEvents loops
        ' below are still pumping messages; they are re-enabled at the end.
        Me.UseWaitCursor = True
        btnStart.Enabled = False
        btnMainMenu.Enabled = False

        ' Index 0 of each array holds receivables (the _R labels) and index 1 holds this month's
        ' income (the _I labels). NTrans is an Object, so its additions are late-bound.
        Dim RTot(1), RPay(1), RLat(1), RCos(1), RMis(1), RPOS(1) As Single
        Dim NTrans(1) As Object
        Dim OPay(0), OCre(0) As Single

        RTot(0) = 0
        RPay(0) = 0
        RCos(0) = 0
        RLat(0) = 0
        RMis(0) = 0
        RPOS(0) = 0
        OPay(0) = 0
        OCre(0) = 0
        NTrans(0) = 0
        lblReg_R.Text = FormatNumber(RTot(0), 2)
        lblTui_R.Text = FormatNumber(RPay(0), 2)
        lblCos_R.Text = FormatNumber(RCos(0), 2)
        lblLat_R.Text = FormatNumber(RLat(0), 2)
        lblMis_R.Text = FormatNumber(RMis(0), 2)
        lblPOS_R.Text = FormatNumber(RPOS(0), 2)
        lblPmt_O.Text = FormatNumber(OPay(0), 2)
        lblCre_O.Text = FormatNumber(OCre(0), 2)
        lblTot_R.Text = FormatNumber(NTrans(0), 2)

        RTot(1) = 0
        RPay(1) = 0
        RLat(1) = 0
        RCos(1) = 0
        RMis(1) = 0
        RPOS(1) = 0
        NTrans(1) = 0
        lblReg_I.Text = FormatNumber(RTot(1), 2)
        lblTui_I.Text = FormatNumber(RPay(1), 2)
        lblLat_I.Text = FormatNumber(RLat(1), 2)
        lblCos_I.Text = FormatNumber(RCos(1), 2)
        LblMis_I.Text = FormatNumber(RMis(1), 2)
        lblPOS_I.Text = FormatNumber(RPOS(1), 2)
        lblTot_I.Text = FormatNumber(NTrans(1), 2)
        ' All labels and lists are reset first so that a second run does not show stale figures
        ' while the new phases are working.
        ClassList.Items.Clear()
        ListBox1.Items.Clear()
        ' This first wait of about 250 ms lets the zeroed labels paint before any query runs.
        Timer1.Interval = 250
        Timer1.Start()
        TimerDone = False
        ' Every phase uses the same pattern: Start the timer, clear TimerDone, then loop on
        ' DoEvents. The One flag makes the phase's work run once, on the first pass, and the loop
        ' then waits for the tick. A tick is only handled inside DoEvents, so clearing the flag
        ' after Start cannot miss it.
        While Not TimerDone
            Application.DoEvents()
        End While
        'Section 1- Receivables and Income
        Timer1.Interval = 500
        Timer1.Start()
        TimerDone = False
        One = True
        While Not TimerDone
            Application.DoEvents()
            If One Then
                One = False
                TransData = New _transManager
                ' Only rows with a nonzero Balance are read, so fully settled transactions are
                ' ignored.
                Dim rst As OleDb.OleDbDataReader = ExecQueryReturnDR("SELECT * FROM Trans WHERE Balance<>0 ORDER BY TDate")
                While rst.Read
                    ' Type C rows are charges split by Kind into pre-tax sums. Type P goes to
                    ' OPay, and types R and M both go to OCre, as raw balances without tax
                    ' removed.
                    Select Case rst.Item("Type")
                        Case "C"
                            Select Case rst.Item("Kind")
                                Case "P"
                                    RPOS(0) = RPOS(0) + getBalance(rst.Item("Amount"), rst.Item("Balance"), rst.Item("STax1"), rst.Item("STax2"))
                                Case "R"
                                    RTot(0) = RTot(0) + getBalance(rst.Item("Amount"), rst.Item("Balance"), rst.Item("STax1"), rst.Item("STax2"))
                                Case "T"
                                    RPay(0) = RPay(0) + getBalance(rst.Item("Amount"), rst.Item("Balance"), rst.Item("STax1"), rst.Item("STax2"))
                                Case "L"
                                    RLat(0) = RLat(0) + getBalance(rst.Item("Amount"), rst.Item("Balance"), rst.Item("STax1"), rst.Item("STax2"))
                                Case "C"
                                    RCos(0) = RCos(0) + getBalance(rst.Item("Amount"), rst.Item("Balance"), rst.Item("STax1"), rst.Item("STax2"))
                                Case "M"
                                    RMis(0) = RMis(0) + getBalance(rst.Item("Amount"), rst.Item("Balance"), rst.Item("STax1"), rst.Item("STax2"))
                                Case Else
                                    ' For a charge of an unknown Kind, the raw balance is
                                    ' subtracted here and the pre-tax balance is added below.
                                    ' Example: Amount 110, Balance 110, taxes 10 gives 100 - 110 =
                                    ' -10 for the total.
                                    NTrans(0) -= rst.Item("Balance")
                            End Select
                        Case "P"
                            OPay(0) += rst.Item("Balance")
                        Case "R"
                            OCre(0) += rst.Item("Balance")
                        Case "M"
                            OCre(0) += rst.Item("Balance")
                    End Select
                    ' Each row, of any Type, adds its pre-tax balance to the receivables total,
                    ' including the P, R and M rows counted above.
                    NTrans(0) += getBalance(rst.Item("Amount"), rst.Item("Balance"), rst.Item("STax1"), rst.Item("STax2"))
                End While

                lblReg_R.Text = FormatNumber(RTot(0), 2)
                lblTui_R.Text = FormatNumber(RPay(0), 2)
                lblCos_R.Text = FormatNumber(RCos(0), 2)
                lblLat_R.Text = FormatNumber(RLat(0), 2)
                lblMis_R.Text = FormatNumber(RMis(0), 2)
                lblPOS_R.Text = FormatNumber(RPOS(0), 2)
                lblPmt_O.Text = FormatNumber(OPay(0), 2)
                lblCre_O.Text = FormatNumber(OCre(0), 2)

            End If
        End While
        ' The total label is written after the wait loop ends, not inside the one-time block like
        ' the other receivable labels.
        lblTot_R.Text = FormatNumber(NTrans(0), 2)
        Application.DoEvents()
        Timer1.Start()
        TimerDone = False
        One = True
        'Section 1- Income
        While Not TimerDone
            Application.DoEvents()
            If One Then
                One = False
                RPOS(1) = 0
                RTot(1) = 0
                RPay(1) = 0
                RLat(1) = 0
                RCos(1) = 0
                RMis(1) = 0
                NTrans(1) = 0

                TransData = New _transManager
                ' The month and year of today's date are placed into the SQL, so only TransPair
                ' rows paid in the current calendar month are counted.
                Dim rst As OleDb.OleDbDataReader = ExecQueryReturnDR("SELECT * FROM TransPair WHERE Month(PDate)=" _
                                & Month(Now.Date) & " and Year(PDate)=" & Year(Now.Date) & " ORDER BY PDate")
                While rst.Read()
                    ' The kind is looked up through the row's ChgID, not read from the paired row
                    ' itself.
                    Select Case TransData.getTransKind(rst.Item("ChgID"))
                        Case "P"
                            RPOS(1) += rst.Item("Amount")
                        Case "R"
                            RTot(1) += rst.Item("Amount")
                        Case "T"
                            RPay(1) += rst.Item("Amount")
                        Case "L"
                            RLat(1) += rst.Item("Amount")
                        Case "C"
                            RCos(1) += rst.Item("Amount")
                        Case "M"
                            RMis(1) += rst.Item("Amount")
                        ' An unknown kind is subtracted here and added back below, so it adds
                        ' nothing net. Example: rows of kind T 100 and kind X 40 give a total of
                        ' 100.
                        Case Else
                            NTrans(1) -= rst.Item("Amount")
                    End Select
                    NTrans(1) += rst.Item("Amount")

                End While
                lblReg_I.Text = FormatNumber(RTot(1), 2)
                lblTui_I.Text = FormatNumber(RPay(1), 2)
                lblLat_I.Text = FormatNumber(RLat(1), 2)
                lblCos_I.Text = FormatNumber(RCos(1), 2)
                LblMis_I.Text = FormatNumber(RMis(1), 2)
                lblPOS_I.Text = FormatNumber(RPOS(1), 2)
                lblTot_I.Text = FormatNumber(NTrans(1), 2)
            End If
        End While

        ' Recoloring a group box marks the preceding phase as finished; the DoEvents that follows
        ' lets the new color paint before the next phase.
        GroupBox1.BackColor = oGlobal.BackColor
        Application.DoEvents()
        Timer1.Start()
        TimerDone = False
        One = True
        While Not TimerDone
            Application.DoEvents()
            'Section 2 Accounts
            If One Then
                One = False
                ' The second argument selects a status code of 0, 1 or 2, which fills the Act, Ina
                ' and Pro labels for both accounts and students.
                Acct_Act.Text = School.getCountofAccounts(SchID, 0).ToString
                Acct_Ina.Text = School.getCountofAccounts(SchID, 1).ToString
                Acct_Pro.Text = School.getCountofAccounts(SchID, 2).ToString
                Stu_Act.Text = School.getCountofStudents(SchID, 0).ToString
                Stu_Ina.Text = School.getCountofStudents(SchID, 1).ToString
                Stu_Pro.Text = School.getCountofStudents(SchID, 2).ToString
            End If
        End While
        GroupBox3.BackColor = oGlobal.BackColor
        Application.DoEvents()
        Timer1.Start()
        TimerDone = False
        One = True
        While Not TimerDone
            Application.DoEvents()
            If One Then
                One = False
                ' cntClass has eleven slots, 0 to 10, and slot 10 collects every student with ten
                ' or more classes.
                Dim cntClass(10), cnt As Integer
                ListBox1.Items.Clear()
                ' Only students with Status 0 at this school are counted.
                Dim rst As OleDb.OleDbDataReader = ExecQueryReturnDR("SELECT * FROM Student WHERE Status=0 and SchID=" & SchID & " ORDER BY StuID")
                cnt = 0
                Do
                    cntClass(cnt) = 0
                    cnt += 1
                Loop Until cnt > 10

                While rst.Read
                    ' Out-of-range values are clamped rather than rejected. Example: NoClasses 12
                    ' lands in slot 10, and -1 lands in slot 0.
                    cnt = rst.Item("NoClasses")
                    If cnt < 0 Then cnt = 0
                    If cnt > 10 Then cnt = 10
                    cntClass(cnt) += 1
                End While
                ' Each label is 26 characters plus a count padded to 6 columns. The longer
                ' 28-character last label uses a padding of 4, so every line is 32 characters and
                ' the counts line up.
                ListBox1.Items.Add("Students taking 0 Classes:" & cntClass(0).ToString.PadLeft(6))
                ListBox1.Items.Add("Students taking 1 Class:  " & cntClass(1).ToString.PadLeft(6))
                ListBox1.Items.Add("Students taking 2 Classes:" & cntClass(2).ToString.PadLeft(6))
                ListBox1.Items.Add("Students taking 3 Classes:" & cntClass(3).ToString.PadLeft(6))
                ListBox1.Items.Add("Students taking 4 Classes:" & cntClass(4).ToString.PadLeft(6))
                ListBox1.Items.Add("Students taking 5 Classes:" & cntClass(5).ToString.PadLeft(6))
                ListBox1.Items.Add("Students taking 6 Classes:" & cntClass(6).ToString.PadLeft(6))
                ListBox1.Items.Add("Students taking 7 Classes:" & cntClass(7).ToString.PadLeft(6))
                ListBox1.Items.Add("Students taking 8 Classes:" & cntClass(8).ToString.PadLeft(6))
                ListBox1.Items.Add("Students taking 9 Classes:" & cntClass(9).ToString.PadLeft(6))
                ' The list is written after the whole reader is consumed, so it appears all at
                ' once when the phase ends.
                ListBox1.Items.Add("Students taking 10+ Classes:" & cntClass(10).ToString.PadLeft(4))
            End If
        End While
        GroupBox4.BackColor = oGlobal.BackColor
        Application.DoEvents()
        Timer1.Start()
        TimerDone = False
        One = True
        While Not TimerDone
            Application.DoEvents()
            'Section 4 Classes
            If One Then
                One = False
                ' ClassCnt counts class rows and ClassTot sums ClCur over all of them. mStr, mCnt
                ' and mInt are parallel arrays holding a group key, the number of classes in it
                ' and their summed ClCur.
                Dim ClassTot = 0, ClassCnt = 0, mStr() As String, mInt() As Integer, mCnt() As Integer
                Dim rst As OleDb.OleDbDataReader = ExecQueryReturnDR("SELECT ClType, ClLevel, ClCur FROM Class WHERE SchID=" _
                                                                     & SchID & " ORDER BY ClType,ClLevel")
                If Not rst.HasRows Then
                    MsgBox("No Classes Defined", MsgBoxStyle.Information, "Statistics")
                Else
                    ' ClassCnt is still 0 here, so each array starts with one empty slot, which
                    ' serves as the spare slot for the first new key.
                    ReDim mStr(ClassCnt), mInt(ClassCnt), mCnt(ClassCnt)
                    Dim Cnt = 0, cCnt As Integer = 0
                    While rst.Read
                        ClassCnt += 1
                        Dim lLevel As String
                        ' The key is the type padded to 8 plus the level padded to 4, or " ---"
                        ' when the level is null, so equal type and level pairs group together.
                        If IsDBNull(rst.Item("ClLevel")) Then lLevel = " ---" Else lLevel = rst.Item("ClLevel").ToString.PadLeft(4)

                        Dim Clss As String = rst.Item("ClType").ToString.PadRight(8) & lLevel
                        Dim CCur As Integer = rst.Item("ClCur")
                        ' This is a linear search. On a match, Exit For leaves Cnt at the matching
                        ' index; with no match, the For loop ends with Cnt one past the upper
                        ' bound.
                        For Cnt = 0 To mStr.GetUpperBound(0)
                            If Clss = mStr(Cnt) Then
                                mInt(Cnt) += CCur
                                mCnt(Cnt) += 1
                                Exit For
                            End If
                        Next
                        ' A new key goes into the spare last slot, and then all three arrays grow
                        ' by one. This keeps an empty slot at the end, so the display loop stops
                        ' one short of the upper bound. Example: two Math level 1 rows with ClCur
                        ' 5 and 7 give one line with count 2 and total 12.
                        If Cnt > mStr.GetUpperBound(0) Then
                            cCnt = mStr.GetUpperBound(0)
                            mInt(cCnt) = CCur
                            mStr(cCnt) = Clss
                            mCnt(cCnt) = 1
                            ReDim Preserve mStr(cCnt + 1)
                            ReDim Preserve mInt(cCnt + 1)
                            ReDim Preserve mCnt(cCnt + 1)
                        End If
                    End While
                    For cCnt = 0 To mStr.GetUpperBound(0) - 1
                        ClassList.Items.Add(mStr(cCnt) & "    " & mCnt(cCnt).ToString.PadLeft(4) & mInt(cCnt).ToString.PadLeft(6))

                        ClassTot += mInt(cCnt)
                        ClassList.Refresh()
                    Next
                End If
                ' When no classes exist, the message box is shown and both totals display 0.
                ClassTotal.Text = ClassCnt
                StudentTotal.Text = ClassTot
            End If
        End While

        GroupBox5.BackColor = oGlobal.BackColor
        Application.DoEvents()
        Timer1.Start()
        TimerDone = False
        One = True
        While Not TimerDone
            Application.DoEvents()
            'Section 2 Projected Payments
            If One Then
                One = False
                ' proj is indexed by billing frequency and is used for cycles 1 to 9.
                Dim proj(10) As Single, cnt As Integer
                For cnt = 0 To 9
                    proj(cnt) = 0
                Next
                Dim rst As OleDb.OleDbDataReader
                Dim BillingData As New _accountManager
                ' Only accounts with Status 0 at this school add to the projection.
                rst = ExecQueryReturnDR("SELECT * FROM Account WHERE Status=0 and SchID=" & SchID & " ORDER BY AcctID")
                While rst.Read
                    Dim acctCnt As Integer = 1
                    ' A null BillingFreq puts the account in bucket 1.
                    If Not IsDBNull(rst.Item("BillingFreq")) Then acctCnt = rst.Item("BillingFreq")
                    ' A TuitionSel below 5 uses the computed tuition; any other value reads a
                    ' per-month column instead.
                    If rst.Item("TuitionSel") < 5 Then
                        proj(acctCnt) += BillingData.getAcctTuition(rst.Item("AcctID"))
                    Else
                        ' The column name is CT followed by the two-digit current month, for
                        ' example CT03 in March. The absolute value is added, so a negative stored
                        ' amount still increases the projection.
                        Dim mo As String = Format(Month(Now.Date), "00")
                        proj(acctCnt) += Math.Abs(rst.Item("CT" & mo))
                    End If
                End While
                rst = BillingData.getAcctBillingTbl(SchID)
                Dim Cycle As Single, pct As Boolean, Extn As Single
                ' The returned cycle name replaces the label text set at load. The values left in
                ' Cycle, pct and Extn after the call drive the arithmetic below.
                CycleName1.Text = BillingData.getAcctBillingData(SchID, 1, Cycle, pct, Extn)
                Amount1.Text = FormatNumber(proj(1), 2)
                Multiply1.Text = FormatNumber(Cycle, 2)
                ' When pct is True, Extn is subtracted as a flat amount: proj 100, Cycle 12, Extn
                ' 50 gives 1150. Otherwise Extn is a fraction shown as a percent: Extn 0.05 gives
                ' 1200 * 0.95 = 1140.
                If pct Then
                    Discount1.Text = FormatNumber(Extn, 2)
                    Extend1.Text = FormatNumber((proj(1) * Cycle) - Extn, 2)
                Else
                    Discount1.Text = FormatPercent(Extn, 3)
                    Extend1.Text = FormatNumber((proj(1) * Cycle) * (1 - Extn), 2)
                End If
                ' Cycles 2 to 9 repeat the same steps, each with its own proj slot and labels.
                CycleName2.Text = BillingData.getAcctBillingData(SchID, 2, Cycle, pct, Extn)
                Amount2.Text = FormatNumber(proj(2), 2)
                Multiply2.Text = FormatNumber(Cycle, 2)
                If pct Then
                    Discount2.Text = FormatNumber(Extn, 2)
                    Extend2.Text = FormatNumber((proj(2) * Cycle) - Extn, 2)
                Else
                    Discount2.Text = FormatPercent(Extn, 3)
                    Extend2.Text = FormatNumber((proj(2) * Cycle) * (1 - Extn), 2)
                End If
                CycleName3.Text = BillingData.getAcctBillingData(SchID, 3, Cycle, pct, Extn)
                Amount3.Text = FormatNumber(proj(3), 2)
                Multiply3.Text = FormatNumber(Cycle, 2)
                If pct Then
                    Discount3.Text = FormatNumber(Extn, 2)
                    Extend3.Text = FormatNumber((proj(3) * Cycle) - Extn, 2)
                Else
                    Discount3.Text = FormatPercent(Extn, 3)
                    Extend3.Text = FormatNumber((proj(3) * Cycle) * (1 - Extn), 2)
                End If
                CycleName4.Text = BillingData.getAcctBillingData(SchID, 4, Cycle, pct, Extn)
                Amount4.Text = FormatNumber(proj(4), 2)
                Multiply4.Text = FormatNumber(Cycle, 2)
                If pct Then
                    Discount4.Text = FormatNumber(Extn, 2)
                    Extend4.Text = FormatNumber((proj(4) * Cycle) - Extn, 2)
                Else
                    Discount4.Text = FormatPercent(Extn, 3)
                    Extend4.Text = FormatNumber((proj(4) * Cycle) * (1 - Extn), 2)
                End If
                CycleName5.Text = BillingData.getAcctBillingData(SchID, 5, Cycle, pct, Extn)
                Amount5.Text = FormatNumber(proj(5), 2)
                Multiply5.Text = FormatNumber(Cycle, 2)
                If pct Then
                    Discount5.Text = FormatNumber(Extn, 2)
                    Extend5.Text = FormatNumber((proj(5) * Cycle) - Extn, 2)
                Else
                    Discount5.Text = FormatPercent(Extn, 3)
                    Extend5.Text = FormatNumber((proj(5) * Cycle) * (1 - Extn), 2)
                End If
                CycleName6.Text = BillingData.getAcctBillingData(SchID, 6, Cycle, pct, Extn)
                Amount6.Text = FormatNumber(proj(6), 2)
                Multiply6.Text = FormatNumber(Cycle, 2)
                If pct Then
                    Discount6.Text = FormatNumber(Extn, 2)
                    Extend6.Text = FormatNumber((proj(6) * Cycle) - Extn, 2)
                Else
                    Discount6.Text = FormatPercent(Extn, 3)
                    Extend6.Text = FormatNumber((proj(6) * Cycle) * (1 - Extn), 2)
                End If
                CycleName7.Text = BillingData.getAcctBillingData(SchID, 7, Cycle, pct, Extn)
                Amount7.Text = FormatNumber(proj(7), 2)
                Multiply7.Text = FormatNumber(Cycle, 2)
                If pct Then
                    Discount7.Text = FormatNumber(Extn, 2)
                    Extend7.Text = FormatNumber((proj(7) * Cycle) - Extn, 2)
                Else
                    Discount7.Text = FormatPercent(Extn, 3)
                    Extend7.Text = FormatNumber((proj(7) * Cycle) * (1 - Extn), 2)
                End If
                CycleName8.Text = BillingData.getAcctBillingData(SchID, 8, Cycle, pct, Extn)
                Amount8.Text = FormatNumber(proj(8), 2)
                Multiply8.Text = FormatNumber(Cycle, 2)
                If pct Then
                    Discount8.Text = FormatNumber(Extn, 2)
                    Extend8.Text = FormatNumber((proj(8) * Cycle) - Extn, 2)
                Else
                    Discount8.Text = FormatPercent(Extn, 3)
                    Extend8.Text = FormatNumber((proj(8) * Cycle) * (1 - Extn), 2)
                End If
                CycleName9.Text = BillingData.getAcctBillingData(SchID, 9, Cycle, pct, Extn)
                Amount9.Text = FormatNumber(proj(9), 2)
                Multiply9.Text = FormatNumber(Cycle, 2)
                If pct Then
                    Discount9.Text = FormatNumber(Extn, 2)
                    Extend9.Text = FormatNumber((proj(9) * Cycle) - Extn, 2)
                Else
                    Discount9.Text = FormatPercent(Extn, 3)
                    Extend9.Text = FormatNumber((proj(9) * Cycle) * (1 - Extn), 2)
                End If
            End If
        End While
        ' This is the last phase, so the controls and cursor are restored once this box is
        ' recolored.
        GroupBox2.BackColor = oGlobal.BackColor
        Application.DoEvents()
        btnStart.Enabled = True
        btnMainMenu.Enabled = True
        Me.UseWaitCursor = False
    End Sub

    ''' <summary>
    ''' This only raises the flag; the timer keeps running, so each phase clears the flag after its
    ''' Start and then waits for the next tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        TimerDone = True
    End Sub

    ''' <summary>
    ''' The report form is shown modally and disposed when it returns.
    ''' </summary>
    Private Sub btnReports_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReports.Click
        PrintStatistics.ShowDialog()
        PrintStatistics.Dispose()
    End Sub
End Class
