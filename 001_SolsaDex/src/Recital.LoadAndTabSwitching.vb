' Loads a recital's schedule and the pool of class songs still waiting to be scheduled, and
' handles tab switches and the action buttons on the recital list. Loading a recital copies its
' saved lines into a working table, refills the schedule grid from it, rebuilds the class song
' list for the current school, then hides class songs already in the schedule so the label counts
' only unscheduled ones. The form's Load handler must run first, because it builds the in-memory
' table columns and points each table adapter at the global connection string. The Changed flag is
' cleared after each load and drives the save prompts when leaving.
Imports System.Data.OleDb
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid

Partial Public Class Recital
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds classtable from scratch, turning each class record's four song slots into up to
    ''' four rows keyed by class ID and slot number 1 to 4.
    ''' </summary>
    Private Sub LoadClassSongs()
        ' Clearing first keeps a reload from adding a second copy of every song row.
        classtable.Rows.Clear()

        Dim cm As New _classManager
        Dim reader As OleDbDataReader = cm.getClass_DR(oGlobal.SchID)
        While reader.Read
            Dim SongLen As String
            ' A slot is used only when its title is non-empty, and a blank length falls back to
            ' "00:00". For example, ClSong2 = "Waltz" with an empty ClSLen2 gives the row (ClID,
            ' 2, "00:00", "Waltz").
            If reader("ClSong1").ToString.Length > 0 Then
                If reader("ClSLen1").ToString.Length = 0 Then
                    SongLen = "00:00"
                Else
                    SongLen = reader("ClSLen1")
                End If
                classtable.Rows.Add(reader("ClID"), 1, SongLen, reader("ClSong1"))
            End If
            If reader("ClSong2").ToString.Length > 0 Then
                If reader("ClSLen2").ToString.Length = 0 Then
                    SongLen = "00:00"
                Else
                    SongLen = reader("ClSLen2")
                End If
                classtable.Rows.Add(reader("ClID"), 2, SongLen, reader("ClSong2"))
            End If
            If reader("ClSong3").ToString.Length > 0 Then
                If reader("ClSLen3").ToString.Length = 0 Then
                    SongLen = "00:00"
                Else
                    SongLen = reader("ClSLen3")
                End If
                classtable.Rows.Add(reader("ClID"), 3, SongLen, reader("ClSong3"))
            End If
            If reader("ClSong4").ToString.Length > 0 Then
                If reader("ClSLen4").ToString.Length = 0 Then
                    SongLen = "00:00"
                Else
                    SongLen = reader("ClSLen4")
                End If
                classtable.Rows.Add(reader("ClID"), 4, SongLen, reader("ClSong4"))
            End If
        End While
        reader.Close()
        ' All rows are visible right after the rebuild, so the label shows the full count until
        ' RemoveClassFromAvailable hides the scheduled songs.
        UpdatelblClasses()
    End Sub
    Private Sub UpdatelblClasses()
        Dim lblCount As Integer = 0
        ' Hidden rows are the songs already placed in the schedule, so only visible rows are
        ' counted.
        For Each row As UltraGridRow In ClassGrid.Rows
            If Not row.Hidden Then
                lblCount = lblCount + 1
            End If
        Next
        lblClasses.Text = "Classes and Songs to schedule: " & lblCount.ToString
    End Sub
    Private Sub UpdateScheduleGridTitle()
        ScheduleGrid.Text = "Recital Schedule - " & LoadedRecitalName & " - Songs Scheduled: " & ScheduleGrid.Rows.Count
    End Sub
    Private Sub LoadRecital(ByVal RecitalID As Integer)
        Dim rm As New _recitalManager
        'Clear Recital Table
        rm.delRecitalT(RecitalID)
        Dim reader As OleDbDataReader
        Dim SongTitle, Lighting, SetChange As String
        Dim Pictures, Rehearsal As Date
        Dim LineCount As Integer = 0
        reader = rm.getRecLinesByID(RecitalID)
        While reader.Read
            LineCount = LineCount + 1
            ' Null text fields become empty strings and null dates become 1/1/1900, which the
            ' Pictures tab later treats as "no date set".
            If IsDBNull(reader("SongTitle")) Then
                SongTitle = ""
            Else
                SongTitle = reader("SongTitle")
            End If
            If IsDBNull(reader("Picture")) Then
                Pictures = #1/1/1900#
            Else
                Pictures = reader("Picture")
            End If
            If IsDBNull(reader("Rehearsal")) Then
                Rehearsal = #1/1/1900#
            Else
                Rehearsal = reader("Rehearsal")
            End If
            If IsDBNull(reader("Lighting")) Then
                Lighting = ""
            Else
                Lighting = reader("Lighting")
            End If
            If IsDBNull(reader("SetChange")) Then
                SetChange = ""
            Else
                SetChange = reader("SetChange")
            End If

            ' LineCount, not a stored line number, becomes the line's position, so the lines are
            ' renumbered without gaps on every load.
            rm.addRecitalT(RecitalID, LineCount, reader("ClID"), reader("SongLen"), reader("SongNo"), SongTitle, Pictures, Rehearsal, Lighting, SetChange)
        End While
        reader.Close()
        ' Processes pending window messages so the loading label and wait cursor can paint before
        ' the fill.
        Application.DoEvents()
        ' The fill must follow the inserts so the grid sees the new rows, and it must come before
        ' RemoveClassFromAvailable, which matches against the schedule rows.
        Me.RecitalTTableAdapter.Fill(Me.DB_Recital.RecitalT, RecitalID)
        LoadClassSongs()
        RemoveClassFromAvailable()
        ' With an empty schedule the title keeps the text the caller set before loading.
        If ScheduleGrid.Rows.Count > 0 Then
            UpdateScheduleGridTitle()
        End If
        ' Cleared so a freshly loaded recital does not trigger the save prompt.
        Changed = False
        Moved = False
    End Sub
    ''' <summary>
    ''' For each schedule row, hides the first class row with the same ClID and SongNo, so each
    ''' scheduled song removes at most one available song. The work grows with the product of the
    ''' two grids' row counts.
    ''' </summary>
    Private Sub RemoveClassFromAvailable()
        For Each SchedRow As UltraGridRow In ScheduleGrid.Rows
            ' Each schedule row is made active and scrolled into view in turn, so the last
            ' schedule row is left active when the loop ends.
            ScheduleGrid.ActiveRow = SchedRow
            ScheduleGrid.ActiveRowScrollRegion.ScrollRowIntoView(ScheduleGrid.ActiveRow)
            For Each ClassRow As UltraGridRow In ClassGrid.Rows
                If SchedRow.Cells("ClID").Value = ClassRow.Cells("ClID").Value And _
                    SchedRow.Cells("SongNo").Value = ClassRow.Cells("SongNo").Value Then
                    ClassRow.Hidden = True
                    ' Stops at the first match, so a duplicate class row for the same slot would
                    ' stay visible.
                    Exit For
                End If
            Next
        Next
        UpdatelblClasses()
    End Sub
    ''' <summary>
    ''' The class ID is set on the roster form before it is shown modally, and the form is closed
    ''' once the dialog returns.
    ''' </summary>
    Private Sub LoadStudents(ByVal ClID As Integer, ByVal SongTitle As String)
        RecitalRoster.ClID = ClID
        RecitalRoster.ShowDialog()
        RecitalRoster.Close()
    End Sub
    ''' <summary>
    ''' The Schedule tab is not among the tabs switched off here.
    ''' </summary>
    Private Sub DisableTabs()
        RecitalTab.Tabs("Lighting").Enabled = False
        RecitalTab.Tabs("Pictures").Enabled = False
        RecitalTab.Tabs("Analysis").Enabled = False
        RecitalTab.Tabs("Reports").Enabled = False
    End Sub

    Private Sub Recital_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Fonts are only ever scaled down. For example, a scale of 0.8 turns a 10 pt font into 8
        ' pt.
        If oGlobal.FontScale < 1 Then
            ' Me.Controls holds only the form's direct children, which is why the grids and lists
            ' are rescaled by name below.
            For Each ctrl In Me.Controls
                ctrl.font = New Font(CStr(ctrl.font.name), ctrl.font.size * oGlobal.FontScale)
            Next
            RecitalGrid.Font = New Font(RecitalGrid.Font.Name, RecitalGrid.Font.Size * oGlobal.FontScale)
            ClassGrid.Font = New Font(ClassGrid.Font.Name, ClassGrid.Font.Size * oGlobal.FontScale)
            ScheduleGrid.Font = New Font(ScheduleGrid.Font.Name, ScheduleGrid.Font.Size * oGlobal.FontScale)
            LightingGrid.Font = New Font(LightingGrid.Font.Name, LightingGrid.Font.Size * oGlobal.FontScale)
            RehearsalGrid.Font = New Font(RehearsalGrid.Font.Name, RehearsalGrid.Font.Size * oGlobal.FontScale)
            RecitalGrid1.Font = New Font(RecitalGrid1.Font.Name, RecitalGrid1.Font.Size * oGlobal.FontScale)
            RecitalList1.Font = New Font(RecitalList1.Font.Name, RecitalList1.Font.Size * oGlobal.FontScale)
            AcctList1.Font = New Font(AcctList1.Font.Name, AcctList1.Font.Size * oGlobal.FontScale)
            StuList1.Font = New Font(StuList1.Font.Name, StuList1.Font.Size * oGlobal.FontScale)
            ScheduleGrid1.Font = New Font(ScheduleGrid1.Font.Name, ScheduleGrid1.Font.Size * oGlobal.FontScale)
        End If
        ' Both dimensions are multiplied by the same factor. For example, 1.25 turns an 800 by 600
        ' form into 1000 by 750.
        If oGlobal.ScreenSize <> 1 Then
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If
        Call CenterToParent()
        Me.Text = Application.ProductName & " -Recital V" & Application.ProductVersion
        Me.BackColor = oGlobal.BackColor
        ' Every adapter gets the global connection string before any Fill runs.
        Me.RecHdrTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.RecitalTTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.AccountTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.StudentTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.ClassesTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.RecLinesTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.AccountTableAdapter.Fill(Me.DB_Recital.Account)
        Me.RecHdrTableAdapter.Fill(Me.DB_Recital.RecHdr)
        ' These tabs stay off until a recital is loaded. The Load button handler turns them back
        ' on.
        RecitalTab.Tabs("Schedule").Enabled = False
        RecitalTab.Tabs("Lighting").Enabled = False
        RecitalTab.Tabs("Pictures").Enabled = False
        ' Columns are defined only here. LoadClassSongs adds values in this order: ClID, SongNo,
        ' SongLen, SongTitle.
        With classtable
            .Columns.Add("ClID", GetType(System.Int32))
            .Columns.Add("SongNo", GetType(System.Int32))
            .Columns.Add("SongLen", GetType(System.String))
            .Columns.Add("SongTitle", GetType(System.String))
        End With
        classdataset.Tables.Add(classtable)
        ClassGrid.DataSource = classdataset

        With RecitalPTbl
            .Columns.Add("RecitalNo", GetType(System.Int32))
            .Columns.Add("RecitalID", GetType(System.Int32))
            .Columns.Add("RecitalName", GetType(System.String))
        End With
        RecitalPs.Tables.Add(RecitalPTbl)
        RecitalList1.DataSource = RecitalPs
        isLoaded = True
        ' The main menu is hidden while this form is open.
        MainMenu.Hide()
    End Sub

    Private Sub btnMainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainMenu.Click
        ' Response starts at No, so an unchanged schedule closes without saving.
        Dim Response As MsgBoxResult = MsgBoxResult.No
        If Changed Then
            Response = _
                MsgBox("Recital: " & LoadedRecitalName & vbCr & _
                        "schedule has changed." & vbCr & _
                        "Do you want to save your changes?", _
                        vbOKCancel Or vbAbortRetryIgnore Or vbQuestion, _
                        "Schedule Changed")
            ' Cancel leaves the form open with its changes intact.
            If Response = vbCancel Then Exit Sub
        End If
        If Response = vbYes Then SaveSchedule()
        Me.Close()
        Me.Dispose()

    End Sub

    Private Sub RecitalTab_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecitalTab.SelectedTabChanged
        ' Dispatches on tab position 0 to 5 rather than on the tab key.
        Dim idx As Integer = RecitalTab.SelectedTab.Index
        Select Case idx
            ' Returning to the recital list offers to save pending changes, then refreshes the
            ' headers so edits made elsewhere appear.
            Case 0
                If Changed Then
                    If MsgBox("Recital: " & LoadedRecitalName & vbCr & _
                                "schedule has changed." & vbCr & _
                                "Do you want to save your changes?", _
                                vbYesNo Or vbQuestion, _
                                "Schedule Changed") = vbYes Then
                        SaveSchedule()
                    End If
                End If
                Me.RecHdrTableAdapter.Fill(Me.DB_Recital.RecHdr)
                btnNewRecital.Visible = True
            Case 1
                ' Each grid's first row is selected only when the grid has rows.
                If ScheduleGrid.Rows.Count > 0 Then
                    ScheduleGrid.Selected.Rows.Clear()
                    ScheduleGrid.ActiveRow = ScheduleGrid.Rows(0)
                    ScheduleGrid.ActiveRowScrollRegion.ScrollRowIntoView(ScheduleGrid.ActiveRow)
                End If
                If classtable.Rows.Count > 0 Then
                    ClassGrid.Selected.Rows.Clear()
                    ClassGrid.ActiveRow = ClassGrid.Rows(0)
                    ClassGrid.ActiveRowScrollRegion.ScrollRowIntoView(ClassGrid.ActiveRow)
                End If
            Case 2  'Lighting
                ' The first lighting row's Lighting and SetChange values fill the text boxes, with
                ' nulls shown as empty text. LineNo is reset to 1 to match that row.
                LightingGrid.Selected.Rows.Clear()
                LightingGrid.ActiveRow = LightingGrid.Rows(0)
                LightingGrid.ActiveRowScrollRegion.ScrollRowIntoView(LightingGrid.ActiveRow)
                Dim row As UltraGridRow = LightingGrid.ActiveRow
                If IsDBNull(row.Cells("Lighting").Value) Then
                    RLighting.Text = ""
                Else
                    RLighting.Text = row.Cells("Lighting").Value
                End If
                If IsDBNull(row.Cells("SetChange").Value) Then
                    RSetChange.Text = ""
                Else
                    RSetChange.Text = row.Cells("SetChange").Value
                End If
                LineNo = 1
            Case 3
                RehearsalGrid.Selected.Rows.Clear()
                RehearsalGrid.ActiveRow = RehearsalGrid.Rows(0)
                RehearsalGrid.ActiveRowScrollRegion.ScrollRowIntoView(RehearsalGrid.ActiveRow)
                Dim row As UltraGridRow = RehearsalGrid.ActiveRow
                ' A null date shows the current date and time. The 1/1/1900 placeholder written by
                ' LoadRecital shows today's date with the current time. Any other value is shown
                ' as stored.
                If IsDBNull(row.Cells("Picture").Value) Then
                    PictureDate.Value = Now()
                    PictureTime.Value = Now()
                ElseIf CDate(row.Cells("Picture").Value) = #1/1/1900# Then
                    PictureTime.Value = Now()
                    PictureDate.Value = Now.Date
                Else
                    PictureDate.Value = row.Cells("Picture").Value
                    PictureTime.Value = row.Cells("Picture").Value
                End If
                If IsDBNull(row.Cells("Rehearsal").Value) Then
                    RehearsalDate.Value = Now()
                    RehearsalTime.Value = Now()
                ElseIf CDate(row.Cells("Rehearsal").Value) = #1/1/1900# Then
                    RehearsalTime.Value = Now()
                    RehearsalDate.Value = Now.Date
                Else
                    RehearsalDate.Value = row.Cells("Rehearsal").Value
                    RehearsalTime.Value = row.Cells("Rehearsal").Value
                End If
                LineNo = 1
            Case 4
                ' The count includes this computer, so it subtracts one. For example, a count of 3
                ' reports "There are 2 other users" and disables RecitalGrid1 until the others
                ' exit.
                If Login.LFile1.FloatingUsersCount > 1 Then
                    MsgBox("There are " & Login.LFile1.FloatingUsersCount - 1 & " other users of " & Application.ProductName & " on your network," & vbCr & _
                        "please exit from " & Application.ProductName & " on all other computers and try this operation again.", MsgBoxStyle.Information)
                    RecitalGrid1.Enabled = False
                Else
                    RecitalGrid1.Enabled = True
                End If
                btnRestart_Click(sender, e)
            Case 5
                ' Selects the first report and calls the change handler directly to refresh the
                ' report view.
                RecitalReports.CheckedIndex = 0
                RecitalReports_ValueChanged(sender, e)
        End Select

    End Sub

    ''' <summary>
    ''' The clicked cell's text decides the action: Load, Edit, Copy or Delete.
    ''' </summary>
    Private Sub RecitalGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles RecitalGrid.ClickCellButton
        Dim rm As _recitalManager
        If e.Cell.Text = "Load" Then
            btnNewRecital.Visible = False
            lblLoadingRecital.Visible = True
            Me.UseWaitCursor = True
            ' Lets the loading label and wait cursor paint before the load starts.
            Application.DoEvents()
            RecitalID = e.Cell.Row.Cells("RecitalID").Value
            LoadedRecitalName = e.Cell.Row.Cells("RecitalName").Value
            ScheduleGrid.Text = "Recital Schedule - " & e.Cell.Row.Cells("RecitalName").Value
            LightingGrid.Text = "Recital Schedule - " & e.Cell.Row.Cells("RecitalName").Value
            RehearsalGrid.Text = "Recital Schedule - " & e.Cell.Row.Cells("RecitalName").Value
            LoadRecital(RecitalID)
            RecitalTab.Tabs("Schedule").Enabled = True
            ' Lighting, Pictures and Analysis are enabled only when the schedule has rows, since
            ' the Lighting and Pictures tab handlers read the first row of their grids.
            If ScheduleGrid.Rows.Count > 0 Then
                RecitalTab.Tabs("Lighting").Enabled = True
                RecitalTab.Tabs("Pictures").Enabled = True
                RecitalTab.Tabs("Analysis").Enabled = True
            Else
                RecitalTab.Tabs("Lighting").Enabled = False
                RecitalTab.Tabs("Pictures").Enabled = False
                RecitalTab.Tabs("Analysis").Enabled = False
            End If
            ' Selecting the Schedule tab runs the tab-change handler, which activates the first
            ' row of each grid.
            RecitalTab.SelectedTab = RecitalTab.Tabs("Schedule")
            lblLoadingRecital.Visible = False
            Me.UseWaitCursor = False
        ElseIf e.Cell.Text = "Edit" Then
            RecitalID = e.Cell.Row.Cells("RecitalID").Value
            RecitalFrame.Visible = True
            RecitalFrame.Text = "Edit Recital"
            RecitalName.Text = e.Cell.Row.Cells("RecitalName").Value
            ' A recital date of 1/1/1900 is shown as today's date in the edit frame.
            If e.Cell.Row.Cells("RecitalDate").Value = #1/1/1900# Then
                RecitalDate.Value = Now.Date
            Else
                RecitalDate.Value = e.Cell.Row.Cells("RecitalDate").Value
            End If
            ' RecitalCmd is set to "E" here and "C" for Copy, marking which action the frame was
            ' opened for.
            RecitalCmd = "E"
            RecitalName.Focus()
        ElseIf e.Cell.Text = "Copy" Then
            RecitalID = e.Cell.Row.Cells("RecitalID").Value
            RecitalFrame.Visible = True
            RecitalFrame.Text = "Copy Recital"
            ' A copy starts with a blank name and today's date. Only the source recital's ID is
            ' kept.
            RecitalName.Text = ""
            RecitalDate.Value = Now.Date
            RecitalCmd = "C"
            RecitalName.Focus()
        ElseIf e.Cell.Text = "Delete" Then
            RecitalID = e.Cell.Row.Cells("RecitalID").Value
            If MsgBox("Delete Recital" & vbCr & _
                "'" & e.Cell.Row.Cells("RecitalName").Value & "' ?", _
                vbYesNo Or vbQuestion, "Delete Recital") = vbYes Then
                rm = New _recitalManager
                ' After the delete, the header list is refilled so the removed recital disappears
                ' from the grid.
                rm.delRecitalByID(RecitalID)
                Me.RecHdrTableAdapter.Fill(Me.DB_Recital.RecHdr)
            End If
        End If
    End Sub

    Private Sub RecitalGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles RecitalGrid.InitializeLayout
        ' The active row in the recital list is drawn in the system's active caption colors.
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

End Class
