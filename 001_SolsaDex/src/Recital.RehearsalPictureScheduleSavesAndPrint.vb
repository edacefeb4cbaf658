' Handles the picture, rehearsal and lighting details of a loaded recital, saves its running
' order, and prints or previews its report. Clicking a rehearsal grid row sets the shared LineNo
' and loads that row's picture and rehearsal times into the pickers. The save and clear buttons
' write the picked time, or 1/1/1900 to mean "not set", for that line through _recitalManager.
' They mirror the value into grid row LineNo - 1 and then advance LineNo to the next row, wrapping
' to the first. The interval spinners shift the picker time so that consecutive lines get evenly
' spaced slots.
Imports Infragistics.Win.UltraWinGrid

Partial Public Class Recital
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Saves the lighting and set-change notes for the current LineNo each time the set-change box
    ''' loses focus. Only the set-change text is then copied into LightingGrid row LineNo - 1; the
    ''' lighting text is saved but not written back to the grid here.
    ''' </summary>
    Private Sub RSetChange_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RSetChange.LostFocus
        Dim CMgr As New _recitalManager
        CMgr.saveRecLineNotes(RecitalID, LineNo, RLighting.Text, RSetChange.Text)
        LightingGrid.Rows(LineNo - 1).Cells("SetChange").Value = RSetChange.Text
    End Sub


    Private Sub RehearsalGrid_ClickCell(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.ClickCellEventArgs) Handles RehearsalGrid.ClickCell
        ' Remembers the clicked row's line number, because the save and clear buttons act on this
        ' line rather than on whatever row happens to be active.
        LineNo = CInt(e.Cell.Row.Cells("LineNo").Value)
        ' A null or 1/1/1900 picture means none was set, so the pickers default to the current
        ' date and time instead of showing 1900.
        If IsDBNull(e.Cell.Row.Cells("Picture").Value) Then
            PictureTime.Value = Now
            PictureDate.Value = Now.Date

        ElseIf (CDate(e.Cell.Row.Cells("Picture").Value) = #1/1/1900#) Then
            PictureTime.Value = Now
            PictureDate.Value = Now.Date

        Else
            ' Both pickers receive the same stored datetime; SavePicture later rebuilds it from
            ' the date part of one and the time part of the other.
            PictureTime.Value = e.Cell.Row.Cells("Picture").Value
            PictureDate.Value = e.Cell.Row.Cells("Picture").Value

        End If
        ' Same rule for the rehearsal time: null or 1/1/1900 falls back to now.
        If IsDBNull(e.Cell.Row.Cells("Rehearsal").Value) Then
            RehearsalTime.Value = Now
            RehearsalDate.Value = Now.Date

        ElseIf (CDate(e.Cell.Row.Cells("Rehearsal").Value) = #1/1/1900#) Then
            RehearsalTime.Value = Now
            RehearsalDate.Value = Now.Date

        Else
            RehearsalTime.Value = e.Cell.Row.Cells("Rehearsal").Value
            RehearsalDate.Value = e.Cell.Row.Cells("Rehearsal").Value

        End If

    End Sub

    Private Sub RehearsalGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles RehearsalGrid.InitializeLayout
        'set colors
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

    ''' <summary>
    ''' Fills the display-only columns of each data row: the class type, level, day and start time
    ''' looked up by ClID, and date and time strings for the picture and rehearsal. This runs once
    ''' per row, so each row costs one or two manager lookups.
    ''' </summary>
    Private Sub RehearsalGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles RehearsalGrid.InitializeRow
        Dim cMgr As New _recitalManager
        Dim CClass As New ClassRec

        If e.Row.IsDataRow Then
            cMgr.getClassFromID(e.Row.Cells("ClID").Value, CClass)
            e.Row.Cells("Class").Value = CClass.ClType
            e.Row.Cells("Level").Value = CClass.ClLevel
            e.Row.Cells("Day").Value = CClass.ClDay
            e.Row.Cells("Time").Value = CClass.ClStart
            ' When SongNo is nonzero, the title is fetched by class and song number and replaces
            ' the title on the line.
            If e.Row.Cells("SongNo").Value = 0 Then             'name changes on recital - show revised title
                e.Row.Cells("SongTitle").Value = e.Row.Cells("SongTitle").Value
            Else
                Dim recSongTitle As String = ""
                Dim recSongLen As String = ""
                cMgr.getRecSongByID(e.Row.Cells("ClID").Value, e.Row.Cells("SongNo").Value, recSongTitle, recSongLen)
                e.Row.Cells("SongTitle").Value = recSongTitle

            End If
            ' OrElse short-circuits, so CDate never sees DBNull; a null or 1/1/1900 value leaves
            ' both display cells blank.
            If IsDBNull(e.Row.Cells("Picture").Value) OrElse CDate(e.Row.Cells("Picture").Value) = #1/1/1900# Then
                e.Row.Cells("PDate").Value = ""
                e.Row.Cells("PTime").Value = ""

            Else
                e.Row.Cells("PDate").Value = Format(e.Row.Cells("Picture").Value, "Short Date")
                ' The "t" specifier gives only the first letter of AM/PM, so 14:05 shows as "2:05
                ' P".
                e.Row.Cells("PTime").Value = Format(e.Row.Cells("Picture").Value, "h:mm t")
            End If

            If IsDBNull(e.Row.Cells("Rehearsal").Value) OrElse CDate(e.Row.Cells("Rehearsal").Value) = #1/1/1900# Then
                e.Row.Cells("RDate").Value = ""
                e.Row.Cells("RTime").Value = ""
            Else
                e.Row.Cells("RDate").Value = Format(e.Row.Cells("Rehearsal").Value, "Short Date")
                e.Row.Cells("RTime").Value = Format(e.Row.Cells("Rehearsal").Value, "h:mm t")
            End If
        End If

    End Sub

    Private Sub btnSavePicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavePicture.Click

        SavePicture(True)
    End Sub

    ''' <summary>
    ''' With Save True, the picked picture time is stored; with False, 1/1/1900 is stored to clear
    ''' it. Either way the selection then moves to the next line.
    ''' </summary>
    Private Sub SavePicture(ByVal Save As Boolean)
        Dim CRMgr As New _recitalManager

        ' Joins the date part of PictureDate with the time part of PictureTime. For example, a
        ' date of 5/14 and a time of 3:20 PM give 5/14 at 3:20 PM.
        Dim DateTimeP As Date = CDate(DateValue(Me.PictureDate.Text) & " " & TimeValue(Me.PictureTime.Value))

        If Save Then
            CRMgr.saveRecLinePicture(RecitalID, LineNo, DateTimeP)
            ' Line numbers start at 1, so line LineNo sits at row index LineNo - 1.
            RehearsalGrid.Rows(LineNo - 1).Cells("Picture").Value = DateTimeP
        Else
            CRMgr.saveRecLinePicture(RecitalID, LineNo, #1/1/1900#)
            RehearsalGrid.Rows(LineNo - 1).Cells("Picture").Value = #1/1/1900#
        End If

        RehearsalGrid.Selected.Rows.Clear()
        ' Since LineNo is 1-based, Rows(LineNo) is the row after the current one. With 5 rows and
        ' LineNo 5, the else branch wraps to row 0 and sets LineNo to 1.
        If (LineNo < RehearsalGrid.Rows.Count) Then
            RehearsalGrid.ActiveRow = RehearsalGrid.Rows(LineNo)
            LineNo += 1

        Else
            RehearsalGrid.ActiveRow = RehearsalGrid.Rows(0)
            LineNo = 1

        End If
        RehearsalGrid.ActiveRowScrollRegion.ScrollRowIntoView(RehearsalGrid.ActiveRow)
        RehearsalGrid.ActiveRow.Selected = True

        ' If the newly active line has no picture, the picker time moves forward by
        ' PictureInterval minutes from the time just used, so 3:20 PM plus 10 gives 3:30 PM with
        ' the date unchanged. Otherwise the line's stored time is loaded into both pickers.
        If CDate(RehearsalGrid.ActiveRow.Cells("Picture").Value) = #1/1/1900# Then
            Me.PictureTime.Value = DateAdd(DateInterval.Minute, Convert.ToDouble(Me.PictureInterval.Value), Me.PictureTime.Value)

        Else
            Me.PictureTime.Value = RehearsalGrid.ActiveRow.Cells("Picture").Value
            Me.PictureDate.Value = RehearsalGrid.ActiveRow.Cells("Picture").Value

        End If
    End Sub

    Private Sub btnClearPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearPicture.Click

        SavePicture(False)
    End Sub

    Private Sub btnSaveRehearsal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveRehearsal.Click

        SaveRehearsal(True)
    End Sub

    ''' <summary>
    ''' Rehearsal counterpart of SavePicture, with the same save-or-clear flag, advance and wrap
    ''' rules.
    ''' </summary>
    Private Sub SaveRehearsal(ByVal Save As Boolean)

        Dim CRMgr As New _recitalManager

        ' Takes the date from RehearsalDate.Value and the time from RehearsalTime.Value, then
        ' joins them into one datetime.
        Dim DateTimeR As Date = CDate(DateValue(Me.RehearsalDate.Value) & " " & TimeValue(Me.RehearsalTime.Value))

        If Save Then
            CRMgr.saveRecLineRehearsal(RecitalID, LineNo, DateTimeR)
            '#Note be careful when stroing datetime- fails when date is null
            RehearsalGrid.Rows(LineNo - 1).Cells("Rehearsal").Value = DateTimeR
        Else
            CRMgr.saveRecLineRehearsal(RecitalID, LineNo, #1/1/1900#)
            RehearsalGrid.Rows(LineNo - 1).Cells("Rehearsal").Value = #1/1/1900#
        End If

        RehearsalGrid.Selected.Rows.Clear()
        If (LineNo < RehearsalGrid.Rows.Count) Then
            RehearsalGrid.ActiveRow = RehearsalGrid.Rows(LineNo)
            LineNo += 1

        Else
            RehearsalGrid.ActiveRow = RehearsalGrid.Rows(0)
            LineNo = 1

        End If
        RehearsalGrid.ActiveRowScrollRegion.ScrollRowIntoView(RehearsalGrid.ActiveRow)
        RehearsalGrid.ActiveRow.Selected = True

        ' After advancing, Rows(LineNo - 1) is the newly active row.
        If CDate(RehearsalGrid.Rows(LineNo - 1).Cells("Rehearsal").Value) = #1/1/1900# Then
            Me.RehearsalTime.Value = DateAdd(DateInterval.Minute, Convert.ToDouble(Me.RehearsalInterval.Value), Me.RehearsalTime.Value)
        Else
            Me.RehearsalTime.Value = RehearsalGrid.Rows(LineNo - 1).Cells("Rehearsal").Value
            Me.RehearsalDate.Value = RehearsalGrid.Rows(LineNo - 1).Cells("Rehearsal").Value
        End If


    End Sub

    Private Sub btnClearRehearsal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearRehearsal.Click
        SaveRehearsal(False)
    End Sub

    Private Sub PictureInterval_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureInterval.ValueChanged
        ' Only the change in the interval is applied to the picker time. Going from 10 to 15 adds
        ' 5 minutes, and pIntervaloldvalue keeps 15 for the next change.
        Dim ivalue As Integer = CInt(Me.PictureInterval.Value - pIntervaloldvalue)
        Me.PictureTime.Value = DateAdd(DateInterval.Minute, ivalue, Me.PictureTime.Value)
        pIntervaloldvalue = CInt(Me.PictureInterval.Value)
    End Sub

    Private Sub RehearsalInterval_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RehearsalInterval.ValueChanged
        ' Same delta rule for the rehearsal interval, tracked in rIntervaloldvalue.
        Dim ivalue As Integer = CInt(Me.RehearsalInterval.Value - rIntervaloldvalue)
        Me.RehearsalTime.Value = DateAdd(DateInterval.Minute, ivalue, Me.RehearsalTime.Value)
        rIntervaloldvalue = CInt(Me.RehearsalInterval.Value)
    End Sub

    Private Sub btnSaveSchedule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveSchedule.Click
        ' The save only runs after the user confirms it by name in a Yes/No prompt.
        If (MsgBox("Save Recital ' " & LoadedRecitalName & " ' Schedule?", vbQuestion + vbYesNo, "Save Recital Schedule") = vbYes) Then
            SaveSchedule()
        End If
    End Sub

    ''' <summary>
    ''' Rewrites the whole schedule. It deletes every stored line for the recital, then adds one
    ''' line per ScheduleGrid row, numbered from 1 by position, so the saved order is the grid's
    ''' current order.
    ''' </summary>
    Private Sub SaveSchedule()

        Dim CRMgr As New _recitalManager
        ' One RecLine is reused for every row; each pass overwrites all of its per-line fields
        ' before addRecLine.
        Dim newRLine As New RecLine

        CRMgr.delRecLines(RecitalID)

        'now loop through grid 
        newRLine.SchID = oGlobal.SchID
        newRLine.RecitalID = RecitalID

        For i As Integer = 0 To (ScheduleGrid.Rows.Count - 1)
            newRLine.LineNo = i + 1
            newRLine.ClID = ScheduleGrid.Rows(i).Cells("ClID").Value
            newRLine.SongLen = ScheduleGrid.Rows(i).Cells("SongLen").Value
            newRLine.SongNo = ScheduleGrid.Rows(i).Cells("SongNo").Value
            newRLine.SongTitle = ScheduleGrid.Rows(i).Cells("SongTitle").Value
            '#Note be careful when stroing datetime- fails when date is null
            If IsDBNull(ScheduleGrid.Rows(i).Cells("Picture").Value) Then
                newRLine.Picture = #1/1/1900#
            Else
                newRLine.Picture = (ScheduleGrid.Rows(i).Cells("Picture").Value)
            End If
            If IsDBNull(ScheduleGrid.Rows(i).Cells("Rehearsal").Value) Then
                newRLine.Rehearsal = #1/1/1900#
            Else
                newRLine.Rehearsal = (ScheduleGrid.Rows(i).Cells("Rehearsal").Value)
            End If

            newRLine.Lighting = ScheduleGrid.Rows(i).Cells("Lighting").Value
            newRLine.SetChange = ScheduleGrid.Rows(i).Cells("SetChange").Value

            CRMgr.addRecLine(newRLine)

        Next i

        ' The Lighting, Pictures and Analysis tabs open only when the schedule has lines; Reports
        ' opens whether or not it does.
        If (ScheduleGrid.Rows.Count > 0) Then
            Me.RecitalTab.Tabs("Lighting").Enabled = True
            Me.RecitalTab.Tabs("Pictures").Enabled = True
            Me.RecitalTab.Tabs("Analysis").Enabled = True

        End If
        Me.RecitalTab.Tabs("Reports").Enabled = True
        ' Clears both change flags once the grid and storage agree.
        Changed = False
        Moved = False

    End Sub
    ''' <summary>
    ''' Does the same delete-then-add rewrite into the delRecitalT/addRecitalT store, using row
    ''' Index + 1 as the line number. Cell values are passed unchanged, so nulls are not replaced
    ''' with 1/1/1900 here, and only Moved is reset.
    ''' </summary>
    Private Sub SaveRecitalT()

        Dim CRMgr As New _recitalManager

        CRMgr.delRecitalT(RecitalID)
        Dim _RGEnum As RowEnumerator = ScheduleGrid.Rows.GetEnumerator
        While _RGEnum.MoveNext
            Dim r As UltraGridRow = _RGEnum.Current
            CRMgr.addRecitalT(RecitalID, r.Index + 1, r.Cells("ClID").Value, r.Cells("SongLen").Value, r.Cells("SongNo").Value, r.Cells("SongTitle").Value, _
                              r.Cells("Picture").Value, r.Cells("Rehearsal").Value, r.Cells("Lighting").Value, r.Cells("SetChange").Value)

        End While
        Moved = False
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' Reloads the recital from storage, dropping grid edits. It then re-enables the tabs by
        ' the same rule used after saving and reruns the tab-change handler for the current tab.
        If (MsgBox("Re-load Recital Schedule?", vbQuestion + vbYesNo, "Cancel Recital Schedule Changes") = vbYes) Then
            Me.UseWaitCursor = True
            ' DoEvents lets the wait cursor paint before the blocking reload.
            Application.DoEvents()

            LoadRecital(RecitalID)

            Me.RecitalTab.Tabs("Schedule").Enabled = True
            If (ScheduleGrid.Rows.Count > 0) Then
                Me.RecitalTab.Tabs("Lighting").Enabled = True
                Me.RecitalTab.Tabs("Pictures").Enabled = True
                Me.RecitalTab.Tabs("Analysis").Enabled = True
            End If
            RecitalTab_SelectedIndexChanged(sender, e)

            Me.UseWaitCursor = False
        Else
            Exit Sub

        End If
    End Sub

    ''' <summary>
    ''' Builds the recital report, shows a print dialog and sends the report to the chosen printer
    ''' with that printer's default page settings.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.UseWaitCursor = True
        lblLoading.Visible = True
        ' Lets the loading label and wait cursor appear before the report setup blocks the UI
        ' thread.
        Application.DoEvents()

        Dim repDocument As New CrystalDecisions.CrystalReports.Engine.ReportDocument

        Dim PrSettings As New Drawing.Printing.PrinterSettings
        Dim PgSettings As New Drawing.Printing.PageSettings()
        Dim PrintDia1 As New PrintDialog()

        ' Setup and logon sit inside Try so that their failures reach the message box. Finally
        ' closes and disposes the report whether printing succeeded, failed or was cancelled in
        ' the dialog.
        Try
        RecitalReportSetup(repDocument)

        SetDBLogonForReport(repDocument)


            PrintDia1.AllowSelection = True
            PrintDia1.AllowSomePages = True


            If PrintDia1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                PrSettings = PrintDia1.PrinterSettings
                PgSettings = PrintDia1.PrinterSettings.DefaultPageSettings

                repDocument.PrintToPrinter(PrSettings, PgSettings, False)
                PrintDia1.Dispose()
            End If

        Catch exp As System.Exception
            Console.WriteLine(exp.Message)
            MsgBox(exp.Message, vbExclamation, "Print Recital Schedule")

        Finally
            repDocument.Close()
            repDocument.Dispose()
            repDocument = Nothing
            PrSettings = Nothing
            PgSettings = Nothing

        End Try
        ' Restores the UI after the Try block, so this also runs when an error was shown.
        lblLoading.Visible = False
        Me.UseWaitCursor = False

    End Sub

    ''' <summary>
    ''' Builds the report the same way as printing but shows it in the modal viewer. The report is
    ''' closed and disposed only after the viewer dialog returns, because the viewer needs it while
    ''' open.
    ''' </summary>
    Private Sub btnDisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisplay.Click
        Me.UseWaitCursor = True

        lblLoading.Visible = True
        Application.DoEvents()
        Dim repDocument As New CrystalDecisions.CrystalReports.Engine.ReportDocument

        RecitalReportSetup(repDocument)

        SetDBLogonForReport(repDocument)

        ReportDisplay.CrystalReportViewer1.ReportSource = repDocument
        ReportDisplay.ShowDialog()
        ReportDisplay.Dispose()

        repDocument.Close()
        repDocument.Dispose()
        repDocument = Nothing
        lblLoading.Visible = False
        Me.UseWaitCursor = False
    End Sub

#Region " Windows Form Designer generated code "

#End Region

End Class
