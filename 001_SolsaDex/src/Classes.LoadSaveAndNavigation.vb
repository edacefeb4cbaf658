' Loads one class record, picked by oGlobal.ClID, into the form's controls, keeps its roster
' figures current, and writes edits back to the database. Classes_Load points every table adapter
' at the shared connection string, fills the typed dataset for the current ID, calls LoadClRoster
' and fills the teacher lists. It sets UpdateOK last, so SaveClass writes only after a load has
' finished. The previous and next buttons save, move oGlobal.ClID, then run Classes_Load again on
' the same form instance. Start and stop times are stored as seven-character lowercase strings,
' with ClLength kept as the minutes between them.
Imports SolsaDex._classManager
Imports SolsaDex.__DataBaseCore
Imports Infragistics.Win.UltraWinGrid
Imports System.Data.OleDb
Imports System.Runtime.Serialization.Formatters.Binary
Imports CrystalDecisions.CrystalReports.Engine
Imports SolsaDex.DB_Class
Imports SolsaDex.DB_ClassTableAdapters
Imports Infragistics.Win.UltraWinEditors
Imports SolsaDex.ToolbarManager.ToolbarManager
Imports SolsaDex._mailManager

Partial Public Class Classes
    Inherits System.Windows.Forms.Form

#Region "Code"

    Private Sub GetAvgAge()

    End Sub

    ''' <summary>
    ''' Copies the song titles, song lengths and start and stop times from the controls into the
    ''' single loaded row DB_Class._Class(0), then hands that row to updateClass under the current
    ''' ID. UpdateOK is cleared by the navigation buttons before a reload and set again only at the
    ''' end of Classes_Load, so a save during an unfinished load does nothing.
    ''' </summary>
    Private Sub SaveClass()
        Dim cm As New _classManager

        If UpdateOK Then
            DB_Class._Class(0).ClSong1 = ClSong1.Text
            DB_Class._Class(0).ClSong2 = ClSong2.Text
            DB_Class._Class(0).ClSong3 = ClSong3.Text
            DB_Class._Class(0).ClSong4 = ClSong4.Text
            DB_Class._Class(0).ClSLen1 = ClSLen1.Text
            DB_Class._Class(0).ClSLen2 = ClSLen2.Text
            DB_Class._Class(0).ClSLen3 = ClSLen3.Text
            DB_Class._Class(0).ClSLen4 = ClSLen4.Text
            ' Uses the same seven-character form that the LostFocus handlers write, so the current
            ' times are saved even if the time boxes never lost focus.
            DB_Class._Class(0).ClStart = Microsoft.VisualBasic.Left(Format(ClStart.Value, "h:mmtt").ToLower.Replace(".", "").PadLeft(7), 7)
            DB_Class._Class(0).ClStop = Microsoft.VisualBasic.Left(Format(ClStop.Value, "h:mmtt").ToLower.Replace(".", "").PadLeft(7), 7)
            cm.updateClass(oGlobal.ClID, DB_Class._Class(0))
        End If
    End Sub

    ''' <summary>
    ''' Works in three steps. It first brings each roster row's AcctID in line with its student's
    ''' current account. It then refills ClRoster and walks the grid to count students with Status 0
    ''' and average their ages in whole months. Finally it shows that count and average and stores
    ''' the count on the class.
    ''' </summary>
    Private Sub LoadClRoster()
        Dim StuAcctID As Integer = 0
        Dim ROWID As Integer
        Dim NewStu As Integer = 0
        Dim MemCnt As Integer = 0
        Dim TotAge As Integer = 0
        Dim Years As Integer = 0

        Dim cm As New _classManager
        Dim dtr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT CLRID, StuID, AcctID FROM ClRoster WHERE ClID=" & oGlobal.ClID)
        While dtr.Read
            StuAcctID = __DataBaseCore.ExecScalarI("SELECT AcctID FROM Student WHERE StuID=" & dtr("StuID"))
            ' Only rows whose stored account differs from the student's current one are updated.
            If dtr("AcctID") <> StuAcctID Then
                __DataBaseCore.ExecQuery("UPDATE ClRoster SET AcctID=" & StuAcctID & " WHERE CLRID=" & dtr("CLRID"))
            End If
        End While
        dtr.Close()
        ' The refill comes after the reconciling updates, so the grid shows the corrected account
        ' IDs.
        ClRosterTableAdapter.Fill(DB_Class.ClRoster, oGlobal.ClID)
        For ROWID = ClRosterGrid.Rows.Count - 1 To 0 Step -1
            ' NewStu counts every Status 0 row. MemCnt and TotAge include only the rows whose
            ' BirthDate is not 1/1/1900.
            If ClRosterGrid.Rows(ROWID).Cells("Status").Value = 0 Then
                NewStu = NewStu + 1
                If ClRosterGrid.Rows(ROWID).Cells("BirthDate").Value <> #1/1/1900# Then
                    MemCnt = MemCnt + 1
                    ' DateDiff by month counts calendar month boundaries crossed, so one is taken
                    ' off when this month's birthday has not yet come.
                    TotAge = TotAge + DateDiff(DateInterval.Month, ClRosterGrid.Rows(ROWID).Cells("BirthDate").Value, Now.Date)
                    ' For example, someone born on the 20th, seen on the 10th of a month 168
                    ' boundaries later, gives AddMonths(168) landing on the 20th, which is after
                    ' today, so 167 months are added.
                    If CDate(ClRosterGrid.Rows(ROWID).Cells("BirthDate").Value).AddMonths(DateDiff(DateInterval.Month, ClRosterGrid.Rows(ROWID).Cells("BirthDate").Value, Now.Date)) > Now.Date Then TotAge -= 1
                End If
            End If
        Next
        ' If no counted student has a birth date, "None" is shown and the division below is
        ' skipped.
        If MemCnt = 0 Then
            ClAvgAge.Text = "None"
        Else
            ' The total in months is divided by the count with integer division, then DivRem
            ' splits it into years and leftover months written back into TotAge. For example, 250
            ' months over 3 students gives 83, which becomes 6 years with 11 left over: "6 Yrs. 11
            ' Mos.".
            TotAge = TotAge \ MemCnt
            Years = Math.DivRem(TotAge, 12, TotAge)
            ClAvgAge.Text = Years & " Yrs. " & TotAge & " Mos."
        End If
        ClCur.Text = NewStu.ToString
        ' The Status 0 count is both shown in ClCur and stored on the class record.
        cm.updateClCur(oGlobal.ClID, NewStu)
    End Sub

#End Region

#Region "Form Events"

    ''' <summary>
    ''' The handler does its work only when FormClose is True, which the main-menu, previous and
    ''' next buttons set. It then shows the main menu on tab index 3 and disposes every table
    ''' adapter and the dataset.
    ''' </summary>
    Private Sub Classes_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If FormClose = True Then
            MainMenu.MainMenuTabs.SelectTab(3)
            MainMenu.Show()

            ClassTableAdapter.Dispose()
            ClAttendTableAdapter.Dispose()
            ClAttend1TableAdapter.Dispose()
            ClCostumeTableAdapter.Dispose()
            ClMeasurementsTableAdapter.Dispose()
            ClRecitalTableAdapter.Dispose()
            ClRoomTableAdapter.Dispose()
            ClRosterTableAdapter.Dispose()
            ClWaitListTableAdapter.Dispose()
            MailCodeTableAdapter.Dispose()
            StudentTableAdapter.Dispose()
            TeacherTableAdapter.Dispose()

            DB_Class.Dispose()
            MyBase.Dispose()
            GC.Collect()
        End If
    End Sub

    ''' <summary>
    ''' Every close path attempts a save, and SaveClass itself skips the write unless UpdateOK is
    ''' set.
    ''' </summary>
    Private Sub Classes_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        SaveClass()
    End Sub

    Private Sub Classes_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        MainMenu.Show()
    End Sub

    ''' <summary>
    ''' The navigation buttons also call this handler directly, so every step here must be safe to
    ''' run again for a different oGlobal.ClID.
    ''' </summary>
    Private Sub Classes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim MCnt As Integer
        Dim cm As New _classManager

        ' FormActivated limits font scaling to the first run; without it each navigation would
        ' shrink the fonts again. Scaling happens only when FontScale is below 1.
        If FormActivated = False Then
            FormActivated = True
            If oGlobal.FontScale < 1 Then
                For Each ctl In Me.Controls
                    ctl.font = New Font(CStr(ctl.font.name), ctl.font.size * oGlobal.FontScale)
                Next
                ClRosterGrid.Font = New Font(ClRosterGrid.Font.Name, ClRosterGrid.Font.Size * oGlobal.FontScale)
                StudentGrid.Font = New Font(StudentGrid.Font.Name, StudentGrid.Font.Size * oGlobal.FontScale)
                GroupGrid.Font = New Font(GroupGrid.Font.Name, GroupGrid.Font.Size * oGlobal.FontScale)
                WaitListGrid.Font = New Font(WaitListGrid.Font.Name, WaitListGrid.Font.Size * oGlobal.FontScale)
                MeasurementGrid.Font = New Font(MeasurementGrid.Font.Name, MeasurementGrid.Font.Size * oGlobal.FontScale)
                ClCostumeGrid.Font = New Font(ClCostumeGrid.Font.Name, ClCostumeGrid.Font.Size * oGlobal.FontScale)
                RecitalGrid.Font = New Font(RecitalGrid.Font.Name, RecitalGrid.Font.Size * oGlobal.FontScale)
                AttendGrid.Font = New Font(AttendGrid.Font.Name, AttendGrid.Font.Size * oGlobal.FontScale)
                StuAttendGrid.Font = New Font(StuAttendGrid.Font.Name, StuAttendGrid.Font.Size * oGlobal.FontScale)
            End If
        End If
        ' The form is resized from a base of 800 by 600; a ScreenSize of 1.25 gives 1000 by 750.
        If oGlobal.ScreenSize <> 1 Then
            MyBase.Width = 800 * oGlobal.ScreenSize
            MyBase.Height = 600 * oGlobal.ScreenSize
        End If

        CenterToParent()

        Me.Text = Application.ProductName & " -Class V" & Application.ProductVersion
        Me.BackColor = oGlobal.BackColor
        ClassOptionsTab.TabHeaderAreaAppearance.BackColor = oGlobal.BackColor


        ' Every adapter gets the connection string before any Fill, so all tables are read from
        ' the same database.
        ClassTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        ClAttendTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        ClAttend1TableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        ClCostumeTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        ClMeasurementsTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        ClRecitalTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        ClRoomTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        ClRosterTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        ClWaitListTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        MailCodeTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        StudentTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        TeacherTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString

        ' Most fills are filtered by the current class ID; ClRoom and MailCode are filled whole,
        ' and Teacher is filled with the argument 1.
        ClassTableAdapter.Fill(DB_Class._Class, oGlobal.ClID)
        ClAttend1TableAdapter.Fill(DB_Class.ClAttend1, oGlobal.ClID)
        ClCostumeTableAdapter.Fill(DB_Class.ClCostume, oGlobal.ClID)
        ClMeasurementsTableAdapter.Fill(DB_Class.ClMeasurements, oGlobal.ClID)
        ClRecitalTableAdapter.Fill(DB_Class.ClRecital, oGlobal.ClID)
        ClRoomTableAdapter.Fill(DB_Class.ClRoom)
        ClRosterTableAdapter.Fill(DB_Class.ClRoster, oGlobal.ClID)
        ClWaitListTableAdapter.Fill(DB_Class.ClWaitList, oGlobal.ClID)
        ' setClWaitCount runs after the wait list has been filled for the current class.
        cm.setClWaitCount(oGlobal.ClID)
        MailCodeTableAdapter.Fill(DB_Class.MailCode)
        TeacherTableAdapter.Fill(DB_Class.Teacher, 1)

        LoadClRoster()

        ' The room is matched by exact text; when no item matches, the first item is selected
        ' instead.
        ClRoom.SelectedIndex = ClRoom.FindStringExact(DB_Class._Class(0).ClRoom)
        If ClRoom.SelectedIndex = -1 Then ClRoom.SelectedIndex = 0
        ' ClDayNo counts from 1 while combo indexes count from 0, so a ClDayNo of 1 selects the
        ' first item.
        ClDay.SelectedIndex = DB_Class._Class(0).ClDayNo - 1
        ClLAge.Value = CInt(DB_Class._Class(0).ClLAge)
        ClUAge.Value = CInt(DB_Class._Class(0).ClUAge)
        ClMax.Text = CInt(DB_Class._Class(0).ClMax)
        ClTuition.Text = FormatNumber(DB_Class._Class(0).ClTuition, 2)
        ClassSort = MainMenu.ClSortOpt.Value
        ClTch.Items.Clear()
        ClAst1.Items.Clear()
        ClAst2.Items.Clear()
        ClAst3.Items.Clear()
        ClAst4.Items.Clear()
        ' "None" takes index 0, so the teacher at row n of DB_Class.Teacher ends up at combo index
        ' n + 1.
        ClTch.Items.Add("None")
        ClAst1.Items.Add("None")
        ClAst2.Items.Add("None")
        ClAst3.Items.Add("None")
        ClAst4.Items.Add("None")


        For MCnt = 0 To DB_Class.Teacher.Count - 1
            ClTch.Items.Add(DB_Class.Teacher(MCnt).TchName)
            ClAst1.Items.Add(DB_Class.Teacher(MCnt).TchName)
            ClAst2.Items.Add(DB_Class.Teacher(MCnt).TchName)
            ClAst3.Items.Add(DB_Class.Teacher(MCnt).TchName)
            ClAst4.Items.Add(DB_Class.Teacher(MCnt).TchName)

        Next

        ' The search runs backward and stops at a matching StaffID. If none matches, or the table
        ' is empty, MCnt ends at -1, which selects index 0, "None". A match at row 2 selects index
        ' 3.
        For MCnt = DB_Class.Teacher.Count - 1 To 0 Step -1
            If DB_Class.Teacher(MCnt).StaffID = DB_Class._Class(0).ClTchID Then Exit For
        Next
        ClTch.SelectedIndex = MCnt + 1

        For MCnt = DB_Class.Teacher.Count - 1 To 0 Step -1
            If DB_Class.Teacher(MCnt).StaffID = DB_Class._Class(0).ClAst1 Then Exit For
        Next
        ClAst1.SelectedIndex = MCnt + 1

        For MCnt = DB_Class.Teacher.Count - 1 To 0 Step -1
            If DB_Class.Teacher(MCnt).StaffID = DB_Class._Class(0).ClAst2 Then Exit For
        Next
        ClAst2.SelectedIndex = MCnt + 1

        For MCnt = DB_Class.Teacher.Count - 1 To 0 Step -1
            If DB_Class.Teacher(MCnt).StaffID = DB_Class._Class(0).ClAst3 Then Exit For
        Next
        ClAst3.SelectedIndex = MCnt + 1

        For MCnt = DB_Class.Teacher.Count - 1 To 0 Step -1
            If DB_Class.Teacher(MCnt).StaffID = DB_Class._Class(0).ClAst4 Then Exit For
        Next
        ClAst4.SelectedIndex = MCnt + 1

        ' The teacher button is enabled only when the class has a nonzero ClTchID.
        If DB_Class._Class(0).ClTchID = 0 Then
            btnTeacher.Enabled = False
        Else
            btnTeacher.Enabled = True
        End If

        ' When the class is not in a recital, the song fields of the row and their boxes are
        ' blanked rather than shown.
        If DB_Class._Class(0).Recital = False Then
            With DB_Class._Class(0)
                .ClSong1 = ""
                .ClSong2 = ""
                .ClSong3 = ""
                .ClSong4 = ""
                .ClSLen1 = ""
                .ClSLen2 = ""
                .ClSLen3 = ""
                .ClSLen4 = ""
            End With
            ClSong1.Text = ""
            ClSong2.Text = ""
            ClSong3.Text = ""
            ClSong4.Text = ""
            ClSLen1.Text = ""
            ClSLen2.Text = ""
            ClSLen3.Text = ""
            ClSLen4.Text = ""
        Else
            ' Reading a null column from a typed dataset row throws, so each box falls back to
            ' empty instead.
            Try
                ClSong1.Text = DB_Class._Class(0).ClSong1
            Catch ex As Exception
                ClSong1.Text = ""
            End Try
            Try
                ClSong2.Text = DB_Class._Class(0).ClSong2
            Catch ex As Exception
                ClSong2.Text = ""
            End Try
            Try
                ClSong3.Text = DB_Class._Class(0).ClSong3
            Catch ex As Exception
                ClSong3.Text = ""
            End Try
            Try
                ClSong4.Text = DB_Class._Class(0).ClSong4
            Catch ex As Exception
                ClSong4.Text = ""
            End Try

            Try
                ClSLen1.Text = DB_Class._Class(0).ClSLen1
            Catch ex As Exception
                ClSLen1.Text = ""
            End Try
            Try
                ClSLen2.Text = DB_Class._Class(0).ClSLen2
            Catch ex As Exception
                ClSLen2.Text = ""
            End Try
            Try
                ClSLen3.Text = DB_Class._Class(0).ClSLen3
            Catch ex As Exception
                ClSLen3.Text = ""
            End Try
            Try
                ClSLen4.Text = DB_Class._Class(0).ClSLen4
            Catch ex As Exception
                ClSLen4.Text = ""
            End Try

            ' A song with a title gets a default length when its length box is blank: "00:01" for
            ' song 1 and "00:00" for songs 2 to 4. A blank title clears and disables its length
            ' box.
            If ClSong1.TextLength > 0 Then
                If ClSLen1.TextLength = 0 Then ClSLen1.Text = "00:01"
                ClSLen1.Enabled = True
            Else
                ClSLen1.Text = ""
                ClSLen1.Enabled = False
            End If
            If ClSong2.TextLength > 0 Then
                If ClSLen2.TextLength = 0 Then ClSLen2.Text = "00:00"
                ClSLen2.Enabled = True
            Else
                ClSLen2.Text = ""
                ClSLen2.Enabled = False
            End If
            If ClSong3.TextLength > 0 Then
                If ClSLen3.TextLength = 0 Then ClSLen3.Text = "00:00"
                ClSLen3.Enabled = True
            Else
                ClSLen3.Text = ""
                ClSLen3.Enabled = False
            End If
            If ClSong4.TextLength > 0 Then
                If ClSLen4.TextLength = 0 Then ClSLen4.Text = "00:00"
                ClSLen4.Enabled = True
            Else
                ClSLen4.Text = ""
                ClSLen4.Enabled = False
            End If

        End If

        ' Called directly, so the handler's work runs for the newly loaded class even though no
        ' tab change occurred.
        ClassOptionsTab_SelectedIndexChanged(sender, e)

        If Me.DB_Class._Class(0).Notes.Length > 0 Then
            ' Tab icons are read from the Icons folder under the startup path. The Notes tab shows
            ' one only when the class has notes, and the WaitList tab only when the wait list has
            ' rows.
            ClassOptionsTab.Tabs("Notes").Appearance.Image = Image.FromFile(Application.StartupPath & "/Icons/note.ico")
        Else
            ClassOptionsTab.Tabs("Notes").Appearance.Image = Nothing
        End If
        If Me.DB_Class.ClWaitList.Rows.Count > 0 Then
            ClassOptionsTab.Tabs("WaitList").Appearance.Image = Image.FromFile(Application.StartupPath & "/Icons/wlist.ico")
        Else
            ClassOptionsTab.Tabs("WaitList").Appearance.Image = Nothing
        End If

        ' These status labels record the session, user, date and time at the moment of loading;
        ' nothing here refreshes them later.
        SchSession.Text = "Session Name: " & oGlobal.School.SessionName
        SchUserName.Text = "User: " & oGlobal.UserName
        SchDate.Text = Now.ToShortDateString
        SchTime.Text = Now.ToShortTimeString

        ' Set last, so SaveClass writes only once every control has been filled from the loaded
        ' row.
        UpdateOK = True

    End Sub

#End Region

    ''' <summary>
    ''' Setting FormClose lets the FormClosed handler return to the main menu and dispose the
    ''' adapters.
    ''' </summary>
    Private Sub btnMainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainMenu.Click
        FormClose = True
        Me.Close()

    End Sub

    ''' <summary>
    ''' getPrevClass searches using ClassSort, which is taken from MainMenu.ClSortOpt during load. A
    ''' result of 0 means there is no earlier class. Otherwise the current class is saved before the
    ''' ID changes, and UpdateOK is cleared so no save runs until the reload finishes.
    ''' </summary>
    Private Sub btnClPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClPrev.Click
        Dim cm As New _classManager
        Dim NewID As Integer
        NewID = cm.getPrevClass(oGlobal.ClID, ClassSort)
        If NewID = 0 Then
            MsgBox("Beginning of Classes.", MsgBoxStyle.Information, "Previous Class")
        Else
            SaveClass()
            oGlobal.ClID = NewID
            FormClose = True
            UpdateOK = False
            Me.Classes_Load(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the previous button: a 0 result means there is no later class, and otherwise it
    ''' saves and then reloads in place.
    ''' </summary>
    Private Sub btnClNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClNext.Click
        Dim cm As New _classManager
        Dim NewID As Integer
        NewID = cm.getNextClass(oGlobal.ClID, ClassSort)
        If NewID = 0 Then
            MsgBox("End of Classes.", MsgBoxStyle.Information, "Next Class")
        Else
            SaveClass()
            oGlobal.ClID = NewID
            FormClose = True
            UpdateOK = False
            Me.Classes_Load(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Selecting all text on focus lets typing replace the whole value.
    ''' </summary>
    Private Sub ClType_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClType.GotFocus
        ClType.SelectAll()
    End Sub

    Private Sub ClLevel_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClLevel.GotFocus
        ClLevel.SelectAll()
    End Sub

    Private Sub ClStart_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClStart.LostFocus
        ' For 9:05 AM, "h:mmtt" gives "9:05AM", lowered to "9:05am"; periods are removed for
        ' cultures that write "a.m.", then it is padded and capped to 7 characters: " 9:05am".
        DB_Class._Class(0).ClStart = Microsoft.VisualBasic.Left(Format(ClStart.Value, "h:mmtt").ToLower.Replace(".", "").PadLeft(7), 7)
        ' Stop is recalculated as start plus the stored ClLength, so moving the start keeps the
        ' duration. A start of 9:05 AM with a length of 45 gives 9:50 AM, stored as " 9:50am".
        ClStop.Value = DateAdd(DateInterval.Minute, DB_Class._Class(0).ClLength, ClStart.Value)
        DB_Class._Class(0).ClStop = Microsoft.VisualBasic.Left(Format(ClStop.Value, "h:mmtt").ToLower.Replace(".", "").PadLeft(7), 7)
    End Sub

    Private Sub ClStop_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClStop.LostFocus
        DB_Class._Class(0).ClStop = Microsoft.VisualBasic.Left(Format(ClStop.Value, "h:mmtt").ToLower.Replace(".", "").PadLeft(7), 7)
        ' Editing the stop time recalculates the length in minutes instead, so a stop before the
        ' start gives a negative length.
        DB_Class._Class(0).ClLength = CShort(DateDiff(DateInterval.Minute, ClStart.Value, ClStop.Value))

    End Sub

    Private Sub ClMax_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ClMax.KeyPress
        ' Any key other than a digit or backspace is replaced with NullChar, which drops the
        ' keystroke.
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = vbBack) Then
            e.KeyChar = ControlChars.NullChar
        End If
    End Sub

    Private Sub ClMax_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClMax.TextChanged

    End Sub

    Private Sub ClTuition_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClTuition.GotFocus
        ClTuition.SelectAll()
    End Sub

    Private Sub ClTuition_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ClTuition.KeyPress
        ' A period is also allowed here so that decimals can be typed.
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = ControlChars.NullChar
        End If
    End Sub

    Private Sub ClTuition_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClTuition.LostFocus
        ' Text that is not numeric, such as two periods, becomes "0" before it is formatted.
        ' FormatNumber then fixes two decimals, so "12.5" becomes "12.50".
        If Not IsNumeric(ClTuition.Text) Then
            ClTuition.Text = "0"
        End If
        ClTuition.Text = FormatNumber(ClTuition.Text, 2)

    End Sub

    Private Sub ClDescription_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClDescription.GotFocus
        ClDescription.SelectAll()
    End Sub

End Class
