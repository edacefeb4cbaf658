''' <summary>
''' Runs a form for placing the current student into classes or onto class wait lists. EnrollFlag
''' selects the mode when the form loads. In enroll mode the form shows the student's class roster,
''' running totals and discount controls. Otherwise it shows the student's wait list, and every
''' class row's button reads "WaitList". Enroll buttons, the Enter key and btnEnroll all lead to
''' EnrollStudent, which records the change through the manager classes and refills the bound grids.
''' Type-ahead keys jump to the first class row at or after the typed text under the current sort
''' option.
''' </summary>
Public Class Enroll

    ''' <summary>
    ''' Read only in Enroll_Load and InitializeRow, so callers must set it before the form loads;
    ''' True selects enroll mode and False selects wait-list mode.
    ''' </summary>
    Public EnrollFlag As Boolean
    ''' <summary>
    ''' Passed to CalcTuition and setStuTuitionTime; any value of 5 or more zeroes the tuition total
    ''' and hides the Tuition column of the student's classes.
    ''' </summary>
    Public EnrollTuitionSel As Integer = 0
    ''' <summary>
    ''' Zero makes LoadClassesGrid list all classes, as if rbShowAll were checked.
    ''' </summary>
    Public StudentAge As Integer = 1
    ''' <summary>
    ''' Decides at load whether the discount list starts on the school's discount or on no discount.
    ''' </summary>
    Public StudentDiscount As Boolean = True
    Public StudentFName As String
    Public StudentLName As String
    Public StudentAcctName As String
    Public StudentPhone As String

    ''' <summary>
    ''' Holds either a currency amount or a fraction such as 0.15, depending on the discount list
    ''' index.
    ''' </summary>
    Private DiscAmount As Single = 0.0
    ''' <summary>
    ''' Number of characters in the ClassKeys type-ahead buffer; every navigation, click or sort
    ''' change resets it with the text.
    ''' </summary>
    Private KeyCnt As Integer = 0
    ''' <summary>
    ''' Kept between keystrokes, so a day prefix that matches no case reuses the last day found.
    ''' </summary>
    Private DayNo As Integer = 1
    ''' <summary>
    ''' Set by MouseDown just before ClickCell runs, and cleared again once ClickCell has handled
    ''' the right click.
    ''' </summary>
    Private ClassGridRightClick As Boolean = False

    ''' <summary>
    ''' Sums tuition and class minutes over the student's roster rows and shows the count, the time
    ''' as hours:minutes and the tuition.
    ''' </summary>
    Private Sub GetClassTotals()
        Dim ClCnt As Integer
        Dim Tuition As Single = 0.0
        Dim TimeInMin As Integer = 0
        Dim hrs As Integer

        For ClCnt = 0 To StudentClassGrid.Rows.Count - 1
            Tuition += StudentClassGrid.Rows(ClCnt).Cells("Tuition").Value
            ' Each row adds the minutes from ClStart to ClStop; rows are summed before any
            ' conversion to hours.
            TimeInMin += DateDiff(DateInterval.Minute, StudentClassGrid.Rows(ClCnt).Cells("ClStart").Value, StudentClassGrid.Rows(ClCnt).Cells("ClStop").Value)
        Next

        ' DivRem returns whole hours and leaves the rest in TimeInMin, e.g. 135 minutes gives hrs
        ' 2 and TimeInMin 15, shown as "2:15".
        hrs = Math.DivRem(TimeInMin, 60, TimeInMin)
        If EnrollTuitionSel >= 5 Then Tuition = 0.0
        StuClassTotal.Text = StudentClassGrid.Rows.Count
        StuTimeTotal.Text = hrs.ToString("#0") & ":" & TimeInMin.ToString("00")
        ' The "Standard" format gives two decimals with group separators, e.g. 1234.5 shows as
        ' "1,234.50".
        StuTuitionTotal.Text = Format(Tuition, "Standard")
    End Sub

    Private Sub Enroll_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim obj As Object
        ' Fonts are only ever scaled down, and only for the form's direct child controls, not
        ' controls nested inside containers.
        If oGlobal.FontScale < 1.0 Then
            For Each obj In Controls
                obj.font = New Font(CStr(obj.font.name), obj.font.size * oGlobal.FontScale)
            Next
        End If
        If oGlobal.ScreenSize <> 1.0 Then
            Width = Width * oGlobal.ScreenSize
            Height = Height * oGlobal.ScreenSize
        End If
        Me.CenterToParent()
        Me.Text = Application.ProductName & " -Enroll Student V" & Application.ProductVersion
        Me.BackColor = oGlobal.BackColor
        ' All three adapters must get the connection string before any Fill below runs.
        ClassesTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        ClRosterTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        ClWaitListTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString

        ' The main menu's sort choice is carried over when its index is below 4; otherwise sort
        ' option 2 is used.
        If MainMenu.ClSortOpt.CheckedIndex < 4 Then
            Me.ClSortOpt.CheckedIndex = MainMenu.ClSortOpt.CheckedIndex
        Else
            Me.ClSortOpt.CheckedIndex = 2
        End If
        ' The class list loads before the mode branch, so InitializeRow has already run for every
        ' row here.
        LoadClassesGrid(ClSortOpt.CheckedIndex)
        If EnrollFlag Then
            btnEnroll.Visible = True
            DiscountFrame.Visible = True
            StudentClassGrid.Visible = True
            StuTotals.Visible = True
            StuClassTotal.Visible = True
            StuTimeTotal.Visible = True
            StuTuitionTotal.Visible = True
            DiscountFrame.Visible = True

            ' Fills the student's current classes by StuID before GetClassTotals reads that grid.
            ClRosterTableAdapter.Fill(DB_Enroll.ClRoster, oGlobal.StuID)
            StudentClassGrid.Text = StudentClassGrid.Text & StudentFName & " " & StudentLName
            WaitListGrid.Visible = False
            GetClassTotals()
            ' The school's discount type picks index 1 (amount) or 2 (percent); index 0 means no
            ' discount.
            If StudentDiscount Then
                DiscAmount = oGlobal.School.DiscAmount
                If (oGlobal.School.DiscType) Then
                    DiscountList.SelectedIndex = 1
                Else
                    DiscountList.SelectedIndex = 2
                End If
            Else
                DiscountList.SelectedIndex = 0
            End If
            ' Called directly so the discount text box shows the starting value without the user
            ' opening the list.
            DiscountList_DropDownClosed(sender, e)
        Else
            StudentClassGrid.Visible = False
            StuTotals.Visible = False
            StuClassTotal.Visible = False
            StuTimeTotal.Visible = False
            StuTuitionTotal.Visible = False
            btnEnroll.Visible = False
            DiscountFrame.Visible = False

            ClWaitListTableAdapter.Fill(DB_Enroll.ClWaitList, oGlobal.StuID)
            WaitListGrid.Visible = True
            WaitListGrid.Text = WaitListGrid.Text & StudentFName & " " & StudentLName
            ' Enroll is an unbound button column, so InitializeRow sets this text again whenever
            ' the grid is loaded again.
            For Each row As Infragistics.Win.UltraWinGrid.UltraGridRow In ClassGrid.Rows
                row.Cells("Enroll").Value = "WaitList"
            Next
        End If
        ' Focus goes to the class grid so type-ahead and Enter work at once.
        ClassGrid.Focus()
    End Sub

    Private Sub ClassGrid_AfterSortChange(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BandEventArgs) Handles ClassGrid.AfterSortChange
        ' Re-sorting changes the order that type-ahead relies on, so the typed buffer is cleared.
        ClassKeys.Text = ""
        KeyCnt = 0
    End Sub

    Private Sub ClassGrid_ClickCell(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.ClickCellEventArgs) Handles ClassGrid.ClickCell
        ClassKeys.Text = ""
        KeyCnt = 0
        ' Only a right click, flagged by MouseDown, opens the roster; left clicks just clear the
        ' type-ahead buffer.
        If ClassGridRightClick Then
            ' With no students enrolled, a message is shown instead of an empty roster dialog.
            If e.Cell.Row.Cells("ClCur").Value = 0 Then
                MsgBox("There are no students in " & e.Cell.Row.Cells("ClType").Value & " Level " & e.Cell.Row.Cells("ClLevel").Value, MsgBoxStyle.Information, "Show Class Roster")
            Else
                ' The roster form reads ClID and ClassName, so both are set before ShowDialog; it
                ' is disposed afterwards so its next use starts fresh.
                ClassRoster.ClID = e.Cell.Row.Cells("ClID").Value
                ClassRoster.ClassName = " - " & e.Cell.Row.Cells("ClType").Value & " Level " & e.Cell.Row.Cells("ClLevel").Value & " on " & e.Cell.Row.Cells("ClDay").Value & " at " & e.Cell.Row.Cells("ClStart").Value
                ClassRoster.ShowDialog()
                ClassRoster.Dispose()
            End If
            ClassGridRightClick = False
        End If
    End Sub

    Private Sub ClassGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles ClassGrid.ClickCellButton
        ClassKeys.Text = ""
        KeyCnt = 0
        ' Only the Enroll button column acts; its text ("Enroll" or "WaitList") decides in
        ' EnrollStudent what happens.
        If e.Cell.Column.Key = "Enroll" Then
            EnrollStudent(e.Cell.Row.Cells("ClID").Value)
        End If
    End Sub

    Private Sub btnEnroll_Click(sender As System.Object, e As System.EventArgs) Handles btnEnroll.Click
        If ClassGrid.ActiveRow IsNot Nothing Then EnrollStudent(ClassGrid.ActiveRow.Cells("ClID").Value)
    End Sub

    ''' <summary>
    ''' Chooses the action from the active row's Enroll text, not from ClID, so the row clicked must
    ''' also be the active row; callers other than the button check ActiveRow for Nothing first.
    ''' </summary>
    Private Sub EnrollStudent(ClID As Integer)
        Dim AccountMgr As _accountManager = New _accountManager
        Dim StudentMgr As _studentManager = New _studentManager
        Dim ClassMgr As _classManager = New _classManager
        Dim ClsRec As ClassRec = New ClassRec
        Dim ConfClass As String
        Dim EnrollDiscFlag As Boolean
        Dim EnrollDiscPct As Boolean
        Dim EnrollDiscAmt As Single
        Dim ClRost As ClRoster
        Dim ClSize As Integer
        Dim WaitCount As Integer
        Dim CostumeMgr As _costumeManager
        Dim rs As OleDb.OleDbDataReader

        If ClassGrid.ActiveRow.Cells("Enroll").Text = "Enroll" Then
            ' ClsRec is filled before the checks so every message can name the class.
            ClassMgr.getClassFromID(ClID, ClsRec)
            If StudentMgr.chkStuInClass(oGlobal.StuID, ClID) Then
                MsgBox("Already enrolled in class: " & Chr(13) &
                       ClsRec.ClType & " level: " & ClsRec.ClLevel & " on " & ClsRec.ClDay & " at " & ClsRec.ClStart &
                       Chr(13) & "Please choose another class.", MsgBoxStyle.Information, "Already Enrolled")
                Exit Sub
            End If
            ' The conflict check returns "F" when nothing clashes, and otherwise text describing
            ' the conflicting class.
            ConfClass = StudentMgr.chkStuClConflict(ClsRec, oGlobal.StuID)
            If ConfClass <> "F" Then
                If MsgBox(ClsRec.ClType & " level: " & ClsRec.ClLevel & " on " & ClsRec.ClDay & " at " & ClsRec.ClStart &
                          Chr(13) & "conflicts with:" & Chr(13) & ConfClass &
                          Chr(13) & "Do you want to enroll anyway?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Enroll Conflict") = MsgBoxResult.No Then
                    Exit Sub
                End If
            End If
            ' A full class asks twice: Yes enrolls past the limit; No then offers the wait list,
            ' and the method exits either way.
            If ClsRec.ClCur >= ClsRec.ClMax Then
                If MsgBox(ClsRec.ClType & " level: " & ClsRec.ClLevel & " on " & ClsRec.ClDay & " at " & ClsRec.ClStart &
                          Chr(13) & "currently has " & ClsRec.ClCur & " students enrolled and " &
                          ClsRec.ClWait & " students on the class waitlist." & Chr(13) &
                          "Do you want to enroll anyway?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Class is full.") = MsgBoxResult.No Then
                    If MsgBox("Do you want to add this student to the Wait List?", MsgBoxStyle.YesNo +
                              MsgBoxStyle.Question, "Add to Wait List") = MsgBoxResult.Yes Then
                        ' The display name is cut to 30 characters before it goes on the wait
                        ' list.
                        Dim StuName As String = Microsoft.VisualBasic.Left(StudentFName & " " & StudentLName, 30)
                        ClassMgr.addClWaitList(oGlobal.SchID, oGlobal.StuID, oGlobal.AcctID,
                                               ClID, Now, StuName, StudentAcctName, StudentPhone, "Class Full")
                        ClassMgr.setClWaitCount(ClID)
                    End If
                    Exit Sub
                End If
            End If
            ' A student enrolling in a class they were wait-listed for is taken off that wait list
            ' first.
            StudentMgr.delStufromWaitList(oGlobal.StuID, ClID)
            EnrollDiscFlag = False
            EnrollDiscPct = True
            EnrollDiscAmt = 0.0
            If DiscountList.SelectedIndex = 1 Then
                EnrollDiscFlag = True
                EnrollDiscAmt = DiscAmount
            ElseIf DiscountList.SelectedIndex = 2 Then
                EnrollDiscFlag = True
                EnrollDiscPct = False
                EnrollDiscAmt = DiscAmount
                If EnrollDiscAmt > 1 Then EnrollDiscAmt = EnrollDiscAmt / 100
            End If

            ClRost = New ClRoster
            ' Tuition is worked out by CalcTuition from the account, student, class, tuition
            ' choice and discount settings, then stored on the new roster row.
            ClRost.Tuition = ClassMgr.CalcTuition(oGlobal.SchID, oGlobal.AcctID, oGlobal.StuID,
                                                  ClID, EnrollTuitionSel, EnrollDiscFlag, EnrollDiscPct, EnrollDiscAmt)
            ClRost.SchID = oGlobal.SchID
            ClRost.ClID = ClID
            ClRost.StuID = oGlobal.StuID
            ClRost.AcctID = oGlobal.AcctID
            ' ClRID 0 leaves the new roster row's ID to addClRoster.
            ClRost.ClRID = 0
            ClRost.Length = ClsRec.ClLength
            ClRost.Edit = False
            ClRost.Recital = True
            ClRost.Discount = EnrollDiscFlag
            ClRost.DType = EnrollDiscPct
            ClRost.DAmount = EnrollDiscAmt
            ClassMgr.addClRoster(ClRost)

            ' Refilled right after the insert so GetClassTotals includes the new class.
            ClRosterTableAdapter.Fill(DB_Enroll.ClRoster, oGlobal.StuID)
            GetClassTotals()

            ClSize = 0
            WaitCount = 0
            ' Counts roster and wait-list entries afresh, and the stored ClCur is overwritten with
            ' the counted size rather than incremented.
            ClassMgr.getClassRosterCount(ClID, ClSize, WaitCount)
            ClassMgr.updateClCur(ClID, ClSize)

            ClRosterTableAdapter.Fill(DB_Enroll.ClRoster, oGlobal.StuID)
            ' History, the student's tuition time and the account's time and tuition are updated
            ' only after the roster row exists.
            StudentMgr.addStuHistory(oGlobal.StuID, oGlobal.AcctID, ClsRec)
            StudentMgr.setStuTuitionTime(oGlobal.StuID, EnrollTuitionSel)
            AccountMgr.setAcctTimeTuition(oGlobal.AcctID)

            CostumeMgr = New _costumeManager
            ' ClCostume rows with StuID 0 belong to the class; each costume ID found is added for
            ' this student.
            rs = ExecQueryReturnDR3("SELECT CostID FROM ClCostume WHERE ClID=" & ClID & " and StuID=0")
            If rs.HasRows Then
                While rs.Read
                    CostumeMgr.addCostumeToClass(ClID, rs("CostID"), oGlobal.StuID)
                End While
            End If
            ' The reader is closed whether or not it returned rows.
            rs.Close()

        ElseIf ClassGrid.ActiveRow.Cells("Enroll").Text = "WaitList" Then
            ' Wait-list path: refused if the student is already enrolled or already wait-listed,
            ' otherwise added with the reason "Class Full".
            ClassMgr.getClassFromID(ClID, ClsRec)
            If StudentMgr.chkStuInClass(oGlobal.StuID, ClID) Then
                MsgBox("Already enrolled in class: " & Chr(13) &
                       ClsRec.ClType & " Level " & ClsRec.ClLevel & " on " & ClsRec.ClDay &
                       " at " & ClsRec.ClStart & Chr(13) & "Please choose another class.",
                       MsgBoxStyle.Information, "Already Enrolled")
                Exit Sub
            End If
            If StudentMgr.chkStuOnWaitList(oGlobal.StuID, ClID) Then
                MsgBox("Already wait listed for: " & Chr(13) &
                       ClsRec.ClType & " Level " & ClsRec.ClLevel & " on " & ClsRec.ClDay &
                       " at " & ClsRec.ClStart & Chr(13) & "Please choose another class.",
                       MsgBoxStyle.Information, "Already on Wait List")
                Exit Sub
            End If
            Dim StuName As String = Microsoft.VisualBasic.Left(StudentFName & " " & StudentLName, 30)
            ClassMgr.addClWaitList(oGlobal.SchID, oGlobal.StuID, oGlobal.AcctID,
                                   ClID, Now, StuName, StudentAcctName, StudentPhone, "Class Full")
            ' The wait-list grid is refilled before the class's wait count is recalculated.
            ClWaitListTableAdapter.Fill(DB_Enroll.ClWaitList, oGlobal.StuID)
            ClassMgr.setClWaitCount(ClID)
        End If
    End Sub

    Private Sub ClassGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ClassGrid.InitializeLayout

    End Sub

    ''' <summary>
    ''' Runs for each class row as it is bound, so the colours, Age text and button text here are
    ''' rebuilt on every reload.
    ''' </summary>
    Private Sub ClassGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles ClassGrid.InitializeRow
        If e.Row.IsDataRow Then
            For Each cell As Infragistics.Win.UltraWinGrid.UltraGridCell In e.Row.Cells
                If cell.Column.Key <> "Enroll" Then
                    cell.ToolTipText = "Right-Click to View Class Roster"
                End If
            Next
            e.Row.Cells("ClType").ToolTipText = "Description: " & e.Row.Cells("ClDescription").Value
            If Not IsDBNull(e.Row.Cells("ClWait").Value) Then
                ' A class with anyone waiting gets an orange ClWait cell, both normally and when
                ' active.
                If e.Row.Cells("ClWait").Value > 0 Then
                    e.Row.Cells("ClWait").Appearance.BackColor = Color.Orange
                    e.Row.Cells("ClWait").ActiveAppearance.BackColor = Color.Orange
                End If
            End If
            If (Not IsDBNull(e.Row.Cells("ClCur").Value)) And (Not IsDBNull(e.Row.Cells("ClMax").Value)) Then
                ' A class at or over its maximum shows its type in red; NULL counts skip the test.
                If (e.Row.Cells("ClCur").Value >= e.Row.Cells("ClMax").Value) Then
                    e.Row.Cells("ClType").Appearance.ForeColor = Color.Red
                    e.Row.Cells("ClType").ActiveAppearance.ForeColor = Color.Red
                End If
            End If
            ' Builds the Age text from the lower and upper ages, e.g. 5 and 8 give "5 - 8".
            e.Row.Cells("Age").Value = e.Row.Cells("ClLAge").Value & " - " & e.Row.Cells("ClUAge").Value
            If Not EnrollFlag Then e.Row.Cells("Enroll").Value = "WaitList"
        End If
    End Sub

    Private Sub ClassGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ClassGrid.KeyDown
        ' Moving by keys leaves the type-ahead position, so the buffer is cleared.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.PageUp Or e.KeyCode = Keys.PageDown Then
            ClassKeys.Text = ""
            KeyCnt = 0
        End If
        ' Enter enrolls or wait-lists the active row, the same as clicking its button.
        If e.KeyCode = Keys.Enter Then
            If ClassGrid.ActiveRow IsNot Nothing Then EnrollStudent(ClassGrid.ActiveRow.Cells("ClID").Value)
        End If
    End Sub

    ''' <summary>
    ''' Adds allowed characters to an upper-case type-ahead buffer, then selects the first row whose
    ''' sort column is at or after that buffer.
    ''' </summary>
    Private Sub ClassGrid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ClassGrid.KeyPress
        Dim sort As Object
        Dim DayStr As String
        Dim row As Infragistics.Win.UltraWinGrid.UltraGridRow

        If Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = "'" Or e.KeyChar = "-" Or
        e.KeyChar = "(" Or e.KeyChar = ")" Or e.KeyChar = " " Then
            KeyCnt = KeyCnt + 1
            If KeyCnt = 1 Then
                ClassKeys.Text = Char.ToUpper(e.KeyChar)
            Else
                ClassKeys.Text &= Char.ToUpper(e.KeyChar)
            End If
        ElseIf e.KeyChar = Chr(Keys.Back) Then
            If ClassKeys.Text.Length > 0 Then
                ClassKeys.Text = Mid(ClassKeys.Text, 1, ClassKeys.Text.Length - 1)
                KeyCnt -= 1
            End If
        Else
            ' Any other character is swallowed, and no search is made.
            e.KeyChar = Chr(0)
            Exit Sub
        End If

        sort = ClSortOpt.Value
        If sort = 0 Then
            For Each row In ClassGrid.Rows
                ' Rows are scanned in display order, so this finds the first class type not
                ' sorting before the typed text; if none qualifies, the selection is unchanged.
                If row.Cells("ClType").Value.ToString.ToUpper >= ClassKeys.Text Then
                    ClassGrid.Selected.Rows.Clear()
                    ClassGrid.ActiveRowScrollRegion.ScrollRowIntoView(row)
                    ClassGrid.ActiveRow = row
                    row.Selected = True
                    Exit For
                End If
            Next
        ElseIf sort = 1 OrElse sort = 2 Then
            DayStr = ClassKeys.Text
            ' Day prefixes map to day numbers, e.g. "T" gives 2 but typing on to "TH" gives 4; "S"
            ' gives 6 while "SU" gives 7.
            Select Case DayStr
                Case "M", "MO", "MON" : DayNo = 1
                Case "T", "TU", "TUE" : DayNo = 2
                Case "W", "WE", "WED" : DayNo = 3
                Case "TH", "THU", "THR" : DayNo = 4
                Case "F", "FR", "FRI" : DayNo = 5
                Case "S", "SA", "SAT" : DayNo = 6
                Case "SU", "SUN" : DayNo = 7
            End Select

            For Each row In ClassGrid.Rows
                ' Jumps to the first row on or after the chosen day.
                If row.Cells("ClDayNo").Value >= DayNo Then
                    ClassGrid.Selected.Rows.Clear()
                    ClassGrid.ActiveRowScrollRegion.ScrollRowIntoView(row)
                    ClassGrid.ActiveRow = row
                    row.Selected = True
                    Exit For
                End If
            Next
        ElseIf sort = 3 Then
            For Each row In ClassGrid.Rows
                ' Lower ages are compared as upper-cased text against the buffer, not as numbers.
                If row.Cells("ClLAge").Value.ToString.ToUpper >= ClassKeys.Text Then
                    ClassGrid.Selected.Rows.Clear()
                    ClassGrid.ActiveRowScrollRegion.ScrollRowIntoView(row)
                    ClassGrid.ActiveRow = row
                    row.Selected = True
                    Exit For
                End If
            Next
        ElseIf sort = 4 Then
            For Each row In ClassGrid.Rows
                ' Same first-match search on the ClKey column for sort option 4.
                If row.Cells("ClKey").Value.ToString.ToUpper >= ClassKeys.Text Then
                    ClassGrid.Selected.Rows.Clear()
                    ClassGrid.ActiveRowScrollRegion.ScrollRowIntoView(row)
                    ClassGrid.ActiveRow = row
                    row.Selected = True
                    Exit For
                End If
            Next
        End If
    End Sub

    Private Sub ClassGrid_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ClassGrid.MouseDown
        ' MouseDown fires before ClickCell, which reads this flag to tell right clicks from left
        ' clicks.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ClassGridRightClick = True
        Else
            ClassGridRightClick = False
        End If
    End Sub

    Private Sub ClSortOpt_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClSortOpt.ValueChanged
        ' A new sort option reloads the class list in that order, and the buffer is cleared
        ' because it no longer matches the row order.
        LoadClassesGrid(ClSortOpt.CheckedIndex)
        ClassKeys.Text = ""
        KeyCnt = 0
        ClassGrid.Focus()
    End Sub

    Private Sub rbShowAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbShowAll.CheckedChanged
        LoadClassesGrid(ClSortOpt.CheckedIndex)
    End Sub

    Private Sub rbShowAges_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbShowAges.CheckedChanged
        LoadClassesGrid(ClSortOpt.CheckedIndex)
    End Sub

    ''' <summary>
    ''' FillBy picks one of five adapter queries matching the sort options; any other value leaves
    ''' the grid as it was.
    ''' </summary>
    Private Sub LoadClassesGrid(FillBy As Integer)
        ' When all classes are requested or the age is 0, the fixed arguments 99 and 0 are passed;
        ' otherwise StudentAge is passed for both.
        If rbShowAll.Checked Or (StudentAge = 0) Then
            Select Case FillBy
                Case 0 : ClassesTableAdapter.FillBy0(DB_Enroll.Classes, 99, 0)
                Case 1 : ClassesTableAdapter.FillBy1(DB_Enroll.Classes, 99, 0)
                Case 2 : ClassesTableAdapter.FillBy2(DB_Enroll.Classes, 99, 0)
                Case 3 : ClassesTableAdapter.FillBy3(DB_Enroll.Classes, 99, 0)
                Case 4 : ClassesTableAdapter.FillBy4(DB_Enroll.Classes, 99, 0)
            End Select
        Else
            Select Case FillBy
                Case 0 : ClassesTableAdapter.FillBy0(DB_Enroll.Classes, StudentAge, StudentAge)
                Case 1 : ClassesTableAdapter.FillBy1(DB_Enroll.Classes, StudentAge, StudentAge)
                Case 2 : ClassesTableAdapter.FillBy2(DB_Enroll.Classes, StudentAge, StudentAge)
                Case 3 : ClassesTableAdapter.FillBy3(DB_Enroll.Classes, StudentAge, StudentAge)
                Case 4 : ClassesTableAdapter.FillBy4(DB_Enroll.Classes, StudentAge, StudentAge)
            End Select
        End If
    End Sub

    Private Sub StudentClassGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs)

    End Sub

    Private Sub StudentClassGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs)
        If e.Row.IsDataRow Then
            ' Hides this row's Tuition cell under the same EnrollTuitionSel rule that zeroes the
            ' tuition total.
            If EnrollTuitionSel >= 5 Then e.Row.Cells("Tuition").Hidden = True
        End If
    End Sub

    Private Sub DiscountList_DropDownClosed(sender As Object, e As System.EventArgs) Handles DiscountList.DropDownClosed
        ' Shows DiscAmount in the chosen style, e.g. 12.5 as "12.50" for index 1, or 0.1 as
        ' "10.000%" for index 2.
        Select Case DiscountList.SelectedIndex
            Case 0
                DiscountTextBox.Text = "0.00"
            Case 1
                DiscountTextBox.Text = FormatNumber(DiscAmount, 2)
                ' Moving focus lets GotFocus select the text so a new value replaces it.
                DiscountTextBox.Focus()
            Case 2
                DiscountTextBox.Text = FormatPercent(DiscAmount, 3)
                DiscountTextBox.Focus()
        End Select
    End Sub

    Private Sub DiscountTextBox_GotFocus(sender As Object, e As System.EventArgs) Handles DiscountTextBox.GotFocus
        DiscountTextBox.SelectAll()
    End Sub

    Private Sub DiscountTextBox_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles DiscountTextBox.KeyPress
        ' Only digits, a period and backspace may be typed; a percent sign can only come from
        ' FormatPercent.
        If (Not IsNumeric(e.KeyChar) And e.KeyChar <> "." And e.KeyChar <> Chr(Keys.Back)) Then e.KeyChar = Chr(0)
    End Sub

    ''' <summary>
    ''' Parses the text back into DiscAmount and redisplays it in the style of the selected discount
    ''' type.
    ''' </summary>
    Private Sub DiscountTextBox_LostFocus(sender As Object, e As System.EventArgs) Handles DiscountTextBox.LostFocus
        ' Text that is not numeric counts as no discount. A trailing percent sign, as shown by
        ' FormatPercent, is removed and the number scaled to a fraction.
        Dim PctText As Boolean = DiscountTextBox.Text.Trim.EndsWith("%")
        Dim DiscText As String = DiscountTextBox.Text.Trim.TrimEnd("%"c).Trim
        If Not IsNumeric(DiscText) Then
            DiscAmount = 0.0
        Else
            DiscAmount = DiscText
            If PctText Then DiscAmount = DiscAmount / 100.0
        End If
        Select Case DiscountList.SelectedIndex
            Case 0
                DiscountTextBox.Text = "0.00"
            Case 1
                DiscountTextBox.Text = FormatNumber(DiscAmount, 2)
            Case 2
                ' Percent entries above 1 are treated as whole percents, e.g. typed "15" becomes
                ' 0.15 and shows as "15.000%", while "1" stays 1 and shows as "100.000%".
                If DiscAmount > 1.0 Then DiscAmount = DiscAmount / 100.0
                DiscountTextBox.Text = FormatPercent(DiscAmount, 3)
        End Select
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        ' Closing saves nothing more, since each enrollment or wait-list entry was written when it
        ' was made.
        Me.Close()
    End Sub
End Class
