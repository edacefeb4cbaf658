' Configures a Crystal Reports ReportDocument for the class and account reports on the Reports
' form. Each setup method picks an .rpt file under oGlobal.ReportPath, copies form control states
' into named report parameters, and builds the record selection formula. The Selected* helpers
' turn grid selections into parenthesised OR filters, either as Crystal {Table.Field} references
' or as bare column names. AccountReportSetup extends whatever selection formula the document
' already holds on entry, so callers must set any base filter before calling it.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.OleDb
Imports Infragistics.Win.UltraWinGrid
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinEditors
Imports System.Net.Mail

Partial Public Class Reports
    Inherits System.Windows.Forms.Form

#Region "Class Reports"

    ''' <summary>
    ''' Chooses the class report from ClassListType.Value. Types 0 and 1 set their own time-window
    ''' filter or parameters. Types above 1 share the sort-order parameter and the class selection
    ''' filter applied after the Select Case.
    ''' </summary>
    Private Sub ClassReportSetup(ByRef myReport As ReportDocument)
        'Class Reports
        Select Case ClassListType.Value
            ' The time bounds come from list indexes: (SelectedIndex + 8) * 100 formatted as four
            ' digits, so index 0 gives "0800" and index 5 gives "1300". The fixed zero-padded
            ' width lets the report compare the ClTime strings in correct order.
            Case 0
                'Class Scheduling by Room
                myReport.FileName = oGlobal.ReportPath & "classchd.rpt"
                myReport.RecordSelectionFormula = "{Class.SchID}=" & oGlobal.SchID & _
                        " and {ClTime.ClTime}>='" & Format((ClSchedStart.SelectedIndex + 8) * 100, "0000") & _
                        "' and {ClTime.ClTime}<='" & Format((ClSchedEnd.SelectedIndex + 8) * 100, "0000") & "'"
                myReport.SummaryInfo.ReportTitle = "ClassScheduleRoom"
            Case 1
                'Class Schedule by Day
                Dim ClRoomName(6) As String
                Dim ClRoomDesc(6) As String
                Dim x As Integer
                For x = 0 To 6
                    ClRoomName(x) = ""
                    ClRoomDesc(x) = ""
                Next

                Dim ClReader As OleDbDataReader
                ' Rooms are read in RoomID order, so slot n holds the nth room by ID, not a user
                ' choice.
                ClReader = ExecQueryReturnDR("SELECT RoomName, Description FROM ClRoom ORDER BY RoomID")

                ' Any exception here ends the fill early and is discarded. When fewer than seven
                ' rooms exist, or a field cannot be stored as a String, the remaining slots keep
                ' their empty strings and the report still gets every parameter.
                Try
                    For x = 0 To 6
                        ClReader.Read()
                        ClRoomName(x) = ClReader("RoomName")
                        ClRoomDesc(x) = ClReader("Description")
                    Next
                Catch ex As Exception
                End Try

                ' The reader is closed in every case once the loop exits, including after an
                ' exception inside the Try.
                ClReader.Close()
                ClReader.Dispose()

                myReport.FileName = oGlobal.ReportPath & "classchday.rpt"
                ' DayofWeek is the one-based list position (index 0 gives 1), while Day carries
                ' the list item's displayed text.
                myReport.SetParameterValue("DayofWeek", DayListBox.SelectedIndex + 1)
                myReport.SetParameterValue("Day", DayListBox.SelectedItem.ToString)
                ' Start and Stop use the same index-to-"HHMM" conversion as case 0, here passed as
                ' parameters rather than built into a selection formula.
                myReport.SetParameterValue("Start", Format((ClSchedStart.SelectedIndex + 8) * 100, "0000"))
                myReport.SetParameterValue("Stop", Format((ClSchedEnd.SelectedIndex + 8) * 100, "0000"))
                myReport.SetParameterValue("R1", ClRoomName(0))
                myReport.SetParameterValue("Room1", ClRoomDesc(0))
                myReport.SetParameterValue("R2", ClRoomName(1))
                myReport.SetParameterValue("Room2", ClRoomDesc(1))
                myReport.SetParameterValue("R3", ClRoomName(2))
                myReport.SetParameterValue("Room3", ClRoomDesc(2))
                myReport.SetParameterValue("R4", ClRoomName(3))
                myReport.SetParameterValue("Room4", ClRoomDesc(3))
                myReport.SetParameterValue("R5", ClRoomName(4))
                myReport.SetParameterValue("Room5", ClRoomDesc(4))
                myReport.SetParameterValue("R6", ClRoomName(5))
                myReport.SetParameterValue("Room6", ClRoomDesc(5))
                myReport.SetParameterValue("R7", ClRoomName(6))
                myReport.SetParameterValue("Room7", ClRoomDesc(6))
                myReport.SummaryInfo.ReportTitle = "ClassScheduleDay"
            ' Cases 2 and 3 differ only in the Title text. The open-classes restriction for case 3
            ' is added by the selection block after the Select Case.
            Case 2
                'Class List
                If ClOptCLNames.Checked = True Then
                    myReport.FileName = oGlobal.ReportPath & "clasname.rpt"
                Else
                    myReport.FileName = oGlobal.ReportPath & "claslist.rpt"
                    ' The notuition parameter is only set on the full list layout, because the
                    ' names-only layout receives no tuition parameter here.
                    myReport.SetParameterValue("notuition", Not ClOptTuition.Checked)
                End If
                myReport.SetParameterValue("Title", "Class List")
                myReport.SetParameterValue("pagebreak", ClOptPageBrk.Checked)
                myReport.SummaryInfo.ReportTitle = "ClassList"
            Case 3
                'Class List (Open Classes Only)
                If ClOptCLNames.Checked = True Then
                    myReport.FileName = oGlobal.ReportPath & "clasname.rpt"
                Else
                    myReport.FileName = oGlobal.ReportPath & "claslist.rpt"
                    myReport.SetParameterValue("notuition", Not ClOptTuition.Checked)
                End If
                myReport.SetParameterValue("Title", "Class List - Open Classes")
                myReport.SetParameterValue("pagebreak", ClOptPageBrk.Checked)
                myReport.SummaryInfo.ReportTitle = "ClassList"
            ' The title follows the caption of btnSelectClass. The same caption test below decides
            ' whether SelectedClasses limits the records, so the title and the filter stay
            ' consistent.
            Case 4
                'Class Wait List
                myReport.FileName = oGlobal.ReportPath & "claswait.rpt"
                myReport.SetParameterValue("pagebreak", ClOptPageBrk.Checked)
                If btnSelectClass.Text = "Select All" Then
                    myReport.SetParameterValue("Title", "Class Wait List - Selected Classes")
                Else
                    myReport.SetParameterValue("Title", "Class Wait List - All Classes")
                End If
                myReport.SummaryInfo.ReportTitle = "ClassWaitList"
            Case 5
                'Class Roster
                myReport.FileName = oGlobal.ReportPath & "clasrost.rpt"
                ' Several parameters use the negated checkbox state: a checked option turns off
                ' the matching no* flag.
                myReport.SetParameterValue("FirstLast", Not StuLastFirst1.Checked)
                myReport.SetParameterValue("nowaitlist", Not ClOptWait.Checked)
                myReport.SetParameterValue("pagebreak", ClOptPageBrk.Checked)
                myReport.SummaryInfo.ReportTitle = "ClassRoster"
            Case 6
                'Class Roster - Large
                myReport.FileName = oGlobal.ReportPath & "clasclas.rpt"
                myReport.SetParameterValue("Firstlast", Not StuLastFirst1.Checked)
                myReport.SetParameterValue("nophone", Not ClOptPhone.Checked)
                myReport.SetParameterValue("nograde", Not ClOptGrade.Checked)
                myReport.SummaryInfo.ReportTitle = "ClassRoster"
            Case 7
                'Student Class Schedule
                myReport.FileName = oGlobal.ReportPath & "classibl.rpt"
                myReport.SetParameterValue("FirstLast", Not StuLastFirst1.Checked)
                myReport.SummaryInfo.ReportTitle = "ClassRoster"
        End Select

        ' Only list, wait list and roster types (2 through 7) get the sortorder parameter and
        ' class filter. Types 0 and 1 keep what their own cases set.
        If ClassListType.Value > 1 Then
            ' The sort option index maps to a display label passed to the report. An index outside
            ' 0 to 5 sets no sortorder value.
            Select Case ClSortOpt.Value
                Case 0
                    myReport.SetParameterValue("sortorder", "Class Name")
                Case 1
                    myReport.SetParameterValue("sortorder", "Class Day / Time")
                Case 2
                    myReport.SetParameterValue("sortorder", "Class Teacher")
                Case 3
                    myReport.SetParameterValue("sortorder", "Class Key")
                Case 4
                    myReport.SetParameterValue("sortorder", "Class Level")
                Case 5
                    myReport.SetParameterValue("sortorder", "Class Room")
            End Select
            ' Open classes are those whose ClCur is below ClMax. Types other than 3 filter either
            ' by the selected classes or by the whole school.
            If ClassListType.Value = 3 Then
                myReport.RecordSelectionFormula = "{Class.SchID}=" & oGlobal.SchID & " and {Class.ClCur}<{Class.ClMax}"
            Else
                If btnSelectClass.Text = "Select All" Then
                    myReport.RecordSelectionFormula = SelectedClasses(False)
                Else
                    myReport.RecordSelectionFormula = "{Class.SchID}=" & oGlobal.SchID
                End If
            End If
        End If
    End Sub

#End Region

#Region "Selected Records"

    ''' <summary>
    ''' Builds an OR filter of account IDs. With EMail True it uses bare AcctID names; otherwise it
    ''' uses Crystal {Account.AcctID} references. If no grid rows are selected, it falls back to the
    ''' active row alone, which must exist.
    ''' </summary>
    Private Function SelectedAccounts(ByVal EMail As Boolean) As String
        SelectedAccounts = "( "
        If Me.AccountGrid.Selected.Rows.Count > 0 Then
            For Each bRow As UltraGridRow In Me.AccountGrid.Selected.Rows
                ' Each selected row adds one "...=id OR " term. For IDs 5 and 7 the loop builds "(
                ' {Account.AcctID}=5 OR {Account.AcctID}=7 OR ".
                If bRow.Selected Then
                    If EMail Then
                        SelectedAccounts = SelectedAccounts & "AcctID=" & bRow.Cells("AcctID").Value & " OR "
                    Else
                        SelectedAccounts = SelectedAccounts & "{Account.AcctID}=" & bRow.Cells("AcctID").Value & " OR "
                    End If
                End If
            Next
            ' The last four characters, the trailing " OR ", are cut and the parenthesis closed,
            ' giving "( {Account.AcctID}=5 OR {Account.AcctID}=7 )" for the example above.
            SelectedAccounts = Mid(SelectedAccounts, 1, Len(SelectedAccounts) - 4) & " )"
        Else
            If EMail Then
                ' The single-row result keeps the same parenthesised shape as the multi-row
                ' result, so callers can append it the same way.
                SelectedAccounts = "( AcctID=" & Me.AccountGrid.ActiveRow.Cells("AcctID").Value & " )"
            Else
                SelectedAccounts = "( {Account.AcctID}=" & Me.AccountGrid.ActiveRow.Cells("AcctID").Value & " )"
            End If
        End If
    End Function

    ''' <summary>
    ''' The billing frequency code is the one-based list position (index 0 gives 1). EMail switches
    ''' between the bare column and the Crystal field form.
    ''' </summary>
    Private Function SelectedBillFreq(ByVal EMail As Boolean) As String
        If EMail Then
            Return "BillingFreq=" & AcctBillingListBox.SelectedIndex + 1
        Else
            Return "{Account.BillingFreq}=" & AcctBillingListBox.SelectedIndex + 1
        End If
    End Function

    ''' <summary>
    ''' Works like SelectedAccounts for class IDs, except that it does not test each row's Selected
    ''' flag inside the loop.
    ''' </summary>
    Private Function SelectedClasses(ByVal EMail As Boolean) As String
        SelectedClasses = "( "
        If Me.ClassGrid.Selected.Rows.Count > 0 Then
            For Each bRow As UltraGridRow In Me.ClassGrid.Selected.Rows
                If EMail Then
                    SelectedClasses = SelectedClasses & "ClID=" & bRow.Cells("ClID").Value & " OR "
                Else
                    SelectedClasses = SelectedClasses & "{Class.ClID}=" & bRow.Cells("ClID").Value & " OR "
                End If
            Next
            ' Removes the trailing " OR " (four characters) and closes the parenthesis, as in
            ' SelectedAccounts.
            SelectedClasses = Mid(SelectedClasses, 1, Len(SelectedClasses) - 4) & " )"
        Else
            If EMail Then
                SelectedClasses = "( ClID=" & Me.ClassGrid.ActiveRow.Cells("ClID").Value & " )"
            Else
                SelectedClasses = "( {Class.ClID}=" & Me.ClassGrid.ActiveRow.Cells("ClID").Value & " )"
            End If
        End If
    End Function

    ''' <summary>
    ''' Builds an equality test on the active mail code row only. Single quotes are doubled so a
    ''' code containing an apostrophe stays inside the quoted literal.
    ''' </summary>
    Private Function SelectedMailCode(ByVal EMail As Boolean, Optional ByVal AcctMail As Boolean = True) As String
        If EMail Then
            ' The EMail form concatenates Value with "" so a null cell gives an empty code. The
            ' report forms use the cell's Text instead.
            Return "MCode='" & Replace(MailCodeGrid.ActiveRow.Cells("MailCode").Value & "", "'", "''") & "'"
        Else
            If AcctMail Then
                ' AcctMail chooses between the account mail-code table, which is the default, and
                ' the student mail-code table.
                Return "{AcctMail.MCode}='" & Replace(MailCodeGrid.ActiveRow.Cells("MailCode").Text, "'", "''") & "'"
            Else
                Return "{StuMail.MCode}='" & Replace(MailCodeGrid.ActiveRow.Cells("MailCode").Text, "'", "''") & "'"
            End If
        End If
    End Function

    ''' <summary>
    ''' Filters classes by the teacher in the active StaffGrid row, using the StaffID cell.
    ''' </summary>
    Private Function SelectedStaff() As String
        Return "{Class.ClTchID}=" & StaffGrid.ActiveRow.Cells("StaffID").Value
    End Function

    ''' <summary>
    ''' Builds an OR filter of student IDs in Crystal form only, with no EMail variant.
    ''' </summary>
    Private Function SelectedStudents() As String
        SelectedStudents = "( "
        If Me.StudentGrid.Selected.Rows.Count > 0 Then
            For Each bRow As UltraGridRow In Me.StudentGrid.Selected.Rows
                If bRow.Selected Then
                    SelectedStudents = SelectedStudents & "{Student.StuID}=" & bRow.Cells("StuID").Value & " OR "
                End If
            Next
            ' Trims the trailing " OR " and closes the parenthesis: two students 3 and 9 give "(
            ' {Student.StuID}=3 OR {Student.StuID}=9 )".
            SelectedStudents = Mid(SelectedStudents, 1, SelectedStudents.Length - 4) & " )"
        Else
            ' The result still holds just "( " at this point, so this branch always runs and
            ' returns the active row's filter without parentheses.
            If SelectedStudents.Length = 2 Then
                SelectedStudents = "{Student.StuID}=" & StudentGrid.ActiveRow.Cells("StuID").Value
            End If
        End If
    End Function

#End Region

#Region "Account Reports"

    ''' <summary>
    ''' Picks the account report from the checked option, then appends the status filter, the
    ''' tuition filters and the mail-code or billing filters in that order. Most branches end the
    ''' incoming formula with " and " so that the status clause appended afterwards completes it.
    ''' </summary>
    Private Sub AccountReportSetup(ByRef myReport As ReportDocument)

        ' The subtitle is built from the status choice and any mail-code or e-mail additions, and
        ' is passed only to the Account List report at the end.
        Dim ReportSubTitle As String = ""

        'Account Reports
        If AcctRepOpt0.Checked = True Then
            'Account List
            Select Case AcctStatusList.SelectedIndex
                Case 0
                    ReportSubTitle = "For All Accounts"
                Case 1
                    ReportSubTitle = "For All Active Accounts"
                Case 2
                    ReportSubTitle = "For All Inactive Accounts"
                Case 3
                    ReportSubTitle = "For All Active & Inactive Accounts"
                Case 4
                    ReportSubTitle = "For All Prospect Accounts"
                Case 5
                    ReportSubTitle = "For Selected Accounts"
            End Select
            ' Each optional column is sent as a negated checkbox, so an unchecked box hides that
            ' column through its no* parameter.
            myReport.FileName = oGlobal.ReportPath & "acctphon.rpt"
            myReport.SetParameterValue("nophone", Not AcctChk1.Checked)
            myReport.SetParameterValue("noaddress", Not AcctChk2.Checked)
            myReport.SetParameterValue("nocity", Not AcctChk3.Checked)
            myReport.SetParameterValue("nopname", Not AcctChk4.Checked)
            myReport.SetParameterValue("nowork", Not AcctChk5.Checked)
            myReport.SetParameterValue("noemergency", Not AcctChk6.Checked)
            myReport.SetParameterValue("noemail", Not AcctChk7.Checked)
            myReport.SetParameterValue("nocell", Not AcctChk8.Checked)
            myReport.SetParameterValue("nostudents", Not AcctChk9.Checked)
            myReport.SummaryInfo.ReportTitle = "AccountList"
        ElseIf Me.AcctRepOpt1.Checked Then
            'Account Confirmation
            If ConfOption.CheckedIndex = 0 Then
                ' The confirmation layout follows ConfOption.CheckedIndex. An index outside 0 to 3
                ' leaves FileName unchanged.
                myReport.FileName = oGlobal.ReportPath & "acctcfrl.rpt"        'Teacher and Room Listed
            ElseIf ConfOption.CheckedIndex = 1 Then
                myReport.FileName = oGlobal.ReportPath & "acctcfrs.rpt"        'Teacher and Room by Student
            ElseIf ConfOption.CheckedIndex = 2 Then
                myReport.FileName = oGlobal.ReportPath & "acctcfrp.rpt"        'Page break by Student
            ElseIf ConfOption.CheckedIndex = 3 Then
                myReport.FileName = oGlobal.ReportPath & "acctcfrc.rpt"        'Condensed
            End If
            ' The trailing " and " expects the status block below to supply the next clause. For
            ' an incoming formula X with status 1, the result is "X and {Account.SchID}=n and
            ' {Account.Status}=0".
            myReport.RecordSelectionFormula = myReport.RecordSelectionFormula & " and "
            myReport.SetParameterValue("notuition", Not ConfChk1.Checked)
            myReport.SetParameterValue("noteacher", Not ConfChk2.Checked)
            myReport.SetParameterValue("nodescription", Not ConfChk3.Checked)
            myReport.SetParameterValue("norequirements", Not ConfChk4.Checked)
            myReport.SummaryInfo.ReportTitle = "AccountConfirmation"
        ElseIf AcctRepOpt2.Checked Then
            'Account Information 
            myReport.FileName = oGlobal.ReportPath & "acctinfo.rpt"
            myReport.RecordSelectionFormula = myReport.RecordSelectionFormula & " and "
            myReport.SetParameterValue("notuition", Not ConfChk1.Checked)
            myReport.SummaryInfo.ReportTitle = "AccountInformation"
        ElseIf AcctRepOpt3.Checked Then
            'Account Notes 
            myReport.FileName = oGlobal.ReportPath & "acctnote.rpt"
            myReport.RecordSelectionFormula = myReport.RecordSelectionFormula & " and "
            myReport.SummaryInfo.ReportTitle = "AccountNotes"
        ElseIf AcctRepOpt4.Checked Then
            'Account Billing Frequency 
            myReport.FileName = oGlobal.ReportPath & "acctpayp.rpt"
            myReport.RecordSelectionFormula = myReport.RecordSelectionFormula & " and "
            myReport.SetParameterValue("notuition", Not ConfChk1.Checked)
            myReport.SummaryInfo.ReportTitle = "AccountBillingFrequency"
        ElseIf AcctRepOpt5.Checked Then
            'Coupon Books 
            myReport.FileName = oGlobal.ReportPath & "coupbook.rpt"
            Dim FirstMonth As Date
            FirstMonth = DateSerial(Year(Now), Month(Now), 1)
            ' Coupon books discard any incoming formula. Only the status and billing frequency
            ' clauses appended later restrict their records.
            myReport.RecordSelectionFormula = ""
            myReport.SetParameterValue("CouponNote", CouponNote.Text)
            myReport.SetParameterValue("Date0", SDate.Value)
            myReport.SetParameterValue("Coupons", Coupons.Value)
            myReport.SetParameterValue("Interval", Interval.Value)
            myReport.SetParameterValue("Front", chkFrontCover.Checked)
            myReport.SetParameterValue("Back", chkBackCover.Checked)
            myReport.SummaryInfo.ReportTitle = "AccountCouponBooks"
        ElseIf AcctRepOpt6.Checked Then
            'Registration Form
            Select Case RegFormList.SelectedIndex
                Case 0
                    myReport.FileName = oGlobal.ReportPath & "acctregf.rpt"
                Case 1
                    myReport.FileName = oGlobal.ReportPath & "acctregc.rpt"
                Case 2
                    myReport.FileName = oGlobal.ReportPath & "acctregb.rpt"
                    ' The third registration form replaces the formula with a school-only filter,
                    ' and the status block below is skipped for this form.
                    myReport.RecordSelectionFormula = "{School.SchID}=" & oGlobal.SchID
            End Select
            ' SDateReg always receives a value; when the date option is off, a fixed 1 January
            ' 1900 date is passed instead of RDate.
            If RegDateChk.Checked = True Then
                myReport.SetParameterValue("SDateReg", RDate.Value)
            Else
                myReport.SetParameterValue("SDateReg", DateSerial(1900, 1, 1))
            End If
            myReport.SummaryInfo.ReportTitle = "AccountRegistrationForm"
        ElseIf AcctRepOpt7.Checked Then
            'Account Summary
            myReport.FileName = oGlobal.ReportPath & "acctsumm.rpt"
            myReport.RecordSelectionFormula = myReport.RecordSelectionFormula & " and "
            myReport.SetParameterValue("notuition", Not ConfChk1.Checked)
            myReport.SummaryInfo.ReportTitle = "AccountSummary"
        ElseIf AcctRepOpt8.Checked Then
            ' Mail Codes
            myReport.FileName = oGlobal.ReportPath & "acctmail.rpt"
            myReport.SummaryInfo.ReportTitle = "AccountMailCodes"
        ElseIf AcctRepOpt9.Checked Then
            ' Account Credit Cards
            If AcctSelOpt3.Checked Then
                myReport.FileName = oGlobal.ReportPath & "acctpinx.rpt"
            Else
                myReport.FileName = oGlobal.ReportPath & "acctpinf.rpt"
            End If
            myReport.RecordSelectionFormula = myReport.RecordSelectionFormula & " and "
            myReport.SummaryInfo.ReportTitle = "AccountCreditCards"
        ElseIf AcctRepOpt10.Checked Then
            ' Account Alerts
            myReport.FileName = oGlobal.ReportPath & "acctalrt.rpt"
            myReport.SummaryInfo.ReportTitle = "AccountAlert"
        ElseIf AcctRepOpt11.Checked Then
            ' Account Sources
            myReport.FileName = oGlobal.ReportPath & "acctsrce.rpt"
            myReport.SummaryInfo.ReportTitle = "AccountSource"
        ElseIf AcctRepOpt12.Checked Then
            ' Account ID Cards
            myReport.FileName = oGlobal.ReportPath & "acctidcrd.rpt"
            myReport.SummaryInfo.ReportTitle = "AccountIDCards"
        ElseIf AcctRepOpt13.Checked Then
            ' Account Tuition Calculations
            myReport.FileName = oGlobal.ReportPath & "acctcalc.rpt"
            myReport.SetParameterValue("notuition", Not ConfChk1.Checked)
            myReport.SummaryInfo.ReportTitle = "AccountTuitionClaculation"
        ElseIf AcctRepOpt14.Checked Then
            '  Tax Credit Invoice  
            myReport.FileName = oGlobal.ReportPath & "accttaxc.rpt"

            ' Collects the GL numbers of checked charge-code rows into an OR group placed in front
            ' of the rest of the formula.
            Dim TaxRec As String = "( "

            For Each bRow As UltraGridRow In Me.ChgCodeGrid.Rows
                If CBool(bRow.Cells("Chk").Value) = True Then
                    ' Apostrophes in GlNo are doubled to keep each quoted literal intact.
                    TaxRec = TaxRec & "{Charge.GlNo}='" & Replace(bRow.Cells("GlNo").Text, "'", "''") & "' or "
                End If
            Next
            ' With checked codes A and B the text becomes "( {Charge.GlNo}='A' or
            ' {Charge.GlNo}='B' ) and ". With none checked it becomes empty, so no GL filter is
            ' added.
            If TaxRec.EndsWith(" or ") Then
                TaxRec = Microsoft.VisualBasic.Left(TaxRec, TaxRec.Length - 4) & " ) and "
            Else
                TaxRec = ""
            End If

            ' The GL group goes before the incoming formula, and the trailing " and " awaits the
            ' status clause as in the other branches.
            myReport.RecordSelectionFormula = TaxRec & myReport.RecordSelectionFormula & " and "
            myReport.SetParameterValue("SDate", TaxFDate.Value)
            myReport.SetParameterValue("EDate", TaxTDate.Value)
            myReport.SummaryInfo.ReportTitle = "AccountTaxCredit"
        ElseIf AcctRepOpt15.Checked Then
            '  Student Summary
            myReport.FileName = oGlobal.ReportPath & "acctstusum.rpt"
            ' The student summary always shows tuition, so notuition is fixed at False rather than
            ' read from a checkbox.
            myReport.SetParameterValue("notuition", False)
            myReport.RecordSelectionFormula = myReport.RecordSelectionFormula & " and "
            myReport.SummaryInfo.ReportTitle = "AccountStudentSummary"
        ElseIf AcctRepOpt16.Checked Then
            '  Account Recurring Billing Info
            myReport.FileName = oGlobal.ReportPath & "acctrecb.rpt"
            myReport.RecordSelectionFormula = myReport.RecordSelectionFormula & " and "
            myReport.SummaryInfo.ReportTitle = "AccountRecurringBilling"
        End If

        ' The status clause is skipped when no status is chosen, and also for the third
        ' registration form, whose school-only formula is already complete.
        If AcctStatusList.SelectedIndex > -1 And Not (AcctRepOpt6.Checked And RegFormList.SelectedIndex = 2) Then
            Select Case AcctStatusList.SelectedIndex
                Case 0
                    ' Statuses 0, 2 and 3 also exclude the account whose AcctID is 10000; statuses
                    ' 1 and 4 do not.
                    myReport.RecordSelectionFormula = myReport.RecordSelectionFormula & "{Account.SchID}=" & oGlobal.SchID & " and {Account.AcctID}<>10000"
                Case 1
                    ' Active registration forms replace the whole formula and also require active
                    ' students, dropping any prefix built earlier.
                    If AcctRepOpt6.Checked Then
                        myReport.RecordSelectionFormula = "{Account.SchID}=" & oGlobal.SchID & " and {Account.Status}=0 and {Student.Status}=0"
                    Else
                        myReport.RecordSelectionFormula = myReport.RecordSelectionFormula & "{Account.SchID}=" & oGlobal.SchID & " and {Account.Status}=0"
                    End If
                Case 2
                    myReport.RecordSelectionFormula = myReport.RecordSelectionFormula & "{Account.SchID}=" & oGlobal.SchID & " and {Account.Status}=1 and {Account.AcctID}<>10000"
                Case 3
                    myReport.RecordSelectionFormula = myReport.RecordSelectionFormula & "{Account.SchID}=" & oGlobal.SchID & " and ({Account.Status}=0 or {Account.Status}=1) and {Account.AcctID}<>10000"
                Case 4
                    myReport.RecordSelectionFormula = myReport.RecordSelectionFormula & "{Account.SchID}=" & oGlobal.SchID & " and {Account.Status}=2"
                Case 5
                    ' Status 5 appends the parenthesised OR list of accounts selected in
                    ' AccountGrid.
                    myReport.RecordSelectionFormula = myReport.RecordSelectionFormula & SelectedAccounts(False)
            End Select
        End If

        ' Tuition filters apply only to the calculation report and are joined with " and " after
        ' the status clause.
        If AcctRepOpt13.Checked Then
            If TuitionCalc.SelectedIndex > 0 Then
                ' List index 0 adds no filter. Higher indexes map to a TuitionSel code one lower,
                ' so index 1 gives 0 and index 3 gives 2.
                myReport.RecordSelectionFormula = myReport.RecordSelectionFormula & " and {Account.TuitionSel}=" & TuitionCalc.SelectedIndex - 1
            End If
            If ZeroChk.Checked Then
                myReport.RecordSelectionFormula = myReport.RecordSelectionFormula & " and {Account.MTuition}=0"
            End If
        End If


        ' Mail-code selection adds a join between AcctMail and Account plus an OR group of the
        ' chosen codes. It takes priority over the billing frequency and e-mail options below.
        If AcctSelOpt2.Checked Then
            Dim SQLZ As String = "( "
            If MailCodeGrid.Selected.Rows.Count > 0 Then
                ReportSubTitle = ReportSubTitle & " with Mail Code of: "
                For Each bRow As UltraGridRow In MailCodeGrid.Selected.Rows
                    ' Each selected code adds one quoted term, and its description is added to the
                    ' subtitle.
                    SQLZ = SQLZ & "{AcctMail.MCode}='" & Replace(bRow.Cells("MailCode").Text, "'", "''") & "' OR "
                    ReportSubTitle = ReportSubTitle & bRow.Cells("Description").Text & ", or "
                    ' Rows are deselected as they are read, so the mail-code grid is left cleared
                    ' after the report is set up.
                    bRow.Selected = False
                Next
                ' Left cuts the trailing " OR " (four characters) from the filter before the
                ' parenthesis is closed.
                SQLZ = Microsoft.VisualBasic.Left(SQLZ, Len(SQLZ) - 4) & " )"
                ' Five characters remove the trailing ", or ": codes described as A and B give
                ' "... with Mail Code of: A, or B".
                ReportSubTitle = Microsoft.VisualBasic.Left(ReportSubTitle, Len(ReportSubTitle) - 5)
            ElseIf Not IsNothing(MailCodeGrid.ActiveRow) Then
                ' With no selection, the active row alone is used and the subtitle gets no
                ' mail-code text.
                SQLZ = "( {AcctMail.MCode}='" & Replace(MailCodeGrid.ActiveRow.Cells("MailCode").Text, "'", "''") & "' )"
            Else
                ' With neither a selection nor an active row, the filter matches only an empty
                ' mail code.
                SQLZ = "( {AcctMail.MCode}='' )"
            End If
            ' The join term ties each mail-code row to its account before the code group narrows
            ' the records.
            myReport.RecordSelectionFormula = myReport.RecordSelectionFormula & " and {AcctMail.AcctID}={Account.AcctID} and " & SQLZ
        ElseIf AcctRepOpt4.Checked Or ((AcctRepOpt5.Checked Or AcctRepOpt6.Checked) And AcctSelOpt3.Checked) Then
            ' Billing frequency applies to the billing report always, and to coupon books or
            ' registration forms only when AcctSelOpt3 is checked; the code is the list index plus
            ' one.
            Dim SQLZ As String = "{Account.BillingFreq}=" & AcctBillingListBox.SelectedIndex + 1
            myReport.RecordSelectionFormula = myReport.RecordSelectionFormula & " and " & SQLZ
        ElseIf AcctRepOpt0.Checked And AcctSelOpt3.Checked Then
            ' For the account list, AcctSelOpt3 instead limits records to accounts with an empty
            ' EMail field, and the subtitle says so.
            myReport.RecordSelectionFormula = myReport.RecordSelectionFormula & " and {Account.EMail}=''"
            ReportSubTitle = ReportSubTitle & " with no e-mail address"
        End If
        ' Only the Account List report takes the Selection parameter, and only when the subtitle
        ' is not empty.
        If AcctRepOpt0.Checked And Len(ReportSubTitle) > 0 Then
            myReport.SetParameterValue("Selection", ReportSubTitle)
        End If
    End Sub

#End Region

End Class
