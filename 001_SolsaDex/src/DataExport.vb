' Lets the user pick a set of accounts or students and write the columns checked in a list box to
' a comma-separated file. The export click handler builds an SQL string from the active tab (0 for
' accounts, otherwise students) and the checked option button. It then passes the string to
' AccountWriter or StudentWriter, which run it through ExecQueryReturnDR and write one header line
' plus one line per row. The option handlers only show or hide the selection controls each option
' needs, and the class grid's key and mouse handlers supply the class choice. RecordCount is set
' by the writers and read by the export handler's completion message.
Imports CrystalDecisions.CrystalReports.Engine
Imports Infragistics.Win.UltraWinGrid
Imports System.Data.SqlClient
Imports System.Data.OleDb
Public Class DataExport
    'This form will select a list of students and export the accounts.    Nov. 17, 2010
    Dim KeyCnt As Integer = 0
    ''' <summary>
    ''' Set by MouseDown when the right button is pressed, then read and cleared by ClickCell, so a
    ''' right-click on a cell opens the class roster while a left-click only selects.
    ''' </summary>
    Dim ClassGridRightClick As Boolean = False
    ''' <summary>
    ''' Rows written by the most recent export; each writer resets it to 0 before its read loop.
    ''' </summary>
    Dim RecordCount As Integer = 0

    Private Sub DataExport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'Change all the font sizes to the global font scale to compensate for DPI. -6 April 2012
        If oGlobal.FontScale < 1 Then
            For Each ctl In Me.Controls
                ctl.font = New Font(CStr(ctl.font.name), ctl.font.size * oGlobal.FontScale)
            Next
        End If
        ' For example, a ScreenSize of 1.25 turns an 800 by 600 form into 1000 by 750.
        If oGlobal.ScreenSize <> 1.0 Then
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If
        ' Centering comes after the resize so that the enlarged form is centered rather than the
        ' designer size.
        Me.CenterToParent()

        Me.Text = Application.ProductName & " -Export Data V" & Application.ProductVersion

        ' The connection strings are assigned before either Fill call, so both tables load from
        ' the configured database.
        MailCodeTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        ClassesTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        ClassesTableAdapter.FillBy0(DB_MainMenu.Classes)

        MailCodeTableAdapter.Fill(DB_MainMenu.MailCode)

        ' Both dates default to today, so a date-range export left unchanged covers a single day.
        FDate.Value = Now.Date
        TDate.Value = Now.Date

    End Sub

    Private Sub btnMainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainMenu.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' StrStatus holds -1 for no status filter or the status value 0, 1 or 2 put into the WHERE
    ''' clause. The date, class and mail-code options instead build a complete query in strQueryStr.
    ''' </summary>
    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        Dim StrStatus As Integer
        Dim ofd As New SaveFileDialog
        Dim SaveName As String
        Dim strQueryStr As String

        ' The default file name follows the tab: "Account" on tab 0, "Student" otherwise.
        If Me.TabControl1.SelectedIndex = 0 Then
            SaveName = "Account"
        Else
            SaveName = "Student"
        End If

        ofd.Filter = "Comma-separated (*.csv)|*.csv| All Files|*.*"

        ofd.FilterIndex = 0
        ofd.CheckFileExists = False
        ofd.CheckPathExists = True
        ' The writers open the file with append set to False, so confirming the overwrite prompt
        ' replaces the old file entirely.
        ofd.OverwritePrompt = True
        ofd.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        ofd.FileName = SaveName
        If ofd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If ofd.FileName.Length = 0 Then
                MsgBox("Export cancelled, no file name given.", MsgBoxStyle.Information, "Export Data")
                Exit Sub
            End If
            SaveName = ofd.FileName
            ' An empty query here means a status-only option was chosen; that query is built after
            ' the option chain.
            strQueryStr = ""
            ' The options are tested in a fixed order and the first checked one wins. If none is
            ' checked, the chain reaches the final Exit Sub and nothing is written.
            If optAll.Checked = True Then
                StrStatus = -1
            Else
                If optActive.Checked = True Then
                    StrStatus = 0
                Else
                    If optInactive.Checked = True Then
                        StrStatus = 1
                    Else
                        If optProspect.Checked = True Then
                            StrStatus = 2
                        Else
                            If optActiveReg.Checked = True Then
                                ' DateDiff counts whole days from From to To. From 10 March to 5
                                ' March gives -5 and aborts; equal dates give 0 and are allowed.
                                If DateDiff("d", FDate.Value, TDate.Value) < 0 Then
                                    MsgBox("'From Date' must be earlier that 'To Date'", MsgBoxStyle.Critical)
                                    Exit Sub
                                Else
                                    If Me.TabControl1.SelectedIndex = 0 Then
                                        ' Dates are formatted as MM/dd/yyyy with the invariant
                                        ' culture and wrapped in # delimiters, the date literal
                                        ' form the OleDb query expects, so the text does not
                                        ' depend on regional settings. Both ends of the range are
                                        ' inclusive.
                                        strQueryStr = "SELECT * FROM Account WHERE Status=0 and DateReg>=#" & CDate(FDate.Value).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and DateReg<=#" & CDate(TDate.Value).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# ORDER BY LName,FName,AcctID"
                                    Else
                                        strQueryStr = "SELECT * FROM Student WHERE Status=0 and DateReg>=#" & CDate(FDate.Value).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and DateReg<=#" & CDate(TDate.Value).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# ORDER BY LName,FName,StuID"
                                    End If
                                End If
                            Else
                                If optInactiveDate.Checked = True Then
                                    If DateDiff("d", FDate.Value, TDate.Value) < 0 Then
                                        MsgBox("'From Date' must be earlier that 'To Date'", MsgBoxStyle.Critical)
                                        Exit Sub
                                    Else
                                        If Me.TabControl1.SelectedIndex = 0 Then
                                            ' This mirrors the registration case, but filters
                                            ' inactive rows (Status=1) on InactiveDate.
                                            strQueryStr = "SELECT * FROM Account WHERE Status=1 and InactiveDate>=#" & CDate(FDate.Value).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and InactiveDate<=#" & CDate(TDate.Value).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# ORDER BY LName,FName,AcctID"
                                        Else
                                            strQueryStr = "SELECT * FROM Student WHERE Status=1 and InactiveDate>=#" & CDate(FDate.Value).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and InactiveDate<=#" & CDate(TDate.Value).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# ORDER BY LName,FName,StuID"
                                        End If
                                    End If
                                Else
                                    If optActiveClass.Checked = True Then
                                        StrStatus = 0
                                        Dim ClassID As Integer = 0
                                        ' The class comes from the grid's active row, so the user
                                        ' must have clicked or typed onto a row first.
                                        If ClassGrid.ActiveRow Is Nothing Then
                                            MsgBox("Please select a class.", MsgBoxStyle.Information, "Export Data")
                                            Exit Sub
                                        End If
                                        ClassID = ClassGrid.ActiveRow.Cells("ClID").Value
                                        If Me.TabControl1.SelectedIndex = 0 Then
                                            ' The join exposes AcctID from both tables, so the
                                            ' sort names Account.AcctID. This is also why AcctData
                                            ' falls back to the qualified column name.
                                            strQueryStr = "SELECT * FROM ClRoster INNER JOIN Account ON ClRoster.AcctID=Account.AcctID WHERE ClRoster.ClID=" & ClassID & " AND Status=0 ORDER BY LName,FName,Account.AcctID"
                                        Else
                                            strQueryStr = "SELECT * FROM ClRoster INNER JOIN Student ON ClRoster.StuID=Student.StuID WHERE ClRoster.ClID=" & ClassID & " AND Status=0 ORDER BY LName,FName,Student.StuID"
                                        End If
                                    Else
                                        If optActiveGroup.Checked = True Then
                                            Dim iFound As Integer
                                            ' The loop scans from the last row down and stops at
                                            ' the first selected row, so with several rows
                                            ' selected the lowest one in the grid is used. If
                                            ' nothing is selected, or the grid is empty, the loop
                                            ' finishes with iFound at -1.
                                            For iFound = GroupGrid.Rows.Count - 1 To 0 Step -1   'Next two lines find out if there are any check marks.6 March 2012
                                                If GroupGrid.Rows(iFound).Selected = True Then
                                                    Exit For
                                                End If
                                            Next
                                            If iFound < 0 Then
                                                MsgBox("Please select a mail code.", MsgBoxStyle.Information, "Export Data")
                                                Exit Sub
                                            End If
                                            If Me.TabControl1.SelectedIndex = 0 Then
                                                ' Prefixing with an empty string makes the cell
                                                ' value a string, and doubling single quotes keeps
                                                ' the mail code a valid SQL string literal. For
                                                ' example, O'Neil becomes 'O''Neil'.
                                                strQueryStr = "SELECT * FROM AcctMail INNER JOIN Account ON AcctMail.AcctID=Account.AcctID WHERE AcctMail.MCode='" & Replace("" & GroupGrid.Rows(iFound).Cells("MailCode").Value, "'", "''") & "' and Account.Status=0"
                                            Else
                                                strQueryStr = "SELECT * FROM StuMail INNER JOIN Student ON StuMail.StuID=Student.StuID WHERE StuMail.MCode='" & Replace("" & GroupGrid.Rows(iFound).Cells("MailCode").Value, "'", "''") & "' and Student.Status=0"
                                            End If
                                        Else
                                            Exit Sub
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' The status-only options end here: -1 selects every row, and 0, 1 or 2 become a
            ' Status filter.
            If strQueryStr.Length = 0 Then
                If Me.TabControl1.SelectedIndex = 0 Then
                    If StrStatus = -1 Then
                        strQueryStr = "SELECT * FROM Account ORDER BY LName,FName,AcctID"
                    Else
                        strQueryStr = "SELECT * FROM Account WHERE Status=" & StrStatus & " ORDER BY LName,FName,AcctID"
                    End If
                    AccountWriter(SaveName, strQueryStr)
                Else
                    If StrStatus = -1 Then
                        strQueryStr = "SELECT * FROM Student ORDER BY LName,FName,AcctID"
                    Else
                        strQueryStr = "SELECT * FROM Student WHERE Status=" & StrStatus & " ORDER BY LName,FName,AcctID"
                    End If
                    StudentWriter(SaveName, strQueryStr)
                End If
            Else
                If Me.TabControl1.SelectedIndex = 0 Then
                    AccountWriter(SaveName, strQueryStr)
                Else
                    StudentWriter(SaveName, strQueryStr)
                End If
            End If
            ' RecordCount was set by whichever writer ran just before.
            MsgBox("Export complete." & vbCr & RecordCount & " records exported.", MsgBoxStyle.Information, "Export Data")
        Else
            MsgBox("Export cancelled by user.", MsgBoxStyle.Information, "Export Data")
        End If
    End Sub

    ''' <summary>
    ''' The file is opened for overwrite and the query is run, then the header is written. Each row
    ''' is formatted by AcctData and counted until the reader is exhausted, and finally both the
    ''' reader and the file are closed.
    ''' </summary>
    Private Sub AccountWriter(ByVal FileName As String, ByVal QueryStr As String)
        Dim outputFile As System.IO.StreamWriter
        Dim Results As OleDbDataReader
        outputFile = My.Computer.FileSystem.OpenTextFileWriter(FileName, False)
        Results = ExecQueryReturnDR(QueryStr)
        ' The header and the data lines are both built from the checked items of AccountList, so
        ' their columns line up.
        outputFile.WriteLine(AcctHdr)
        RecordCount = 0
        Do While Results.Read
            outputFile.WriteLine(AcctData(Results))
            RecordCount += 1
        Loop
        Results.Close()
        outputFile.Close()
    End Sub

    ''' <summary>
    ''' Each checked item's text is quoted and followed by a comma, so the line ends with a trailing
    ''' comma. For example, checked "First Name" and "Last Name" give "First Name","Last Name",.
    ''' </summary>
    Private Function AcctHdr() As String
        Dim tmp As String
        tmp = ""
        For Each itemChecked In AccountList.CheckedItems
            tmp = tmp & ControlChars.Quote & itemChecked.ToString & ControlChars.Quote & ","
        Next
        Return tmp
    End Function

    ''' <summary>
    ''' Each checked index is mapped to a column by its position in AccountList. Case numbers must
    ''' therefore match the list's item order, and reordering the list items means renumbering these
    ''' cases.
    ''' </summary>
    Private Function AcctData(ByRef dr As OleDbDataReader) As String
        Dim tmp As String
        Dim sign As String
        tmp = ""
        sign = ""
        For Each itemChecked In AccountList.CheckedIndices
            Try
                Select Case itemChecked
                    Case 0
                        ' A plain Account query exposes AcctID unqualified, while the join queries
                        ' may only expose it as Account.AcctID. A name the reader does not hold
                        ' raises IndexOutOfRangeException, which triggers the second lookup.
                        Try
                            sign = dr("AcctID").ToString
                        Catch ex As IndexOutOfRangeException
                            sign = dr("Account.AcctID").ToString
                        End Try
                    Case 1
                        ' CStr throws on a DBNull value, and the outer Catch turns that into an
                        ' empty field.
                        sign = CStr(dr("FName"))
                    Case 2
                        sign = CStr(dr("LName"))
                    Case 3
                        sign = CStr(dr("Address"))
                    Case 4
                        sign = CStr(dr("City"))
                    Case 5
                        sign = CStr(dr("State"))
                    Case 6
                        sign = CStr(dr("ZipCode"))
                    Case 7
                        sign = CStr(dr("EMail"))
                    Case 8
                        sign = CStr(dr("Phone"))
                    Case 9
                        sign = CStr(dr("DateReg"))
                    Case 10
                        sign = CStr(dr("InactiveDate"))
                    Case 11
                        sign = CStr(dr("LastPmtDate"))
                    Case 12
                        ' Numeric fields use ToString, which gives an empty string for DBNull
                        ' instead of throwing.
                        sign = dr("LastPmtAmt").ToString
                    Case 13
                        sign = dr("Balance").ToString
                    Case 14
                        sign = CStr(dr("P1Name"))
                    Case 15
                        sign = CStr(dr("P1Phone"))
                    Case 16
                        sign = CStr(dr("P1Cell"))
                    Case 17
                        sign = CStr(dr("P1Work"))
                    Case 18
                        sign = CStr(dr("P2Name"))
                    Case 19
                        sign = CStr(dr("P2Phone"))
                    Case 20
                        sign = CStr(dr("P2Cell"))
                    Case 21
                        sign = CStr(dr("P2Work"))
                    Case 22
                        sign = CStr(dr("E1Name"))
                    Case 23
                        sign = CStr(dr("E1Phone"))
                    Case 24
                        sign = CStr(dr("E2Name"))
                    Case 25
                        sign = CStr(dr("E2Phone"))
                    Case 26
                        sign = CStr(dr("E3Name"))
                    Case 27
                        sign = CStr(dr("E3Phone"))
                    Case 28
                        sign = CStr(dr("E4Name"))
                    Case 29
                        sign = CStr(dr("E4Phone"))
                End Select
            Catch ex As Exception
                sign = ""
            End Try

            ' Embedded double quotes are doubled in the usual CSV way. For example, the value 5"
            ' Tall is written as "5"" Tall",.
            tmp = tmp & ControlChars.Quote & Replace(sign, ControlChars.Quote, ControlChars.Quote & ControlChars.Quote) & ControlChars.Quote & ","
        Next
        Return tmp
    End Function

    ''' <summary>
    ''' Works like AccountWriter but uses the student header and row formatter, so the student file
    ''' follows the checked items of StudentList.
    ''' </summary>
    Private Sub StudentWriter(ByVal FileName As String, ByVal QueryStr As String)
        Dim outputFile As System.IO.StreamWriter
        Dim Results As OleDbDataReader
        outputFile = My.Computer.FileSystem.OpenTextFileWriter(FileName, False)
        Results = ExecQueryReturnDR(QueryStr)
        outputFile.WriteLine(StuHdr)
        RecordCount = 0
        Do While Results.Read
            outputFile.WriteLine(StuData(Results))
            RecordCount += 1
        Loop
        Results.Close()
        outputFile.Close()
    End Sub

    ''' <summary>
    ''' Builds the header in the same quoted, comma-terminated form as AcctHdr, from StudentList's
    ''' checked items.
    ''' </summary>
    Private Function StuHdr() As String
        Dim tmp As String
        tmp = ""
        For Each itemChecked In StudentList.CheckedItems
            tmp = tmp & ControlChars.Quote & itemChecked.ToString & ControlChars.Quote & ","
        Next
        Return tmp
    End Function

    ''' <summary>
    ''' Maps StudentList indices 0 to 18 to columns by list position, with the same empty-field
    ''' handling as AcctData.
    ''' </summary>
    Private Function StuData(ByRef dr As OleDbDataReader) As String
        Dim tmp As String
        Dim sign As String
        tmp = ""
        sign = ""
        For Each itemChecked In StudentList.CheckedIndices
            Try
                Select Case itemChecked
                    Case 0
                        ' The class and mail-code joins may expose the student key only as
                        ' Student.StuID, so that name is tried when StuID is not found.
                        Try
                            sign = dr("StuID").ToString
                        Catch ex As IndexOutOfRangeException
                            sign = dr("Student.StuID").ToString
                        End Try
                    Case 1
                        sign = CStr(dr("ScanKey"))
                    Case 2
                        sign = CStr(dr("FName"))
                    Case 3
                        sign = CStr(dr("LName"))
                    Case 4
                        sign = CStr(dr("Address"))
                    Case 5
                        sign = CStr(dr("City"))
                    Case 6
                        sign = CStr(dr("State"))
                    Case 7
                        sign = CStr(dr("ZipCode"))
                    Case 8
                        sign = CStr(dr("EMail"))
                    Case 9
                        sign = CStr(dr("Phone"))
                    Case 10
                        sign = CStr(dr("Cell"))
                    Case 11
                        sign = CStr(dr("DateReg"))
                    Case 12
                        sign = CStr(dr("InactiveDate"))
                    Case 13
                        sign = CStr(dr("BirthDate"))
                    Case 14
                        sign = CStr(dr("School"))
                    Case 15
                        sign = CStr(dr("Grade"))
                    Case 16
                        sign = CStr(dr("YearStarted"))
                    Case 17
                        sign = CStr(dr("YearsAtSchool"))
                    Case 18
                        sign = CStr(dr("AcctName"))
                End Select
            Catch ex As Exception
                sign = ""
            End Try
            ' Each field is quoted the same way as in AcctData, so a student line has one quoted,
            ' comma-terminated field per checked item.
            tmp = tmp & ControlChars.Quote & Replace(sign, ControlChars.Quote, ControlChars.Quote & ControlChars.Quote) & ControlChars.Quote & ","
        Next
        Return tmp
    End Function

    ''' <summary>
    ''' Each option handler shows only the selection control its option uses: the mail-code grid,
    ''' the class grid with its typed-key box, or the date range group.
    ''' </summary>
    Private Sub optAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optAll.CheckedChanged
        GroupGrid.Visible = False
        ClassGrid.Visible = False
        ClassKeys.Visible = False
        grpDates.Visible = False
    End Sub

    Private Sub optActive_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optActive.CheckedChanged
        GroupGrid.Visible = False
        ClassGrid.Visible = False
        ClassKeys.Visible = False
        grpDates.Visible = False
    End Sub

    ''' <summary>
    ''' KeyCnt is reset and focus moves to the grid so the user can start typing a class name right
    ''' away.
    ''' </summary>
    Private Sub optActiveClass_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optActiveClass.CheckedChanged
        GroupGrid.Visible = False
        ClassGrid.Visible = True
        ClassKeys.Visible = True
        KeyCnt = 0
        grpDates.Visible = False
        ClassGrid.Focus()
    End Sub

    Private Sub optActiveGroup_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optActiveGroup.CheckedChanged
        GroupGrid.Visible = True
        ClassGrid.Visible = False
        ClassKeys.Visible = False
        grpDates.Visible = False
    End Sub

    ''' <summary>
    ''' The registration-range and inactive-range options both show the same date group, and the
    ''' export reads FDate and TDate for both.
    ''' </summary>
    Private Sub optActiveReg_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optActiveReg.CheckedChanged
        GroupGrid.Visible = False
        ClassGrid.Visible = False
        ClassKeys.Visible = False
        grpDates.Visible = True
    End Sub

    Private Sub optInactive_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optInactive.CheckedChanged
        GroupGrid.Visible = False
        ClassGrid.Visible = False
        ClassKeys.Visible = False
        grpDates.Visible = False
    End Sub

    Private Sub optInactiveDate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optInactiveDate.CheckedChanged
        GroupGrid.Visible = False
        ClassGrid.Visible = False
        ClassKeys.Visible = False
        grpDates.Visible = True
    End Sub

    Private Sub optProspect_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optProspect.CheckedChanged
        GroupGrid.Visible = False
        ClassGrid.Visible = False
        ClassKeys.Visible = False
        grpDates.Visible = False
    End Sub

    ''' <summary>
    ''' The button caption doubles as the toggle state. The comparison uses the literal text "Select
    ''' All", so the caption and this string must stay identical.
    ''' </summary>
    Private Sub btnAcctSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAcctSelect.Click
        If btnAcctSelect.Text = "Select All" Then
            btnAcctSelect.Text = "Clear All"
            For i = 0 To AccountList.Items.Count - 1
                AccountList.SetItemChecked(i, True)
            Next
        Else
            btnAcctSelect.Text = "Select All"
            For i = 0 To AccountList.Items.Count - 1
                AccountList.SetItemChecked(i, False)
            Next
        End If
    End Sub

    Private Sub btnStuSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStuSelect.Click
        If btnStuSelect.Text = "Select All" Then
            btnStuSelect.Text = "Clear All"
            For i = 0 To StudentList.Items.Count - 1
                StudentList.SetItemChecked(i, True)
            Next
        Else
            btnStuSelect.Text = "Select All"
            For i = 0 To StudentList.Items.Count - 1
                StudentList.SetItemChecked(i, False)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Any click clears the typed prefix. Only a click preceded by a right-button MouseDown opens
    ''' the roster dialog.
    ''' </summary>
    Private Sub ClassGrid_ClickCell(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.ClickCellEventArgs) Handles ClassGrid.ClickCell
        ClassKeys.Text = ""
        KeyCnt = 0
        If ClassGridRightClick Then
            'Show class roster
            If e.Cell.Row.Cells("ClID").Value = 0 Then
                MsgBox("There are no students in " & e.Cell.Row.Cells("ClType").Value & " Level " & e.Cell.Row.Cells("ClLevel").Value, MsgBoxStyle.Information, "Show Class Roster")
            Else
                ClassRoster.ClID = e.Cell.Row.Cells("ClID").Value
                ClassRoster.ClassName = " - " & e.Cell.Row.Cells("ClType").Value & " Level " & e.Cell.Row.Cells("ClLevel").Value & " on " & e.Cell.Row.Cells("ClDay").Value & " at " & e.Cell.Row.Cells("ClStart").Value
                ' The roster is shown modally and disposed afterward, so the next right-click
                ' works with a fresh default instance that gets the new ClID and ClassName.
                ClassRoster.ShowDialog()
                ClassRoster.Dispose()
            End If
            ' The flag is cleared so the next left-click does not reopen the roster.
            ClassGridRightClick = False
        End If
    End Sub

    Private Sub ClassGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ClassGrid.InitializeLayout

    End Sub

    Private Sub ClassGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles ClassGrid.InitializeRow
        ' IsDataRow skips rows that carry no data cells, such as group rows, before the ClType and
        ' ClDescription cells are read.
        If e.Row.IsDataRow = True Then
            e.Row.Cells("ClType").ToolTipText = "Description: " & e.Row.Cells("ClDescription").Value
        End If
    End Sub

    Private Sub ClassGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ClassGrid.KeyDown
        ' Moving with navigation keys abandons the typed prefix, so the next character starts a
        ' new search.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.PageUp Or e.KeyCode = Keys.PageDown Then
            ClassKeys.Text = ""
            KeyCnt = 0
        End If
    End Sub

    ''' <summary>
    ''' Letters, digits, apostrophe, hyphen, parentheses and space are uppercased and appended to
    ''' the prefix, backspace removes the last character, and any other key leaves the prefix alone
    ''' and skips the search.
    ''' </summary>
    Private Sub ClassGrid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ClassGrid.KeyPress
        Dim rw As UltraGridRow
        If Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = "'" Or e.KeyChar = "-" Or e.KeyChar = "(" Or e.KeyChar = ")" Or e.KeyChar = " " Then

            KeyCnt += 1
            If KeyCnt = 1 Then
                ClassKeys.Text = Char.ToUpper(e.KeyChar)
            Else
                ClassKeys.Text &= Char.ToUpper(e.KeyChar)
            End If

        ElseIf e.KeyChar = Chr(8) Then
            If ClassKeys.Text.Length > 0 Then
                ' KeyCnt drops along with the text, so the next typed character appends rather
                ' than restarting.
                ClassKeys.Text = Mid(ClassKeys.Text, 1, ClassKeys.Text.Length - 1)
                KeyCnt -= 1
            End If
        Else
            e.KeyChar = ""
            Exit Sub
        End If
        ' The grid selects the first row, in grid order, whose uppercased ClType sorts at or after
        ' the prefix. With rows Acro, Ballet and Jazz, typing "BA" skips ACRO and lands on BALLET.
        ' An empty prefix left by backspace matches the first row.
        For Each rw In ClassGrid.Rows
            If (rw.Cells("ClType").Value).ToString.ToUpper >= ClassKeys.Text Then
                ' The old selection is cleared first so only the matched row is selected, and it
                ' becomes the active row that the export reads.
                Me.ClassGrid.Selected.Rows.Clear()
                ClassGrid.ActiveRowScrollRegion.ScrollRowIntoView(rw)
                ClassGrid.ActiveRow = rw
                rw.Selected = True
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' MouseDown fires before ClickCell, so this records which button started the click for
    ''' ClickCell to read.
    ''' </summary>
    Private Sub ClassGrid_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ClassGrid.MouseDown
        'Set up right click in class grid.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ClassGridRightClick = True
        Else
            ClassGridRightClick = False
        End If
    End Sub

End Class
