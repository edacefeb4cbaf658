' Runs a participation analysis for the recitals listed in RecitalList1, shows its result as a
' Crystal report, and fills the form's account, student and class grids. The analysis walks every
' account in AcctList1, loads its students and each student's classes, and checks each class
' against the recital lines of every listed recital. It builds a per-account participation string
' and per-student flags, which it passes to _recitalManager. The report handlers pass the recital
' names in the f array as the report parameters, so they reflect whatever the last analysis stored
' there. Student rows rebuild their participation string from the stored RecitalFamily record
' whenever no analysis is running.
Imports SolsaDex.oGlobal
Imports Infragistics.Win.UltraWinGrid
Imports System.Math
Imports System.Drawing.Printing
Imports System.EventArgs
Imports System.Object

Partial Public Class Recital
    Inherits System.Windows.Forms.Form

    Private Sub btnTryParticipation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTryParticipation.Click
        ' for each account get each student and
        '   for each student's classesATTEMP to ADD to recital table
        '       which validates student's class fits recital as well

        Dim intCl As Int32
        Dim intLine As Int32
        Dim strParticipation As String = ""
        Dim intAccount As Int32 = 0
        Dim oRecitalManager As _recitalManager = New _recitalManager
        Dim rowAcct As UltraGridRow
        Dim TotalAccounts As Int32
        Dim intStudents As Int32

        ' disable button in order to prevent injury
        btnTryParticipation.Enabled = False
        Me.UseWaitCursor = True

        ' clean out recital family temp table
        __DataBaseCore.ExecQuery("DELETE * From RecitalFamily")

        ' initialize array of Recital names used to validate categories
        For intCl = 0 To 5
            ' All six slots are blanked first so that, when fewer than six recitals are listed,
            ' the unused report parameters are empty rather than left over from an earlier run.
            f(intCl) = ""
        Next

        For intCl = 0 To RecitalList1.Rows.Count - 1
            f(intCl) = RecitalList1.Rows.Item(intCl).Cells("RecitalName").Value
        Next intCl

        ' hide list of classes
        ClassList.Visible = False
        LblClassList.Visible = False
        LblClassList.Refresh()

        ' Fill returns the number of accounts loaded. The count is decremented later for each
        ' account that doesn't participate, so by the end it holds the participating count shown
        ' in the label and message box.
        TotalAccounts = AccountTableAdapter.Fill(Me.DB_Recital.Account)
        ProgressBar1.Visible = True
        ProgressBar1.Maximum = TotalAccounts + 10
        ProgressBar1.Value = 0
        Me.TotalAccounts.Text = "Total Accounts: " & Format(TotalAccounts, "##,##0")
        Me.TotalAccounts.Visible = True
        Application.DoEvents()

        ' loop through each account and load students (reload classes for each student within Student Load event)
        For Each rowAcct In AcctList1.Rows
            intAccount = rowAcct.Cells("AcctID").Value

            ' Making the row active matters beyond display, because the results are later written
            ' to ActiveRow and hidden through it.
            AcctList1.ActiveRow = rowAcct
            AcctList1.ActiveRowScrollRegion.ScrollRowIntoView(rowAcct)

            ' clear out participation for each row before setting a qualifier buildd a temp table with all intital  blank fields
            '  and update with at least one student qualifying (ie. " * * * *")
            strParticipation = Strings.Left(" * * * * * *", RecitalList1.Rows.Count * 2)
            '  reset student recital participation by class presence
            For intCl = 0 To 5
                ' Flags are indexed by the student's position in this account and by the recital's
                ' row in RecitalList1. They are cleared for every account so flags from a previous
                ' family don't carry over.
                For intLine = 0 To 5
                    StuRec(intCl, intLine) = False
                Next intLine
            Next intCl

            ' Fill returns the student count, which bounds both this loop and the later write
            ' loop. StuID keeps each id for that second pass.
            intStudents = StudentTableAdapter.Fill(Me.DB_Recital.Student, intAccount)
            For intCl = 0 To intStudents - 1
                StuID(intCl) = Me.DB_Recital.Student.Rows(intCl)("StuID")
                ClassesTableAdapter.Fill(Me.DB_Recital.Classes, StuID(intCl))

                ' evaluate class with all the recital entries listed
                For Each tClasses In Me.DB_Recital.Classes.Rows
                    For intLine = 0 To RecitalList1.Rows.Count - 1
                        ' Recital lines are refetched for every recital inside every class, so the
                        ' number of fetches per student is classes × recitals.
                        RecLinesTableAdapter.Fill(Me.DB_Recital.RecLines, RecitalList1.Rows(intLine).Cells("RecitalID").Value)

                        For Each tRecLines In Me.DB_Recital.RecLines.Rows
                            If tClasses("ClID") = tRecLines("ClID") Then
                                Me.StuRec(intCl, intLine) = True
                                ' Mid is 1-based, so recital row intLine lands on position
                                ' (intLine+1)*2, which is the asterisk of its pair.
                                Mid(strParticipation, (intLine + 1) * 2, 1) = FormatNumber(intLine + 1, 0)
                            End If
                        Next
                    Next
                Next tClasses
            Next intCl

            ' An account participates when its string differs from the untouched template. With
            ' two recitals and no matches, both are " * *", so the account is hidden. Because And
            ' does not short-circuit, both tests always run.
            If Len(strParticipation) >= 2 And strParticipation <> Strings.Left(" * * * * * *", RecitalList1.Rows.Count * 2) Then
                ' update participation value if at least one dancer participates
                '  add to Recital_Participation table in SQL Server

                AcctList1.Visible = True
                AcctList1.ActiveRow.Cells("Participation").Value = strParticipation
                '   add students to RecitalFamily table in access
                For intCl = 0 To intStudents - 1
                    ' Every student of a participating account gets a record with all six flags,
                    ' including students whose flags are all false.
                    oRecitalManager.addRecParticipation(OGlobal.SchID, intAccount, StuID(intCl), StuRec(intCl, 0), StuRec(intCl, 1), StuRec(intCl, 2), StuRec(intCl, 3), StuRec(intCl, 4), StuRec(intCl, 5))
                Next intCl
                MultiPartDis = 1
            Else
                ' Non-participating accounts are hidden and dropped from the running count.
                TotalAccounts = TotalAccounts - 1
                AcctList1.ActiveRow.Hidden = True
            End If

            ProgressBar1.Value += 1
            Application.DoEvents()
        Next rowAcct

        'RE-LOAD all Students (may have collapsed Accounts while running)
        StudentTableAdapter.Fill(Me.DB_Recital.Student, 0)
        ' Selects the first visible account, so the grid doesn't rest on a row hidden during the
        ' run.
        For Each rowAcct In AcctList1.Rows
            If Not rowAcct.Hidden Then
                AcctList1.ActiveRow = rowAcct
                AcctList1.ActiveRowScrollRegion.ScrollRowIntoView(AcctList1.ActiveRow)
                Exit For
            End If
        Next

        btnTryParticipation.Enabled = True
        Me.btnPrintAnalysis.Enabled = True
        Me.btnDisplayAnalysis.Enabled = True


        ProgressBar1.Visible = False
        Me.TotalAccounts.Text = "Accounts Participating: " & Format(TotalAccounts, "##,##0")

        ' Chr(13) splits the message over three lines.
        MsgBox("Analysis complete" & Chr(13) & TotalAccounts & " accounts participating" & Chr(13) & "in at least one recital.", MsgBoxStyle.Information, "Try Participation")

        Me.UseWaitCursor = False
    End Sub

    ''' <summary>
    ''' Loads perfrmFP.rpt from the report folder, passes the six recital names, sets the database
    ''' logon, and shows the viewer modally. After the dialog closes, the form and the report are
    ''' disposed.
    ''' </summary>
    Private Sub btnDisplayAnalysis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisplayAnalysis.Click
        Me.UseWaitCursor = True
        Me.lblLoading1.Visible = True
        Application.DoEvents()

        Dim crRpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument

        crRpt.FileName = OGlobal.ReportPath & "\perfrmFP.rpt"
        crRpt.SetParameterValue("Recital1", f(0))
        crRpt.SetParameterValue("Recital2", f(1))
        crRpt.SetParameterValue("Recital3", f(2))
        crRpt.SetParameterValue("Recital4", f(3))
        crRpt.SetParameterValue("Recital5", f(4))
        crRpt.SetParameterValue("Recital6", f(5))

        oGlobal.SetDBLogonForReport(crRpt)
        ReportDisplay.CrystalReportViewer1.ReportSource = crRpt
        ReportDisplay.ShowDialog()
        ReportDisplay.Dispose()
        crRpt.Close()
        crRpt.Dispose()
        crRpt = Nothing

        Me.lblLoading1.Visible = False
        Me.UseWaitCursor = False
    End Sub

    Private Sub btnPrintAnalysis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintAnalysis.Click
        Dim PSettings As PrinterSettings
        Dim PaperSize As PageSettings
        Dim PD As PrintDialog

        Me.UseWaitCursor = True
        Me.lblLoading1.Visible = True
        Application.DoEvents()

        ' This uses the same report setup as the display handler, but here inside a Try, so a
        ' failing load, logon or print is reported in a message box.
        Dim crRpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        PSettings = New PrinterSettings()
        PaperSize = New PageSettings()
        PD = New PrintDialog()

        Try
        crRpt.FileName = OGlobal.ReportPath & "\perfrmFP.rpt"

        crRpt.SetParameterValue("Recital1", f(0))
        crRpt.SetParameterValue("Recital2", f(1))
        crRpt.SetParameterValue("Recital3", f(2))
        crRpt.SetParameterValue("Recital4", f(3))
        crRpt.SetParameterValue("Recital5", f(4))
        crRpt.SetParameterValue("Recital6", f(5))

        OGlobal.SetDBLogonForReport(crRpt)

            PD.AllowSelection = True
            PD.AllowSomePages = True
            ' The report is printed only on OK. On cancel, the Finally block still closes and
            ' disposes it.
            If PD.ShowDialog() = DialogResult.OK Then
                PSettings = PD.PrinterSettings
                PaperSize = PD.PrinterSettings.DefaultPageSettings
                crRpt.PrintToPrinter(PSettings, PaperSize, False)
            End If
            PD.Dispose()
        Catch myprn As Exception
            ' Print errors are written to the console and shown to the user.
            Console.WriteLine(myprn.Message)
            MsgBox(myprn.Message, MsgBoxStyle.Exclamation, "Print Analysis")
        Finally
            ' Runs whether printing succeeded, was cancelled or threw an exception.
            crRpt.Close()
            crRpt.Dispose()
            crRpt = Nothing
            PSettings = Nothing
            PaperSize = Nothing
        End Try

        Me.lblLoading1.Visible = False
        Me.UseWaitCursor = False
    End Sub

    ''' <summary>
    ''' Called for each grid row. It looks up the class by ClID and copies its type, level, day and
    ''' start time into the display columns.
    ''' </summary>
    Private Sub ScheduleGrid1_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles ScheduleGrid1.InitializeRow
        Dim oClassManager As _recitalManager = New _recitalManager
        Dim oClass As New ClassRec

        If e.Row.IsDataRow = True Then
            oClassManager.getClassFromID(e.Row.Cells("ClID").Value, oClass)
            e.Row.Cells("Class").Value = oClass.ClType
            e.Row.Cells("Level").Value = oClass.ClLevel
            e.Row.Cells("Day").Value = oClass.ClDay
            e.Row.Cells("Time").Value = oClass.ClStart
            ' SongNo 0 uses the row's own SongTitle, and 1 to 4 pick the class's matching song, so
            ' SongNo 3 shows ClSong3. Any other value leaves Song unchanged.
            Select Case e.Row.Cells("SongNo").Value
                Case 0
                    e.Row.Cells("Song").Value = e.Row.Cells("SongTitle").Value
                Case 1
                    e.Row.Cells("Song").Value = oClass.ClSong1
                Case 2
                    e.Row.Cells("Song").Value = oClass.ClSong2
                Case 3
                    e.Row.Cells("Song").Value = oClass.ClSong3
                Case 4
                    e.Row.Cells("Song").Value = oClass.ClSong4
            End Select
        End If
    End Sub

    Private Sub AcctList1_ClickCell(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.ClickCellEventArgs) Handles AcctList1.ClickCell
        ' Only a click in the account name column reloads that account's students.
        If e.Cell.Column.Key = "AcctName" Then
            StudentTableAdapter.Fill(Me.DB_Recital.Student, e.Cell.Row.Cells("AcctID").Value)

            ' hide classes as different student is selected
            ClassList.Visible = False
            LblClassList.Visible = False
        End If
    End Sub

    Private Sub StuList1_ClickCell(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.ClickCellEventArgs) Handles StuList1.ClickCell
        ' Only a click in the first name column lists that student's classes.
        If e.Cell.Column.Key = "FName" Then
            Dim tClass As Object
            ClassList.Items.Clear()
            ClassList.Visible = True
            LblClassList.Visible = True
            LblClassList.Text = e.Cell.Row.Cells("FName").Value & "'s Classes"
            ClassesTableAdapter.Fill(Me.DB_Recital.Classes, e.Cell.Row.Cells("StuID").Value)

            ' update Class listbox display
            For Each tClass In Me.DB_Recital.Classes.Rows

                ' Padding gives each field a fixed width. For example, type is padded to 9
                ' characters on the right, level to 3 on the left, and start time to 7 on the
                ' left. The calls are late-bound on the Object row.
                Dim s As String = tClass("ClType").padright(9) & tClass("ClLevel").padleft(3) & " " & tClass("ClDay") & " " & tClass("ClStart").padleft(7)
                ClassList.Items.Add(s)
            Next tClass

        End If
    End Sub

    Private Sub StuList1_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles StuList1.InitializeRow
        Dim oRecitalManager As _recitalManager = New _recitalManager

        ' pass initialization of Participation value for each student row
        If Me.ProgressBar1.Visible = False Then

            If e.Row.IsDataRow = True Then
                Dim reader As OleDb.OleDbDataReader = oRecitalManager.getRecitalFamilyStudent(e.Row.Cells("StuID").Value)
                Dim strParticipation As String

                strParticipation = " * * * * * *"
                ' If no record exists, every pair keeps its asterisk. Otherwise, each true Rec
                ' flag writes its recital number into the same even positions the analysis uses.
                If reader.Read Then
                    If reader.Item("Rec1") Then Mid(strParticipation, 2, 1) = "1"
                    If reader.Item("Rec2") Then Mid(strParticipation, 4, 1) = "2"
                    If reader.Item("Rec3") Then Mid(strParticipation, 6, 1) = "3"
                    If reader.Item("Rec4") Then Mid(strParticipation, 8, 1) = "4"
                    If reader.Item("Rec5") Then Mid(strParticipation, 10, 1) = "5"
                    If reader.Item("Rec6") Then Mid(strParticipation, 12, 1) = "6"
                End If
                reader.Close()
                ' The string is trimmed to two characters per listed recital, matching the
                ' analysis template's length.
                e.Row.Cells("Participation").Value = Strings.Left(strParticipation, RecitalList1.Rows.Count * 2)

            End If
        End If
    End Sub

    Private Sub ClassSortOrder_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClassSortOrder.ValueChanged
        ' The isLoaded guard keeps this handler from acting on value changes made before the form
        ' has finished loading.
        If isLoaded Then
            Select Case ClassSortOrder.Value
                ' Value 0 clears the Class sort indicator, reloads the class songs, and then
                ' removes classes from the available list. Value 1 sorts by Class ascending.
                Case 0 'Chronological
                    ClassGrid.DisplayLayout.Bands(0).Columns.Item("Class").SortIndicator = SortIndicator.None
                    LoadClassSongs()
                    RemoveClassFromAvailable()
                Case 1 ' Grouped by class
                    ClassGrid.DisplayLayout.Bands(0).Columns.Item("Class").SortIndicator = SortIndicator.Ascending
            End Select
        End If
    End Sub

End Class
