' Maintains the class form's measurement, costume, enrollment, mail-code, song-length, recital and
' attendance grids and controls. Grid events read values from the clicked or initialized row and
' pass them to the _classManager, _costumeManager, _studentManager and _accountManager helpers.
' After changes, the relevant table adapter is refilled for the current class. The current class
' comes from oGlobal.ClID, which every filter, roster, costume and attendance call here relies on.
' The four song title boxes each enable a paired length box; that box filters keystrokes and
' rewrites its text through ClLength when it loses focus.
Imports System.ComponentModel
Imports Infragistics.Win.UltraWinGrid
Partial Public Class Classes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Acts only for the "Update" button column. StuID and the five measurements are read from the
    ''' same row and passed to updateStuMeasurements. CInt and CSng raise an exception on a DBNull
    ''' or non-numeric cell, so a blank measurement stops the handler before any call is made.
    ''' </summary>
    Private Sub MeasurementGrid_ClickCellButton(sender As Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles MeasurementGrid.ClickCellButton
        If e.Cell.Column.Key = "Update" Then
            Dim oClass As New _classManager
            Dim StuID As Integer
            Dim Bust As Single
            Dim Hips As Single
            Dim Waist As Single
            Dim Inseam As Single
            Dim Girth As Single
            StuID = CInt(e.Cell.Row.Cells("StuID").Value)
            Bust = CSng(e.Cell.Row.Cells("Bust").Value)
            Hips = CSng(e.Cell.Row.Cells("Hips").Value)
            Waist = CSng(e.Cell.Row.Cells("Waist").Value)
            Inseam = CSng(e.Cell.Row.Cells("Inseam").Value)
            Girth = CSng(e.Cell.Row.Cells("Girth").Value)
            oClass.updateStuMeasurements(StuID, Bust, Hips, Waist, Inseam, Girth)
        End If
    End Sub

    Private Sub MeasurementGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles MeasurementGrid.InitializeLayout
        ' Active rows take the system caption colors; each grid in this form repeats this setup in
        ' its InitializeLayout handler.
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

    Private Sub MeasurementGrid_InitializeRow(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles MeasurementGrid.InitializeRow
        ' Summary and group rows are skipped. SStatus is a display column derived from Status: 0
        ' shows "Active" and any other value shows "Inactive".
        If e.Row.IsDataRow Then
            If e.Row.Cells("Status").Value = 0 Then
                e.Row.Cells("SStatus").Value = "Active"
                ' Setting both Appearance and ActiveAppearance keeps the status color when the row
                ' becomes the active row, which otherwise uses the caption colors set in
                ' InitializeLayout.
                e.Row.Cells("SStatus").Appearance.ForeColor = oGlobal.ColorActive
                e.Row.Cells("SStatus").ActiveAppearance.ForeColor = oGlobal.ColorActive
            Else
                e.Row.Cells("SStatus").Value = "Inactive"
                e.Row.Cells("SStatus").Appearance.ForeColor = oGlobal.ColorInactive
                e.Row.Cells("SStatus").ActiveAppearance.ForeColor = oGlobal.ColorInactive
            End If
        End If
    End Sub

    Private Sub ClCostumeGrid_ClickCellButton(sender As Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles ClCostumeGrid.ClickCellButton
        ' The prompt shows AssignedTo, which ClCostumeGrid_InitializeRow filled in. Answering No
        ' leaves everything unchanged.
        If e.Cell.Column.Key = "Remove" Then
            Dim oCostume As New _costumeManager
            If MsgBox("Remove Costume '" & e.Cell.Row.Cells("CostumeName").Value & "'" & Chr(13) & _
                      "from " & e.Cell.Row.Cells("AssignedTo").Value & "?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Remove Costume") = MsgBoxResult.Yes Then
                ' The costume, class, student and VID together identify the assignment, so a
                ' whole-class costume is passed with StuID 0.
                oCostume.removeCostumeFromClass(e.Cell.Row.Cells("CostID").Value, oGlobal.ClID, e.Cell.Row.Cells("StuID").Value, _
                                  e.Cell.Row.Cells("VID").Value)
                ' Refilling the bound ClCostume table for the current class makes the grid reflect
                ' the removal.
                Me.ClCostumeTableAdapter.Fill(Me.DB_Class.ClCostume, oGlobal.ClID)
            End If
        End If
    End Sub

    Private Sub ClCostumeGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ClCostumeGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

    Private Sub ClCostumeGrid_InitializeRow(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles ClCostumeGrid.InitializeRow
        If e.Row.IsDataRow Then
            ' StuID 0 marks a costume assigned to the whole class. The enrollment handler uses the
            ' same marker when it copies class-wide costumes to a new student. Any other ID is
            ' resolved to a name with getStuName, one lookup per row each time it initializes.
            If e.Row.Cells("StuID").Value = 0 Then
                e.Row.Cells("AssignedTo").Value = "Entire Class"
            Else
                Dim oStudent As New _studentManager
                e.Row.Cells("AssignedTo").Value = oStudent.getStuName(e.Row.Cells("StuID").Value)
            End If
        End If
    End Sub

    Private Sub btnAddCostume_Click(sender As Object, e As EventArgs) Handles btnAddCostume.Click
        ' Copies the class header into the CostumeAssign dialog's display fields. ClStop goes into
        ' ClEnd and ClTch into ClTeacher.
        With CostumeAssign
            .ClType.Text = Me.ClType.Text
            .ClLevel.Text = Me.ClLevel.Text
            .ClRoom.Text = Me.ClRoom.Text
            .ClDay.Text = Me.ClDay.Text
            .ClStart.Text = Me.ClStart.Text
            .ClEnd.Text = Me.ClStop.Text
            .ClTeacher.Text = Me.ClTch.Text
        End With
        ' ClID must be set before ShowDialog so the dialog works against the current class.
        CostumeAssign.ClID = oGlobal.ClID
        CostumeAssign.ShowDialog()
        ' Disposing the default instance means the next use creates a fresh form. The refill then
        ' shows any costumes the dialog added.
        CostumeAssign.Dispose()
        Me.ClCostumeTableAdapter.Fill(Me.DB_Class.ClCostume, oGlobal.ClID)
    End Sub

    Private Sub btnUpdateSizes_Click(sender As Object, e As EventArgs) Handles btnUpdateSizes.Click
        Dim oCostume As New _costumeManager
        Dim StuID As Integer = 0
        Dim CostID As Integer = 0
        ' Every costume row is passed to addCostumeToClass with its own CostID and StuID, in grid
        ' order; a whole-class row is sent with StuID 0. For example, three rows give three calls.
        For i As Integer = 0 To ClCostumeGrid.Rows.Count - 1
            ' Each row is made active in turn, and DoEvents lets the grid repaint between calls so
            ' progress is visible.
            ClCostumeGrid.ActiveRow = ClCostumeGrid.Rows(i)
            CostID = ClCostumeGrid.ActiveRow.Cells("CostID").Value
            StuID = ClCostumeGrid.ActiveRow.Cells("StuID").Value
            oCostume.addCostumeToClass(oGlobal.ClID, CostID, StuID)
            Application.DoEvents()
        Next i
        ' Afterwards the first row is reactivated when one exists. The confirmation message
        ' appears even when the grid is empty.
        If ClCostumeGrid.Rows.Count > 0 Then
            ClCostumeGrid.ActiveRow = ClCostumeGrid.Rows(0)
        End If
        MsgBox("Costume sizes for class: " & Me.ClType.Text & vbCr & "have been updated.", MsgBoxStyle.Information, _
               "Update Costume Sizes")
    End Sub

    Private Sub btnEnroll_Click(sender As Object, e As EventArgs) Handles btnEnroll.Click
        ' The button's text doubles as the toggle state: "Enroll Students" opens the student
        ' picker, and any other text closes it.
        If btnEnroll.Text = "Enroll Students" Then
            Me.StudentGrid.Visible = True
            Me.optActive.Visible = True
            Me.optInactive.Visible = True
            Me.optActive.Checked = True
            ' The handler is called directly because setting Checked raises CheckedChanged only
            ' when the value actually changes. The direct call ensures the active list loads on
            ' every open.
            optActive_CheckedChanged(sender, e)
            btnEnroll.Text = "Close List"
            ' The email, drop and inactivate buttons are hidden while the picker is open. The else
            ' branch and btnGroupDone_Click restore them.
            Me.btnEMailAccounts.Visible = False
            Me.btnEMailStudents.Visible = False
            Me.btnDropAll.Visible = False
            Me.btnInactivateAll.Visible = False
        Else
            Me.StudentGrid.Visible = False
            Me.optActive.Visible = False
            Me.optInactive.Visible = False
            ' Clearing optActive on close means the next open changes Checked again.
            Me.optActive.Checked = False
            btnEnroll.Text = "Enroll Students"
            Me.btnEMailAccounts.Visible = True
            Me.btnEMailStudents.Visible = True
            Me.btnDropAll.Visible = True
            Me.btnInactivateAll.Visible = True
        End If
    End Sub

    Private Sub optActive_CheckedChanged(sender As Object, e As EventArgs) Handles optActive.CheckedChanged
        ' The second argument selects which student list loads: 0 here and 1 in
        ' optInactive_CheckedChanged.
        Me.StudentTableAdapter.Fill(Me.DB_Class.Student, 0)
    End Sub

    Private Sub optInactive_CheckedChanged(sender As Object, e As EventArgs) Handles optInactive.CheckedChanged
        Me.StudentTableAdapter.Fill(Me.DB_Class.Student, 1)
    End Sub

    Private Sub StudentGrid_ClickCellButton(sender As Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles StudentGrid.ClickCellButton
        ' Enrollment runs in order: duplicate check, schedule conflict, capacity and waitlist,
        ' waitlist removal, tuition, roster entry, history and tuition updates, then class-wide
        ' costumes. Any earlier Exit Sub leaves the student unenrolled.
        If e.Cell.Column.Key = "Enroll" Then
            Dim oAccount As New _accountManager
            Dim oStudent As New _studentManager
            Dim oClass As New _classManager
            Dim oClassRec As New ClassRec
            Dim oClRoster As ClRoster
            Dim l_Tuition As Decimal
            Dim StuID As Integer
            Dim AcctID As Integer
            Dim l_Discount As Boolean
            Dim l_DType As Boolean
            Dim l_DAmount As Single
            Dim l_TuitionSel As Integer
            Dim l_StuClConflict As String
            StuID = CInt(e.Cell.Row.Cells("StuID").Value)
            AcctID = CInt(e.Cell.Row.Cells("AcctID").Value)
            If oStudent.chkStuInClass(StuID, oGlobal.ClID) = True Then
                MsgBox(e.Cell.Row.Cells("StuName").Value & Chr(13) & "is already enrolled in this class", MsgBoxStyle.Information, "Enroll Student")
                Exit Sub
            End If
            ' oClassRec is filled in place and reused below for the conflict prompt, the capacity
            ' test, the roster length and the history entry.
            oClass.getClassFromID(oGlobal.ClID, oClassRec)
            l_StuClConflict = oStudent.chkStuClConflict(oClassRec, StuID)
            ' chkStuClConflict returns "F" when nothing clashes. Any other string is shown as the
            ' conflict description, and answering No cancels.
            If l_StuClConflict <> "F" Then
                If MsgBox(oClassRec.ClType & " level: " & oClassRec.ClLevel _
                          & " on " & oClassRec.ClDay & " at " & oClassRec.ClStart & Chr(13) _
                          & "conflicts with:" & Chr(13) _
                          & l_StuClConflict & Chr(13) _
                          & "Do you want to enroll anyway?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, _
                          "Enroll Conflict") = MsgBoxResult.No Then
                    Exit Sub
                End If
            End If
            ' A class counts as full when ClCur reaches ClMax; for example, ClMax 12 with ClCur 12
            ' triggers the prompt. Yes enrolls above the maximum. No offers the waitlist instead,
            ' and enrollment stops either way.
            If oClassRec.ClCur >= oClassRec.ClMax Then
                If MsgBox(oClassRec.ClType & " level: " & oClassRec.ClLevel _
                          & " on " & oClassRec.ClDay & " at " & oClassRec.ClStart & Chr(13) _
                          & "currently has " & CStr(oClassRec.ClCur) & " students enrolled and " & CStr(oClassRec.ClWait) & " students on the class waitlist." & Chr(13) _
                          & "Do you want to enroll anyway?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, _
                          "Class is full.") = MsgBoxResult.No Then
                    If MsgBox("Do you want to add this student to the Wait List?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Add to Wait List") = MsgBoxResult.Yes Then
                        Dim l_StuName As String
                        Dim l_AcctName As String
                        Dim l_Phone As String
                        ' Names are cut to their first 30 characters with Mid; the phone is stored
                        ' whole.
                        l_StuName = Mid(e.Cell.Row.Cells("StuName").Value, 1, 30)
                        l_AcctName = Mid(e.Cell.Row.Cells("AcctName").Value, 1, 30)
                        l_Phone = e.Cell.Row.Cells("Phone").Value
                        ' The waitlist entry is stamped with Now and the reason "Class Full", then
                        ' setClWaitCount is called for the class.
                        oClass.addClWaitList(oGlobal.SchID, StuID, AcctID, oGlobal.ClID, Now, l_StuName, l_AcctName, l_Phone, "Class Full")
                        oClass.setClWaitCount(oGlobal.ClID)
                    End If
                    Exit Sub
                End If
            End If
            ' Reaching this point means the student is being enrolled, so delStufromWaitList is
            ' called whether or not they were on the list.
            oStudent.delStufromWaitList(StuID, oGlobal.ClID)

            ' The discount flag comes from the student row, while the discount type and amount are
            ' school-wide. All three are passed with TuitionSel to CalcTuition and also stored on
            ' the roster entry.
            l_Discount = e.Cell.Row.Cells("Discount").Value
            l_DType = oGlobal.School.DiscType
            l_DAmount = oGlobal.School.DiscAmount
            l_TuitionSel = e.Cell.Row.Cells("TuitionSel").Value
            l_Tuition = oClass.CalcTuition(oGlobal.SchID, AcctID, StuID, oGlobal.ClID, l_TuitionSel, l_Discount, l_DType, l_DAmount)
            oClRoster = New ClRoster
            With oClRoster
                .Tuition = l_Tuition
                .SchID = oGlobal.SchID
                .ClID = oGlobal.ClID
                .StuID = StuID
                .AcctID = AcctID
                ' ClRID 0 is used for the new roster entry. Length comes from the class record,
                ' and new entries start with Recital True and Edit False.
                .ClRID = 0
                .Length = oClassRec.ClLength
                .Edit = False
                .Recital = True
                .Discount = l_Discount
                .DType = l_DType
                .DAmount = l_DAmount
            End With
            oClass.addClRoster(oClRoster)
            ' LoadClRoster refreshes the roster right after the insert. GroupGrid_ClickCellButton
            ' walks ClRosterGrid rows, so the new student is then included in mail-code additions.
            LoadClRoster()
            ' History, the student's tuition time and the account tuition are updated only after
            ' the roster entry is added.
            oStudent.addStuHistory(StuID, AcctID, oClassRec)
            oStudent.setStuTuitionTime(StuID, l_TuitionSel)
            oAccount.setAcctTimeTuition(AcctID)

            ' Add Empty Costumes if any exist
            Dim oCostume As New _costumeManager
            Dim SQL As String
            Dim ds As OleDb.OleDbDataReader
            Dim EmptyCostID As Integer
            ' Rows with StuID=0 are the class-wide costumes shown as "Entire Class". Each one is
            ' passed to addCostumeToClass for the new student; the ClID comes from an Integer, so
            ' CStr adds only digits to the SQL.
            SQL = "SELECT CostID FROM ClCostume WHERE ClID=" & CStr(oGlobal.ClID) & " and StuID=0"
            ds = ExecQueryReturnDR3(SQL)
            If ds.HasRows Then
                Do While ds.Read
                    EmptyCostID = ds.Item("CostID")
                    oCostume.addCostumeToClass(oGlobal.ClID, EmptyCostID, StuID)
                Loop
            End If
            ' The reader is closed after the loop, including when it returned no rows.
            ds.Close()

        End If
    End Sub


    Private Sub StudentGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles StudentGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

    Private Sub btnGroupDone_Click(sender As Object, e As EventArgs) Handles btnGroupDone.Click
        ' Restores the button set that the enrollment picker hides. It also resets btnEnroll's
        ' text so the next click opens the picker.
        Me.btnGroupDone.Visible = False
        Me.GroupGrid.Visible = False
        Me.btnEnroll.Text = "Enroll Students"
        Me.btnEnroll.Visible = True
        Me.btnEMailAccounts.Visible = True
        Me.btnEMailStudents.Visible = True
        Me.btnDropAll.Visible = True
        Me.btnInactivateAll.Visible = True
    End Sub

    Private Sub GroupGrid_ClickCellButton(sender As Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles GroupGrid.ClickCellButton
        ' Acts only for the "Add" column. After confirmation, every roster row whose Status is 0
        ' gets the MailCode through addStuMailCode; rows with any other Status are skipped.
        If e.Cell.Column.Key = "Add" Then
            Dim oStudent As New _studentManager
            Dim AcctID As Integer
            Dim StuID As Integer
            Dim CodeText As String
            CodeText = e.Cell.Row.Cells("MailCode").Value
            If MsgBox("Add Mail Code: " & CodeText _
                      & " - " & e.Cell.Row.Cells("Description").Value & Chr(13) _
                      & "to active students in this class?", MsgBoxStyle.Question _
                      + MsgBoxStyle.YesNo, "Add Mail Code") = MsgBoxResult.Yes Then
                For Each Row As UltraGridRow In Me.ClRosterGrid.Rows
                    If Row.Cells("Status").Value = 0 Then
                        AcctID = Row.Cells("AcctID").Value
                        StuID = Row.Cells("StuID").Value
                        oStudent.addStuMailCode(oGlobal.SchID, AcctID, StuID, CodeText)
                    End If
                Next
            End If
        End If
    End Sub

    Private Sub GroupGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles GroupGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

    ''' <summary>
    ''' Normalizes typed song lengths to "mm:ss". Blank text gives "". Text with no colon is
    ''' minutes: "5" gives "05:00". A leading colon is seconds: ":45" gives "00:45". Otherwise the
    ''' text splits at the first colon: "3:75" gives 3 minutes plus 75 seconds, shown as "04:15". A
    ''' non-numeric seconds part, as in "5:" or "1:2:3", counts as 0 seconds. A non-numeric minutes
    ''' part makes CInt raise an exception.
    ''' </summary>
    Private Function ClLength(ByVal SLen As String) As String
        Dim i As Integer
        Dim Minutes As Integer = 0
        Dim Seconds As Integer = 0
        Dim LenTime As Date
        If SLen.Trim.Length = 0 Then ' Length is optional
            ClLength = ""
            Exit Function
        End If
        i = InStr(SLen, ":")
        If i = 0 Then ' in minutes without seconds
            Minutes = CInt(SLen)
            Seconds = 0
        ElseIf i = 1 Then ' in seconds without minutes
            Minutes = 0
            If IsNumeric(Mid(SLen, 2)) Then
                Seconds = CInt(Mid(SLen, 2))
            Else
                Seconds = 0
            End If
        Else
            Minutes = CInt(Mid(SLen, 1, (i - 1)))
            If IsNumeric(Mid(SLen, (i + 1))) Then
                Seconds = CInt(Mid(SLen, (i + 1)))
            Else
                Seconds = 0
            End If
        End If
        ' Building on today's midnight lets DateAdd carry seconds into minutes and minutes into
        ' hours. Format "mm:ss" then shows only the minute-of-hour and seconds, so "75" minutes
        ' becomes "15:00".
        LenTime = DateAdd(DateInterval.Minute, Minutes, Now.Date)
        LenTime = DateAdd(DateInterval.Second, Seconds, LenTime)
        ClLength = Format(LenTime, "mm:ss")
    End Function

    Private Sub ClSong1_GotFocus(sender As Object, e As EventArgs) Handles ClSong1.GotFocus
        ' Selecting all the text on focus lets typing replace the whole title.
        Me.ClSong1.SelectAll()
    End Sub

    Private Sub ClSong1_LostFocus(sender As Object, e As EventArgs) Handles ClSong1.LostFocus
        ' Leaving a titled song with a blank length fills "00:00". Clearing the title also clears
        ' its length, so a length never stands without a title.
        If ClSong1.TextLength > 0 Then
            If ClSLen1.TextLength = 0 Then
                ClSLen1.Text = "00:00"
            End If
        Else
            ClSLen1.Text = ""
        End If
    End Sub

    Private Sub ClSong1_TextChanged(sender As Object, e As EventArgs) Handles ClSong1.TextChanged
        ' The length box can be edited only while its song has a title.
        If ClSong1.TextLength > 0 Then
            ClSLen1.Enabled = True
        Else
            ClSLen1.Enabled = False
        End If
    End Sub

    Private Sub ClSLen1_Enter(sender As Object, e As EventArgs) Handles ClSLen1.Enter
        Me.ClSLen1.SelectAll()
    End Sub

    Private Sub ClSLen1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ClSLen1.KeyPress
        ' Lets only digits, the colon and backspace (Chr(8)) through. Any other key is replaced by
        ' Chr(0), which the text box does not insert.
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = ":" Or e.KeyChar = Chr(8)) Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub ClSLen1_LostFocus(sender As Object, e As EventArgs) Handles ClSLen1.LostFocus
        ' Leaving the box rewrites whatever was typed through ClLength, so the stored text is
        ' "mm:ss" or blank.
        ClSLen1.Text = ClLength(ClSLen1.Text)
    End Sub

    Private Sub ClSLen1_TextChanged(sender As Object, e As EventArgs) Handles ClSLen1.TextChanged
    End Sub

    Private Sub ClSong2_GotFocus(sender As Object, e As EventArgs) Handles ClSong2.GotFocus
        ' Song slot 2 follows the same title and length rules as slot 1, using its own pair of
        ' boxes.
        Me.ClSong2.SelectAll()
    End Sub

    Private Sub ClSong2_LostFocus(sender As Object, e As EventArgs) Handles ClSong2.LostFocus
        ' Fills the default length or clears it to match the title, as for slot 1.
        If ClSong2.TextLength > 0 Then
            If ClSLen2.TextLength = 0 Then
                ClSLen2.Text = "00:00"
            End If
        Else
            ClSLen2.Text = ""
        End If
    End Sub

    Private Sub ClSong2_TextChanged(sender As Object, e As EventArgs) Handles ClSong2.TextChanged
        If ClSong2.TextLength > 0 Then
            ClSLen2.Enabled = True
        Else
            ClSLen2.Enabled = False
        End If
    End Sub

    Private Sub ClSLen2_Enter(sender As Object, e As EventArgs) Handles ClSLen2.Enter
        Me.ClSLen2.SelectAll()
    End Sub

    Private Sub ClSLen2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ClSLen2.KeyPress
        ' Same key filter as slot 1.
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = ":" Or e.KeyChar = Chr(8)) Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub ClSLen2_LostFocus(sender As Object, e As EventArgs) Handles ClSLen2.LostFocus
        ' Normalized through ClLength on leaving, as for slot 1.
        ClSLen2.Text = ClLength(ClSLen2.Text)
    End Sub

    Private Sub ClSLen2_TextChanged(sender As Object, e As EventArgs) Handles ClSLen2.TextChanged
    End Sub

    Private Sub ClSong3_GotFocus(sender As Object, e As EventArgs) Handles ClSong3.GotFocus
        ' Song slot 3 repeats the slot 1 handlers with ClSong3 and ClSLen3.
        Me.ClSong3.SelectAll()
    End Sub

    Private Sub ClSong3_LostFocus(sender As Object, e As EventArgs) Handles ClSong3.LostFocus
        If ClSong3.TextLength > 0 Then
            If ClSLen3.TextLength = 0 Then
                ClSLen3.Text = "00:00"
            End If
        Else
            ClSLen3.Text = ""
        End If
    End Sub

    Private Sub ClSong3_TextChanged(sender As Object, e As EventArgs) Handles ClSong3.TextChanged
        If ClSong3.TextLength > 0 Then
            ClSLen3.Enabled = True
        Else
            ClSLen3.Enabled = False
        End If
    End Sub

    Private Sub ClSLen3_Enter(sender As Object, e As EventArgs) Handles ClSLen3.Enter
        Me.ClSLen3.SelectAll()
    End Sub

    Private Sub ClSLen3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ClSLen3.KeyPress
        ' Same key filter as slot 1.
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = ":" Or e.KeyChar = Chr(8)) Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub ClSLen3_LostFocus(sender As Object, e As EventArgs) Handles ClSLen3.LostFocus
        ' Normalized through ClLength on leaving.
        ClSLen3.Text = ClLength(ClSLen3.Text)
    End Sub

    Private Sub ClSLen3_TextChanged(sender As Object, e As EventArgs) Handles ClSLen3.TextChanged
    End Sub

    Private Sub ClSong4_GotFocus(sender As Object, e As EventArgs) Handles ClSong4.GotFocus
        ' Song slot 4 repeats the slot 1 handlers with ClSong4 and ClSLen4.
        Me.ClSong4.SelectAll()
    End Sub

    Private Sub ClSong4_LostFocus(sender As Object, e As EventArgs) Handles ClSong4.LostFocus
        If ClSong4.TextLength > 0 Then
            If ClSLen4.TextLength = 0 Then
                ClSLen4.Text = "00:00"
            End If
        Else
            ClSLen4.Text = ""
        End If
    End Sub

    Private Sub ClSong4_TextChanged(sender As Object, e As EventArgs) Handles ClSong4.TextChanged
        If ClSong4.TextLength > 0 Then
            ClSLen4.Enabled = True
        Else
            ClSLen4.Enabled = False
        End If
    End Sub

    Private Sub ClSLen4_Enter(sender As Object, e As EventArgs) Handles ClSLen4.Enter
        Me.ClSLen4.SelectAll()
    End Sub

    Private Sub ClSLen4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ClSLen4.KeyPress
        ' Same key filter as slot 1.
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = ":" Or e.KeyChar = Chr(8)) Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub ClSLen4_LostFocus(sender As Object, e As EventArgs) Handles ClSLen4.LostFocus
        ' Normalized through ClLength on leaving.
        ClSLen4.Text = ClLength(ClSLen4.Text)
    End Sub

    Private Sub ClSLen4_TextChanged(sender As Object, e As EventArgs) Handles ClSLen4.TextChanged
    End Sub

    Private Sub RecitalGrid_InitializeRow(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles RecitalGrid.InitializeRow
        If Not e.Row.IsDataRow Then Exit Sub
        ' A DBNull date and the date 1/1/1900 are both treated as having no date, and the cell is
        ' hidden. Only that cell is hidden, not the column.
        If IsDBNull(e.Row.Cells("RecitalDate").Value) Then
            e.Row.Cells("RecitalDate").Hidden = True
        ElseIf e.Row.Cells("RecitalDate").Value = #1/1/1900# Then
            e.Row.Cells("RecitalDate").Hidden = True
        End If
        ' A SongNo above 0 replaces the row's SongTitle with the current text of the matching song
        ' box. A SongNo of 0 keeps the stored title.
        If e.Row.Cells("SongNo").Value > 0 Then
            e.Row.Cells("SongTitle").Value = GetSongTitle(e.Row.Cells("SongNo").Value)
        End If
        If IsDBNull(e.Row.Cells("Picture").Value) Then
            e.Row.Cells("Picture").Hidden = True
        ElseIf e.Row.Cells("Picture").Value = #1/1/1900# Then
            e.Row.Cells("Picture").Hidden = True
        End If
        If IsDBNull(e.Row.Cells("Rehearsal").Value) Then
            e.Row.Cells("Rehearsal").Hidden = True
        ElseIf e.Row.Cells("Rehearsal").Value = #1/1/1900# Then
            e.Row.Cells("Rehearsal").Hidden = True
        End If
    End Sub

    Private Function GetSongTitle(ByVal SongNo As Integer) As String
        Dim SongTitle As String = ""
        ' Numbers 1 to 4 map to the four song boxes, and any other number returns "". The title is
        ' read from the box's current text, so unsaved edits show up in the recital grid.
        Select Case SongNo
            Case 1
                SongTitle = Me.ClSong1.Text
            Case 2
                SongTitle = Me.ClSong2.Text
            Case 3
                SongTitle = Me.ClSong3.Text
            Case 4
                SongTitle = Me.ClSong4.Text
        End Select
        GetSongTitle = SongTitle
    End Function

    Private Sub btnInsertDate_Click(sender As Object, e As EventArgs) Handles btnInsertDate.Click
        ' Prepends today's short date, "- " and a line break to the notes, keeping the older text
        ' below.
        Me.Notes.Text = Now.Date.ToShortDateString & "- " & vbCrLf & Me.Notes.Text
        ' InStr is 1-based while SelectionStart is 0-based. For an 8-character date, "- " is found
        ' at 9, so the caret goes to index 10, just after "- " on the new first line. The first
        ' match is the new prefix because it starts the text.
        Me.Notes.SelectionStart = InStr(Me.Notes.Text, "- ") + 1
        Me.Notes.SelectionLength = 0
        Me.Notes.Focus()
    End Sub

    Private Sub AttendGrid_AfterRowActivate(sender As Object, e As EventArgs) Handles AttendGrid.AfterRowActivate
        Dim AttendDate As Date
        ' The attendance date is copied from the activated row into ADate. It is then parsed back
        ' from that text into a Date using the current culture, and used to fill ClAttend for the
        ' current class.
        Me.ADate.Text = Me.AttendGrid.ActiveRow.Cells("ADate").Value
        AttendDate = Me.ADate.Text
        Me.ClAttendTableAdapter.Fill(Me.DB_Class.ClAttend, oGlobal.ClID, AttendDate)
        StuAttendGrid.Visible = True
        ' The student attendance grid is shown, and its first row is activated when the date has
        ' any records.
        If Me.StuAttendGrid.Rows.Count > 0 Then
            Me.StuAttendGrid.ActiveRow = Me.StuAttendGrid.Rows(0)
        End If
    End Sub

End Class
