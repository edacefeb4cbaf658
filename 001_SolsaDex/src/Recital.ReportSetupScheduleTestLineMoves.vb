' Chooses and configures the Crystal report for the recital report picked by index, scans the song
' schedule for students who appear again within a set number of following songs, and reorders
' songs by swapping their LineNo values. RecitalReports_ValueChanged switches RecitalList between
' single and multi-select, and RecitalReportSetup later relies on that mode when it reads either
' SelectedValue or SelectedItems. The two Avery handlers reset the same label row and column
' controls that the label report reads. RecitalGrid1, RecitalList1 and RecitalPTbl together form a
' pick list of at most six recitals, where rows move between the source grid and the table by
' hiding and showing.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.OleDb

Partial Public Class Recital
    Inherits System.Windows.Forms.Form

#Region " Global Variables "

#End Region

#Region "Report Setup"

    ''' <summary>
    ''' Fills the caller's ReportDocument from the index in RecitalReports. Indexes 0 to 12 map to
    ''' perfrm01 to perfrm13 (index n loads file n+1). Indexes 13 and 14 share perfrm14 and 17 to 20
    ''' share perfrm17, and these differ only by parameters and filters. An index outside 0 to 23
    ''' matches no case and leaves FileName unchanged. Each parameter is set after FileName so that
    ''' it applies to the report just loaded.
    ''' </summary>
    Private Sub RecitalReportSetup(ByRef myReport As ReportDocument)

        Select Case RecitalReports.Value
            Case 0 : myReport.FileName = oGlobal.ReportPath & "perfrm01.rpt"
            Case 1 : myReport.FileName = oGlobal.ReportPath & "perfrm02.rpt"
            Case 2 : myReport.FileName = oGlobal.ReportPath & "perfrm03.rpt"
            Case 3 : myReport.FileName = oGlobal.ReportPath & "perfrm04.rpt"
            Case 4 : myReport.FileName = oGlobal.ReportPath & "perfrm05.rpt"
            Case 5 : myReport.FileName = oGlobal.ReportPath & "perfrm06.rpt"
            Case 6 : myReport.FileName = oGlobal.ReportPath & "perfrm07.rpt"
            Case 7 : myReport.FileName = oGlobal.ReportPath & "perfrm08.rpt"
            Case 8 : myReport.FileName = oGlobal.ReportPath & "perfrm09.rpt"
            Case 9 : myReport.FileName = oGlobal.ReportPath & "perfrm10.rpt"
            Case 10 : myReport.FileName = oGlobal.ReportPath & "perfrm11.rpt"
            Case 11 : myReport.FileName = oGlobal.ReportPath & "perfrm12.rpt"
            Case 12 : myReport.FileName = oGlobal.ReportPath & "perfrm13.rpt"
            Case 13
                myReport.FileName = oGlobal.ReportPath & "perfrm14.rpt"
                myReport.SetParameterValue("norehearsal", True)
            Case 14
                myReport.FileName = oGlobal.ReportPath & "perfrm14.rpt"
                myReport.SetParameterValue("norehearsal", False)
            Case 15 : myReport.FileName = oGlobal.ReportPath & "perfrm15.rpt"
            Case 16 : myReport.FileName = oGlobal.ReportPath & "perfrm16.rpt"
            Case 17
                myReport.FileName = oGlobal.ReportPath & "perfrm17.rpt"
                myReport.SetParameterValue("noclasses", True)
                myReport.SetParameterValue("multiple", True)
                myReport.SetParameterValue("Title", "Accounts with Multiple Students")
                myReport.RecordSelectionFormula = "{Student.Status}=0 and {Account.NoStudents}>1"
            Case 18
                myReport.FileName = oGlobal.ReportPath & "perfrm17.rpt"
                myReport.SetParameterValue("noclasses", False)
                myReport.SetParameterValue("multiple", True)
                myReport.SetParameterValue("Title", "Accounts with Multiple Students and Classes")
                myReport.RecordSelectionFormula = "{Student.Status}=0 and {Account.NoStudents}>1"
            Case 19
                myReport.FileName = oGlobal.ReportPath & "perfrm17.rpt"
                myReport.SetParameterValue("noclasses", True)
                myReport.SetParameterValue("multiple", False)
                myReport.SetParameterValue("Title", "Active Accounts and Students")
                myReport.RecordSelectionFormula = "{Student.Status}=0"
            Case 20
                myReport.FileName = oGlobal.ReportPath & "perfrm17.rpt"
                myReport.SetParameterValue("noclasses", False)
                myReport.SetParameterValue("multiple", False)
                myReport.SetParameterValue("Title", "Active Accounts, Students and Classes")
                myReport.RecordSelectionFormula = "{Student.Status}=0"
            Case 21
                myReport.FileName = oGlobal.ReportPath & "perfrm18.rpt"
                myReport.RecordSelectionFormula = "{ClRoster.SchID}=" & oGlobal.SchID & " and {Student.Status}=0 and {Student.NoClasses}>1"
            Case 22
                myReport.FileName = oGlobal.ReportPath & "perfrm19.rpt"
                myReport.RecordSelectionFormula = "{Student.SchID}=" & oGlobal.SchID & " and {Student.Status}=0 and Not {ClRoster.Recital}"
            Case 23
                If Avery5160.Checked Then
                    myReport.FileName = oGlobal.ReportPath & "PerfrmL3.rpt"
                    ' Counts down from 30 for a 3-column sheet. For example, column 2, row 3 gives
                    ' 30 - (1*10 + 2) = 18, and column 1, row 1 gives 30.
                    myReport.SetParameterValue("LStart", 30 - ((LabelColumn.Value - 1) * 10 + (LabelRow.Value - 1)))
                ElseIf Avery5161.Checked Then
                    myReport.FileName = oGlobal.ReportPath & "PerfrmL2.rpt"
                    ' Uses the same formula on a 20-label, 2-column sheet. For example, column 2,
                    ' row 1 gives 20 - 10 = 10.
                    myReport.SetParameterValue("LStart", 20 - ((LabelColumn.Value - 1) * 10 + (LabelRow.Value - 1)))
                End If
                ' Report 23 reads the single SelectedValue, which works because
                ' RecitalReports_ValueChanged puts the list in SelectionMode.One for this index.
                myReport.RecordSelectionFormula = "{RecHdr.RecitalID}=" & RecitalList.SelectedValue & " and {RecLines.ClID}<>0"

        End Select

        ' Indexes 0 to 11 other than 2 are single-recital reports. None of the cases above sets a
        ' formula for them, so any formula already present on the document is kept and narrowed to
        ' the one selected recital.
        If RecitalReports.Value < 12 And RecitalReports.Value <> 2 Then
            If myReport.RecordSelectionFormula.Length > 0 Then
                myReport.RecordSelectionFormula &= " and {RecHdr.RecitalID}=" & RecitalList.SelectedValue
            Else
                ' Only index 5 also restricts the report to students whose Status is 0.
                If RecitalReports.Value = 5 Then
                    myReport.RecordSelectionFormula = "{RecHdr.RecitalID}=" & RecitalList.SelectedValue & " and {Student.Status}=0"
                Else
                    myReport.RecordSelectionFormula = "{RecHdr.RecitalID}=" & RecitalList.SelectedValue
                End If
            End If
        Else
            ' This branch covers the multi-select reports, which are index 2 and indexes 12 to 16.
            ' Indexes 17 to 23 already carry complete formulas from their cases and are left as
            ' they are.
            If RecitalReports.Value < 17 Then
                Dim strRecitalList As String = ""
                Dim strRecitalSelect As String = "( "

                ' Builds a display list and an OR filter together. For example, recitals 4
                ' "Spring" and 7 "Winter" give "Spring, Winter, " and "( {RecHdr.RecitalID}=4 or
                ' {RecHdr.RecitalID}=7 or ".
                For Each Recital As DataRowView In RecitalList.SelectedItems
                    strRecitalList &= Trim(Recital("RecitalName")) & ", "
                    strRecitalSelect &= "{RecHdr.RecitalID}=" & Recital("RecitalID") & " or "
                Next

                If strRecitalList.Length > 2 Then
                    ' Drops the trailing ", " and caps the list at 254 characters before it is
                    ' passed as the recitallist parameter.
                    strRecitalList = Strings.Left(strRecitalList, strRecitalList.Length - 2)
                    strRecitalList = Strings.Left(strRecitalList, 254)
                    ' Removes the trailing " or " (4 characters) and closes the parenthesis,
                    ' giving "( ...=4 or ...=7 )".
                    strRecitalSelect = Strings.Left(strRecitalSelect, strRecitalSelect.Length - 4) & " )"
                End If

                If RecitalReports.Value = 2 Or RecitalReports.Value >= 12 Then
                    myReport.SetParameterValue("recitallist", strRecitalList)
                End If

                If RecitalReports.Value = 15 Then
                    ' Report 15 replaces any existing formula rather than appending to it. It also
                    ' asks the user each time whether each account should start on a new page.
                    myReport.RecordSelectionFormula = "( {Student.Status}=0 and {ClRoster.Recital} ) and " & strRecitalSelect
                    If MsgBox("Start each account on a new page?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Page Break") = MsgBoxResult.Yes Then
                        myReport.SetParameterValue("pagebreak", True)
                    Else
                        myReport.SetParameterValue("pagebreak", False)
                    End If
                Else
                    ' Index 2 and the other multi-select indexes keep any existing formula and AND
                    ' the recital filter onto it.
                    If myReport.RecordSelectionFormula.Length > 0 Then
                        myReport.RecordSelectionFormula &= " and " & strRecitalSelect
                    Else
                        myReport.RecordSelectionFormula = strRecitalSelect
                    End If
                End If
            End If
        End If

    End Sub

#End Region

#Region "Recital Form Logic"

    ''' <summary>
    ''' Resets the buttons and the label frame, then shows or hides RecitalList to suit the new
    ''' report. The selection mode conditions mirror RecitalReportSetup: index 23 and the
    ''' single-recital indexes use SelectionMode.One, and the rest use MultiExtended. With an empty
    ''' list, Print and Display are disabled.
    ''' </summary>
    Private Sub RecitalReports_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecitalReports.ValueChanged

        btnPrint.Enabled = True
        btnDisplay.Enabled = True
        LabelFrame.Visible = False

        'report 17-22 do not use recital list
        If RecitalReports.Value > 16 And RecitalReports.Value < 23 Then
            RecitalList.Visible = False
            lblRecitalList.Visible = False
        Else
            RecitalList.Visible = True
            lblRecitalList.Visible = True
            If RecitalList.Items.Count > 0 Then
                If (RecitalReports.Value < 12 And RecitalReports.Value <> 2) Or RecitalReports.Value = 23 Then
                    ' The mode is changed, cleared and reset to the first item only when it
                    ' differs. This keeps the user's current selection when moving between reports
                    ' of the same kind.
                    If RecitalList.SelectionMode <> SelectionMode.One Then
                        RecitalList.SelectionMode = SelectionMode.One
                        RecitalList.SelectedItems.Clear()
                        RecitalList.SetSelected(0, True)
                    End If

                    ' The label frame shows only for report 23 and defaults to the 3-column
                    ' layout, matching Avery5160_CheckedChanged.
                    If RecitalReports.Value = 23 Then
                        LabelFrame.Visible = True
                        Avery5160.Checked = True
                        LabelRow.Value = 1
                        LabelColumn.Value = 1
                        LabelColumn.Maximum = 3
                    End If
                Else
                    If RecitalList.SelectionMode <> SelectionMode.MultiExtended Then
                        RecitalList.SelectionMode = SelectionMode.MultiExtended
                        RecitalList.SelectedItems.Clear()
                        RecitalList.SetSelected(0, True)
                    End If
                End If
            Else
                btnPrint.Enabled = False
                btnDisplay.Enabled = False
            End If
        End If

    End Sub

#End Region

#Region "Test Schedule for Costume Change Conflicts"

    ''' <summary>
    ''' For each schedule row I, reads the students of that class and compares each one with the
    ''' students of rows I+1 through I+allowedChanges. Every match is counted and stored through
    ''' addRecitalConflict with 1-based positions. For example, with allowedChanges 2, row 0 is
    ''' checked against rows 1 and 2. A value of 0 checks nothing. A student found in several
    ''' following rows is counted once per row.
    ''' </summary>
    Private Sub btnTestSchedule_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTestSchedule.Click

        Dim oStudent As New _recitalManager
        Dim oNextClass As New _recitalManager
        Dim oConflict As New _recitalManager
        Dim dbr,dbrsongs As OleDbDataReader
        Dim errCount As Integer = 0
        Dim I As Integer
        Dim II As Integer
        Dim allowedChanges = Convert.ToInt32(Conflict.Value)

        ' The button stays disabled for the whole scan, because the DoEvents calls below would
        ' otherwise let it be clicked again mid-run.
        btnTestSchedule.Enabled = False
        ' Earlier conflicts for this SchID are cleared before new ones are added under the same
        ' SchID.
        oStudent.clearRecitalConflict(oGlobal.SchID)
        For I = 0 To ScheduleGrid.Rows.Count - 1
            ' Moving ActiveRow to each row in turn shows progress in the grid, and DoEvents lets
            ' the grid repaint. ActiveRow is returned to row 0 after the scan.
            ScheduleGrid.ActiveRow = ScheduleGrid.Rows(I)
            Dim ClID As Integer = ScheduleGrid.ActiveRow.Cells("ClID").Value
            Dim SONGNo As Integer = ScheduleGrid.ActiveRow.Cells("SongNo").Value
            'For G Each Student in the class
            dbrsongs = oStudent.getRecitalStuIDByClass(ClID)
            System.Windows.Forms.Application.DoEvents()
            Do While dbrsongs.Read()
                Dim StuID As Integer = dbrsongs("StuID")
                'Look in next class for same student
                For II = I + 1 To I + allowedChanges
                    If II < ScheduleGrid.Rows.Count Then
                        Dim NClID As Integer = ScheduleGrid.Rows(II).Cells("ClID").Value
                        Dim NSONGNo As Integer = ScheduleGrid.Rows(II).Cells("SongNo").Value
                        ' dbrsongs stays open across these inner queries, which go through a
                        ' separate _recitalManager instance. Each inner reader is closed before
                        ' the next one is opened.
                        dbr = oNextClass.getRecitalStuIDByNextClass(NClID)
                        'Loop thru next class, get StuID
                        Do While dbr.Read()
                            Dim nextStuID As Integer = dbr("StuID")
                            If StuID = nextStuID Then 'Student is in next class, a conflict
                                errCount += 1
                                oConflict.addRecitalConflict(oGlobal.SchID, RecitalID, StuID, ClID, SONGNo, NClID, NSONGNo, I + 1, II + 1)
                            End If
                        Loop
                        dbr.Close()
                    End If
                Next
            Loop
            dbrsongs.Close()
        Next

        If errCount = 0 Then
            MsgBox("There are no costume change conflicts in this schedule.", MsgBoxStyle.Information, "Test Conflicts")
        Else
            If MsgBox("There are " & errCount & " costume change conflicts in this schedule." & vbCr & vbCr _
                & "Do you want to display them now?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Test Conflicts") = MsgBoxResult.Yes Then

                Dim RCReport As New ReportDocument

                UseWaitCursor = True
                System.Windows.Forms.Application.DoEvents()

                RCReport.FileName = oGlobal.ReportPath & "PerfrmRC.rpt"
                ' The conflict report is filtered by this form's RecitalID, while the clearing
                ' step above used SchID.
                RCReport.RecordSelectionFormula = "{RecitalConflict.RecitalID}=" & RecitalID
                oGlobal.SetDBLogonForReport(RCReport)
                My.Forms.ReportDisplay.ShowReport(RCReport)

                UseWaitCursor = False

            End If
        End If

        If ScheduleGrid.Rows.Count > 0 Then
            ScheduleGrid.ActiveRow = ScheduleGrid.Rows(0)
        End If
        btnTestSchedule.Enabled = True

    End Sub

#End Region

#Region "Avery Label Options"

    ''' <summary>
    ''' A 5160 sheet has 3 label columns, matching the 30 used for LStart in RecitalReportSetup.
    ''' </summary>
    Private Sub Avery5160_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Avery5160.CheckedChanged
        LabelRow.Value = 1
        LabelColumn.Value = 1
        LabelColumn.Maximum = 3
    End Sub

    ''' <summary>
    ''' A 5161 sheet has 2 label columns, matching the 20 used for LStart.
    ''' </summary>
    Private Sub Avery5161_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Avery5161.CheckedChanged
        LabelRow.Value = 1
        LabelColumn.Value = 1
        LabelColumn.Maximum = 2
    End Sub

#End Region

#Region "Buttons"

    ''' <summary>
    ''' Swaps LineNo between the active row and the row above it, assuming LineNo equals index+1.
    ''' For example, active index 3 gets LineNo 3 and row 2 gets LineNo 4. Setting the ascending
    ''' sort indicator then re-sorts the rows, so the active row moves up. Changed and Moved are set
    ''' before the bounds check, so they are set even when the row is already first.
    ''' </summary>
    Private Sub btnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUp.Click

        If IsNothing(ScheduleGrid.ActiveRow) Then
            MsgBox("Please select a scheduled song first", MsgBoxStyle.Information, "Move Song Up")
            Exit Sub
        End If

        DisableTabs()
        Changed = True
        Moved = True

        If ScheduleGrid.ActiveRow.Index > 0 Then
            Dim Lno As Integer = ScheduleGrid.ActiveRow.Index
            ScheduleGrid.ActiveRow.Cells("LineNo").Value = Lno
            ScheduleGrid.Rows(Lno - 1).Cells("LineNo").Value = Lno + 1
            ScheduleGrid.DisplayLayout.Bands(0).Columns("LineNo").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
            ScheduleGrid.ActiveRowScrollRegion.ScrollRowIntoView(ScheduleGrid.ActiveRow)
        End If

    End Sub

    ''' <summary>
    ''' Mirrors btnUp_Click. For example, active index 3 gets LineNo 5 and row 4 gets LineNo 4, and
    ''' the ascending sort then moves the active row down.
    ''' </summary>
    Private Sub btnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDown.Click

        If IsNothing(ScheduleGrid.ActiveRow) Then
            MsgBox("Please select a scheduled song first", MsgBoxStyle.Information, "Move Song Down")
            Exit Sub
        End If

        DisableTabs()
        Changed = True
        Moved = True

        If ScheduleGrid.ActiveRow.Index < ScheduleGrid.Rows.Count - 1 Then
            Dim Lno As Integer = ScheduleGrid.ActiveRow.Index + 1
            ScheduleGrid.ActiveRow.Cells("LineNo").Value = Lno + 1
            ScheduleGrid.Rows(Lno).Cells("LineNo").Value = Lno
            ScheduleGrid.DisplayLayout.Bands(0).Columns("LineNo").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
            ScheduleGrid.ActiveRowScrollRegion.ScrollRowIntoView(ScheduleGrid.ActiveRow)
        End If

    End Sub

#End Region

#Region "Connect to other Forms"

    ''' <summary>
    ''' Adds the clicked recital to RecitalPTbl with the next 1-based RecitalNo, then hides its
    ''' source row so it cannot be added twice. The limit is six recitals. Analysis is enabled once
    ''' at least two are listed.
    ''' </summary>
    Private Sub RecitalGrid1_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles RecitalGrid1.ClickCellButton

        If e.Cell.Text = "Add" Then
            If RecitalList1.Rows.Count < 6 Then
                RecitalPTbl.Rows.Add(New Object() {RecitalList1.Rows.Count + 1, e.Cell.Row.Cells("RecitalID").Value, e.Cell.Row.Cells("RecitalName").Value})
                RecitalList1.DataBind()
                e.Cell.Row.Hidden = True
                If RecitalList1.Rows.Count > 1 Then
                    btnTryParticipation.Enabled = True
                End If
            Else
                MsgBox("Only six recitals can be analyzed at a time.", MsgBoxStyle.Information, "Family Participation")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Remove deletes the RecitalPTbl row at the grid row's index, which relies on the grid order
    ''' matching the table order. It then renumbers the remaining rows 1-based and unhides the
    ''' matching source row. View loads that recital's RecLines into ScheduleGrid1 and shows it.
    ''' </summary>
    Private Sub RecitalList1_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles RecitalList1.ClickCellButton

        If e.Cell.Column.Key = "Remove" Then
            Dim RecID As Integer = e.Cell.Row.Cells("RecitalID").Value
            Dim RID As Integer = e.Cell.Row.Index
            RecitalPTbl.Rows(RID).Delete()
            For Each row As Infragistics.Win.UltraWinGrid.UltraGridRow In RecitalList1.Rows
                row.Cells("RecitalNo").Value = row.Index + 1
            Next
            For Each rowx As Infragistics.Win.UltraWinGrid.UltraGridRow In RecitalGrid1.Rows
                If rowx.Cells("RecitalID").Value = RecID Then
                    rowx.Hidden = False
                    Exit For
                End If
            Next
        ElseIf e.Cell.Column.Key = "View" Then
            Dim RecID As Integer = e.Cell.Row.Cells("RecitalID").Value
            RecLinesTableAdapter.Fill(Me.DB_Recital.RecLines, RecID)
            ScheduleGrid1.Text = e.Cell.Row.Cells("RecitalName").Value & " Schedule"
            ScheduleGrid1.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Numbers each data row from 1 as it binds, so RecitalNo always follows the displayed order.
    ''' </summary>
    Private Sub RecitalList1_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles RecitalList1.InitializeRow

        If e.Row.IsDataRow Then
            e.Row.Cells("RecitalNo").Value = e.Row.Index + 1
        End If

    End Sub

    Private Sub btnRestart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestart.Click

        ' Deletes from the last row to the first, so deleting a row never shifts the index of a
        ' row not yet visited.
        For X As Integer = RecitalPTbl.Rows.Count - 1 To 0 Step -1
            RecitalPTbl.Rows(X).Delete()
        Next
        ' Reloading these tables brings back the source rows that were hidden when recitals were
        ' added.
        Me.RecHdrTableAdapter.Fill(Me.DB_Recital.RecHdr)
        Me.AccountTableAdapter.Fill(Me.DB_Recital.Account)
        Me.StudentTableAdapter.Fill(Me.DB_Recital.Student, 0)
        btnTryParticipation.Enabled = False

    End Sub


#End Region

End Class
