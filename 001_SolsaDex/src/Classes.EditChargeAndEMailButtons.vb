' Button handlers for a class record screen. They switch the detail fields into an edit mode,
' cancel by reloading the row, save with optional conflict checks, delete with a move to a
' neighbouring class, and open the charge, credit, staff and e-mail screens. Edit, cancel and save
' work as a set: edit unlocks the fields and locks navigation and the other actions, and cancel or
' a finished save reverses that same set. The teacher and four assistant combo boxes start with a
' "none" item, so combo index i maps to row i-1 of DB_Class.Teacher, and index 0 stores staff ID
' 0. Actions that need rights run ChkPassword first when their access flag is off, and they stop
' unless the dialog leaves AccessOK set.
Partial Public Class Classes
    Inherits System.Windows.Forms.Form

    Private Sub btnTeacher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTeacher.Click
        ' When the staff access flag is off, ModuleName is set and the password dialog runs; the
        ' handler quits if AccessOK comes back false.
        If Not AccF_Staff Then
            ModuleName = "Staff Screen"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If Not AccessOK Then Exit Sub
        End If
        ' StaffID gets the class's teacher ID (0 when no teacher is chosen), and SaveClass runs
        ' while this form's data is still loaded, before Staff is shown and this form closes.
        StaffID = Me.DB_Class._Class(0).ClTchID
        SaveClass()
        UpdateOK = False
        FormClose = False
        Staff.Show()
        Me.Close()
    End Sub

    Private Sub btnEditClass_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEditClass.Click
        ClType.Enabled = True
        ClLevel.Enabled = True
        ClLAge.Enabled = True
        ClUAge.Enabled = True
        ClRoom.Enabled = True
        ClDay.Enabled = True
        ClStart.Enabled = True
        ClStop.Enabled = True
        ClMax.Enabled = True
        ClTuition.Enabled = True
        ClKey.Enabled = True
        ClDescription.Enabled = True
        ClTch.Enabled = True
        ClAst1.Enabled = True
        ClAst2.Enabled = True
        ClAst3.Enabled = True
        ClAst4.Enabled = True
        ChkRecital.Enabled = True
        ' Edit swaps in Cancel and Save and disables delete, charge, credit, group, printing, the
        ' options tab and next/previous, so the record cannot change while edits are pending;
        ' cancel and a finished save re-enable the same set.
        btnEditClass.Visible = False
        btnEditCancel.Visible = True
        btnEditSave.Visible = True
        btnDeleteClass.Enabled = False
        btnChargeClass.Enabled = False
        btnCreditClass.Enabled = False
        btnAddGroup.Enabled = False
        btnPrintAttend.Enabled = False
        ClassOptionsTab.TabIndex = 0
        ClassOptionsTab.Enabled = False
        btnClNext.Enabled = False
        btnClPrev.Enabled = False
        ' The recital state at the start of the edit is kept, so save can tell a box ticked during
        ' this edit, which seeds a first song, from one that was already ticked.
        RecitalWasChecked = ChkRecital.Checked
        ClType.Focus()
    End Sub

    Private Sub btnEditCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditCancel.Click
        Dim ix As Integer

        ' With ClearBeforeFill on, refilling the class table for ClID replaces the edited row with
        ' the stored one and discards in-memory changes.
        ClassTableAdapter.ClearBeforeFill = True
        ClassTableAdapter.Fill(Me.DB_Class._Class, ClID)
        ' ClDayNo is 1-based while the day combo is 0-based, which reverses the +1 used when
        ' saving.
        ClDay.SelectedIndex = Me.DB_Class._Class(0).ClDayNo - 1
        ' Each loop scans the teacher list backwards for the stored staff ID. If none matches, the
        ' loop ends with ix = -1, so SelectedIndex becomes 0, the "none" item. Example: an ID
        ' found at row 2 gives combo index 3.
        For ix = Me.DB_Class.Teacher.Count - 1 To 0 Step -1
            If Me.DB_Class.Teacher(ix).StaffID = Me.DB_Class._Class(0).ClTchID Then Exit For
        Next
        ClTch.SelectedIndex = ix + 1
        For ix = Me.DB_Class.Teacher.Count - 1 To 0 Step -1
            If Me.DB_Class.Teacher(ix).StaffID = Me.DB_Class._Class(0).ClAst1 Then Exit For
        Next
        ClAst1.SelectedIndex = ix + 1
        For ix = Me.DB_Class.Teacher.Count - 1 To 0 Step -1
            If Me.DB_Class.Teacher(ix).StaffID = Me.DB_Class._Class(0).ClAst2 Then Exit For
        Next
        ClAst2.SelectedIndex = ix + 1
        For ix = Me.DB_Class.Teacher.Count - 1 To 0 Step -1
            If Me.DB_Class.Teacher(ix).StaffID = Me.DB_Class._Class(0).ClAst3 Then Exit For
        Next
        ClAst3.SelectedIndex = ix + 1
        For ix = Me.DB_Class.Teacher.Count - 1 To 0 Step -1
            If Me.DB_Class.Teacher(ix).StaffID = Me.DB_Class._Class(0).ClAst4 Then Exit For
        Next
        ClAst4.SelectedIndex = ix + 1
        ' Relock the fields and restore the buttons exactly as a finished save does.
        ClType.Enabled = False
        ClLevel.Enabled = False
        ClLAge.Enabled = False
        ClUAge.Enabled = False
        ClRoom.Enabled = False
        ClDay.Enabled = False
        ClStart.Enabled = False
        ClStop.Enabled = False
        ClMax.Enabled = False
        ClTuition.Enabled = False
        ClKey.Enabled = False
        ClDescription.Enabled = False
        ClTch.Enabled = False
        ClAst1.Enabled = False
        ClAst2.Enabled = False
        ClAst3.Enabled = False
        ClAst4.Enabled = False
        ChkRecital.Enabled = False
        btnDeleteClass.Enabled = True
        btnChargeClass.Enabled = True
        btnCreditClass.Enabled = True
        btnAddGroup.Enabled = True
        btnPrintAttend.Enabled = True
        ClassOptionsTab.Enabled = True
        btnClNext.Enabled = True
        btnClPrev.Enabled = True
        btnEditClass.Visible = True
        btnEditCancel.Visible = False
        btnEditSave.Visible = False
    End Sub

    Private Sub btnEditSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditSave.Click
        Dim aClass As New _classManager
        ' MsgAns starts as AbortRetryIgnore (2) Or YesNo (4) = 6, the same value as
        ' MsgBoxResult.Yes, so it means "go ahead" until a prompt returns No (7). With conflict
        ' checking off it stays 6 and the save proceeds.
        Dim MsgAns As MsgBoxStyle = MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.YesNo

        ' Conflict checks run only when the school option is on. Each later check runs only while
        ' every earlier answer was Yes, and the first No ends the handler before anything is
        ' written.
        If oGlobal.School.ClassConflictChk Then
            Dim ConflictMsg As String
            Dim aTeach As Integer
            'build class rec to check
            Dim aRec As ClassRec = New ClassRec

            With aRec
                .SchID = SchID
                .ClID = ClID
                .ClType = ClType.Text
                .ClLevel = ClLevel.Text
                .ClRoom = ClRoom.Text
                .ClDay = ClDay.Text
                ' ClTime holds 24-hour digits, e.g. 9:30 PM gives "2130".
                .ClTime = ClStart.Value.ToString("HHmm")
                ' Start and stop become lower-case 12-hour text with any dots removed, left-padded
                ' to 7 characters: 9:05 AM gives " 9:05am", and 10:30 PM gives "10:30pm"
                ' unchanged. Left(…, 7) caps the length.
                .ClStart = Microsoft.VisualBasic.Left(ClStart.Value.ToString("h:mmtt").ToLower.Replace(".", "").PadLeft(7), 7)
                .ClStop = Microsoft.VisualBasic.Left(ClStop.Value.ToString("h:mmtt").ToLower.Replace(".", "").PadLeft(7), 7)
                ' Length is in whole minutes, e.g. 4:00 to 4:45 gives 45; a stop time before the
                ' start gives a negative value.
                .ClLength = DateDiff(DateInterval.Minute, ClStart.Value, ClStop.Value)
                .ClInstructor = ClTch.Text
                .ClDayNo = ClDay.SelectedIndex + 1
                If ClTch.SelectedIndex > 0 Then
                    ' Index 0 is the "none" item, so the teacher row is SelectedIndex - 1, and no
                    ' selection stores 0.
                    .ClTchID = Me.DB_Class.Teacher(ClTch.SelectedIndex - 1).StaffID
                Else
                    .ClTchID = 0
                End If
            End With
            'check for teacher conflicts
            If ClAst1.SelectedIndex = ClTch.SelectedIndex Then ClAst1.SelectedIndex = 0
            ' Before the checks, assistants are de-duplicated on screen in a fixed order: any
            ' assistant equal to the teacher, then any later assistant equal to an earlier one, is
            ' reset to 0. Example: teacher and Ast1 both at index 3 leaves Ast1 at 0. These resets
            ' happen only when conflict checking is on.
            If ClAst2.SelectedIndex = ClTch.SelectedIndex Then ClAst2.SelectedIndex = 0
            If ClAst3.SelectedIndex = ClTch.SelectedIndex Then ClAst3.SelectedIndex = 0
            If ClAst4.SelectedIndex = ClTch.SelectedIndex Then ClAst4.SelectedIndex = 0
            If ClAst1.SelectedIndex = ClAst2.SelectedIndex Then ClAst2.SelectedIndex = 0
            If ClAst1.SelectedIndex = ClAst3.SelectedIndex Then ClAst3.SelectedIndex = 0
            If ClAst1.SelectedIndex = ClAst4.SelectedIndex Then ClAst4.SelectedIndex = 0
            If ClAst2.SelectedIndex = ClAst3.SelectedIndex Then ClAst3.SelectedIndex = 0
            If ClAst2.SelectedIndex = ClAst4.SelectedIndex Then ClAst4.SelectedIndex = 0
            If ClAst3.SelectedIndex = ClAst4.SelectedIndex Then ClAst4.SelectedIndex = 0
            ' Any result other than the exact string "OK" is treated as message text and shown
            ' after the teacher's name in the prompt.
            ConflictMsg = aClass.chkTeacherConflict(aRec)
            If ConflictMsg <> "OK" Then
                MsgAns = MsgBox(ClTch.Text & ConflictMsg & vbCr & "Save changes anyway?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Save Class Changes")
            End If
            'check for assistant 1 conflicts
            If MsgAns = (MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.YesNo) Then
                ' Assistant checks use the staff ID behind the combo and the name from
                ' getClassAssistant for the prompt. Slots left at "none" are skipped.
                If ClAst1.SelectedIndex > 0 Then
                    aTeach = Me.DB_Class.Teacher(ClAst1.SelectedIndex - 1).StaffID
                    ConflictMsg = aClass.chkAssistConflict(aRec, aTeach)
                    If ConflictMsg <> "OK" Then
                        MsgAns = MsgBox(aClass.getClassAssistant(aTeach) & ConflictMsg & vbCr & "Save changes anyway?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Save Class Changes")
                    End If
                End If
            End If
            'check for assistant 2 conflicts
            If MsgAns = (MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.YesNo) Then
                If ClAst2.SelectedIndex > 0 Then
                    aTeach = Me.DB_Class.Teacher(ClAst2.SelectedIndex - 1).StaffID
                    ConflictMsg = aClass.chkAssistConflict(aRec, aTeach)
                    If ConflictMsg <> "OK" Then
                        MsgAns = MsgBox(aClass.getClassAssistant(aTeach) & ConflictMsg & vbCr & "Save changes anyway?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Save Class Changes")
                    End If
                End If
            End If
            'check for assistant 3 conflicts
            If MsgAns = (MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.YesNo) Then
                If ClAst3.SelectedIndex > 0 Then
                    aTeach = Me.DB_Class.Teacher(ClAst3.SelectedIndex - 1).StaffID
                    ConflictMsg = aClass.chkAssistConflict(aRec, aTeach)
                    If ConflictMsg <> "OK" Then
                        MsgAns = MsgBox(aClass.getClassAssistant(aTeach) & ConflictMsg & vbCr & "Save changes anyway?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Save Class Changes")
                    End If
                End If
            End If
            'check for assistant 4 conflicts
            If MsgAns = (MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.YesNo) Then
                If ClAst4.SelectedIndex > 0 Then
                    aTeach = Me.DB_Class.Teacher(ClAst4.SelectedIndex - 1).StaffID
                    ConflictMsg = aClass.chkAssistConflict(aRec, aTeach)
                    If ConflictMsg <> "OK" Then
                        MsgAns = MsgBox(aClass.getClassAssistant(aTeach) & ConflictMsg & vbCr & "Save changes anyway?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Save Class Changes")
                    End If
                End If
            End If
            'check for class conflicts
            If MsgAns = (MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.YesNo) Then
                ' The class-level check runs last, and only after every staff prompt was answered
                ' Yes or never raised.
                ConflictMsg = aClass.chkClassConflict(aRec)
                If ConflictMsg <> "OK" Then
                    MsgAns = MsgBox(ConflictMsg & vbCr & "Save changes anyway?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Save Class Changes")
                End If
            End If
        End If
        ' Any No answer ends here and leaves edit mode active, so the user can change fields and
        ' save again or cancel.
        If MsgAns <> (MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.YesNo) Then Exit Sub
        '1 - get current staff IDs
        Dim aTeachID As Integer = Me.DB_Class._Class(0).ClTchID
        ' The old IDs must be read before the copy below overwrites the row, because step 4
        ' removes the staff-class links under these old IDs.
        Dim aAssist1ID As Integer = Me.DB_Class._Class(0).ClAst1
        Dim aAssist2ID As Integer = Me.DB_Class._Class(0).ClAst2
        Dim aAssist3ID As Integer = Me.DB_Class._Class(0).ClAst3
        Dim aAssist4ID As Integer = Me.DB_Class._Class(0).ClAst4
        '2 - copy changes to db_students.class
        With Me.DB_Class._Class(0)
            .ClType = ClType.Text
            .ClLevel = ClLevel.Text
            .ClRoom = ClRoom.Text
            .ClLevel = .ClLevel
            .ClDay = ClDay.Text
            .ClTime = ClStart.Value.ToString("HHmm")
            .ClStart = Microsoft.VisualBasic.Left(ClStart.Value.ToString("h:mmtt").ToLower.Replace(".", "").PadLeft(7), 7)
            .ClStop = Microsoft.VisualBasic.Left(ClStop.Value.ToString("h:mmtt").ToLower.Replace(".", "").PadLeft(7), 7)
            .ClLength = DateDiff(DateInterval.Minute, ClStart.Value, ClStop.Value)
            .ClCur = CInt(ClCur.Text)
            .ClMax = CInt(ClMax.Text)
            .ClTuition = CDec(ClTuition.Text)
            .ClKey = ClKey.Text
            .ClInstructor = ClTch.Text
            .ClDayNo = ClDay.SelectedIndex + 1
            .ClLAge = ClLAge.Value
            .ClUAge = ClUAge.Value
            ' The same index-minus-one mapping is used for the teacher and each assistant; index 0
            ' stores 0.
            If ClTch.SelectedIndex > 0 Then
                .ClTchID = Me.DB_Class.Teacher(ClTch.SelectedIndex - 1).StaffID
            Else
                .ClTchID = 0
            End If
            If ClAst1.SelectedIndex > 0 Then
                .ClAst1 = Me.DB_Class.Teacher(ClAst1.SelectedIndex - 1).StaffID
            Else
                .ClAst1 = 0
            End If
            If ClAst2.SelectedIndex > 0 Then
                .ClAst2 = Me.DB_Class.Teacher(ClAst2.SelectedIndex - 1).StaffID
            Else
                .ClAst2 = 0
            End If
            If ClAst3.SelectedIndex > 0 Then
                .ClAst3 = Me.DB_Class.Teacher(ClAst3.SelectedIndex - 1).StaffID
            Else
                .ClAst3 = 0
            End If
            If ClAst4.SelectedIndex > 0 Then
                .ClAst4 = Me.DB_Class.Teacher(ClAst4.SelectedIndex - 1).StaffID
            Else
                .ClAst4 = 0
            End If
        End With
        '3 - update SQL database
        Dim aSaveClass As New _classManager
        ' The whole updated row is passed with ClID to persist it.
        aSaveClass.saveClass(ClID, Me.DB_Class._Class(0))
        '4 - update Staff Class table
        Dim aStaffClass As New _staffManager
        With Me.DB_Class._Class(0)
            ' All five old links are removed before the five new ones are added, so unchanged
            ' staff are deleted and re-added rather than compared. The teacher is added as "T" and
            ' assistants as "A", and slots holding 0 are passed through as well.
            aStaffClass.delStaffClass(SchID, ClID, aTeachID)
            aStaffClass.delStaffClass(SchID, ClID, aAssist1ID)
            aStaffClass.delStaffClass(SchID, ClID, aAssist2ID)
            aStaffClass.delStaffClass(SchID, ClID, aAssist3ID)
            aStaffClass.delStaffClass(SchID, ClID, aAssist4ID)
            aStaffClass.addStaffClass(SchID, ClID, .ClTchID, "T")
            aStaffClass.addStaffClass(SchID, ClID, .ClAst1, "A")
            aStaffClass.addStaffClass(SchID, ClID, .ClAst2, "A")
            aStaffClass.addStaffClass(SchID, ClID, .ClAst3, "A")
            aStaffClass.addStaffClass(SchID, ClID, .ClAst4, "A")
        End With
        ' An unticked recital box clears the four song and length boxes and removes the class from
        ' the recital. A box ticked during this edit seeds song 1 as "S1" with length "01:00". A
        ' box that stays ticked keeps its songs.
        If ChkRecital.Checked = False Then
            ClSong1.Text = ""
            ClSong2.Text = ""
            ClSong3.Text = ""
            ClSong4.Text = ""
            ClSLen1.Text = ""
            ClSLen2.Text = ""
            ClSLen3.Text = ""
            ClSLen4.Text = ""
            aClass.removeClassfromRecital(ClID)
        ElseIf RecitalWasChecked = False Then
            ClSong1.Text = "S1"
            ClSLen1.Text = "01:00"
        End If
        ' Leave edit mode the same way cancel does.
        ClType.Enabled = False
        ClLevel.Enabled = False
        ClLAge.Enabled = False
        ClUAge.Enabled = False
        ClRoom.Enabled = False
        ClDay.Enabled = False
        ClStart.Enabled = False
        ClStop.Enabled = False
        ClMax.Enabled = False
        ClTuition.Enabled = False
        ClKey.Enabled = False
        ClDescription.Enabled = False
        ClTch.Enabled = False
        ClAst1.Enabled = False
        ClAst2.Enabled = False
        ClAst3.Enabled = False
        ClAst4.Enabled = False
        ChkRecital.Enabled = False
        btnDeleteClass.Enabled = True
        btnChargeClass.Enabled = True
        btnCreditClass.Enabled = True
        btnAddGroup.Enabled = True
        btnPrintAttend.Enabled = True
        ClassOptionsTab.Enabled = True
        btnClNext.Enabled = True
        btnClPrev.Enabled = True
        btnEditClass.Visible = True
        btnEditCancel.Visible = False
        btnEditSave.Visible = False
    End Sub

    Private Sub btnDeleteClass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteClass.Click
        Dim nxtid As Integer
        If MsgBox("Delete Class:" & vbCr & ClType.Text & " Level: " & ClLevel.Text & " on " & ClDay.Text & " at " & ClStart.Text & " ?" & vbCr & vbCr & "Are you sure?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete Class") = MsgBoxResult.Yes Then
            Dim aClass As New _classManager
            ' The neighbour is looked up before deleting: the next class in ClassSort order, or
            ' else the previous one. A result of 0 from both means no neighbour is found.
            nxtid = aClass.getNextClass(ClID, ClassSort)
            If nxtid = 0 Then nxtid = aClass.getPrevClass(ClID, ClassSort)
            aClass.deleteClass(ClID)
            If nxtid > 0 Then
                ' With a neighbour, the form reloads on it by calling Classes_Load directly after
                ' setting the flags; otherwise the main-menu handler runs.
                ClID = nxtid
                FormClose = True
                UpdateOK = False
                Classes_Load(sender, e)
            Else
                btnMainMenu_Click(sender, e)
            End If
        End If
    End Sub

    Private Sub btnChargeClass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChargeClass.Click
        If Not AccF_ECharge Then
            ModuleName = "Enter Charge"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If Not AccessOK Then Exit Sub
        End If
        ' The class ID is set on the dialog's default instance before it opens, and the instance
        ' is disposed after the modal dialog returns, so the next use gets a fresh one.
        EnterCharge.ClID = ClID
        EnterCharge.ShowDialog()
        EnterCharge.Dispose()
    End Sub

    Private Sub btnCreditClass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreditClass.Click
        If Not AccF_EPayment Then
            ModuleName = "Enter Credit"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If Not AccessOK Then Exit Sub
        End If
        EnterCredit.ClID = ClID
        EnterCredit.ShowDialog()
        EnterCredit.Dispose()
    End Sub

    Private Sub btnAddGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddGroup.Click
        ' The roster tab switches to the group grid and hides the student grid and its roster
        ' buttons, with btnGroupDone shown in their place.
        ClassOptionsTab.SelectedTab = ClassOptionsTab.Tabs.Item("Roster")
        GroupGrid.Visible = True
        GroupGrid.BringToFront()
        btnGroupDone.Visible = True
        StudentGrid.Visible = False
        optActive.Visible = False
        optInactive.Visible = False
        btnEnroll.Visible = False
        btnEMailAccounts.Visible = False
        btnEMailStudents.Visible = False
        btnDropAll.Visible = False
        btnInactivateAll.Visible = False
    End Sub

    Private Sub btnEMailStudents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEMailStudents.Click
        If Not AccF_EMail Then
            ModuleName = "Send EMail"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If Not AccessOK Then Exit Sub
        End If
        Dim aClass As New _classManager
        ' This False argument, against True in the accounts handler, is the only difference
        ' between the two e-mail buttons.
        Dim Addr As String = aClass.getClassEMailAddr(ClID, False)
        Addr &= GetStaffEMailAddr()
        ' Entries are joined with EMailChr padded to two characters. When the list starts with
        ' that separator, for example when it begins with a staff entry, the first two characters
        ' are cut. With EMailChr ";", "; a@x" becomes "a@x".
        If Microsoft.VisualBasic.Left(Addr, 2) = oGlobal.School.EMailChr.PadRight(2) Then Addr = Mid(Addr, 3)
        EMailScrn.ToList.Text = Addr
        EMailScrn.ShowDialog()
        EMailScrn.Dispose()
    End Sub

    Private Sub btnEMailAccounts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEMailAccounts.Click
        If Not AccF_EMail Then
            ModuleName = "Send EMail"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If Not AccessOK Then Exit Sub
        End If
        Dim aClass As New _classManager
        ' True picks the accounts variant of the class address list; the rest matches the students
        ' handler.
        Dim Addr As String = aClass.getClassEMailAddr(ClID, True)
        Addr &= GetStaffEMailAddr()
        If Microsoft.VisualBasic.Left(Addr, 2) = oGlobal.School.EMailChr.PadRight(2) Then Addr = Mid(Addr, 3)
        EMailScrn.ToList.Text = Addr
        EMailScrn.ShowDialog()
        EMailScrn.Dispose()
    End Sub

    Private Function GetStaffEMailAddr() As String
        Dim aStaffEAddr As String
        ' Returns an empty string when the user declines. Otherwise the teacher and the four
        ' assistant IDs are looked up in that order, and each non-empty address is appended with a
        ' leading separator, so a non-empty result always begins with the separator.
        GetStaffEMailAddr = ""
        If MsgBox("Send EMail to teacher and assistants also?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Send EMail to Teacher") = MsgBoxResult.Yes Then
            ' The ID is concatenated into the SQL text. Slots holding 0 are queried too, and they
            ' add an address only when a non-empty value comes back.
            aStaffEAddr = ExecScalarStr("SELECT EMail FROM Staff WHERE StaffID=" & Me.DB_Class._Class(0).ClTchID)
            If IsNothing(aStaffEAddr) = False AndAlso aStaffEAddr.Length > 0 Then
                GetStaffEMailAddr &= oGlobal.School.EMailChr.PadRight(2) & aStaffEAddr
            End If
            aStaffEAddr = ExecScalarStr("SELECT EMail FROM Staff WHERE StaffID=" & Me.DB_Class._Class(0).ClAst1)
            If IsNothing(aStaffEAddr) = False AndAlso aStaffEAddr.Length > 0 Then
                GetStaffEMailAddr &= oGlobal.School.EMailChr.PadRight(2) & aStaffEAddr
            End If
            aStaffEAddr = ExecScalarStr("SELECT EMail FROM Staff WHERE StaffID=" & Me.DB_Class._Class(0).ClAst2)
            If IsNothing(aStaffEAddr) = False AndAlso aStaffEAddr.Length > 0 Then
                GetStaffEMailAddr &= oGlobal.School.EMailChr.PadRight(2) & aStaffEAddr
            End If
            aStaffEAddr = ExecScalarStr("SELECT EMail FROM Staff WHERE StaffID=" & Me.DB_Class._Class(0).ClAst3)
            If IsNothing(aStaffEAddr) = False AndAlso aStaffEAddr.Length > 0 Then
                GetStaffEMailAddr &= oGlobal.School.EMailChr.PadRight(2) & aStaffEAddr
            End If
            aStaffEAddr = ExecScalarStr("SELECT EMail FROM Staff WHERE StaffID=" & Me.DB_Class._Class(0).ClAst4)
            If IsNothing(aStaffEAddr) = False AndAlso aStaffEAddr.Length > 0 Then
                GetStaffEMailAddr &= oGlobal.School.EMailChr.PadRight(2) & aStaffEAddr
            End If
        End If
    End Function

End Class
