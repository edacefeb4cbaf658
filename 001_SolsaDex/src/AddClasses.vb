' Windows form for creating, editing and copying class records: a grid lists the school's classes
' and an entry panel holds the fields of one class. Clicking a grid row's Edit or Copy button
' loads that row into the panel and sets the form-level state (ClassID, OClassID, GridRow,
' ClassCopy and the Save button caption). The Save handler reads that state to choose between
' updating the row in place and inserting a new class. Save builds a ClassRec, runs teacher,
' assistant and class conflict checks through _classManager, and writes the class and its staff
' roster records through _staffManager. When a copy is saved it can also enroll the source class's
' students into the new class; afterwards the grid is reloaded and the panel reset by the Clear
' handler.
Imports Infragistics.Win.UltraWinGrid

Public Class AddClasses
    ''' <summary>
    ''' Set True only at the end of Load, so the ValueChanged raised when Load copies the main
    ''' menu's sort choice does not reload the grid a second time.
    ''' </summary>
    Private FormisLoaded As Boolean = False
    ''' <summary>
    ''' Index into DB_AddClasses.Classes of the row last loaded by Edit or Copy; the update path
    ''' writes back through this index. Clear resets it to 0.
    ''' </summary>
    Private GridRow As Integer = 0
    ''' <summary>
    ''' ID of the class being updated, or 0 for a new record; after an insert it takes the ID
    ''' returned by addClass, so the roster and enrollment writes that follow use the new class.
    ''' </summary>
    Private ClassID As Integer
    ''' <summary>
    ''' ID of the class whose Copy button was clicked last; its roster is the source when
    ''' enrollments are copied.
    ''' </summary>
    Private OClassID As Integer
    ''' <summary>
    ''' True only between a Copy click and the next Edit click or Clear, and gates the enrollment
    ''' copy in Save.
    ''' </summary>
    Private ClassCopy As Boolean = False
    ''' <summary>
    ''' Fills the Classes table with one of eight FillBy queries chosen by the sort option value 0
    ''' to 7; any other value falls back to FillBy2, the same query as value 2.
    ''' </summary>
    Private Sub LoadClassGrid()
        Select Case ClSortOpt.Value
            Case 0
                Me.ClassesTableAdapter.FillBy0(Me.DB_AddClasses.Classes)
            Case 1
                Me.ClassesTableAdapter.FillBy1(Me.DB_AddClasses.Classes)
            Case 2
                Me.ClassesTableAdapter.FillBy2(Me.DB_AddClasses.Classes)
            Case 3
                Me.ClassesTableAdapter.FillBy3(Me.DB_AddClasses.Classes)
            Case 4
                Me.ClassesTableAdapter.FillBy4(Me.DB_AddClasses.Classes)
            Case 5
                Me.ClassesTableAdapter.FillBy5(Me.DB_AddClasses.Classes)
            Case 6
                Me.ClassesTableAdapter.FillBy6(Me.DB_AddClasses.Classes)
            Case 7
                Me.ClassesTableAdapter.FillBy7(Me.DB_AddClasses.Classes)
            Case Else
                Me.ClassesTableAdapter.FillBy2(Me.DB_AddClasses.Classes)
        End Select


        ' The count is read from the grid after the fill, so it reflects the refreshed table.
        TotalClasses.Text = "Total: " & ClassGrid.Rows.Count.ToString
    End Sub
    ''' <summary>
    ''' Closing the form by any route, including btnMainMenu, brings the main menu back.
    ''' </summary>
    Private Sub AddClasses_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.Show()
    End Sub
    Private Sub AddClasses_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        MainMenu.Show()
    End Sub
    Private Sub AddClasses_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        ' Fonts are only shrunk; a scale of 1 or more leaves them as designed. With a scale of
        ' 0.8, a 10 point font becomes 8 point. Only controls directly on the form are visited,
        ' not controls nested inside containers.
        If oGlobal.FontScale < 1 Then
            For Each a In Me.Controls
                a.font = New Font(CStr(a.font.name), a.font.size * oGlobal.FontScale)
            Next
        End If

        ' Width and height are scaled by the same factor before centering, so the form centers at
        ' its final size; 0.9 turns 1000 by 700 into 900 by 630.
        If oGlobal.ScreenSize <> 1 Then
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If

        Me.CenterToParent()

        Me.Text = Application.ProductName & " -Add Classes V" & Application.ProductVersion

        Me.BackColor = oGlobal.BackColor

        ' All four table adapters get the global connection string before any Fill below runs.
        ClassesTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString

        ClRoomTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString

        TeacherTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString

        ClRosterTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString

        ' Setting this raises ClSortOpt's ValueChanged while FormisLoaded is still False, so the
        ' grid is filled once, by the explicit call that follows.
        ClSortOpt.CheckedIndex = MainMenu.ClSortOpt.Value

        LoadClassGrid()


        Me.ClRoomTableAdapter.Fill(Me.DB_AddClasses.ClRoom)

        Me.TeacherTableAdapter.Fill(Me.DB_AddClasses.Teacher, 1)

        ' These defaults match the ones restored by btnClear_Click. The start sits on 1 Jan 1900
        ' at noon and the stop adds the school class length, so a 45 minute length gives 12:45 pm.
        ClLevel.Text = "---"
        ClLAge.Value = 1
        ClUAge.Value = 21
        ClRoom.SelectedIndex = 0
        ClDay.SelectedIndex = 0
        ClStart.Value = #1/1/1900 12:00:00 PM#
        ClStop.Value = DateAdd(DateInterval.Minute, oGlobal.School.ClassLength, ClStart.Value)
        ClTuition.Value = oGlobal.School.ClassTuition
        ClMax.Value = oGlobal.School.ClassSizeMax
        ClKey.Text = ""
        ClDescription.Text = "-"

        'Load teachers into combo box
        ClTch.Items.Add("None")
        ClAst1.Items.Add("None")
        ClAst2.Items.Add("None")
        ClAst3.Items.Add("None")
        ClAst4.Items.Add("None")
        ' Each combo gets "None" at index 0 and then the teachers in Teacher table order, so combo
        ' index n maps to Teacher row n - 1. Save and the Edit handler both depend on that offset.
        For i = 0 To Me.DB_AddClasses.Teacher.Count - 1
            ClTch.Items.Add(Me.DB_AddClasses.Teacher(i).TchName)
            ClAst1.Items.Add(Me.DB_AddClasses.Teacher(i).TchName)
            ClAst2.Items.Add(Me.DB_AddClasses.Teacher(i).TchName)
            ClAst3.Items.Add(Me.DB_AddClasses.Teacher(i).TchName)
            ClAst4.Items.Add(Me.DB_AddClasses.Teacher(i).TchName)
        Next
        ClTch.SelectedIndex = 0
        ClAst1.SelectedIndex = 0
        ClAst2.SelectedIndex = 0
        ClAst3.SelectedIndex = 0
        ClAst4.SelectedIndex = 0

        FormisLoaded = True
    End Sub
    Private Sub ClType_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClType.GotFocus
        ClType.SelectAll()
    End Sub
    Private Sub ClType_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClType.LostFocus
        ' Save is enabled once a class type has been typed; emptying the field later does not
        ' disable it. Clear disables Save, and an Edit or Copy click enables it.
        If ClType.TextLength > 0 Then
            btnSave.Enabled = True
        End If
    End Sub
    Private Sub ClLevel_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClLevel.GotFocus
        ClLevel.SelectAll()
    End Sub
    ''' <summary>
    ''' Leaving the start picker recomputes the stop time from the school class length and
    ''' overwrites any stop time set by hand; a 4:30 pm start with a 60 minute length gives 5:30 pm.
    ''' </summary>
    Private Sub ClStart_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClStart.LostFocus
        ClStop.Value = DateAdd(DateInterval.Minute, oGlobal.School.ClassLength, ClStart.Value)
    End Sub
    Private Sub ClDescription_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClDescription.GotFocus
        ClDescription.SelectAll()
    End Sub
    ''' <summary>
    ''' Restores every entry field to the Load defaults and resets ClassID, GridRow and ClassCopy,
    ''' which returns the form to new-class mode with Save disabled. ClCur is set to "0" here but
    ''' not in Load.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ClType.Text = ""
        ClLevel.Text = "---"
        ClLAge.Value = 1
        ClUAge.Value = 21
        ClRoom.SelectedIndex = 0
        ClDay.SelectedIndex = 0
        ClStart.Value = #1/1/1900 12:00:00 PM#
        ClStop.Value = DateAdd(DateInterval.Minute, oGlobal.School.ClassLength, ClStart.Value)
        ClTuition.Value = oGlobal.School.ClassTuition
        ClCur.Text = "0"
        ClMax.Value = oGlobal.School.ClassSizeMax
        ClKey.Text = ""
        ClDescription.Text = "-"
        ClTch.SelectedIndex = 0
        ClAst1.SelectedIndex = 0
        ClAst2.SelectedIndex = 0
        ClAst3.SelectedIndex = 0
        ClAst4.SelectedIndex = 0
        ClassID = 0
        GridRow = 0
        ClassCopy = False
        btnSave.Text = "Save"
        btnSave.Enabled = False

    End Sub
    ''' <summary>
    ''' Builds a ClassRec from the panel and walks a chain of conflict checks. It then either
    ''' updates the grid row (caption "Update") or inserts a new class, and finally reloads the grid
    ''' and clears the form whatever the outcome.
    ''' </summary>
    Private Sub btnEditSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        Dim DataConnect As New _classManager
        Dim DataConnect2 As New _staffManager
        ' tResults starts at 6, since AbortRetryIgnore (2) Or YesNo (4) is 6, which is also the
        ' value of MsgBoxResult.Yes. Each later step compares against 6, so it runs only while no
        ' prompt has appeared or every prompt was answered Yes. A No answer (7) skips all
        ' remaining checks and the save.
        Dim tResults As MsgBoxStyle = MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.YesNo
        Dim cResults As String
        Dim aTchID As Integer
        Dim aClass As New ClassRec

        With aClass
            .SchID = oGlobal.SchID        'Always get school Id
            ' In update mode ClID carries the class being edited; 0 marks a new record.
            If btnSave.Text = "Update" Then
                .ClID = ClassID     ' get next record ID
            Else
                .ClID = 0           'new record set ID to 0
            End If
            .ClType = ClType.Text
            .ClLevel = ClLevel.Text
            .ClRoom = ClRoom.Text
            .ClDay = ClDay.Text
            ' ClTime holds the 24 hour time as four digits, so 2:30 pm gives "1430".
            .ClTime = ClStart.Value.ToString("HHmm")
            ' "h:mmtt" gives "2:30PM"; lowering it and removing dots, for cultures that write
            ' "p.m.", gives "2:30pm". PadLeft(7) turns that into " 2:30pm", so start and stop
            ' always hold exactly seven characters, right aligned, and "12:00pm" already fills all
            ' seven.
            .ClStart = Microsoft.VisualBasic.Left(ClStart.Value.ToString("h:mmtt").ToLower.Replace(".", "").PadLeft(7), 7)
            .ClStop = Microsoft.VisualBasic.Left(ClStop.Value.ToString("h:mmtt").ToLower.Replace(".", "").PadLeft(7), 7)
            ' Length in minutes, so 2:30 pm to 3:15 pm gives 45; a stop earlier than the start
            ' gives a negative value.
            .ClLength = DateDiff(DateInterval.Minute, ClStart.Value, ClStop.Value)
            .ClCur = 0
            .ClMax = ClMax.Value
            .ClWait = 0
            .ClInstructor = Microsoft.VisualBasic.Left(ClTch.Text, 35)
            .ClDescription = ClDescription.Text
            .ClTuition = ClTuition.Value
            .ClDayNo = ClDay.SelectedIndex + 1
            .ClLAge = Convert.ToInt32(ClLAge.Value)
            .ClUAge = Convert.ToInt32(ClUAge.Value)
            .ClKey = ClKey.Text
            .Recital = chkRecital.Checked
            ' Combo index 0 is "None", so a selection n above 0 maps to Teacher row n - 1, and
            ' "None" stores 0.
            If ClTch.SelectedIndex > 0 Then
                .ClTchID = Me.DB_AddClasses.Teacher(ClTch.SelectedIndex - 1).StaffID
            Else
                .ClTchID = 0
            End If

        End With


        ' An assistant equal to the lead teacher is reset to "None". This runs after aClass is
        ' filled but before any assistant ID is read, so only the deduplicated choices are checked
        ' and saved.
        If ClAst1.SelectedIndex = ClTch.SelectedIndex Then ClAst1.SelectedIndex = 0
        If ClAst2.SelectedIndex = ClTch.SelectedIndex Then ClAst2.SelectedIndex = 0
        If ClAst3.SelectedIndex = ClTch.SelectedIndex Then ClAst3.SelectedIndex = 0
        If ClAst4.SelectedIndex = ClTch.SelectedIndex Then ClAst4.SelectedIndex = 0

        ' Of two equal assistants, the earlier slot is kept and the later one is reset; Ast1 = 4
        ' and Ast3 = 4 leaves Ast1 and sets Ast3 to 0.
        If ClAst1.SelectedIndex = ClAst2.SelectedIndex Then ClAst2.SelectedIndex = 0
        If ClAst1.SelectedIndex = ClAst3.SelectedIndex Then ClAst3.SelectedIndex = 0
        If ClAst1.SelectedIndex = ClAst4.SelectedIndex Then ClAst4.SelectedIndex = 0
        If ClAst2.SelectedIndex = ClAst3.SelectedIndex Then ClAst3.SelectedIndex = 0
        If ClAst2.SelectedIndex = ClAst4.SelectedIndex Then ClAst4.SelectedIndex = 0
        If ClAst3.SelectedIndex = ClAst4.SelectedIndex Then ClAst4.SelectedIndex = 0

        ' Each check returns "OK" when clear; any other text describes the conflict and is shown
        ' in a Yes/No prompt whose answer replaces tResults.
        cResults = (DataConnect.chkTeacherConflict(aClass))
        If cResults <> "OK" Then
            tResults = MsgBox(ClTch.Text & cResults & vbCr & "Save class anyway?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Save Class")
        End If

        If tResults = (MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.YesNo) Then
            ' Assistant checks run in slot order 1 to 4, and any slot set to "None" is skipped.
            ' Each prompt starts with the name getClassAssistant returns for that staff ID.
            If ClAst1.SelectedIndex > 0 Then
                aTchID = Me.DB_AddClasses.Teacher(ClAst1.SelectedIndex - 1).StaffID
                cResults = (DataConnect.chkAssistConflict(aClass, aTchID))
                If cResults <> "OK" Then
                    tResults = MsgBox(DataConnect.getClassAssistant(aTchID) & cResults & vbCr & "Save class anyway?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Save Class")
                End If
            End If

        End If

        If tResults = (MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.YesNo) Then
            If ClAst2.SelectedIndex > 0 Then
                aTchID = Me.DB_AddClasses.Teacher(ClAst2.SelectedIndex - 1).StaffID
                cResults = (DataConnect.chkAssistConflict(aClass, aTchID))
                If cResults <> "OK" Then
                    tResults = MsgBox(DataConnect.getClassAssistant(aTchID) & cResults & vbCr & "Save class anyway?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Save Class")
                End If
            End If

        End If

        If tResults = (MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.YesNo) Then
            If ClAst3.SelectedIndex > 0 Then
                aTchID = Me.DB_AddClasses.Teacher(ClAst3.SelectedIndex - 1).StaffID
                cResults = (DataConnect.chkAssistConflict(aClass, aTchID))
                If cResults <> "OK" Then
                    tResults = MsgBox(DataConnect.getClassAssistant(aTchID) & cResults & vbCr & "Save class anyway?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Save Class")
                End If
            End If
        End If


        If tResults = (MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.YesNo) Then
            If ClAst4.SelectedIndex > 0 Then
                aTchID = Me.DB_AddClasses.Teacher(ClAst4.SelectedIndex - 1).StaffID
                cResults = (DataConnect.chkAssistConflict(aClass, aTchID))
                If cResults <> "OK" Then
                    tResults = MsgBox(DataConnect.getClassAssistant(aTchID) & cResults & vbCr & "Save class anyway?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Save Class")
                End If
            End If

        End If

        If tResults = (MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.YesNo) Then
            ' The whole-class check runs last, after the teacher and assistant checks have passed
            ' or been accepted.
            cResults = (DataConnect.chkClassConflict(aClass))
            If cResults <> "OK" Then
                tResults = MsgBox(cResults & vbCr & "Save class anyway?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Save Class")
            End If
        End If

        ' Reached only when no conflict was found or every prompt was answered Yes. The staff IDs
        ' are read again here after deduplication, with 0 standing for "None".
        If tResults = (MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.YesNo) Then
            Dim ATch As Integer = 0
            Dim BTch As Integer = 0
            Dim CTch As Integer = 0
            Dim DTch As Integer = 0
            Dim TCHID As Integer = 0
            If ClTch.SelectedIndex > 0 Then
                TCHID = Me.DB_AddClasses.Teacher(ClTch.SelectedIndex - 1).StaffID
            End If
            If ClAst1.SelectedIndex > 0 Then
                ATch = Me.DB_AddClasses.Teacher(ClAst1.SelectedIndex - 1).StaffID
            End If
            If ClAst2.SelectedIndex > 0 Then
                BTch = Me.DB_AddClasses.Teacher(ClAst2.SelectedIndex - 1).StaffID
            End If
            If ClAst3.SelectedIndex > 0 Then
                CTch = Me.DB_AddClasses.Teacher(ClAst3.SelectedIndex - 1).StaffID
            End If
            If ClAst4.SelectedIndex > 0 Then
                DTch = Me.DB_AddClasses.Teacher(ClAst4.SelectedIndex - 1).StaffID
            End If

            If btnSave.Text = "Update" Then
                ' GridRow indexes the Classes table as filled by the current sort and points to
                ' the row loaded by the last Edit click. Its fields are overwritten in place and
                ' then passed to saveClass1.
                Dim ClassRow As DB_AddClasses.ClassesRow = Me.DB_AddClasses.Classes(GridRow)
                With ClassRow
                    .ClType = ClType.Text
                    .ClLevel = ClLevel.Text
                    .ClLAge = Convert.ToInt16(ClLAge.Value)
                    .ClUAge = Convert.ToInt16(ClUAge.Value)
                    .ClRoom = ClRoom.Text
                    .ClDay = ClDay.Text
                    .ClTime = ClStart.Value.ToString("HHmm")
                    .ClStart = Microsoft.VisualBasic.Left(ClStart.Value.ToString("h:mmtt").ToLower.Replace(".", "").PadLeft(7), 7)
                    .ClStop = Microsoft.VisualBasic.Left(ClStop.Value.ToString("h:mmtt").ToLower.Replace(".", "").PadLeft(7), 7)
                    .ClMax = ClMax.Value
                    .ClTuition = ClTuition.Value
                    .ClKey = ClKey.Text
                    .ClLength = DateDiff(DateInterval.Minute, ClStart.Value, ClStop.Value)
                    .ClDescription = ClDescription.Text
                    .ClInstructor = Microsoft.VisualBasic.Left(ClTch.Text, 35)
                    .ClDayNo = ClDay.SelectedIndex + 1
                    .Recital = chkRecital.Checked

                    'Ok lets remove all teacher reords from roster file
                    DataConnect2.delStaffClass(oGlobal.SchID, ClassID, .ClTchID)
                    DataConnect2.delStaffClass(oGlobal.SchID, ClassID, .ClAst1)
                    DataConnect2.delStaffClass(oGlobal.SchID, ClassID, .ClAst2)
                    DataConnect2.delStaffClass(oGlobal.SchID, ClassID, .ClAst3)
                    DataConnect2.delStaffClass(oGlobal.SchID, ClassID, .ClAst4)

                    'Now add teachers and ass back
                    DataConnect2.addStaffClass(oGlobal.SchID, ClassID, TCHID, "T")
                    DataConnect2.addStaffClass(oGlobal.SchID, ClassID, ATch, "A")
                    DataConnect2.addStaffClass(oGlobal.SchID, ClassID, BTch, "A")
                    DataConnect2.addStaffClass(oGlobal.SchID, ClassID, CTch, "A")
                    DataConnect2.addStaffClass(oGlobal.SchID, ClassID, DTch, "A")


                    ' The new staff IDs go into the row only here, after the roster has been
                    ' rebuilt from the old values.
                    .ClTchID = TCHID
                    .ClAst1 = ATch
                    .ClAst2 = BTch
                    .ClAst3 = CTch
                    .ClAst4 = DTch
                End With

                DataConnect.saveClass1(ClassID, Me.DB_AddClasses.Classes(GridRow))
            Else
                ' A new class starts with empty requirements and notes. Song slot 1 keeps "S1"
                ' with length "01:00" only for recital classes, and the other song slots stay
                ' empty.
                aClass.ClRequirements = ""
                aClass.Notes = ""
                aClass.ClSong1 = "S1"
                aClass.ClSong2 = ""
                aClass.ClSong3 = ""
                aClass.ClSong4 = ""
                aClass.ClSLen1 = "01:00"
                aClass.ClSLen2 = ""
                aClass.ClSLen3 = ""
                aClass.ClSLen4 = ""
                aClass.ClTchID = TCHID
                aClass.ClAst1 = ATch
                aClass.ClAst2 = BTch
                aClass.ClAst3 = CTch
                aClass.ClAst4 = DTch
                If chkRecital.Checked = False Then
                    aClass.ClSong1 = ""
                    aClass.ClSLen1 = ""
                End If
                ' addClass returns the new class ID, which replaces 0 in ClassID, so the staff
                ' roster records below and any copied enrollments attach to the new class.
                ClassID = DataConnect.addClass(aClass)

                'Add teacher roster record to database
                DataConnect2.addStaffClass(oGlobal.SchID, ClassID, TCHID, "T")
                DataConnect2.addStaffClass(oGlobal.SchID, ClassID, ATch, "A")
                DataConnect2.addStaffClass(oGlobal.SchID, ClassID, BTch, "A")
                DataConnect2.addStaffClass(oGlobal.SchID, ClassID, CTch, "A")
                DataConnect2.addStaffClass(oGlobal.SchID, ClassID, DTch, "A")
            End If

            ' OClassID is the class chosen with the last Copy click. Clear and Edit reset ClassCopy, so
            ' enrollments are copied only into the copy of that class.
            If ChkCopyEnroll.Checked = True AndAlso ClassCopy Then
                Dim DataConnectA As New _accountManager
                Dim DataConnectS As New _studentManager
                Dim StuID As Integer, AcctID As Integer
                Dim DT As Decimal

                ' The roster is read from the source class OClassID, while each enrollment is
                ' written to ClassID, the class just inserted.
                Me.ClRosterTableAdapter.Fill(Me.DB_AddClasses.ClRoster, OClassID) ' fill roster table with records from class being copied
                'loop through roster table and enroll each student in new class
                For Each CR As DataRow In Me.DB_AddClasses.ClRoster.Rows
                    StuID = CR("StuID")
                    AcctID = CR("AcctID")
                    ' proposed student class object
                    DataConnect.getClassFromID(ClassID, aClass)
                    'Check for student class conflicts
                    cResults = (DataConnectS.chkStuClConflict(aClass, StuID))
                    ' chkStuClConflict returns "F" when there is no conflict; any other text lists
                    ' the clashing classes and is shown in the prompt.
                    If cResults <> "F" Then     'Is there a conflict?
                        If MsgBox(aClass.ClType & " level: " & aClass.ClLevel & " on " & aClass.ClDay & " at " & aClass.ClStart & vbCr & "conflicts with:" & vbCr & cResults & vbCr & "Do you want to enroll anyway?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Enroll Conflict") = MsgBoxResult.No Then
                            ' A No answer skips only this student. The remaining students are
                            ' still copied, and the grid is reloaded and the form cleared.
                            Continue For
                        End If
                    End If

                    'Calc tuition for Class
                    Dim aDisc As Boolean = CR("Discount")
                    Dim aDtype As Boolean = CR("DiscType")
                    Dim aDamt As Single = CR("DiscAmount")
                    ' The source enrollment's discount flag, type, amount and tuition selection
                    ' are carried over unchanged and passed to CalcTuition, so the tuition for the
                    ' new class uses the student's existing discount terms.
                    Dim msTS As Integer = CR("TuitionSel")

                    Dim NClass As New ClRoster
                    DT = DataConnect.CalcTuition(oGlobal.SchID, AcctID, StuID, ClassID, msTS, aDisc, aDtype, aDamt)
                    With NClass
                        .Tuition = DT
                        .SchID = oGlobal.SchID
                        .ClID = ClassID
                        .StuID = StuID
                        .AcctID = AcctID
                        ' ClRID 0 marks a new roster record. Length and Recital come from the
                        ' refilled class.
                        .ClRID = 0
                        .Length = aClass.ClLength
                        .Edit = False
                        .Recital = aClass.Recital
                        .Discount = aDisc
                        .DType = aDtype
                        .DAmount = aDamt
                        DataConnect.addClRoster(NClass)
                    End With
                    ' The history entry and the student and account updates come after
                    ' addClRoster, so they run once the new roster record has been written.
                    DataConnectS.addStuHistory(StuID, AcctID, aClass)
                    ' update class enrolled hours and tuition
                    DataConnectS.setStuTuitionTime(StuID, msTS)
                    ' update account hours enrolled and totuion for discount users
                    DataConnectA.setAcctTimeTuition(AcctID)

                Next
            End If
        End If

        ' Runs whether or not anything was saved, so answering No at a conflict prompt also clears
        ' the panel's entries. The Clear call then resets ClassID, GridRow and ClassCopy for the
        ' next save.
        LoadClassGrid()
        btnClear_Click(sender, e)
    End Sub
    Private Sub ClassGrid_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClassGrid.AfterRowActivate
        Dim Notes As String
        Notes = CStr(ClassGrid.ActiveRow.Cells("ClDescription").Value)
    End Sub
    ''' <summary>
    ''' Edit loads the row for an in-place update. Copy loads the same fields but leaves ClassID at
    ''' 0 and the caption at "Save", so saving inserts a new class and OClassID keeps the source.
    ''' Both buttons record the row index in GridRow.
    ''' </summary>
    Private Sub ClassGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles ClassGrid.ClickCellButton
        Dim RowIndex As Integer = e.Cell.Row.Index
        If e.Cell.Column.Key = "Edit" Then
            ClassID = e.Cell.Row.Cells("ClID").Value
            ClassCopy = False
            ' ClCur is read from the table row at the same index as the grid row; a copy always
            ' starts at "0".
            ClCur.Text = Me.DB_AddClasses.Classes(RowIndex).ClCur.ToString 'format number from database
            btnSave.Text = "Update"
        ElseIf e.Cell.Column.Key = "Copy" Then
            ChkCopyEnroll.Visible = True
            OClassID = e.Cell.Row.Cells("ClID").Value
            ClassCopy = True
            ClassID = 0
            ClCur.Text = "0"
            btnSave.Text = "Save"
        End If
        btnSave.Enabled = True
        GridRow = RowIndex
        With Me.DB_AddClasses.Classes(RowIndex)
            ClType.Text = .ClType
            ClLevel.Text = .ClLevel
            ClLAge.Value = .ClLAge
            ClUAge.Value = .ClUAge
            ' FindStringExact returns -1 when the stored room is not in the list, which leaves no
            ' room selected.
            ClRoom.SelectedIndex = ClRoom.FindStringExact(.ClRoom)
            ' ClDayNo is saved as the day combo index plus 1, so subtracting 1 restores the
            ' selection.
            ClDay.SelectedIndex = CInt(.ClDayNo) - 1
            ' Puts the stored seven-character time, such as " 2:30pm", onto 1 Jan 1900, the base
            ' date used by Load and Clear, so stop minus start still gives the class length.
            ClStart.Value = CDate(CStr(New Date(1900, 1, 1)) & " " & .ClStart)
            ClStop.Value = CDate(CStr(New Date(1900, 1, 1)) & " " & .ClStop)
            ClTuition.Value = .ClTuition
            ClMax.Value = .ClMax
            ClKey.Text = .ClKey
            ClDescription.Text = .ClDescription
            chkRecital.Checked = .Recital
            ' Each staff ID is found by scanning the Teacher table backwards. A match at row r
            ' gives combo index r + 1. An ID that matches no teacher lets the loop finish with i
            ' at -1, so the combo gets index 0, "None"; this also happens when the table is empty.
            Dim ts As Integer = Me.DB_AddClasses.Teacher.Count - 1
            Dim i As Integer
            For i = ts To 0 Step -1
                If Me.DB_AddClasses.Teacher(i).StaffID = .ClTchID Then
                    Exit For
                End If
            Next
            ClTch.SelectedIndex = i + 1

            For i = ts To 0 Step -1
                If Me.DB_AddClasses.Teacher(i).StaffID = .ClAst1 Then
                    Exit For
                End If
            Next
            ClAst1.SelectedIndex = i + 1

            For i = ts To 0 Step -1
                If Me.DB_AddClasses.Teacher(i).StaffID = .ClAst2 Then
                    Exit For
                End If
            Next
            ClAst2.SelectedIndex = i + 1

            For i = ts To 0 Step -1
                If Me.DB_AddClasses.Teacher(i).StaffID = .ClAst3 Then
                    Exit For
                End If
            Next
            ClAst3.SelectedIndex = i + 1

            For i = ts To 0 Step -1
                If Me.DB_AddClasses.Teacher(i).StaffID = .ClAst4 Then
                    Exit For
                End If
            Next
            ClAst4.SelectedIndex = i + 1
        End With
    End Sub
    Private Sub ClassGrid_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ClassGrid.InitializeLayout
    End Sub

    ''' <summary>
    ''' Fills the Age column of each data row from the two age bounds, so 3 and 5 give "3 - 5";
    ''' other kinds of row are left alone.
    ''' </summary>
    Private Sub ClassGrid_InitializeRow(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles ClassGrid.InitializeRow
        If e.Row.IsDataRow Then
            e.Row.Cells("Age").Value = e.Row.Cells("ClLAge").Value & " - " & e.Row.Cells("ClUAge").Value
        End If
    End Sub
    Private Sub ClSortOpt_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClSortOpt.ValueChanged
        If FormisLoaded = True Then    ' first time load get in quick
            ' After Load has finished, every change of the sort option refills the grid and its
            ' total.
            LoadClassGrid()
        End If
    End Sub
    ''' <summary>
    ''' Close raises FormClosed, which already shows the main menu; the switch to tab index 3 comes
    ''' after it.
    ''' </summary>
    Private Sub btnMainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainMenu.Click
        Me.Close()
        MainMenu.MainMenuTabs.SelectTab(3)
        MainMenu.Show()
    End Sub
    ''' <summary>
    ''' SelectedIndex is -1 with text present when the typed text matches no list entry. The combo
    ''' is then reset to "None" and focus returned, so only a listed teacher or "None" reaches Save.
    ''' The four assistant handlers below repeat this check for their own combos.
    ''' </summary>
    Private Sub ClTch_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClTch.LostFocus
        If ClTch.SelectedIndex < 0 And ClTch.Text.Length > 0 Then
            MsgBox("Please select a teacher from the list", MsgBoxStyle.Information, "Add Class")
            ClTch.SelectedIndex = 0
            ClTch.Focus()
        End If
    End Sub
    Private Sub ClAst1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClAst1.LostFocus
        If ClAst1.SelectedIndex < 0 And ClAst1.Text.Length > 0 Then
            MsgBox("Please select an assistant from the list", MsgBoxStyle.Information, "Add Class")
            ClAst1.SelectedIndex = 0
            ClAst1.Focus()
        End If
    End Sub
    Private Sub ClAst2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClAst2.LostFocus
        If ClAst2.SelectedIndex < 0 And ClAst2.Text.Length > 0 Then
            MsgBox("Please select an assistant from the list", MsgBoxStyle.Information, "Add Class")
            ClAst2.SelectedIndex = 0
            ClAst2.Focus()
        End If
    End Sub
    Private Sub ClAst3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClAst3.LostFocus
        If ClAst3.SelectedIndex < 0 And ClAst3.Text.Length > 0 Then
            MsgBox("Please select an assistant from the list", MsgBoxStyle.Information, "Add Class")
            ClAst3.SelectedIndex = 0
            ClAst3.Focus()
        End If
    End Sub
    Private Sub ClAst4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClAst4.LostFocus
        If ClAst4.SelectedIndex < 0 And ClAst4.Text.Length > 0 Then
            MsgBox("Please select an assistant from the list", MsgBoxStyle.Information, "Add Class")
            ClAst4.SelectedIndex = 0
            ClAst4.Focus()
        End If
    End Sub
End Class
