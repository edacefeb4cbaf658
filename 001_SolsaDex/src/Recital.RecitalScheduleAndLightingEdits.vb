' Drives the recital editing form: it creates, copies and renames recital headers, builds a
' recital's running order from the available class songs, and edits lighting and set-change notes
' for each schedule line. A song goes from ClassGrid into RecitalT through
' _recitalManager.addRecitalT. The RecitalT adapter is then refilled and the source row hidden;
' removing a schedule row unhides the matching class row and renumbers the rest in the grid only.
' The handlers share state through form fields: RecitalID, RecitalCmd, Changed, Moved, LineNo,
' SongTitle and SongLen. Every InitializeRow handler fills the display columns (Class, Level, Day,
' Time) from the class record looked up by ClID, one lookup per row.
Partial Public Class Recital
    Inherits System.Windows.Forms.Form

#Region "Data Declarations"
#End Region
#Region "RecitalName test events"
    ''' <summary>
    ''' Selecting all the text on focus means typing replaces the whole recital name instead of
    ''' appending to it.
    ''' </summary>
    Private Sub RecitalName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecitalName.GotFocus
        RecitalName.SelectAll()
    End Sub
#End Region

#Region "RecitalGrid events"
    Private Sub RecitalGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles RecitalGrid.InitializeRow
        If e.Row.IsDataRow Then
            ' A date equal to 1/1/1900 is treated as no date: the cell is hidden rather than
            ' showing that value.
            If e.Row.Cells("RecitalDate").Value = #1/1/1900# Then
                e.Row.Cells("RecitalDate").Hidden = True
            End If
            If e.Row.Cells("RehearsalDate").Value = #1/1/1900# Then
                e.Row.Cells("RehearsalDate").Hidden = True
            End If
        End If
    End Sub
#End Region

#Region "Recital Definition edit Events"
#Region "Recital name add, copy, save and cancel functions"
    ''' <summary>
    ''' Checks for a name first, then builds a RecHdr from the frame. RecitalCmd ("N" new, "C" copy,
    ''' "E" edit) chooses the branch; any other value saves nothing and leaves the frame open. In
    ''' every branch the frame stays visible when the name is rejected, so the user can retype it.
    ''' </summary>
    Private Sub btnRecitalSave_Click(sender As System.Object, e As System.EventArgs) Handles btnRecitalSave.Click
        Dim db As New _recitalManager
        Dim rec As New RecHdr
        If String.IsNullOrWhiteSpace(RecitalName.Text) Then
            MsgBox("Please provide a name for this recital.", MsgBoxStyle.Information, "Save Recital")
            RecitalName.Focus()
            Exit Sub
        End If
        rec.SchID = oGlobal.SchID
        ' The header starts with ID 0; only the edit branch replaces it with the current RecitalID
        ' before writing.
        rec.RecitalID = 0
        rec.RecitalName = RecitalName.Text
        rec.RecitalDate = RecitalDate.Value
        rec.RehearsalDate = RecitalDate.Value
        Select Case RecitalCmd
            Case "N" ' New Recital
                ' The code treats a lookup result of 0 as meaning the name is free, so a new or
                ' copied recital needs a name no other recital uses.
                If db.getRecitalIDByName(RecitalName.Text) = 0 Then
                    ' The new header's ID becomes the form's RecitalID, so the rest of the form
                    ' now works on the newly created recital.
                    RecitalID = db.addRecHdr(rec)
                    ' The header table is refilled so the list shows the row just written.
                    RecHdrTableAdapter.Fill(DB_Recital.RecHdr)
                    RecitalFrame.Visible = False
                Else
                    MsgBox(RecitalName.Text & vbCr & "is in use, please choose another name.", MsgBoxStyle.Information, "New Recital")
                End If
            Case "C" ' Copy Recital
                If db.getRecitalIDByName(RecitalName.Text) = 0 Then
                    ' The copy keeps its new ID in a local. copyRecLines copies the schedule lines
                    ' from the current RecitalID to that ID, and RecitalID itself stays on the
                    ' source recital.
                    Dim id As Integer = db.addRecHdr(rec)
                    db.copyRecLines(RecitalID, id)
                    RecHdrTableAdapter.Fill(DB_Recital.RecHdr)
                    RecitalFrame.Visible = False
                Else
                    MsgBox(RecitalName.Text & vbCr & "is in use, please choose another name.", MsgBoxStyle.Information, "Copy Recital")
                End If
            Case "E" ' Edit Recital header info
                ' Renaming is allowed when the name is unused or already belongs to this recital.
                ' With RecitalID 5, a lookup of 0 or 5 saves, and a lookup of 7 is rejected.
                Dim id As Integer = db.getRecitalIDByName(RecitalName.Text)
                If (id > 0 And id <> RecitalID) Then
                    MsgBox(RecitalName.Text & vbCr & "is in use, please choose another name.", MsgBoxStyle.Information, "Edit Recital")
                Else
                    rec.RecitalID = RecitalID
                    ' RecitalID is replaced by whatever updateRecHdr returns.
                    RecitalID = db.updateRecHdr(rec)
                    RecHdrTableAdapter.Fill(DB_Recital.RecHdr)
                    RecitalFrame.Visible = False
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Cancel only hides the frame; nothing is written and the typed values stay in the controls.
    ''' </summary>
    Private Sub btnRecitalCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnRecitalCancel.Click
        RecitalFrame.Visible = False
    End Sub
#End Region

#Region "New Recital Frame Enter and Add buttons"
    ''' <summary>
    ''' Resets the frame for a fresh entry. Setting RecitalCmd to "N" makes the save button take the
    ''' new-recital branch.
    ''' </summary>
    Private Sub btnNewRecital_Click(sender As System.Object, e As System.EventArgs) Handles btnNewRecital.Click
        RecitalFrame.Visible = True
        RecitalFrame.Text = "New Recital"
        RecitalName.Text = ""
        RecitalDate.Value = Now.Date
        RecitalCmd = "N"
        RecitalName.Focus()
    End Sub
#End Region
#End Region

#Region "RecitalSchedule control events"
    ''' <summary>
    ''' Adds a song that is not tied to a class (ClID 0, SongNo 0). After the dialog returns OK, the
    ''' handler reads SongTitle and SongLen back, so their values at that point decide what is
    ''' added.
    ''' </summary>
    Private Sub btnAddSong_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddSong.Click
        SongTitle = ""
        SongLen = "00:00"
        RecitalSong.SongTitle.Text = SongTitle
        RecitalSong.SongLength.Text = SongLen
        RecitalSong.ClID = 0
        RecitalSong.SongNo = 0
        RecitalSong.Text = "Add Additional Song"
        RecitalSong.btnAdd.Text = "Save"
        If RecitalSong.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' An empty title adds nothing, even after OK.
            If SongTitle.Length = 0 Then        ' no insert
            Else
                If SongLen.Length = 0 Then SongLen = "00:00"
                ' The row goes into classtable only, not the database. It becomes the last
                ' ClassGrid row, which is then activated and scrolled into view.
                classtable.Rows.Add(0, 0, SongLen, SongTitle)
                ClassGrid.ActiveRow = ClassGrid.Rows(ClassGrid.Rows.Count - 1)
                ClassGrid.ActiveRowScrollRegion.ScrollRowIntoView(ClassGrid.ActiveRow)
            End If
        End If
        RecitalSong.Close()
        RecitalSong.Dispose()
    End Sub

    ''' <summary>
    ''' Inserts the active class song above the active schedule row. Both grids must have an active
    ''' row, or the user gets a message and nothing changes.
    ''' </summary>
    Private Sub btnInsert_Click(sender As System.Object, e As System.EventArgs) Handles btnInsert.Click
        If IsNothing(ClassGrid.ActiveRow) Then
            MsgBox("Please select a song from the Available Classes List", _
                   MsgBoxStyle.Information, "Insert Song")
            Exit Sub
        End If
        Dim s1, s2 As String
        With ClassGrid.ActiveRow
            s1 = .Cells("Class").Value & " " & .Cells("Level").Value & " " & _
                .Cells("Day").Value & " " & .Cells("Time").Value & vbCr & .Cells("SongTitle").Value
        End With
        If IsNothing(ScheduleGrid.ActiveRow) Then
            MsgBox("Please select a song from the Recital Schedule", _
                   MsgBoxStyle.Information, "Insert Song")
            Exit Sub
        End If
        With ScheduleGrid.ActiveRow
            s2 = .Cells("Class").Value & " " & .Cells("Level").Value & " " & _
                .Cells("Day").Value & " " & .Cells("Time").Value & vbCr & .Cells("Song").Value
        End With
        ' The confirmation shows both rows as class, level, day and time, then the song title, so
        ' the user can check the placement.
        If MsgBox("Insert:" & vbCr & s1 & vbCr & "Above:" & vbCr & s2 & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Insert Song") = MsgBoxResult.Yes Then
            'disable tabs while processing already in progress messages
            DisableTabs()
            ' Pending in-grid changes flagged by Moved are saved first, so the line shift below
            ' works on the stored line numbers.
            If Moved = True Then SaveRecitalT()
            Changed = True
            Dim db As New _recitalManager
            ' Line numbers are 1-based. With the active schedule row at index 2, newLine is 3,
            ' which is that row's own line number.
            Dim newLine As Integer = ScheduleGrid.ActiveRow.Index + 1    'new RecitalT line position
            Dim i As Integer = ClassGrid.ActiveRow.Index ' current ClassGrid location
            ExecQuery("UPDATE RecitalT Set LineNo=LineNo+1 WHERE RecitalID=" & RecitalID & " AND LineNo>=" & newLine)
            With ClassGrid.ActiveRow
                db.addRecitalT(RecitalID, newLine, .Cells("ClID").Value, .Cells("SongLen").Value, .Cells("SongNo").Value, .Cells("SongTitle").Value, _
                               #1/1/1900#, #1/1/1900#, "", "")
            End With
            RecitalTTableAdapter.Fill(DB_Recital.RecitalT, RecitalID)
            ' After the refill the inserted row sits at index newLine - 1, so Rows(newLine) is the
            ' row that was active before, now pushed down one place.
            ScheduleGrid.ActiveRow = ScheduleGrid.Rows(newLine)
            ' The used class row is hidden so the same song cannot be placed twice.
            ClassGrid.ActiveRow.Hidden = True
            UpdatelblClasses()
            UpdateScheduleGridTitle()
            ' Reactivates the ClassGrid row at the saved index i.
            ClassGrid.ActiveRow = ClassGrid.Rows(i) 'restore position
        End If
    End Sub
#End Region

#Region "ClassGrid Events"
    ''' <summary>
    ''' The text of the clicked cell button picks the action. cid is the row's grid index, which the
    ''' Edit case uses to address classtable.
    ''' </summary>
    Private Sub ClassGrid_ClickCellButton(sender As Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles ClassGrid.ClickCellButton
        Dim cid As Integer = e.Cell.Row.Index
        Select Case e.Cell.Text
            Case "Add"
                'disable tabs while processing already in progress messages
                DisableTabs()
                If Moved = True Then SaveRecitalT()
                Changed = True
                Dim db As New _recitalManager
                Dim newLine As Integer = ScheduleGrid.Rows.Count + 1
                With e.Cell.Row
                    db.addRecitalT(RecitalID, newLine, .Cells("ClID").Value, .Cells("SongLen").Value, .Cells("SongNo").Value _
                           , .Cells("SongTitle").Value, #1/1/1900#, #1/1/1900#, "", "")
                End With
                RecitalTTableAdapter.Fill(DB_Recital.RecitalT, RecitalID)
                ' After the refill the new line is the last row, so it is activated and scrolled
                ' into view.
                ScheduleGrid.ActiveRow = ScheduleGrid.Rows(ScheduleGrid.Rows.Count - 1)
                ScheduleGrid.ActiveRowScrollRegion.ScrollRowIntoView(ScheduleGrid.ActiveRow)
                e.Cell.Row.Hidden = True
                UpdatelblClasses()
                UpdateScheduleGridTitle()
            Case "View"
                LoadStudents(e.Cell.Row.Cells("ClID").Value, e.Cell.Row.Cells("SongTitle").Value)
            Case "Edit"
                SongTitle = e.Cell.Row.Cells("SongTitle").Text
                SongLen = e.Cell.Row.Cells("SongLen").Text
                RecitalSong.SongTitle.Text = SongTitle
                RecitalSong.SongLength.Text = SongLen
                RecitalSong.ClID = e.Cell.Row.Cells("ClID").Value
                RecitalSong.SongNo = e.Cell.Row.Cells("SongNo").Value
                If RecitalSong.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' This relies on the grid row index matching the row's position in classtable.
                    ' Only the in-memory table is changed here.
                    classtable.Rows(cid)("SongTitle") = SongTitle
                    classtable.Rows(cid)("SongLen") = SongLen
                End If
                RecitalSong.Close()
                RecitalSong.Dispose()
        End Select
    End Sub

    ''' <summary>
    ''' Double-clicking the Song column appends the song to the end of the schedule, the same as the
    ''' Add button. Other columns do nothing.
    ''' </summary>
    Private Sub ClassGrid_DoubleClickCell(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickCellEventArgs) Handles ClassGrid.DoubleClickCell
        Dim cid As Integer
        Select Case e.Cell.Column.Key
            Case "Song"
                cid = e.Cell.Row.Index
                'disable tabs while processing already in progress messages
                DisableTabs()
                If Moved = True Then SaveRecitalT()
                Changed = True
                Dim db As New _recitalManager
                Dim newLine As Integer = ScheduleGrid.Rows.Count + 1
                With e.Cell.Row
                    db.addRecitalT(RecitalID, newLine, .Cells("ClID").Value, .Cells("SongLen").Value, .Cells("SongNo").Value _
                           , .Cells("SongTitle").Value, #1/1/1900#, #1/1/1900#, "", "")
                End With
                RecitalTTableAdapter.Fill(DB_Recital.RecitalT, RecitalID)
                ScheduleGrid.ActiveRow = ScheduleGrid.Rows(ScheduleGrid.Rows.Count - 1)
                ScheduleGrid.ActiveRowScrollRegion.ScrollRowIntoView(ScheduleGrid.ActiveRow)
                e.Cell.Row.Hidden = True
                UpdatelblClasses()
                UpdateScheduleGridTitle()
        End Select
    End Sub

    Private Sub ClassGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ClassGrid.InitializeLayout
        ' The active row is drawn in the system caption colours so the selection stands out.
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = Drawing.SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = Drawing.SystemColors.ActiveCaptionText
    End Sub

    ''' <summary>
    ''' Fills the display columns from the class record for this ClID. Song and SLen are copied from
    ''' the row's own stored title and length.
    ''' </summary>
    Private Sub ClassGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles ClassGrid.InitializeRow
        Dim db As New _recitalManager
        Dim rec As New ClassRec
        If e.Row.IsDataRow Then
            db.getClassFromID(e.Row.Cells("ClID").Value, rec)
            e.Row.Cells("Class").Value = rec.ClType
            e.Row.Cells("Level").Value = rec.ClLevel
            e.Row.Cells("Day").Value = rec.ClDay
            e.Row.Cells("Time").Value = rec.ClStart
            e.Row.Cells("Song").Value = e.Row.Cells("SongTitle").Value
            e.Row.Cells("SLen").Value = e.Row.Cells("SongLen").Value
        End If
    End Sub
#End Region

#Region "ScheduleGrid Events"
    ''' <summary>
    ''' Remove changes the grid only and writes nothing to the database. It sets Changed and Moved
    ''' so the reordered lines are saved later, for example by SaveRecitalT before the next insert.
    ''' </summary>
    Private Sub ScheduleGrid_ClickCellButton(sender As Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles ScheduleGrid.ClickCellButton
        Dim db As New _recitalManager
        Dim cid As Integer = e.Cell.Row.Index
        Select Case e.Cell.Text
            Case "Remove"
                'disable tabs while processing already in progress messages
                DisableTabs()
                Changed = True
                Moved = True
                ' The first class row with the same ClID and SongNo is unhidden and selected, so
                ' the removed song can be placed again.
                For Each urow As Infragistics.Win.UltraWinGrid.UltraGridRow In ClassGrid.Rows
                    If urow.Cells("ClID").Value = e.Cell.Row.Cells("ClID").Value And _
                        urow.Cells("SongNo").Value = e.Cell.Row.Cells("SongNo").Value Then
                        urow.Hidden = False
                        ClassGrid.ActiveRow = urow
                        ClassGrid.ActiveRowScrollRegion.ScrollRowIntoView(urow)
                        Exit For
                    End If
                Next
                ' remove row from schedule by deleting
                e.Cell.Row.Delete(False)
                If ScheduleGrid.Rows.Count > 0 Then 'renumber rows
                    For Each urow As Infragistics.Win.UltraWinGrid.UltraGridRow In ScheduleGrid.Rows
                        urow.Cells("LineNo").Value = urow.Index + 1
                    Next
                    ' Keeps the selection at the same position, which is now the row after the
                    ' removed one. If the removed row was last, the new last row is selected
                    ' instead.
                    If ScheduleGrid.Rows.Count > cid Then
                        ScheduleGrid.ActiveRow = ScheduleGrid.Rows(cid)
                    Else
                        ScheduleGrid.ActiveRow = ScheduleGrid.Rows(ScheduleGrid.Rows.Count - 1)
                    End If
                    ScheduleGrid.ActiveRowScrollRegion.ScrollRowIntoView(ScheduleGrid.ActiveRow)
                End If
                UpdatelblClasses()
                UpdateScheduleGridTitle()
            Case "View"
                LoadStudents(e.Cell.Row.Cells("ClID").Value, e.Cell.Row.Cells("Song").Text)
            Case "Edit"
                SongTitle = e.Cell.Row.Cells("Song").Text
                SongLen = e.Cell.Row.Cells("SLen").Text
                RecitalSong.SongTitle.Text = SongTitle
                RecitalSong.SongLength.Text = SongLen
                RecitalSong.ClID = e.Cell.Row.Cells("ClID").Value
                RecitalSong.SongNo = e.Cell.Row.Cells("SongNo").Value
                ' On OK, only this schedule row's SongTitle and SongLen are updated in the grid,
                ' and Changed marks the form as needing a save.
                If RecitalSong.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ScheduleGrid.Rows(cid).Cells("SongTitle").Value = SongTitle
                    ScheduleGrid.Rows(cid).Cells("SongLen").Value = SongLen
                    ScheduleGrid.Refresh()
                    Changed = True
                End If
                RecitalSong.Close()
                RecitalSong.Dispose()
        End Select

    End Sub

    Private Sub ScheduleGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ScheduleGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = Drawing.SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = Drawing.SystemColors.ActiveCaptionText
    End Sub

    ''' <summary>
    ''' SongNo 0 marks a recital-only song that keeps its own title and length. SongNo 1 to 4 take
    ''' the matching song and length from the class record. Any other SongNo leaves Song and SLen
    ''' unset.
    ''' </summary>
    Private Sub ScheduleGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles ScheduleGrid.InitializeRow
        Dim db As New _recitalManager
        Dim rec As New ClassRec
        If e.Row.IsDataRow Then
            db.getClassFromID(e.Row.Cells("ClID").Value, rec)
            e.Row.Cells("Class").Value = rec.ClType
            e.Row.Cells("Level").Value = rec.ClLevel
            e.Row.Cells("Day").Value = rec.ClDay
            e.Row.Cells("Time").Value = rec.ClStart
            Select Case e.Row.Cells("SongNo").Value
                Case 0  'recital only song
                    e.Row.Cells("Song").Value = e.Row.Cells("SongTitle").Value
                    e.Row.Cells("SLen").Value = e.Row.Cells("SongLen").Value
                Case 1
                    e.Row.Cells("Song").Value = rec.ClSong1
                    ' A blank length from the class record is shown as "00:00".
                    If String.IsNullOrWhiteSpace(rec.ClSLen1) Then
                        e.Row.Cells("SLen").Value = "00:00"
                    Else
                        e.Row.Cells("SLen").Value = rec.ClSLen1
                    End If
                Case 2
                    e.Row.Cells("Song").Value = rec.ClSong2
                    If String.IsNullOrWhiteSpace(rec.ClSLen2) Then
                        e.Row.Cells("SLen").Value = "00:00"
                    Else
                        e.Row.Cells("SLen").Value = rec.ClSLen2
                    End If
                Case 3
                    e.Row.Cells("Song").Value = rec.ClSong3
                    If String.IsNullOrWhiteSpace(rec.ClSLen3) Then
                        e.Row.Cells("SLen").Value = "00:00"
                    Else
                        e.Row.Cells("SLen").Value = rec.ClSLen3
                    End If
                Case 4
                    e.Row.Cells("Song").Value = rec.ClSong4
                    If String.IsNullOrWhiteSpace(rec.ClSLen4) Then
                        e.Row.Cells("SLen").Value = "00:00"
                    Else
                        e.Row.Cells("SLen").Value = rec.ClSLen4
                    End If
            End Select
        End If
    End Sub
#End Region

#Region "Lighting grid events"
    Private Sub LightingGrid_Click(sender As System.Object, e As System.EventArgs) Handles LightingGrid.Click

    End Sub

    Private Sub LightingGrid_ClickCell(sender As Object, e As Infragistics.Win.UltraWinGrid.ClickCellEventArgs) Handles LightingGrid.ClickCell
        ' LineNo follows the clicked row only while it already holds a positive line number. A
        ' value of 0 is left as it is here.
        If LineNo > 0 And LineNo <> e.Cell.Row.Cells("LineNo").Value Then
            LineNo = e.Cell.Row.Cells("LineNo").Value
        End If
        ' DBNull notes are shown as empty text, because a DBNull cannot go into a text box.
        If IsDBNull(e.Cell.Row.Cells("Lighting").Value) Then
            RLighting.Text = ""
        Else
            RLighting.Text = e.Cell.Row.Cells("Lighting").Value
        End If
        If IsDBNull(e.Cell.Row.Cells("SetChange").Value) Then
            RSetChange.Text = ""
        Else
            RSetChange.Text = e.Cell.Row.Cells("SetChange").Value
        End If
    End Sub

    Private Sub LightingGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles LightingGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = Drawing.SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = Drawing.SystemColors.ActiveCaptionText
    End Sub

    ''' <summary>
    ''' For SongNo 0 the row's own title and length are shown. Otherwise getRecSongByID fills s1
    ''' (title) and s2 (length) by reference, and an empty length becomes "00:00".
    ''' </summary>
    Private Sub LightingGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles LightingGrid.InitializeRow
        Dim db As New _recitalManager
        Dim rec As New ClassRec
        If e.Row.IsDataRow Then
            db.getClassFromID(e.Row.Cells("ClID").Value, rec)
            e.Row.Cells("Class").Value = rec.ClType
            e.Row.Cells("Level").Value = rec.ClLevel
            e.Row.Cells("Day").Value = rec.ClDay
            e.Row.Cells("Time").Value = rec.ClStart
            If e.Row.Cells("SongNo").Value = 0 Then
                e.Row.Cells("Song").Value = e.Row.Cells("SongTitle").Value
                e.Row.Cells("SLen").Value = e.Row.Cells("SongLen").Value
            Else
                Dim s1, s2 As String
                s1 = ""
                s2 = ""
                db.getRecSongByID(e.Row.Cells("ClID").Value, e.Row.Cells("SongNo").Value, s1, s2)
                e.Row.Cells("Song").Value = s1
                If s2.Length = 0 Then s2 = "00:00"
                e.Row.Cells("SLen").Value = s2
            End If
        End If
    End Sub

    Private Sub RLighting_LostFocus(sender As Object, e As System.EventArgs) Handles RLighting.LostFocus
        Dim db As New _recitalManager
        db.saveRecLineNotes(RecitalID, LineNo, RLighting.Text, RSetChange.Text)
        LightingGrid.Rows(LineNo - 1).Cells("Lighting").Value = RLighting.Text
        LightingGrid.Rows(LineNo - 1).Cells("SetChange").Value = RSetChange.Text
    End Sub
#End Region
End Class
