Imports CrystalDecisions.CrystalReports.Engine
Imports Infragistics.Win.UltraWinGrid

Partial Public Class Reports
    Inherits System.Windows.Forms.Form

#Region "Attendance Reports"

    ''' <summary>
    ''' Attendance list: the sheet of the chosen column layout ("atnd" + columns + "bl" for a blank
    ''' sheet, "co" otherwise) with the print options; attendance report: clasatnd.rpt for the date
    ''' range. Both run on all classes with students, the picked classes or one teacher's classes.
    ''' </summary>
    Private Sub AttendReportSetup(ByRef myReport As ReportDocument)
        Dim ClassSelection As String
        ' The class choice is tested in a fixed order: picked classes win over everything, the
        ' teacher choice counts only for the attendance list (AttendOptions 0), and anything else
        ' falls to every class of the school whose ClCur is above zero. For example, with the
        ' teacher option checked on the attendance report, the selection is all classes with ClCur
        ' above zero.
        If AttendPrintClasses.Checked Then
            ' Every branch starts from the school's own classes and appends one further condition,
            ' here the fragment SelectedClasses builds from the rows picked in ClassGrid.
            ClassSelection = "{Class.SchID}=" & oGlobal.SchID & " and " & SelectedClasses(False)
        ElseIf AttendPrintTeacher.Checked And AttendOptions.Value = 0 Then
            ClassSelection = "{Class.SchID}=" & oGlobal.SchID & " and " & SelectedStaff()
        Else
            ClassSelection = "{Class.SchID}=" & oGlobal.SchID & " and {Class.ClCur}>0"
        End If

        ' Value 0 of AttendOptions is the attendance list, built from a sheet layout and print
        ' options; every other value runs the dated attendance report.
        If AttendOptions.Value = 0 Then
            'Attendance List
            Select Case AttendListTypeOpt.Value
                ' Each layout value picks a pair of files that differ only in the ending, "bl"
                ' when AttendListChk is checked and "co" when not. For example, layout 1 with the
                ' box checked loads atnd06bl.rpt, and any value past 2 loads the atnd01 pair.
                Case 0
                    myReport.FileName = oGlobal.ReportPath & If(AttendListChk.Checked, "atnd10bl.rpt", "atnd10co.rpt")
                Case 1
                    myReport.FileName = oGlobal.ReportPath & If(AttendListChk.Checked, "atnd06bl.rpt", "atnd06co.rpt")
                Case 2
                    myReport.FileName = oGlobal.ReportPath & If(AttendListChk.Checked, "atnd17bl.rpt", "atnd17co.rpt")
                Case Else
                    myReport.FileName = oGlobal.ReportPath & If(AttendListChk.Checked, "atnd01bl.rpt", "atnd01co.rpt")
            End Select
            ' The sort option's value is passed as it stands, so the report must read the same
            ' numbering that AttendSortOpt uses.
            myReport.SetParameterValue("Sort", AttendSortOpt.Value)
            ' With the date box unchecked, the report gets the fixed date 1 January 1900 in place
            ' of ADateTo, so parameter S always has a value.
            If AttendDateChk.Checked Then
                myReport.SetParameterValue("S", ADateTo.Value)
            Else
                myReport.SetParameterValue("S", DateSerial(1900, 1, 1))
            End If
            ' Only the "co" layouts receive the fifteen print option parameters; the blank "bl"
            ' sheets get just Sort and S.
            If AttendListChk.Checked = False Then
                myReport.SetParameterValue("sphone", AttendChk1.Checked)
                myReport.SetParameterValue("sage", AttendChk2.Checked)
                myReport.SetParameterValue("attend", AttendChk3.Checked)
                myReport.SetParameterValue("balance", AttendChk4.Checked)
                myReport.SetParameterValue("aphone", AttendChk5.Checked)
                myReport.SetParameterValue("snotes", AttendChk6.Checked)
                myReport.SetParameterValue("noblank", AttendChk7.Checked)
                myReport.SetParameterValue("birthdate", AttendChk8.Checked)
                myReport.SetParameterValue("grade", AttendChk9.Checked)
                myReport.SetParameterValue("allergy", AttendChk10.Checked)
                myReport.SetParameterValue("aname", AttendChk11.Checked)
                myReport.SetParameterValue("acctno", AttendChk12.Checked)
                myReport.SetParameterValue("cnotes", AttendChk13.Checked)
                myReport.SetParameterValue("nomax", AttendChk14.Checked)
                myReport.SetParameterValue("acell", AttendChk15.Checked)
            End If
            ' The title is set for both the list and the report, so every run of this method names
            ' its output.
            myReport.SummaryInfo.ReportTitle = "AttendanceList"
        Else
            'Attendance Report
            myReport.FileName = oGlobal.ReportPath & "clasatnd.rpt"
            ' The report covers ADateFrom to ADateTo; ADateTo starts on the first day of the
            ' current month when the form loads.
            myReport.SetParameterValue("FromDate", ADateFrom.Value)
            myReport.SetParameterValue("ToDate", ADateTo.Value)
            myReport.SetParameterValue("Sort", AttendSortOpt.Value)
            myReport.SummaryInfo.ReportTitle = "AttendanceReport"
        End If
        ' The formula is assigned after FileName, because assigning FileName loads the report file
        ' and the formula must belong to the report that is loaded.
        myReport.RecordSelectionFormula = ClassSelection
    End Sub

#End Region

#Region "Student Reports"

    ''' <summary>
    ''' One report file per report type; the selection is the student status, class, mail code,
    ''' e-mail or discount choice, narrowed by gender and, for the month reports, the month.
    ''' </summary>
    Private Sub StudentReportSetup(ByRef myReport As ReportDocument)
        ' The array is indexed by StuReportOpt.Value, so its order must match the option order: 24
        ' names for values 0 to 23. For example, value 7 gives stumnreg.rpt and value 9 gives
        ' stubday.rpt, which are the two month cases below.
        Dim ReportFile() As String = {"stuphone", "stuinfo", "stuattnd", "stueval", "stuschol", "stugrade", "stuyear", "stumnreg", _
                                      "stuage", "stubday", "stumail", "stucarpl", "stuhist", "stunocls", "stunote", "stumedic", _
                                      "stuclass", "studrop", "stuskill", "stuidcrd", "stuinact", "stuwait", "stuccard", "stusched"}
        ' Every student selection starts from the current school, and each later step appends "
        ' and " plus one condition.
        Dim Selection As String = "{Student.SchID}=" & oGlobal.SchID

        myReport.FileName = oGlobal.ReportPath & ReportFile(StuReportOpt.Value) & ".rpt"
        ' FirstLast is True unless the last-first option is checked, so names print first-last by
        ' default.
        myReport.SetParameterValue("FirstLast", Not StuLastFirst2.Checked)
        Select Case StuReportOpt.Value
            Case 0
                'Student List
                myReport.SetParameterValue("nophone", Not StuChk1.Checked)
                myReport.SetParameterValue("noaddress", Not StuChk2.Checked)
                myReport.SetParameterValue("nocity", Not StuChk3.Checked)
                myReport.SetParameterValue("nobirthday", Not StuChk4.Checked)
                myReport.SetParameterValue("noage", Not StuChk5.Checked)
                myReport.SetParameterValue("noemail", Not StuChk6.Checked)
                myReport.SetParameterValue("nomedical", Not StuChk7.Checked)
                myReport.SetParameterValue("noacctname", Not StuChk8.Checked)
                myReport.SetParameterValue("noparent1", Not StuChk9.Checked)
                myReport.SetParameterValue("noparent2", Not StuChk10.Checked)
                myReport.SetParameterValue("noclasses", Not StuChk11.Checked)
                myReport.SetParameterValue("noacctno", Not StuChk12.Checked)
                myReport.SetParameterValue("noacctemail", Not StuChk13.Checked)
                myReport.SetParameterValue("noemergency", Not StuChk14.Checked)
            Case 7
                'Month Registered
                myReport.SetParameterValue("Month", MonthListBox.SelectedItem.ToString)
                ' The month's name comes from the list text and its number from the index plus
                ' one. For example, March sits at index 2 and gives Month({Student.DateReg})=3.
                Selection = Selection & " and Month({Student.DateReg})=" & MonthListBox.SelectedIndex + 1
            Case 9
                'Birthday
                myReport.SetParameterValue("Month", MonthListBox.SelectedItem.ToString)
                Selection = Selection & " and Month({Student.BirthDate})=" & MonthListBox.SelectedIndex + 1
        End Select

        ' Only one selection branch runs, checked in option order. With none of the options
        ' checked, or with status index 0, no status test is added and every student of the school
        ' is taken.
        If StuSelOpt1.Checked Then
            Select Case StuStatusList.SelectedIndex
                Case 1
                    ' Status 0 is shown as Active, 1 as Inactive and 2 as Prospect in the grids
                    ' below. Index 3 takes both 0 and 1, and index 5 ("Individual") replaces the
                    ' status test with the rows picked in StudentGrid.
                    Selection = Selection & " and {Student.Status}=0"
                Case 2
                    Selection = Selection & " and {Student.Status}=1"
                Case 3
                    Selection = Selection & " and ({Student.Status}=0 or {Student.Status}=1)"
                Case 4
                    Selection = Selection & " and {Student.Status}=2"
                Case 5
                    Selection = Selection & " and " & SelectedStudents()
            End Select
        ElseIf StuSelOpt2.Checked Then
            ' The class, mail code, e-mail and discount choices all take only students with status
            ' 0.
            Selection = Selection & " and {Student.Status}=0 and " & SelectedClasses(False)
        ElseIf StuSelOpt3.Checked Then
            ' "Include" takes the students with the mail code; unchecked, those without it.
            If StuSelChk1.Checked Then
                ' The StuMail join is written only for the include case. The exclude case wraps
                ' the same mail code fragment in not(...) without the join.
                Selection = Selection & " and {Student.Status}=0 and {StuMail.StuID}={Student.StuID} and " & SelectedMailCode(False, False)
            Else
                Selection = Selection & " and {Student.Status}=0 and not (" & SelectedMailCode(False, False) & ")"
            End If
        ElseIf StuSelOpt4.Checked Then
            ' Only an empty string counts as no e-mail address here.
            Selection = Selection & " and {Student.Status}=0 and {Student.EMail}=''"
        ElseIf StuSelOpt5.Checked Then
            Selection = Selection & " and {Student.Status}=0 and {Student.Discount}=true"
        End If
        ' Gender is stored as True for female; with both or neither box checked nobody is left out.
        If chkStuFemale.Checked Xor chkStuMale.Checked Then
            ' For example, with only the female box checked, " and {Student.Gender}=true" is
            ' added.
            Selection = Selection & " and {Student.Gender}=" & If(chkStuFemale.Checked, "true", "false")
        End If
        myReport.RecordSelectionFormula = Selection
        ' The title comes from the checked option's caption with the spaces removed. For example,
        ' a caption "Month Registered" gives "StudentMonthRegistered".
        myReport.SummaryInfo.ReportTitle = "Student" & Replace(StuReportOpt.Items(StuReportOpt.CheckedIndex).DisplayText, " ", "")
    End Sub

#End Region

#Region "Mailing Labels"

    ''' <summary>
    ''' Avery 5160 sheets use the Label3 reports (30 labels, 3 across), 5161 sheets the Label2
    ''' reports (20 labels, 2 across), #10 envelopes the Envelop reports; the letters after the
    ''' sheet name pick students (S, SC by class, SM by mail code), accounts (A) or return labels (R).
    ''' </summary>
    Private Sub LabelReportSetup(ByRef myReport As ReportDocument)
        Dim LabelKind As String
        Dim Selection As String
        Dim Status As String

        ' LabelTab page 0 is student labels and page 1 is account labels; every other page gives
        ' return labels, which skip the status and list filters further down.
        Select Case LabelTab.SelectedIndex
            Case 0
                'Student Labels
                Select Case MLStudents.Value
                    ' The student label value decides both the file suffix and, further down,
                    ' which list narrows the selection. Value 3 (birth month) keeps the plain "S"
                    ' files.
                    Case 1
                        LabelKind = "SC"
                    Case 2
                        LabelKind = "SM"
                    Case Else
                        LabelKind = "S"
                End Select
            Case 1
                'Account Labels
                LabelKind = "A"
            Case Else
                'Return Labels
                LabelKind = "R"
        End Select

        ' The sheet is chosen in order: MLType1 gives the two-across Label2 files; MLType0, or any
        ' return label, gives the Label3 files; and only the remaining envelope types reach the
        ' Envelop files. For example, return labels with MLType1 checked load Label2R.rpt.
        If MLType1.Checked Then
            myReport.FileName = oGlobal.ReportPath & "Label2" & LabelKind & ".rpt"
            ' lstart falls by 10 for each column and by 1 for each row, counting from the sheet's
            ' total. For example, column 2, row 3 on a Label2 sheet gives 20 - (10 + 2) = 8, and
            ' column 1, row 1 gives the full 20.
            myReport.SetParameterValue("lstart", 20 - ((LblCol.Value - 1) * 10 + (LblRow.Value - 1)))
        ElseIf MLType0.Checked Or LabelKind = "R" Then
            myReport.FileName = oGlobal.ReportPath & "Label3" & LabelKind & ".rpt"
            ' The same count on a 30-label sheet: column 3, row 10 gives 30 - (20 + 9) = 1.
            myReport.SetParameterValue("lstart", 30 - ((LblCol.Value - 1) * 10 + (LblRow.Value - 1)))
        Else
            ' Only account and student labels reach the envelope branch, since return labels are
            ' sent to the Label3 files above. Everything that is not "A", including "SC" and "SM",
            ' uses Envelops.rpt.
            If LabelKind = "A" Then
                myReport.FileName = oGlobal.ReportPath & "Envelopa.rpt"
            Else
                myReport.FileName = oGlobal.ReportPath & "Envelops.rpt"
            End If
            ' noreturn is set from MLType3, so of the two envelope types only MLType3 sets it to
            ' True.
            myReport.SetParameterValue("noreturn", MLType3.Checked)
        End If
        ' These four parameters are sent for every label kind, including return labels. MLOpt2
        ' clears and disables MLOpt0 and MLOpt1 in its own handler, so at most one of the name and
        ' class options can be on.
        myReport.SetParameterValue("nameonly", MLOpt0.Checked)
        myReport.SetParameterValue("acctno", MLOpt1.Checked)
        myReport.SetParameterValue("classname", MLOpt2.Checked)
        myReport.SetParameterValue("labelsort", MLSort.Value)

        If LabelKind = "R" Then
            ' Return labels select only the school's own row and leave before any status or list
            ' filter is built.
            myReport.RecordSelectionFormula = "{School.SchID}=" & oGlobal.SchID
            myReport.SummaryInfo.ReportTitle = "ReturnLabels"
            Exit Sub
        End If

        ' The status list reads the same for students and accounts; "Individual" takes the rows
        ' picked in the list.
        If LabelKind = "A" Then Status = "{Account.Status}" Else Status = "{Student.Status}"
        ' The index maps to the status rule used across the form. The default, index 0, is the
        ' test "Status<3", which keeps statuses 0, 1 and 2.
        Select Case MLStatus.SelectedIndex
            Case 1
                Selection = Status & "=0"
            Case 2
                Selection = Status & "=1"
            Case 3
                Selection = "(" & Status & "=0 or " & Status & "=1)"
            Case 4
                Selection = Status & "=2"
            Case 5
                ' "Individual" drops the status test and uses the picked rows instead: accounts
                ' from AccountGrid, students from StudentGrid.
                If LabelKind = "A" Then Selection = SelectedAccounts(False) Else Selection = SelectedStudents()
            Case Else
                Selection = Status & "<3"
        End Select

        If LabelKind = "A" Then
            ' The school test and the exclusion of AcctID 10000 are put in front of the status
            ' rule, the same way the A/R and statement selections start.
            Selection = "{Account.SchID}=" & oGlobal.SchID & " and {Account.AcctID}<>10000 and " & Selection
            ' MLAccounts adds one narrowing list on top of the status rule. Value 0 adds none.
            Select Case MLAccounts.Value
                Case 1
                    Selection = Selection & " and " & SelectedClasses(False)
                Case 2
                    ' SelectedMailCode is called with True as the second argument for accounts
                    ' here, and with False for the student selections.
                    Selection = Selection & " and {AcctMail.AcctID}={Account.AcctID} and " & SelectedMailCode(False, True)
                Case 3
                    Selection = Selection & " and " & SelectedBillFreq(False)
                Case 4
                    ' For accounts, the birthday month is tested on their students with status 0,
                    ' using the month index plus one.
                    Selection = Selection & " and {Student.Status}=0 and Month({Student.BirthDate})=" & MonthListBox.SelectedIndex + 1
                Case 5
                    ' A balance above 0.009 means at least one cent is owed, so rounding
                    ' remainders below a cent are not counted.
                    Selection = Selection & " and {Account.Balance}>0.009"
            End Select
            myReport.SummaryInfo.ReportTitle = "AccountLabels"
        Else
            ' Student labels put the school test in front of the same status rule. Their narrowing
            ' values 1 to 3 match the LabelKind choice made at the top.
            Selection = "{Student.SchID}=" & oGlobal.SchID & " and " & Selection
            Select Case MLStudents.Value
                Case 1
                    Selection = Selection & " and " & SelectedClasses(False)
                Case 2
                    Selection = Selection & " and {StuMail.StuID}={Student.StuID} and " & SelectedMailCode(False, False)
                Case 3
                    Selection = Selection & " and Month({Student.BirthDate})=" & MonthListBox.SelectedIndex + 1
            End Select
            myReport.SummaryInfo.ReportTitle = "StudentLabels"
        End If
        myReport.RecordSelectionFormula = Selection
    End Sub

#End Region

#Region "A/R Reports"

    ''' <summary>
    ''' Loads one A/R report file chosen by ARReportOpt.Value and builds an account selection from
    ''' the status choice, the billing frequency, and the extra list that some report types need.
    ''' The report type's parameters are set before the formula and title.
    ''' </summary>
    Private Sub ARReportSetup(ByRef myReport As ReportDocument)
        ' The array is indexed by ARReportOpt.Value: 11 names for values 0 to 10. Values 9 and 10
        ' (unpdtuit, unpdmtui) are the two types that get the LateFee parameter below.
        Dim ReportFile() As String = {"arsumm", "ardetl", "aragesum", "aragedet", "acctbal", "acctbalp", "acctbalc", "acctbald", _
                                      "acctopen", "unpdtuit", "unpdmtui"}
        ' Every A/R selection leaves out AcctID 10000, as the statement and account label
        ' selections do.
        Dim Selection As String = "{Account.SchID}=" & oGlobal.SchID & " and {Account.AcctID}<>10000"

        myReport.FileName = oGlobal.ReportPath & ReportFile(ARReportOpt.Value) & ".rpt"
        ' With none of the three status options checked, no status test is added.
        If ARSelOpt1.Checked Then
            Selection = Selection & " and {Account.Status}=0"
        ElseIf ARSelOpt2.Checked Then
            Selection = Selection & " and {Account.Status}=1"
        ElseIf ARSelOpt3.Checked Then
            Selection = Selection & " and ({Account.Status}=0 or {Account.Status}=1)"
        End If
        ' The list's first entry is "All Billing Frequencies", so the index is the frequency itself.
        If ARBillingFreqList.SelectedIndex > 0 Then
            ' Index 0 adds no filter. For example, index 2 adds "{Account.BillingFreq}=2".
            Selection = Selection & " and {Account.BillingFreq}=" & ARBillingFreqList.SelectedIndex
        End If
        Select Case ARReportOpt.Value
            Case 5
                'Positive balances only
                Selection = Selection & " and {Account.Balance}>0.009"
            Case 6
                'By Class
                Selection = Selection & " and " & SelectedClasses(False)
            Case 7
                'By Day
                myReport.SetParameterValue("Day", DayListBox.SelectedItem.ToString)
                ' The day number is compared as text in quotes. For example, the first day in the
                ' list, index 0, gives ClDayNo='1'.
                Selection = Selection & " and {Class.ClDayNo}='" & DayListBox.SelectedIndex + 1 & "'"
            Case 9
                ' Both unpaid tuition reports take the late fee choice; only value 10 also gets a
                ' month, the list index plus one.
                myReport.SetParameterValue("LateFee", chkARIncludeLate.Checked)
            Case 10
                myReport.SetParameterValue("LateFee", chkARIncludeLate.Checked)
                myReport.SetParameterValue("Month", ARMonthList.SelectedIndex + 1)
        End Select
        myReport.RecordSelectionFormula = Selection
        ' Unlike the student reports, the title here has no prefix, only the caption without its
        ' spaces.
        myReport.SummaryInfo.ReportTitle = Replace(ARReportOpt.Items(ARReportOpt.CheckedIndex).DisplayText, " ", "")
    End Sub

#End Region

#Region "Statements"

    ''' <summary>
    ''' The statement report for the chosen format and type, with the same parameters and balance
    ''' filter the e-mail runs print with, for the accounts the statement selection picks.
    ''' </summary>
    Private Sub StatementSetup(ByRef myReport As ReportDocument)
        ' The statement selection starts from the school's accounts, leaving out AcctID 10000, and
        ' each step appends " and " plus a condition.
        Dim Selection As String = "{Account.SchID}=" & oGlobal.SchID & " and {Account.AcctID}<>10000"
        ' "0000" stands for no chosen charge code. It is kept when the list is at index 0 or at
        ' -1, which is where the Load code leaves it.
        Dim ChargeCode As String = "0000"
        ' LateFee is filled only when the late fee box is checked. Otherwise its GLNo is never
        ' read.
        Dim LateFee As New ChgCode

        ' StmtFmtList index 0 loads stmtrbal.rpt; any other index loads stmtibal.rpt.
        If StmtFmtList.SelectedIndex = 0 Then
            myReport.FileName = oGlobal.ReportPath & "stmtrbal.rpt"
        Else
            myReport.FileName = oGlobal.ReportPath & "stmtibal.rpt"
        End If
        myReport.SetParameterValue("SDate", StmtSDate.Value)
        myReport.SetParameterValue("EDate", StmtEDate.Value)
        ' nostudents is the inverse of StmtChk2, so checking the box prints students on the
        ' statements.
        myReport.SetParameterValue("nostudents", Not StmtChk2.Checked)
        myReport.SetParameterValue("StmtNote", StmtNote.Text)
        myReport.SetParameterValue("PmtNote", PayTerms.Text)
        myReport.SetParameterValue("ZipSort", StmtChk3.Checked)
        ' StmtOpt picks the transactions that count: 0 all (no transaction filter), 1 open items
        ' of either sign, 2 open charges, 3 open charges of one code.
        Select Case StmtOpt.Value
            Case 0
                myReport.SetParameterValue("Type", "")
            Case 1
                myReport.SetParameterValue("Type", "B")
                ' Abs keeps open credits as well as open debits, as long as either is larger than
                ' 0.009.
                Selection = Selection & " and Abs({Trans.Balance})>0.009"
            Case 2
                myReport.SetParameterValue("Type", "C")
                Selection = Selection & " and ({Trans.Type}='C' and {Trans.Balance}>0.009)"
            Case 3
                myReport.SetParameterValue("Type", "C")
                ' SelectedValue is the GlNo column, because the Load code binds StmtChargeList
                ' with ValueMember "GlNo".
                If StmtChargeList.SelectedIndex > 0 Then ChargeCode = StmtChargeList.SelectedValue
                If StmtChkLateFee.Checked Then
                    Dim ChgCodes As New ChgCodeManager
                    ' The late fee's GL number comes from charge code id 2, which getChgCodeFromId
                    ' loads into LateFee.
                    ChgCodes.getChgCodeFromId(2, LateFee)
                    ' With the late fee box checked, open charges of either GL number are kept;
                    ' otherwise, only those of ChargeCode.
                    Selection = Selection & " and ({Trans.GlNo}='" & ChargeCode & "' or {Trans.GlNo}='" & LateFee.GLNo & "') and {Trans.Balance}>0.009"
                Else
                    Selection = Selection & " and {Trans.GlNo}='" & ChargeCode & "' and {Trans.Balance}>0.009"
                End If
        End Select
        ' The positive balance box is applied on top of whichever statement type was chosen.
        If StmtChk1.Checked Then Selection = Selection & " and {Account.Balance}>0.009"

        ' Every selection option except 2 and 5 takes only accounts with status 0. Option 5 takes
        ' status 1, and option 2 takes the picked accounts whatever their status.
        If StmtSelOpt1.Checked Then
            Selection = Selection & " and {Account.Status}=0"
        ElseIf StmtSelOpt2.Checked Then
            Selection = Selection & " and " & SelectedAccounts(False)
        ElseIf StmtSelOpt3.Checked Then
            Selection = Selection & " and {Account.Status}=0 and " & SelectedClasses(False)
        ElseIf StmtSelOpt4.Checked Then
            Selection = Selection & " and {Account.Status}=0 and {AcctMail.AcctID}={Account.AcctID} and " & SelectedMailCode(False, True)
        ElseIf StmtSelOpt5.Checked Then
            Selection = Selection & " and {Account.Status}=1"
        ElseIf StmtSelOpt6.Checked Then
            Selection = Selection & " and {Account.Status}=0 and " & SelectedBillFreq(False)
        ElseIf StmtSelOpt7.Checked Then
            ' The day is passed as the list index plus one, in quotes, the same way the A/R report
            ' by day builds it.
            Selection = Selection & " and {Account.Status}=0 and {Class.ClDayNo}='" & DayListBox.SelectedIndex + 1 & "'"
        End If
        myReport.RecordSelectionFormula = Selection
        myReport.SummaryInfo.ReportTitle = "AccountStatements"
    End Sub

    ''' <summary>
    ''' Whether the account gets a statement of the chosen type: all charges and payments need a
    ''' transaction in the statement period or an open balance; the open types need an open item up
    ''' to the end date (of ChargeCode, and the late fee when included, unless it is "0000").
    ''' "Positive Account Balances Only" also needs a balance due.
    ''' </summary>
    Private Function StmtSelection(ByVal AcctID As Integer, ByVal ChargeCode As String) As Boolean
        ' The end date's day after midnight is used as an exclusive limit, so TDate<EDate keeps
        ' transactions timed on any hour of the end day.
        Dim EDate As Date = StmtEDate.Value.Date.AddDays(1)

        ' The balance test runs first. AndAlso skips the query when the box is unchecked, and an
        ' account without a balance due is rejected before the type queries.
        If StmtChk1.Checked AndAlso ExecScalarI("SELECT COUNT(*) FROM Account WHERE AcctID=? AND Balance>0.009", AcctID) = 0 Then
            Return False
        End If
        ' Each query counts rows for this one account, and the result is True when a count is
        ' above zero. The ? markers are bound by position, so the arguments follow the order of
        ' the markers.
        Select Case StmtOpt.Value
            Case 0
                ' Type 0 takes the account if it has any non-voided transaction from the start
                ' date up to the end of the end date. OrElse runs the balance query only when the
                ' first count is zero.
                Return ExecScalarI("SELECT COUNT(*) FROM Trans WHERE AcctID=? AND Status<>'V' AND TDate>=? AND TDate<?", _
                                   AcctID, StmtSDate.Value.Date, EDate) > 0 _
                    OrElse ExecScalarI("SELECT COUNT(*) FROM Account WHERE AcctID=? AND (Balance>0.009 OR Balance<-0.009)", AcctID) > 0
            Case 1
                ' Type 1 takes the account if any non-voided transaction up to the end date is
                ' open by more than 0.009 either way.
                Return ExecScalarI("SELECT COUNT(*) FROM Trans WHERE AcctID=? AND Status<>'V' AND (Balance>0.009 OR Balance<-0.009) AND TDate<?", _
                                   AcctID, EDate) > 0
            Case Else
                ' With a chosen code, both GLNo markers get ChargeCode unless the late fee is
                ' included, so the OR then tests one code twice.
                If StmtOpt.Value = 3 AndAlso ChargeCode <> "0000" Then
                    Dim LateFee As New ChgCode
                    If StmtChkLateFee.Checked Then
                        Dim ChgCodes As New ChgCodeManager
                        ChgCodes.getChgCodeFromId(2, LateFee)
                    End If
                    Return ExecScalarI("SELECT COUNT(*) FROM Trans WHERE AcctID=? AND Status<>'V' AND Type='C' AND Balance>0.009 AND TDate<? AND (GLNo=? OR GLNo=?)", _
                                       AcctID, EDate, ChargeCode, If(StmtChkLateFee.Checked, LateFee.GLNo, ChargeCode)) > 0
                End If
                ' Type 2, and type 3 with "0000", both land here: any open non-voided charge dated
                ' before the limit qualifies, whatever its code.
                Return ExecScalarI("SELECT COUNT(*) FROM Trans WHERE AcctID=? AND Status<>'V' AND Type='C' AND Balance>0.009 AND TDate<?", _
                                   AcctID, EDate) > 0
        End Select
    End Function

#End Region

#Region "Payment Reports"

    ''' <summary>
    ''' Payments.rpt lists payments and credits (open ones only for type 1), Paymentd.rpt their
    ''' distribution; the payment kinds ticked narrow the first four types.
    ''' </summary>
    Private Sub PaymentReportSetup(ByRef myReport As ReportDocument)
        ' Payment selections test only the school here. The date range goes to the report as the
        ' SDate and EDate parameters.
        Dim Selection As String = "{Trans.SchID}=" & oGlobal.SchID

        ' Types 0 and 1 share Payments.rpt and differ only in the Open parameter. Type 6 and type
        ' 7 keep only voided transactions, status 'V'.
        Select Case PmtReportType.Value
            Case 0, 1
                'Payments and Credits, Open Payments and Credits
                myReport.FileName = oGlobal.ReportPath & "Payments.rpt"
                myReport.SetParameterValue("Open", PmtReportType.Value = 1)
            Case 2
                'Payment Distribution
                myReport.FileName = oGlobal.ReportPath & "Paymentd.rpt"
            Case 3
                'Payment Closeout
                myReport.FileName = oGlobal.ReportPath & "pmtclose.rpt"
            Case 4
                'Applied Credits
                myReport.FileName = oGlobal.ReportPath & "pmtcredt.rpt"
            Case 5
                'Summary Applied Credits
                myReport.FileName = oGlobal.ReportPath & "pmtcreds.rpt"
            Case 6
                'Deleted Payments and Credits
                myReport.FileName = oGlobal.ReportPath & "pmtdelet.rpt"
                Selection = Selection & " and {Trans.Status}='V'"
            Case 7
                'Deleted Transactions
                myReport.FileName = oGlobal.ReportPath & "trandelt.rpt"
                Selection = Selection & " and {Trans.Status}='V'"
        End Select
        ' These three parameters are set for every type, using the date parts of FDate and TDate.
        myReport.SetParameterValue("SchID", oGlobal.SchID)
        myReport.SetParameterValue("SDate", FDate.Value.Date)
        myReport.SetParameterValue("EDate", TDate.Value.Date)
        ' The distribution and closeout types (2 and 3) get no Sort, POSTrans or PmtDesc
        ' parameters.
        If PmtReportType.Value <> 2 And PmtReportType.Value <> 3 Then
            myReport.SetParameterValue("Sort", PmtSortOpt.Value)
            myReport.SetParameterValue("POSTrans", chkIncludePOS.Checked)
            myReport.SetParameterValue("PmtDesc", chkPmtDesc.Checked)
        End If

        ' The kind and type filter applies only to types 0 to 3.
        If PmtReportType.Value <= 3 Then
            ' Payments carry their kind ($ cash, C check, A/D/M/V card, O other); refunds and
            ' credit memos their type.
            Dim Kinds As String = ""
            ' Each ticked box appends its tests with a trailing " or ", which is cut off once the
            ' list is complete.
            If PmtChk0.Checked Then Kinds = Kinds & "{Trans.Kind}='$' or "
            If PmtChk1.Checked Then Kinds = Kinds & "{Trans.Kind}='C' or "
            If PmtChk2.Checked Then Kinds = Kinds & "{Trans.Kind}='A' or {Trans.Kind}='D' or {Trans.Kind}='M' or {Trans.Kind}='V' or "
            If PmtChk3.Checked Then Kinds = Kinds & "{Trans.Kind}='O' or "
            Dim Types As String = ""
            ' Left drops the last four characters, the trailing " or ". For example, cash and
            ' check ticked give "({Trans.Type}='P' and ({Trans.Kind}='$' or {Trans.Kind}='C')) or
            ' ", before the type list is trimmed the same way.
            If Kinds.Length > 0 Then Types = "({Trans.Type}='P' and (" & Microsoft.VisualBasic.Left(Kinds, Kinds.Length - 4) & ")) or "
            If PmtChk4.Checked Then Types = Types & "{Trans.Type}='R' or "
            If PmtChk5.Checked Then Types = Types & "{Trans.Type}='M' or "
            If Types.Length > 0 Then
                Selection = Selection & " and (" & Microsoft.VisualBasic.Left(Types, Types.Length - 4) & ")"
            Else
                ' With nothing ticked, the selection becomes a type test against the empty string
                ' in place of a type list.
                Selection = Selection & " and {Trans.Type}=''"
            End If
        End If
        myReport.RecordSelectionFormula = Selection
        myReport.SummaryInfo.ReportTitle = Replace(PmtReportType.Items(PmtReportType.CheckedIndex).DisplayText, " ", "")
    End Sub

#End Region

#Region "Charge/Income Reports"

    ''' <summary>
    ''' Charges (all or open, detailed or summary, one charge code or all) and income (detailed or
    ''' summary, one charge code or sales tax, or the classes' potential income).
    ''' </summary>
    Private Sub IncomeReportSetup(ByRef myReport As ReportDocument)
        ' Every charge and income selection leaves out voided transactions, status 'V'.
        Dim Selection As String = "{Trans.SchID}=" & oGlobal.SchID & " and {Trans.Status}<>'V'"
        Dim Title As String = ""

        ' ChgOpt1 is the summary file; ChgOpt0 and ChgOpt2 both use the detailed file, and ChgOpt2
        ' narrows it to the GlNo chosen in ChgCodes0.
        If ChgOpt0.Checked Or ChgOpt1.Checked Or ChgOpt2.Checked Then
            If ChgOpt1.Checked Then
                myReport.FileName = oGlobal.ReportPath & "chgsumm.rpt"
            Else
                myReport.FileName = oGlobal.ReportPath & "chgdetl.rpt"
            End If
            Selection = Selection & " and {Trans.Type}='C'"
            If ChgOpt2.Checked Then Selection = Selection & " and {Trans.GLNo}='" & ChgCodes0.SelectedValue & "'"
            Title = "Charges"
        ElseIf ChgOpt3.Checked Or ChgOpt4.Checked Or ChgOpt5.Checked Then
            ' The open charge options pair the same way: ChgOpt4 is the summary file, and ChgOpt5
            ' narrows the detailed one to the code in ChgCodes1.
            If ChgOpt4.Checked Then
                myReport.FileName = oGlobal.ReportPath & "chgopens.rpt"
            Else
                myReport.FileName = oGlobal.ReportPath & "chgopend.rpt"
            End If
            Selection = Selection & " and {Trans.Type}='C' and {Trans.Balance}>0.009"
            If ChgOpt5.Checked Then Selection = Selection & " and {Trans.GLNo}='" & ChgCodes1.SelectedValue & "'"
            Title = "OpenCharges"
        ElseIf IncOpt0.Checked Or IncOpt1.Checked Or IncOpt2.Checked Then
            If IncOpt1.Checked Then
                myReport.FileName = oGlobal.ReportPath & "incsumm.rpt"
            Else
                myReport.FileName = oGlobal.ReportPath & "incdetl.rpt"
            End If
            ' Credits is set for all three income options before the code filter.
            myReport.SetParameterValue("Credits", chkIncludeCredits.Checked)
            If IncOpt2.Checked Then
                ' The list holds the charge codes in table order, then the two sales taxes, which
                ' stand as "0001" and "0002" in place of a charge code.
                Dim Code As String
                ' ChgCodes2 was filled with the ChgCode rows first, so an index below the row
                ' count is the row at the same position. For example, with 5 rows, index 5 gives
                ' Format(1, "0000") = "0001" and index 6 gives "0002".
                If ChgCodes2.SelectedIndex < DB_ChgCode.ChgCode.Rows.Count Then
                    ' Appending "" turns a null GlNo into an empty string before it is compared.
                    Code = DB_ChgCode.ChgCode.Rows(ChgCodes2.SelectedIndex).Item("GlNo") & ""
                Else
                    Code = Format(ChgCodes2.SelectedIndex - DB_ChgCode.ChgCode.Rows.Count + 1, "0000")
                End If
                ' The two sales tax entries select on TransPair.STax, 1 or 2; any other code
                ' selects on the transaction's GL number.
                If Code = "0001" Then
                    Selection = Selection & " and {TransPair.STax}=1"
                ElseIf Code = "0002" Then
                    Selection = Selection & " and {TransPair.STax}=2"
                Else
                    Selection = Selection & " and {Trans.GLNo}='" & Code & "'"
                End If
            End If
            Title = "Income"
        Else
            'Class Potential Income by Teacher or by Class
            If IncOpt3.Checked Then
                myReport.FileName = oGlobal.ReportPath & "clasinct.rpt"
            Else
                myReport.FileName = oGlobal.ReportPath & "clasincc.rpt"
            End If
            ' Potential income reports use only the school's classes and leave before the date,
            ' POS and charge formula steps.
            myReport.RecordSelectionFormula = "{Class.SchID}=" & oGlobal.SchID
            myReport.SummaryInfo.ReportTitle = "ClassPotentialIncome"
            Exit Sub
        End If
        ' The detailed and summary open charge reports run to today and have no dates.
        If Not (ChgOpt3.Checked Or ChgOpt4.Checked Or ChgOpt5.Checked) Then
            myReport.SetParameterValue("SDate", FDate.Value.Date)
            myReport.SetParameterValue("EDate", TDate.Value.Date)
            ' The Crystal Date() arguments are written as year, month and day without leading
            ' zeros, so the ninth month is written 9.
            Selection = Selection & " and {Trans.TDate}>=Date(" & Format(FDate.Value, "yyyy,M,d") & ") and {Trans.TDate}<=Date(" & Format(TDate.Value, "yyyy,M,d") & ")"
        End If
        myReport.SetParameterValue("POSTrans", chkIncludePOS.Checked)
        ' POS transactions are kept only when the box is checked; otherwise POSTrans=false is
        ' added.
        If Not chkIncludePOS.Checked Then Selection = Selection & " and {Trans.POSTrans}=false"
        myReport.RecordSelectionFormula = Selection
        myReport.SummaryInfo.ReportTitle = Title
    End Sub

#End Region

#Region "Report Options"

    ''' <summary>
    ''' Shows the options tab page a choice needs and selects it; Nothing hides the options.
    ''' </summary>
    Private Sub ShowOptions(ByVal PageName As String)
        ' Every handler below routes through here. The page names used are ClassList, DayList,
        ' StaffList, MailCodeList, AcctBillingList, AccountList, StudentList and MonthList.
        If PageName Is Nothing Then
            OptionsTab.Visible = False
        Else
            OptionsTab.Visible = True
            ' SelectTab looks the page up by its name, so these strings must match the page names
            ' in OptionsTab.
            OptionsTab.SelectTab(PageName)
        End If
    End Sub

    Private Sub ARReportOpt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ARReportOpt.ValueChanged
        ' Loaded is set only at the end of Load, so the values Load sets do not run these handlers
        ' against half-filled lists.
        If Not Loaded Then Exit Sub
        ' Unpaid tuition reports may add the late fee; the monthly one is for one month.
        chkARIncludeLate.Visible = (ARReportOpt.Value = 9 Or ARReportOpt.Value = 10)
        chkARIncludeLate.Checked = False
        ARMonthList.Visible = (ARReportOpt.Value = 10)
        ' The month list is set to the current month only while it has no selection, so a month
        ' chosen earlier is kept.
        If ARMonthList.SelectedIndex < 0 Then ARMonthList.SelectedIndex = Now.Month - 1
        ' Value 6 (by class) and value 7 (by day) need a list; every other A/R type hides the
        ' options.
        Select Case ARReportOpt.Value
            Case 6
                ShowOptions("ClassList")
            Case 7
                ShowOptions("DayList")
            Case Else
                ShowOptions(Nothing)
        End Select
    End Sub

    Private Sub AttendPrintAll_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AttendPrintAll.CheckedChanged
        If Not Loaded Then Exit Sub
        ' CheckedChanged also fires on the button being cleared, so each handler acts only for the
        ' button that became checked.
        If AttendPrintAll.Checked Then ShowOptions(Nothing)
    End Sub

    Private Sub AttendPrintClasses_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AttendPrintClasses.CheckedChanged
        If Not Loaded Then Exit Sub
        If AttendPrintClasses.Checked Then ShowOptions("ClassList")
    End Sub

    Private Sub AttendPrintTeacher_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AttendPrintTeacher.CheckedChanged
        If Not Loaded Then Exit Sub
        If AttendPrintTeacher.Checked Then ShowOptions("StaffList")
    End Sub

    Private Sub AcctSelOpt1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AcctSelOpt1.CheckedChanged
        If Not Loaded Then Exit Sub
        ' The status list is enabled only with this option. Re-running its handler shows the
        ' account list again when "Individual" is already chosen.
        AcctStatusList.Enabled = AcctSelOpt1.Checked
        If AcctSelOpt1.Checked Then AcctStatusList_SelectedIndexChanged(sender, e)
    End Sub

    Private Sub AcctSelOpt2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AcctSelOpt2.CheckedChanged
        If Not Loaded Then Exit Sub
        ' Unchecking this option does not hide the mail code list; the option checked next sets
        ' the page.
        If AcctSelOpt2.Checked Then ShowOptions("MailCodeList")
    End Sub

    Private Sub AcctSelOpt3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AcctSelOpt3.CheckedChanged
        If Not Loaded Then Exit Sub
        ' Coupon books and registration forms run by billing frequency; the other captions
        ' ("No Email Address", "Expired Credit Cards") need no list.
        If AcctSelOpt3.Checked And (AcctRepOpt5.Checked Or AcctRepOpt6.Checked) Then
            ' The billing list is reset to its first entry each time one of these two reports is
            ' run by billing frequency.
            AcctBillingListBox.SelectedIndex = 0
            ShowOptions("AcctBillingList")
        ElseIf AcctSelOpt3.Checked Then
            ShowOptions(Nothing)
        End If
    End Sub

    Private Sub AcctStatusList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcctStatusList.SelectedIndexChanged
        If Not Loaded Then Exit Sub
        ' Billing frequency and tuition calculation keep their own list; "Individual" lists the
        ' accounts to pick from.
        If AcctRepOpt4.Checked Or AcctRepOpt13.Checked Then Exit Sub
        ' Index 5 is "Individual" in the status list, the same index the label and student status
        ' lists use.
        If AcctStatusList.SelectedIndex = 5 Then
            ShowOptions("AccountList")
        Else
            ShowOptions(Nothing)
        End If
    End Sub

    Private Sub AcctSortOpt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcctSortOpt.ValueChanged
        ' The options read Active, Inactive and Prospect in the order of the status values.
        AccountTableAdapter.FillBy2(DB_MainMenu.Account, AcctSortOpt.Value)
        ' Reloading the grid empties the typed search, so the next key starts a new one.
        AcctKeys.Text = ""
        KeyCnt = 0
        ' The fill has no Loaded guard, so the CheckedIndex set during Load can fill the grid;
        ' only the focus waits until the form is loaded.
        If Loaded Then AccountGrid.Focus()
    End Sub

    Private Sub StuSortOpt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StuSortOpt.ValueChanged
        ' Reloads the student grid in the chosen order, clears the typed search, and moves focus
        ' only once the form has loaded.
        StudentTableAdapter.FillBy2(DB_MainMenu.Student, StuSortOpt.Value)
        StuKeys.Text = ""
        KeyCnt = 0
        If Loaded Then StudentGrid.Focus()
    End Sub

    Private Sub ConfOption_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfOption.ValueChanged
        If Not Loaded Then Exit Sub
        ' Only the long and short forms are e-mailed.
        btnEMail.Enabled = (ConfOption.CheckedIndex < 2)
    End Sub

    ''' <summary>
    ''' When FDate moves past TDate, TDate is moved up to the same value. Moving TDate alone is not
    ''' checked here.
    ''' </summary>
    Private Sub FDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FDate.ValueChanged
        ' The end date never comes before the start date.
        If TDate.Value < FDate.Value Then TDate.Value = FDate.Value
    End Sub

    Private Sub LabelTab_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelTab.SelectedIndexChanged
        If Not Loaded Then Exit Sub
        ' Return labels have no status, options or envelope; student and account labels have.
        Dim Addressed As Boolean = (LabelTab.SelectedIndex < 2)
        ' Student and account labels (index 0 and 1) show the status, options and sort frames and
        ' allow the two envelope types.
        MLStatus.Visible = Addressed
        MLStatusLbl.Visible = Addressed
        MLOptionsFrame.Visible = Addressed
        MLSortFrame.Visible = Addressed
        MLType2.Enabled = Addressed
        MLType3.Enabled = Addressed
        ' Return labels cannot use an envelope, so an envelope choice falls back to the MLType0
        ' sheet.
        If Not Addressed And (MLType2.Checked Or MLType3.Checked) Then MLType0.Checked = True
        Select Case LabelTab.SelectedIndex
            Case 0
                MLStatusLbl.Text = "Student Status"
                ' Switching pages re-runs the page's own handler, so the options tab matches that
                ' page's current choice.
                MLStudents_ValueChanged(sender, e)
            Case 1
                MLStatusLbl.Text = "Account Status"
                MLAccounts_ValueChanged(sender, e)
            Case Else
                ShowOptions(Nothing)
        End Select
    End Sub

    Private Sub MLAccounts_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MLAccounts.ValueChanged
        If Not Loaded Then Exit Sub
        ' Each list choice shows its page. The default depends on the status: "Individual" (index
        ' 5) shows the account list.
        Select Case MLAccounts.Value
            Case 1
                ShowOptions("ClassList")
            Case 2
                ShowOptions("MailCodeList")
            Case 3
                ' Choosing billing frequency or birth month resets its list, to the first
                ' frequency or to the current month.
                AcctBillingListBox.SelectedIndex = 0
                ShowOptions("AcctBillingList")
            Case 4
                MonthListBox.SelectedIndex = Now.Month - 1
                ShowOptions("MonthList")
            Case Else
                If MLStatus.SelectedIndex = 5 Then ShowOptions("AccountList") Else ShowOptions(Nothing)
        End Select
    End Sub

    Private Sub MLStudents_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MLStudents.ValueChanged
        If Not Loaded Then Exit Sub
        Select Case MLStudents.Value
            Case 1
                ShowOptions("ClassList")
            Case 2
                ShowOptions("MailCodeList")
            Case 3
                MonthListBox.SelectedIndex = Now.Month - 1
                ShowOptions("MonthList")
            Case Else
                ' Student labels mirror the account handler, showing the student list for
                ' "Individual".
                If MLStatus.SelectedIndex = 5 Then ShowOptions("StudentList") Else ShowOptions(Nothing)
        End Select
    End Sub

    Private Sub MLStatus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MLStatus.SelectedIndexChanged
        If Not Loaded Then Exit Sub
        ' A status change is passed to the handler of the current label page. Return labels (other
        ' pages) ignore it.
        If LabelTab.SelectedIndex = 1 Then
            MLAccounts_ValueChanged(sender, e)
        ElseIf LabelTab.SelectedIndex = 0 Then
            MLStudents_ValueChanged(sender, e)
        End If
    End Sub

    Private Sub MLOpt2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MLOpt2.CheckedChanged
        ' The class, day and time line takes the place of the other name lines.
        If MLOpt2.Checked Then
            ' Checking the class line clears both other options; unchecking it only enables them
            ' again.
            MLOpt0.Checked = False
            MLOpt1.Checked = False
        End If
        MLOpt0.Enabled = Not MLOpt2.Checked
        MLOpt1.Enabled = Not MLOpt2.Checked
    End Sub

    ''' <summary>
    ''' The starting label is asked for label sheets only: 3 columns on a 5160 sheet, 2 on a 5161
    ''' sheet, 10 rows each.
    ''' </summary>
    Private Sub MLType0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MLType0.CheckedChanged
        ' Label3 sheets have 3 columns; only the checked button sets the maximum.
        If MLType0.Checked Then
            LblFrame.Visible = True
            LblCol.Maximum = 3
        End If
    End Sub

    Private Sub MLType1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MLType1.CheckedChanged
        If MLType1.Checked Then
            LblFrame.Visible = True
            ' Label2 sheets have 2 columns, so the starting column is limited to 2.
            LblCol.Maximum = 2
        End If
    End Sub

    Private Sub MLType2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MLType2.CheckedChanged
        ' Envelopes have no starting label, so the label position frame is hidden.
        If MLType2.Checked Then LblFrame.Visible = False
    End Sub

    Private Sub MLType3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MLType3.CheckedChanged
        If MLType3.Checked Then LblFrame.Visible = False
    End Sub

    Private Sub StmtSelOpt1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StmtSelOpt1.CheckedChanged
        If Not Loaded Then Exit Sub
        ' Active accounts need no list, so the options are hidden.
        If StmtSelOpt1.Checked Then ShowOptions(Nothing)
    End Sub

    Private Sub StmtSelOpt2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StmtSelOpt2.CheckedChanged
        If Not Loaded Then Exit Sub
        ' Picked accounts are chosen from the account list.
        If StmtSelOpt2.Checked Then ShowOptions("AccountList")
    End Sub

    Private Sub StmtSelOpt3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StmtSelOpt3.CheckedChanged
        If Not Loaded Then Exit Sub
        If StmtSelOpt3.Checked Then ShowOptions("ClassList")
    End Sub

    Private Sub StmtSelOpt4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StmtSelOpt4.CheckedChanged
        If Not Loaded Then Exit Sub
        If StmtSelOpt4.Checked Then ShowOptions("MailCodeList")
    End Sub

    Private Sub StmtSelOpt5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StmtSelOpt5.CheckedChanged
        If Not Loaded Then Exit Sub
        If StmtSelOpt5.Checked Then ShowOptions(Nothing)
    End Sub

    Private Sub StmtSelOpt6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StmtSelOpt6.CheckedChanged
        If Not Loaded Then Exit Sub
        ' The billing list starts at its first frequency each time this option is checked.
        If StmtSelOpt6.Checked Then
            AcctBillingListBox.SelectedIndex = 0
            ShowOptions("AcctBillingList")
        End If
    End Sub

    Private Sub StmtSelOpt7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StmtSelOpt7.CheckedChanged
        If Not Loaded Then Exit Sub
        If StmtSelOpt7.Checked Then ShowOptions("DayList")
    End Sub

    Private Sub StuReportOpt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StuReportOpt.ValueChanged
        If Not Loaded Then Exit Sub
        ' The phone list options belong to the student list; the month reports need a month.
        StuPhoneGroup.Visible = (StuReportOpt.Value = 0)
        ' Month Registered (7) and Birthday (9) need the month list, reset to the current month.
        If StuReportOpt.Value = 7 Or StuReportOpt.Value = 9 Then
            MonthListBox.SelectedIndex = Now.Month - 1
            ShowOptions("MonthList")
        Else
            ' Each selection handler acts only if its own option is checked, so running all three
            ' restores the list page of the current selection.
            StuSelOpt1_CheckedChanged(sender, e)
            StuSelOpt2_CheckedChanged(sender, e)
            StuSelOpt3_CheckedChanged(sender, e)
        End If
    End Sub

    Private Sub StuSelOpt1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StuSelOpt1.CheckedChanged
        If Not Loaded Then Exit Sub
        ' Enables the status list only for this option and re-runs the status handler to show the
        ' student list for "Individual".
        StuStatusList.Enabled = StuSelOpt1.Checked
        If StuSelOpt1.Checked Then StuStatusList_SelectedIndexChanged(sender, e)
    End Sub

    Private Sub StuSelOpt2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StuSelOpt2.CheckedChanged
        If Not Loaded Then Exit Sub
        If StuSelOpt2.Checked Then ShowOptions("ClassList")
    End Sub

    Private Sub StuSelOpt3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StuSelOpt3.CheckedChanged
        If Not Loaded Then Exit Sub
        ' The include box shows only for the mail code option and is checked again each time that
        ' option is chosen.
        StuSelChk1.Visible = StuSelOpt3.Checked
        If StuSelOpt3.Checked Then
            StuSelChk1.Checked = True
            ShowOptions("MailCodeList")
        End If
    End Sub

    Private Sub StuStatusList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StuStatusList.SelectedIndexChanged
        If Not Loaded Then Exit Sub
        ' The month reports keep the month list even when the status changes.
        If StuReportOpt.Value = 7 Or StuReportOpt.Value = 9 Then Exit Sub
        ' Index 5 ("Individual") shows the student list; every other status hides the options.
        If StuStatusList.SelectedIndex = 5 Then
            ShowOptions("StudentList")
        Else
            ShowOptions(Nothing)
        End If
    End Sub

    Private Sub OptionsTab_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OptionsTab.SelectedIndexChanged
        ' Entering a list starts its typed search over.
        KeyCnt = 0
        ' KeyCnt is shared by all the grids, so entering any list page resets it and clears that
        ' page's own search label.
        Select Case OptionsTab.SelectedTab.Name
            Case "ClassList"
                ClassKeys.Text = ""
            Case "AccountList"
                AcctKeys.Text = ""
            Case "StudentList"
                StuKeys.Text = ""
            Case "StaffList"
                StaffKeys.Text = ""
        End Select
    End Sub

    ''' <summary>
    ''' "Select All" picks every class and the reports then run on all classes; the caption turns
    ''' to "Clear All", which drops the picks so single classes can be chosen again.
    ''' </summary>
    Private Sub btnSelectClass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectClass.Click
        ' The button's caption holds the state, so the toggle depends on the two exact captions.
        If btnSelectClass.Text = "Select All" Then
            For Each oRow As UltraGridRow In ClassGrid.Rows
                oRow.Selected = True
            Next
            btnSelectClass.Text = "Clear All"
        Else
            ' Clearing drops only the selection; the rows stay in the grid.
            ClassGrid.Selected.Rows.Clear()
            btnSelectClass.Text = "Select All"
        End If
        ClassGrid.Focus()
    End Sub

#End Region

#Region "Lists"

    Private Sub AccountGrid_InitializeLayout(ByVal sender As Object, ByVal e As InitializeLayoutEventArgs) Handles AccountGrid.InitializeLayout
        ' The active row uses the system caption colors, so it stands out from the other selected
        ' rows.
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = System.Drawing.SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
    End Sub

    Private Sub AccountGrid_InitializeRow(ByVal sender As Object, ByVal e As InitializeRowEventArgs) Handles AccountGrid.InitializeRow
        If e.Row.IsDataRow Then
            ' Status values other than 0, 1 and 2 leave AStatus and its color as they are.
            Select Case e.Row.Cells("Status").Value
                Case 0
                    e.Row.Cells("AStatus").Value = "Active"
                    e.Row.Cells("AStatus").Appearance.ForeColor = oGlobal.ColorActive
                Case 1
                    e.Row.Cells("AStatus").Value = "Inactive"
                    e.Row.Cells("AStatus").Appearance.ForeColor = oGlobal.ColorInactive
                Case 2
                    e.Row.Cells("AStatus").Value = "Prospect"
                    e.Row.Cells("AStatus").Appearance.ForeColor = oGlobal.ColorProspect
            End Select
        End If
    End Sub

    Private Sub AccountGrid_AfterSortChange(ByVal sender As Object, ByVal e As BandEventArgs) Handles AccountGrid.AfterSortChange
        AcctKeys.Text = ""
        KeyCnt = 0
    End Sub

    Private Sub AccountGrid_ClickCell(ByVal sender As Object, ByVal e As ClickCellEventArgs) Handles AccountGrid.ClickCell
        AcctKeys.Text = ""
        KeyCnt = 0
    End Sub

    Private Sub AccountGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles AccountGrid.KeyDown
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.PageUp Or e.KeyCode = Keys.PageDown Then
            AcctKeys.Text = ""
            KeyCnt = 0
        End If
    End Sub

    Private Sub AccountGrid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AccountGrid.KeyPress
        ' A key that TypeAhead rejects returns False, so the search runs only after the typed text
        ' has changed.
        If TypeAhead(AcctKeys, e) Then FindRow(AccountGrid, "AcctName", AcctKeys.Text)
    End Sub

    Private Sub ChgCodeGrid_InitializeLayout(ByVal sender As Object, ByVal e As InitializeLayoutEventArgs) Handles ChgCodeGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = System.Drawing.SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
    End Sub

    Private Sub ChgCodeGrid_InitializeRow(ByVal sender As Object, ByVal e As InitializeRowEventArgs) Handles ChgCodeGrid.InitializeRow
        ' Kinds as in the charge code setup; the tax credit report ticks its codes when it is chosen.
        If e.Row.IsDataRow Then
            ' Kinds other than R, T, C, L and M leave the Type cell as it is.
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
        End If
    End Sub

    Private Sub ClassGrid_InitializeRow(ByVal sender As Object, ByVal e As InitializeRowEventArgs) Handles ClassGrid.InitializeRow
        If e.Row.IsDataRow Then
            ' The tooltip carries the class description on the ClType cell.
            e.Row.Cells("ClType").ToolTipText = "Description: " & e.Row.Cells("ClDescription").Value
            ' The age range joins the lower and upper ages. For example, 5 and 7 give "5 - 7".
            e.Row.Cells("Age").Value = e.Row.Cells("ClLAge").Value & " - " & e.Row.Cells("ClUAge").Value
        End If
    End Sub

    Private Sub ClassGrid_AfterSortChange(ByVal sender As Object, ByVal e As BandEventArgs) Handles ClassGrid.AfterSortChange
        ClassKeys.Text = ""
        KeyCnt = 0
    End Sub

    Private Sub ClassGrid_ClickCell(ByVal sender As Object, ByVal e As ClickCellEventArgs) Handles ClassGrid.ClickCell
        ClassKeys.Text = ""
        KeyCnt = 0
    End Sub

    Private Sub ClassGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ClassGrid.KeyDown
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.PageUp Or e.KeyCode = Keys.PageDown Then
            ClassKeys.Text = ""
            KeyCnt = 0
        End If
    End Sub

    Private Sub StaffGrid_AfterSortChange(ByVal sender As Object, ByVal e As BandEventArgs) Handles StaffGrid.AfterSortChange
        StaffKeys.Text = ""
        KeyCnt = 0
    End Sub

    Private Sub StaffGrid_ClickCell(ByVal sender As Object, ByVal e As ClickCellEventArgs) Handles StaffGrid.ClickCell
        StaffKeys.Text = ""
        KeyCnt = 0
    End Sub

    Private Sub StaffGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles StaffGrid.KeyDown
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.PageUp Or e.KeyCode = Keys.PageDown Then
            StaffKeys.Text = ""
            KeyCnt = 0
        End If
    End Sub

    Private Sub StaffGrid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StaffGrid.KeyPress
        If TypeAhead(StaffKeys, e) Then FindRow(StaffGrid, "StaffName", StaffKeys.Text)
    End Sub

    Private Sub StudentGrid_InitializeLayout(ByVal sender As Object, ByVal e As InitializeLayoutEventArgs) Handles StudentGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = System.Drawing.SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
    End Sub

    Private Sub StudentGrid_InitializeRow(ByVal sender As Object, ByVal e As InitializeRowEventArgs) Handles StudentGrid.InitializeRow
        If e.Row.IsDataRow Then
            Select Case e.Row.Cells("Status").Value
                Case 0
                    e.Row.Cells("AStatus").Value = "Active"
                    e.Row.Cells("AStatus").Appearance.ForeColor = oGlobal.ColorActive
                Case 1
                    e.Row.Cells("AStatus").Value = "Inactive"
                    e.Row.Cells("AStatus").Appearance.ForeColor = oGlobal.ColorInactive
                Case 2
                    e.Row.Cells("AStatus").Value = "Prospect"
                    e.Row.Cells("AStatus").Appearance.ForeColor = oGlobal.ColorProspect
            End Select
            ' A birth date of 1/1/1900 or none means it was never entered.
            If IsDate(e.Row.Cells("BirthDate").Value) AndAlso Year(e.Row.Cells("BirthDate").Value) > 1900 Then
                Dim BDate As Date = CDate(e.Row.Cells("BirthDate").Value)
                ' DateDiff with DateInterval.Year counts calendar years, so it can be one too high
                ' before the birthday.
                Dim Age As Integer = DateDiff(DateInterval.Year, BDate, Today)
                ' For example, someone born in June ten years back and checked in March gets 10
                ' from DateDiff; adding 10 years lands in June, after today, so Age becomes 9.
                If BDate.AddYears(Age) > Today Then Age -= 1
                e.Row.Cells("Age").Value = Age
            Else
                ' A missing or placeholder birth date shows an empty Age cell instead of a number.
                e.Row.Cells("Age").Value = ""
            End If
        End If
    End Sub

    Private Sub StudentGrid_AfterSortChange(ByVal sender As Object, ByVal e As BandEventArgs) Handles StudentGrid.AfterSortChange
        StuKeys.Text = ""
        KeyCnt = 0
    End Sub

    Private Sub StudentGrid_ClickCell(ByVal sender As Object, ByVal e As ClickCellEventArgs) Handles StudentGrid.ClickCell
        StuKeys.Text = ""
        KeyCnt = 0
    End Sub

    Private Sub StudentGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles StudentGrid.KeyDown
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.PageUp Or e.KeyCode = Keys.PageDown Then
            StuKeys.Text = ""
            KeyCnt = 0
        End If
    End Sub

    Private Sub StudentGrid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StudentGrid.KeyPress
        If TypeAhead(StuKeys, e) Then FindRow(StudentGrid, "StuName", StuKeys.Text)
    End Sub

    ''' <summary>
    ''' Adds a typed letter, digit, apostrophe, hyphen, parenthesis or space to the search text
    ''' (upper case), or takes one off for backspace; False for any other key, which is swallowed.
    ''' </summary>
    Private Function TypeAhead(ByVal KeyText As Label, ByVal e As System.Windows.Forms.KeyPressEventArgs) As Boolean
        ' Only these characters extend the search; backspace removes one, and any other key is
        ' swallowed.
        If Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = "'" Or e.KeyChar = "-" Or e.KeyChar = "(" Or e.KeyChar = ")" Or e.KeyChar = " " Then
            ' KeyCnt is shared by every grid and is reset by sorting, clicking, arrow and page
            ' keys, and tab changes.
            KeyCnt += 1
            If KeyCnt = 1 Then
                ' The first key replaces whatever text the label still holds, so an old search is
                ' never extended.
                KeyText.Text = Char.ToUpper(e.KeyChar)
            Else
                KeyText.Text &= Char.ToUpper(e.KeyChar)
            End If
        ElseIf e.KeyChar = vbBack Then
            If KeyText.Text.Length > 0 Then
                ' Mid keeps all but the last character, and KeyCnt goes down by one with it. An
                ' empty search ignores backspace.
                KeyText.Text = Mid(KeyText.Text, 1, KeyText.Text.Length - 1)
                KeyCnt -= 1
            End If
        Else
            e.KeyChar = ChrW(0)
            ' Returning False tells the KeyPress handlers to skip FindRow for this key.
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Makes the first row whose column sorts at or after the typed text the active, selected row.
    ''' </summary>
    Private Sub FindRow(ByVal Grid As UltraGrid, ByVal Column As String, ByVal Typed As String)
        ' Rows are walked in the order the grid's Rows collection yields them, so the search finds
        ' the right row when that order is sorted on the same column.
        For Each oRow As UltraGridRow In Grid.Rows
            ' The comparison is made on the cell text in upper case, which is how TypeAhead stores
            ' the search. For example, "SM" stops at the first row at or after "SM", such as
            ' "SMITH", or a later name when none starts with it.
            If oRow.Cells(Column).Value.ToString.ToUpper >= Typed Then
                ' The old selection is cleared first, so only the found row ends up selected and
                ' active.
                Grid.Selected.Rows.Clear()
                Grid.ActiveRow = oRow
                Grid.ActiveRowScrollRegion.ScrollRowIntoView(oRow)
                oRow.Selected = True
                ' The walk stops at the first match. If no row sorts at or after the text, the
                ' selection and active row stay as they were.
                Exit For
            End If
        Next
    End Sub

#End Region

End Class
