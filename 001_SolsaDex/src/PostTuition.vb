' Posts a tuition charge to each account on the chosen billing frequency and records the run in a
' charge history. Choosing a frequency loads its multiplier and discount into form fields. The
' post button then sums each account's class tuition, or takes a per-month custom amount, and
' applies the multiplier, the discount and any optional fees. It writes one charge row per account
' through EnterCharge and then refreshes that account's balance. The history grid, sorted by date,
' is checked first so the user sees when this frequency was last posted, and the weekday boxes
' filled from TDate feed DoW when per-month class counting is on.
Imports ADODB
Imports Infragistics.Win.UltraMessageBox
Imports Infragistics.Win.UltraWinGrid

Public Class PostTuition
    ''' <summary>
    ''' Multiply, DiscType and DiscAmt hold the selected frequency's settings;
    ''' BillingFreqList_SelectedIndexChanged fills them and the posting loop reads them, so a run
    ''' uses whatever frequency was last selected.
    ''' </summary>
    Dim Multiply As Single
    Dim DiscType As Boolean
    Dim DiscAmt As Single

    ''' <summary>
    ''' Opens its own ADODB connection for each charge and writes one Trans row with SchID
    ''' oGlobal.SchID, Type "C" and Kind "T".
    ''' </summary>
    Private Function EnterCharge(ByVal AcctID As Integer, ByVal TDate As Date, ByVal TDesc As String, ByVal GLNo As String, ByVal Amount As Decimal, ByVal Kind As String, ByVal STax As Integer, ByVal ST1Rate As Single, ByVal ST2Rate As Single) As Single
        ' Tax1 and Tax2 are passed into CalcTax and afterwards written to STax1 and STax2; the
        ' value CalcTax returns, not Amount itself, is stored as Amount and Balance and handed
        ' back to the caller's posted total.
        Dim Tax, Tax1, Tax2 As Decimal
        With New _transManager
            Tax = CDec(.CalcTax(CSng(Amount), STax, ST1Rate, ST2Rate, Tax1, Tax2))
        End With
        Dim ConnectionString As String = oGlobal.ConnectionString
        Dim Connection As ADODB.Connection = New ADODB.Connection
        Connection.Mode = ADODB.ConnectModeEnum.adModeReadWrite
        Connection.Open(ConnectionString)
        Try
        ' Create a recordset variable.
        Dim rs As ADODB.Recordset, rsTID As Object
        ' The next TID is one past the current maximum: with a highest TID of 41 the new row gets
        ' 42, and an empty Trans table makes MAX return NULL, giving 1.
        rsTID = Connection.Execute("SELECT MAX(TID) FROM Trans")
        Dim TNo As Integer
        If IsDBNull(rsTID(0).Value) Then TNo = 1 Else TNo = CInt(rsTID(0).Value + 1)
        rs = New ADODB.Recordset
        rs.ActiveConnection = Connection
        rs.CursorType = CursorTypeEnum.adOpenKeyset
        rs.LockType = LockTypeEnum.adLockOptimistic
        rs.CursorLocation = CursorLocationEnum.adUseServer
        ' A keyset cursor with optimistic locking over the Trans table lets AddNew and Update
        ' insert the row through this connection.
        rs.Open("Trans")
        ' add the new record
        rs.AddNew()
        rs.Fields("SchID").Value = oGlobal.SchID
        rs.Fields("TID").Value = TNo
        rs.Fields("AcctID").Value = AcctID
        rs.Fields("TDate").Value = TDate
        rs.Fields("TDesc").Value = TDesc
        rs.Fields("GLNo").Value = GLNo
        ' Card, check and POS fields get empty or zero defaults, and the row starts with Status
        ' "N" and Closed False.
        rs.Fields("ChkNo").Value = ""
        rs.Fields("Amount").Value = Tax
        rs.Fields("Balance").Value = Tax   '* Balance set to Amount at time of charge entry
        rs.Fields("STax1").Value = Tax1
        rs.Fields("STax2").Value = Tax2
        rs.Fields("Status").Value = "N"
        rs.Fields("Type").Value = "C"
        rs.Fields("Kind").Value = "T"
        rs.Fields("CCard").Value = ""
        rs.Fields("CCDate").Value = ""
        rs.Fields("CCAuth").Value = ""
        rs.Fields("CCRecNo").Value = 0
        rs.Fields("POSTrans").Value = False
        rs.Fields("POSInv").Value = 0
        rs.Fields("Closed").Value = False
        rs.Update()
        rs.Close()
        Finally
            Connection.Close()
        End Try
        Connection = Nothing
        Return CSng(Tax)
    End Function
    ''' <summary>
    ''' Sorting ChgHist by date ascending puts the most recent posting last, which
    ''' btnPostTuition_Click relies on when it scans the rows backwards.
    ''' </summary>
    Private Sub LoadHistGrid()
        ChgHistGrid.DisplayLayout.Bands(0).Columns("ChgDate").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
        ' Only history rows of kind "T" are loaded.
        ChgHistTableAdapter.Fill(DB_Post.ChgHist, "T") 'Tuition
    End Sub
    Private Sub PostTuition_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fonts are only scaled down; a FontScale of 1 or more leaves them as designed.
        If oGlobal.FontScale < 1 Then
            For Each ctl As Object In Me.Controls
                ctl.font = New Font(CStr(ctl.font.name), ctl.font.size * oGlobal.FontScale)
            Next
            ChgHistGrid.Font = New Font(ChgHistGrid.Font.Name, ChgHistGrid.Font.Size * oGlobal.FontScale)
        End If
        If oGlobal.ScreenSize <> 1 Then
            Width = CInt(Width * oGlobal.ScreenSize)
            Height = CInt(Height * oGlobal.ScreenSize)
        End If
        Top = MainMenu.Top
        ' Aligns the form's top with the main menu and centres it horizontally over it.
        Left = CInt(MainMenu.Left + (MainMenu.Width - Width) / 2)
        Text = Application.ProductName & " -Post Tuition V" & Application.ProductVersion
        BackColor = oGlobal.ColorDialog
        ' Each table adapter needs the connection string before its first Fill.
        AcctBillingTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        AccountTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        ChgCodeTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        ChgHistTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        AcctBillingTableAdapter.Fill(DB_Post.AcctBilling)
        ' add account biling frequencies to combo box
        For i As Integer = 0 To DB_Post.AcctBilling.Rows.Count - 1
            ' Items are numbered from 1, so SelectedIndex + 1 is the billing cycle number passed
            ' to the queries and stored in the history.
            BillingFreqList.Items.Add(CStr(i + 1) & " " & DB_Post.AcctBilling(i).CycleName)
        Next
        LoadHistGrid()
        ' Setting TDate raises ValueChanged when the date changes, which fills the description
        ' with the month name.
        TDate.Value = Now.Date
        ' Selecting the first frequency raises SelectedIndexChanged, which loads the multiplier
        ' and discount and enables the post button.
        BillingFreqList.SelectedIndex = 0
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnPostTuition_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPostTuition.Click
        If MsgBox("This operation CANNOT be reversed." & Chr(13) & "Are you sure you want to proceed?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Post Tuition") <> MsgBoxResult.Yes Then Exit Sub
        With New _transManager
        End With
        Dim Tmgr As New _transManager
        Dim Cmgr As New _transManager
        Dim Hmgr As New _transManager
        Dim Amgr As New _accountManager
        Dim StuFee, AcctFee, Tuition, Charge, TotalPosted, TuitionMonth As Single
        Dim AcctsPosted, ClassNumDay As Integer
        Dim Rs, rsClasses As OleDb.OleDbDataReader
        ' A roster reader is opened up front so the per-student loop can close the previous one
        ' before reopening.
        rsClasses = Cmgr.getClRoster(0)
        Dim GLNo As String
        Dim Kind As Char
        Dim Tax As Integer
        With New ChgCodeManager
            Dim TDesc As String
            Dim ChgCode As New ChgCode
            ' Charge code 1 supplies the GL number, kind and tax setting used for every charge in
            ' this run.
            .getChgCodeFromId(1, ChgCode)
            GLNo = ChgCode.GLNo
            Kind = ChgCode.Kind
            Tax = ChgCode.Tax
            TDesc = Me.TDesc.Text       ' Remember selected Description
        End With
        ' Result starts as Yes, so a plan with no history row posts without a second prompt. Only
        ' the last matching row in grid order, the most recent, is shown.
        Dim Result As MsgBoxResult = MsgBoxResult.Yes
        ' The button stays disabled after the run; only choosing a billing frequency enables it
        ' again.
        btnPostTuition.Enabled = False
        Processing.Visible = True
        ProgressBar1.Visible = True
        ProgressBar1.Value = 0
        ' Scanning from the last row backwards reaches the latest posting for this cycle first,
        ' given the ascending date sort set in LoadHistGrid.
        For i As Integer = Me.ChgHistGrid.Rows.Count - 1 To 0 Step -1
            Dim row As UltraGridRow = Me.ChgHistGrid.Rows(i)
            If row.Cells("ChgBillingCycle").Value = BillingFreqList.SelectedIndex + 1 Then
                Result = MsgBox("Tuition was last Posted for:" & vbCr & vbCr & BillingFreqList.Text & vbCr & vbCr & "On: " & row.Cells("ChgDate").Value & vbCr & vbCr & "Is it okay to Post Tuition?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Post Tuition")
                Exit For
            End If
        Next
        If Result = MsgBoxResult.Yes Then
            Try
                ' A failed fill is retried once; a second failure is not caught here and leaves
                ' the handler.
                AccountTableAdapter.FillByBillingFreq(DB_Post.Account, BillingFreqList.SelectedIndex + 1)
            Catch ex As Exception
                AccountTableAdapter.FillByBillingFreq(DB_Post.Account, BillingFreqList.SelectedIndex + 1)
            End Try
            Dim AcctName As String = ""
            Try
                For Each row As Object In DB_Post.Account.Rows
                    Dim AcctID As Integer = row.AcctID
                    AcctName = row.AcctName
                    ' Fees, charge and tuition are reset per account; StuFee then accumulates over
                    ' the account's students.
                    StuFee = 0
                    AcctFee = 0
                    Charge = 0
                    Tuition = 0
                    If chkAccountFee.Checked Then AcctFee = row.AccountFeeAmount
                    If row.TuitionSel = 5 Then      ' using 'Acct Custom Tuition' for current month?
                        ' The custom amount for TDate's month replaces the computed class tuition,
                        ' and no student fees are gathered on this path.
                        Tuition = getCustomTuition(row)
                    Else
                        Rs = Tmgr.getStus(AcctID)
                        While Rs.Read
                            TuitionMonth = 0    ' Clear this month's tuition for this student
                            If Not IsNothing(rsClasses) Then rsClasses.Close()
                            ' Each student's enrolled classes are read afresh after the previous
                            ' reader is closed.
                            rsClasses = Cmgr.getClRoster(CInt(Rs("StuID")))   ' Make sure roster is open when needed
                            While rsClasses.Read()     ' Loop thru each enrolled class
                                If chkClassesPerMonth.Checked Then
                                    With New _transManager
                                        ClassNumDay = .getClDayNo(rsClasses("ClID"))   ' Day Of Week of the class as set for this month
                                    End With
                                    ' With per-month counting, a class's tuition is multiplied by
                                    ' how many of its weekday fall in the month: a 20.00 Tuesday
                                    ' class in a month with 4 Tuesdays adds 80.00.
                                    TuitionMonth = TuitionMonth + DoW(ClassNumDay) * rsClasses("Tuition")  ' Total tuition for the number of classes scheduled
                                Else
                                    TuitionMonth = TuitionMonth + rsClasses("Tuition")
                                End If
                            End While
                            If chkStudentFee.Checked Then
                                StuFee = StuFee + Rs("StudentFeeAmount")
                            End If
                            Tuition = Tuition + TuitionMonth
                        End While
                        If Not IsNothing(Rs) Then Rs.Close()
                        If Not IsNothing(rsClasses) Then rsClasses.Close()
                    End If
                    ' An account whose tuition comes to zero gets no charge, even if fees would
                    ' apply.
                    If Tuition > 0 Then
                        ' Multiplier and discount act on tuition only, and fees are added
                        ' afterwards: tuition 100 with Multiply 3 gives 300, a fractional DiscAmt
                        ' of 0.05 gives 285, and StuFee 10 plus AcctFee 5 makes 300.00 posted.
                        Tuition = Tuition * Multiply
                        ' DiscType True subtracts DiscAmt as a fixed amount; False treats it as a
                        ' fraction of the tuition.
                        If DiscType = True Then
                            Tuition = Tuition - DiscAmt
                        Else
                            Tuition = Tuition * (1.0 - DiscAmt)
                        End If
                        Tuition = CSng(System.Math.Round(Tuition + StuFee + AcctFee, 2))
                        Charge = EnterCharge(AcctID, TDate.Value, TDesc.Text, GLNo, CDec(Tuition), Kind, Tax, oGlobal.School.ST1Rate, oGlobal.School.ST2Rate)
                        ' Pauses 100 ms after the insert before recalculating the account balance.
                        Threading.Thread.Sleep(100)
                        Amgr.setAcctBalance(AcctID)
                        If row.TuitionSel = 5 Then      ' using 'Acct Custom Tuition' for current month?
                            Application.DoEvents()
                            ' The posted amount, fees included, is written back into the month's
                            ' custom column as a negative value, which getCustomTuition turns into
                            ' 0 on a later run for the same month.
                            updateCustomTuition(row, Tuition)
                        End If
                        ' Totals use the amount EnterCharge returns, not Tuition.
                        TotalPosted = TotalPosted + Charge      '  Total Tuition Posted
                        AcctsPosted = AcctsPosted + 1     '  Total Accounts Posted to
                        AmountPosted.Text = FormatNumber(TotalPosted, 2)
                        AccountsPosted.Text = AcctsPosted.ToString
                        ' The bar wraps back to 0 after 99, so it keeps cycling on long runs
                        ' rather than showing overall progress.
                        ProgressBar1.Value = (ProgressBar1.Value + 1) Mod 100
                        Application.DoEvents()
                    End If
                Next
            Catch Ex As Exception
                ' Any failure inside the account loop shows the account name, message and stack
                ' trace, then End terminates the application; charges already written stay, and no
                ' history row is added.
                Dim Info As New UltraMessageBoxInfo
                Info.Buttons = MessageBoxButtons.OK
                Info.Icon = MessageBoxIcon.Error
                Info.Caption = "Post Tuition Charges"
                Info.TextFormatted = "Posting Tuition Charges interupted on account '" & AcctName & "'." & _
                    "<br/>" & "Please record the account name and error message" & _
                    "<br/>" & "then click the link below for assistance." & _
                    "<br/><br/>" & "Error message: ' " & Ex.Message & " '<br/>Call Stack:<br/>" & Replace(Ex.StackTrace, vbCr, "<br/>") & "<br/><br/>" & _
                    "<a  href = " & Chr(39) & "www.helpdesk.example/support/connect-to-a-technician/" & Chr(39) & "> Connect To Technician</a>"
                UltraMessageBoxManager1.ShowMessageBox(Info)
                End
            End Try
            ProgressBar1.Value = ProgressBar1.Maximum
            If AcctsPosted > 0 Then
                ' A history row is written only when at least one account was charged; it records
                ' date, total, count and cycle number with kind "T", and reloading the grid lets
                ' the next run's prompt see it.
                Hmgr.addChgHist(oGlobal.SchID, TDate.Value, TotalPosted, AcctsPosted, BillingFreqList.SelectedIndex + 1, "T"c)
                LoadHistGrid()
                MsgBox("Tuition posted to " & AcctsPosted.ToString & " accounts." & Chr(13) & "Amount posted " & FormatNumber(TotalPosted, 2) & ".", MsgBoxStyle.Information, "Post Tuition")
            Else
                MsgBox("No tuition charges posted." & Chr(13) & "This Account Billing Frequency contains" & Chr(13) & "no active accounts with enrolled students.", MsgBoxStyle.Information, "Post Tuition")
            End If
        End If
        Processing.Visible = False
        ProgressBar1.Visible = False
    End Sub
    Private Sub TDesc_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TDesc.GotFocus
        TDesc.SelectAll()
    End Sub

    Private Sub TDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TDate.ValueChanged
        TDesc.Text = Format(TDate.Value, "MMMM ") & "Tuition"
        If chkClassesPerMonth.Checked Then chkClassesPerMonth_CheckedChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Returns the count shown in the weekday box for the class's day number; 7 and any value
    ''' outside 1 to 6 fall to Sunday. The boxes hold numbers once chkClassesPerMonth has filled
    ''' them, and posting calls DoW only while that box is checked.
    ''' </summary>
    Private Function DoW(ByVal DayNo As Integer) As Integer
        '   MonthFrame month calendar dates column order is 1 = Monday thru 7 - Sunday
        Select Case DayNo
            Case 1                      'Monday
                Return CInt(ClMon.Text)
            Case 2
                Return CInt(ClTue.Text)
            Case 3
                Return CInt(ClWed.Text)
            Case 4
                Return CInt(ClThr.Text)
            Case 5
                Return CInt(ClFri.Text)
            Case 6
                Return CInt(ClSat.Text)
            Case Else
                Return CInt(ClSun.Text)
        End Select
    End Function

    Private Sub chkClassesPerMonth_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkClassesPerMonth.CheckedChanged
        '' Count the # of Mon, Tues, Wed, etc in the Tuition Post Month
        ''   MonthFrame month calendar dates column order is 1 = Monday thru 7 - Sunday
        Dim Col(6) As Integer
        ' Counts are taken from TDate only when the box is checked. Changing TDate while it is
        ' checked recounts them.
        If chkClassesPerMonth.Checked = True Then
            Dim ndx, NumDaysInMonth As Integer
            For ndx = 0 To 6
                Col(ndx) = 0
            Next
            ' Get the # of days in this month
            Select Case TDate.Value.Month
                Case 4, 6, 9, 11
                    NumDaysInMonth = 30
                Case 2
                    If Date.IsLeapYear(TDate.Value.Year) Then NumDaysInMonth = 29 Else NumDaysInMonth = 28
                Case Else
                    NumDaysInMonth = 31
            End Select
            Dim i, d As Integer
            For i = 1 To NumDaysInMonth
                ' DayOfWeek gives 0 for Sunday through 6 for Saturday and indexes Col directly; a
                ' 31-day month starting on a Monday yields 5 for Monday, Tuesday and Wednesday and
                ' 4 for the rest.
                d = DateSerial(TDate.Value.Year, TDate.Value.Month, i).DayOfWeek
                ' Column order is 1 = Monday thru 7 - Sunday
                '   DayOfWeek returns value of 0 thru 6 where 0 = Sunday < Monday < ----- < Saturday
                Col(d) = Col(d) + 1     ' Sets index ranged 0 thru 6
            Next
            ClSun.Text = Col(0).ToString
            ClMon.Text = Col(1).ToString
            ClTue.Text = Col(2).ToString
            ClWed.Text = Col(3).ToString
            ClThr.Text = Col(4).ToString
            ClFri.Text = Col(5).ToString
            ClSat.Text = Col(6).ToString
            MonthFrame.Visible = True
        Else
            MonthFrame.Visible = False
        End If
    End Sub
    Private Sub BillingFreqList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles BillingFreqList.SelectedIndexChanged
        ' Get the number of enabled accounts using the new billing frquency
        Dim Accts As New _accountManager
        ' An index of -1 leaves the previous settings and labels in place.
        If BillingFreqList.SelectedIndex < 0 Then Exit Sub
        ' getAcctBillingData receives the form fields Multiply, DiscType and DiscAmt, which the
        ' posting loop later reads; its return value heads the account count label.
        lblAccountsNo.Text = Accts.getAcctBillingData(oGlobal.SchID, BillingFreqList.SelectedIndex + 1, Multiply, DiscType, DiscAmt) & " Accounts:"
        AccountsNo.Text = Accts.getAcctBillingCount(oGlobal.SchID, BillingFreqList.SelectedIndex + 1)
        ' The on-screen counters start again at zero for the new frequency.
        AccountsPosted.Text = "0"
        AmountPosted.Text = "0.00"
        MulDisplay.Text = FormatNumber(Multiply, 4)
        If DiscType Then
            DiscDisplay.Text = FormatNumber(DiscAmt, 2)
        Else
            ' A fractional discount displays as a percentage, so 0.05 shows as 5.000%.
            DiscDisplay.Text = FormatPercent(DiscAmt, 3)
        End If
        btnPostTuition.Enabled = True
    End Sub
    ''' <summary>
    ''' Picks the CTnn column for TDate's month, with December taken by Case Else.
    ''' </summary>
    Private Function getCustomTuition(ByRef Row As DB_Post.AccountRow) As Decimal
        ' Get current month (current posting month) end of month custom tuition amount
        Dim TAmt As Decimal
        Select Case TDate.Value.Month
            Case 1
                TAmt = Row.CT01
            Case 2
                TAmt = Row.CT02
            Case 3
                TAmt = Row.CT03
            Case 4
                TAmt = Row.CT04
            Case 5
                TAmt = Row.CT05
            Case 6
                TAmt = Row.CT06
            Case 7
                TAmt = Row.CT07
            Case 8
                TAmt = Row.CT08
            Case 9
                TAmt = Row.CT09
            Case 10
                TAmt = Row.CT10
            Case 11
                TAmt = Row.CT11
            Case Else
                TAmt = Row.CT12
        End Select
        ' Negative values, which updateCustomTuition writes after posting, count as zero, so
        ' re-running the same month charges nothing from this column.
        If TAmt < 0 Then TAmt = 0
        Return CDec(TAmt)
    End Function
    ''' <summary>
    ''' Row is a DataRow passed ByRef, so the in-memory row changes as well as the database column.
    ''' </summary>
    Private Sub updateCustomTuition(ByRef Row As DB_Post.AccountRow, ByVal TAmt As Single)
        ' adds the Tuition Charge amount passed in to the Outstanding Balance for the month passed in
        Select Case TDate.Value.Month
            Case 1
                ' A column that is already negative grows more negative by the amount; otherwise
                ' it is replaced by the negated amount, so posting 150 from a CT03 of 150 leaves
                ' -150.
                If Row.CT01 < 0 Then
                    Row.CT01 = CDec(Row.CT01 - TAmt)
                Else
                    Row.CT01 = -TAmt
                End If
            Case 2
                If Row.CT02 < 0 Then
                    Row.CT02 = CDec(Row.CT02 - TAmt)  ' BalForwd + TAmt (Neg nbr) = (Neg nbr), convert to Decimal
                Else
                    Row.CT02 = -TAmt
                End If
            Case 3
                If Row.CT03 < 0 Then
                    Row.CT03 = CDec(Row.CT03 - TAmt)  ' increase the BalForwd amount*
                Else
                    Row.CT03 = -TAmt
                End If
            Case 4
                If Row.CT04 < 0 Then
                    Row.CT04 = CDec(Row.CT04 - TAmt)  ' increase the BalForwd amount*
                Else
                    Row.CT04 = -TAmt
                End If
            Case 5
                If Row.CT05 < 0 Then
                    Row.CT05 = CDec(Row.CT05 - TAmt)  ' increase the BalForwd amount*
                Else
                    Row.CT05 = -TAmt
                End If
            Case 6
                If Row.CT06 < 0 Then
                    Row.CT06 = CDec(Row.CT06 - TAmt)  ' increase the BalForwd amount*
                Else
                    Row.CT06 = -TAmt
                End If
            Case 7
                If Row.CT07 < 0 Then
                    Row.CT07 = CDec(Row.CT07 - TAmt)  ' increase the BalForwd amount*
                Else
                    Row.CT07 = -TAmt
                End If
            Case 8
                If Row.CT08 < 0 Then
                    Row.CT08 = CDec(Row.CT08 - TAmt)  ' increase the BalForwd amount*
                Else
                    Row.CT08 = -TAmt
                End If
            Case 9
                If Row.CT09 < 0 Then
                    Row.CT09 = CDec(Row.CT09 - TAmt) ' increase the BalForwd amount*
                Else
                    Row.CT09 = -TAmt
                End If
            Case 10
                If Row.CT10 < 0 Then
                    Row.CT10 = CDec(Row.CT10 - TAmt) ' increase the BalForwd amount*
                Else
                    Row.CT10 = -TAmt
                End If
            Case 11
                If Row.CT11 < 0 Then
                    Row.CT11 = CDec(Row.CT11 - TAmt) ' increase the BalForwd amount*
                Else
                    Row.CT11 = -TAmt
                End If
            Case 12
                If Row.CT12 < 0 Then
                    Row.CT12 = CDec(Row.CT12 - TAmt) ' increase the BalForwd amount*
                Else
                    Row.CT12 = -TAmt
                End If
        End Select
        ' The column name is built from the month, such as CT03 for March, and the row's new value
        ' is written back for this AcctID alone.
        ExecQuery("UPDATE Account SET CT" & Format(TDate.Value.Month, "00") & "=? WHERE AcctID=?", Row("CT" & Format(TDate.Value.Month, "00")), Row.AcctID)
    End Sub
End Class
