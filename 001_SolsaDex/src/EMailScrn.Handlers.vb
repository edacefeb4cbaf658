Imports System.Data.OleDb
Imports Infragistics.Win.UltraWinGrid

Partial Public Class EMailScrn
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 1 while the send was started with the right mouse button: each message is then logged.
    ''' </summary>
    Private LogFile As Integer

#Region "Send Email"

    ''' <summary>
    ''' Sends the message, its attachments and a copy to the school when it asks for one, to the
    ''' addresses of the To list in groups of GroupSize, one message per group.
    ''' </summary>
    Private Sub SendMessage()
        ' The mail manager is created once and reused for every group of this send.
        Dim MailMgr As New _mailManager
        ' Blank entries and repeats are dropped here, so the count, the group total and the
        ' batches all work on distinct addresses.
        Dim Addresses As List(Of String) = AddressList(Me.ToList.Text)
        ' The list is rejoined with commas whatever the school's separator is, because GetToList
        ' cuts groups only at commas and takes them off the front of Remaining.
        Dim Remaining As String = String.Join(",", Addresses)
        Dim Batch As String
        Dim Result As String
        Dim CcAddr As String = ""
        Dim MsgNo As Integer = 0
        Dim Sent As Integer = 0
        Dim Total As Integer
        Dim Feedback As MsgBoxResult = MsgBoxResult.Ok

        If Addresses.Count = 0 Then
            MsgBox("Enter or select the email addresses to send to.", MsgBoxStyle.Information, "Send EMail")
            Me.ToList.Focus()
            Exit Sub
        End If
        If Me.Subject.Text.Trim.Length = 0 Then
            MsgBox("Enter the subject of the message.", MsgBoxStyle.Information, "Send EMail")
            Me.Subject.Focus()
            Exit Sub
        End If

        ' Example: 5 addresses with GroupSize 2 give Ceiling(2.5) = 3 messages, batched as "a, b",
        ' "c, d" and "e".
        Total = CInt(Math.Ceiling(Addresses.Count / Me.GroupSize.Value))
        Me.UseWaitCursor = True
        ' Lets the wait cursor show before the sends, which hold the form until they finish.
        Application.DoEvents()
        With oGlobal.School
            ' With EMailNotify anything other than 1, CcAddr stays empty.
            If .EMailNotify = 1 Then CcAddr = .SEMail
            ' Ends once GetToList has used up Remaining or after the user answers Cancel to a
            ' failure.
            Do While Remaining.Length > 0 And Feedback <> MsgBoxResult.Cancel
                ' Remaining is passed by reference, so each call removes the addresses it returns.
                Batch = GetToList(Remaining, Me.GroupSize.Value)
                ' MsgNo counts every group taken, including ones that fail and are skipped, so it
                ' always matches the "n of Total" shown.
                MsgNo += 1
                ' A failed group is sent again on Retry, skipped on Ignore; Cancel ends the run.
                Do
                    ' Every group goes as blind carbon copy, addressed to the sender, so recipients don't see each other.
                    Result = MailMgr.sendEMail(Me.FromAddr.Text, Me.FromAddr.Text, Me.Subject.Text, Me.Message.Text, .EMailSrvr, .EMailAcct, .EMailPwrd, .EMailPort, _
                                               LogFile, False, True, CcAddr, Me.AttachFiles, MsgNo.ToString, Total.ToString, Batch)
                    ' Success is judged only by the word "success" somewhere in the returned text;
                    ' any other text counts as a failure and is shown to the user.
                    If Result.Contains("success") Then
                        ' Sent counts groups, not addresses, so it is compared with Total at the
                        ' end.
                        Sent += 1
                        Exit Do
                    End If
                    ' The wait cursor is turned off while the error dialog waits for an answer.
                    Me.UseWaitCursor = False
                    ' The dialog shows which group failed, its addresses and the text the mail
                    ' manager returned.
                    EmailErrorDialog.EmailError.Text = "Unable to send message " & MsgNo & " of " & Total & " to" & vbCr & Batch & vbCr & vbCr & Result
                    ' Any answer other than Retry leaves the inner loop; only Cancel also stops
                    ' the outer one, so any other answer moves on to the next group.
                    Feedback = EmailErrorDialog.ShowDialog
                    EmailErrorDialog.Dispose()
                    Me.UseWaitCursor = True
                Loop While Feedback = MsgBoxResult.Retry
            Loop
        End With
        Me.UseWaitCursor = False
        ' LogFile is set by a right-button press and cleared only here, so logging lasts until a
        ' send finishes.
        LogFile = 0
        MsgBox("Messages sent: " & Sent & " of " & Total, MsgBoxStyle.Information, "Send EMail")
        ' If any group failed or was skipped, the form stays open with the message intact so it
        ' can be sent again.
        If Sent = Total Then Me.Close()
    End Sub

    Private Sub btnSend_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSend.MouseDown
        ' Pressing the right button only turns logging on for the next send.
        If e.Button = Windows.Forms.MouseButtons.Right Then LogFile = 1
    End Sub

    ''' <summary>
    ''' The addresses of a To list: commas, semicolons, the school's separator, spaces and line
    ''' breaks all part them; blanks and repeats are dropped.
    ''' </summary>
    Private Function AddressList(ByVal Addresses As String) As List(Of String)
        Dim List As New List(Of String)
        ' Space is a separator, so an address typed with a space in it is split into two entries.
        Dim Separators As New List(Of Char)(New Char() {","c, ";"c, " "c, ControlChars.Cr, ControlChars.Lf, ControlChars.Tab})
        ' Only the first character of EMailChr is used; an empty or missing one adds nothing.
        If Not String.IsNullOrEmpty(oGlobal.School.EMailChr) Then Separators.Add(oGlobal.School.EMailChr.Chars(0))
        ' RemoveEmptyEntries drops the blanks left by runs of separators such as "; " or a line
        ' break.
        For Each Address As String In Addresses.Split(Separators.ToArray, StringSplitOptions.RemoveEmptyEntries)
            If Not List.Contains(Address, StringComparer.OrdinalIgnoreCase) Then List.Add(Address)
        Next
        Return List
    End Function

#End Region

#Region "Message"

    ''' <summary>
    ''' MsgEnd keeps the caret's place in the message while the focus is elsewhere, so the
    ''' signature goes in where the user left off.
    ''' </summary>
    Private Sub Message_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Message.LostFocus
        ' Stores the caret before the focus moves, since the signature button takes the focus when
        ' it is clicked.
        MsgEnd = Me.Message.SelectionStart
    End Sub

    Private Sub Message_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Message.GotFocus
        ' Clamped because MsgEnd may lie past the end if the text has since been shortened.
        Me.Message.SelectionStart = Math.Min(MsgEnd, Me.Message.TextLength)
        Me.Message.SelectionLength = 0
    End Sub

    Private Sub Message_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Message.TextChanged
        ' Setting Text from code also raises this event, which is why btnSignature and
        ' btnLoadMessage set MsgEnd again after they assign the text.
        MsgEnd = Me.Message.SelectionStart
    End Sub

    Private Sub btnSignature_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSignature.Click
        ' The clamp keeps Insert from throwing when MsgEnd is past the end of the text.
        Dim Pos As Integer = Math.Min(MsgEnd, Me.Message.TextLength)
        ' The signature is wrapped in line breaks so it sits on its own lines.
        Dim Sig As String = vbCrLf & oGlobal.School.EMailSig & vbCrLf
        Me.Message.Text = Me.Message.Text.Insert(Pos, Sig)
        ' Example: MsgEnd 10 and signature "Thanks" give a 10-character Sig, so MsgEnd becomes 20,
        ' just after the signature, and a second click inserts after the first one.
        MsgEnd = Pos + Sig.Length
        ' Focusing raises Message_GotFocus, which moves the caret to MsgEnd.
        Me.Message.Focus()
    End Sub

    ''' <summary>
    ''' A saved message is a text file in the Documents folder: the subject on the first line, the
    ''' message after it.
    ''' </summary>
    Private Sub btnSaveMessage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveMessage.Click
        ' The Using block disposes the dialog when the save is done or cancelled.
        Using SaveDialog As New SaveFileDialog
            SaveDialog.InitialDirectory = oGlobal.INIPath & "\Documents"
            SaveDialog.Filter = "Email Messages (*.msg)|*.msg"
            SaveDialog.DefaultExt = "msg"
            If SaveDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Load splits at the first line break, so the subject comes back intact only if it
                ' has no line break of its own.
                IO.File.WriteAllText(SaveDialog.FileName, Me.Subject.Text & vbCrLf & Me.Message.Text)
            End If
        End Using
    End Sub

    Private Sub btnLoadMessage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadMessage.Click
        ' OpenFileDialog1 is shared with btnAttach, so each use sets its own folder and filter and
        ' clears the last file name.
        Me.OpenFileDialog1.InitialDirectory = oGlobal.INIPath & "\Documents"
        Me.OpenFileDialog1.Filter = "Email Messages (*.msg)|*.msg"
        Me.OpenFileDialog1.FileName = ""
        If Me.OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim Saved As String = IO.File.ReadAllText(Me.OpenFileDialog1.FileName)
            ' InStr is 1-based and gives 0 when no line break is found.
            Dim J As Integer = InStr(Saved, vbCrLf)
            If J > 0 Then
                ' Example: "Hi" & vbCrLf & "Body" gives J = 3, the subject "Hi" and, from position
                ' 5, the message "Body".
                Me.Subject.Text = Mid(Saved, 1, J - 1)
                Me.Message.Text = Mid(Saved, J + 2)
            Else
                ' A file without a line break is read as a subject with an empty message.
                Me.Subject.Text = Saved
                Me.Message.Text = ""
            End If
            ' The caret is placed at the end so a signature added next goes after the loaded text.
            MsgEnd = Me.Message.TextLength
        End If
    End Sub

#End Region

#Region "Attachments"

    Private Sub btnAttach_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAttach.Click
        Me.OpenFileDialog1.InitialDirectory = oGlobal.INIPath & "\Documents"
        Me.OpenFileDialog1.Filter = "All Files (*.*)|*.*"
        Me.OpenFileDialog1.FileName = ""
        If Me.OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Only an identical path string counts as a duplicate.
            If Not Me.AttachList.Items.Contains(Me.OpenFileDialog1.FileName) Then
                Me.AttachList.Items.Add(Me.OpenFileDialog1.FileName)
                ' The array is rebuilt after every change so SendMessage always gets the current
                ' list.
                SetAttachFiles()
            End If
        End If
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        If Me.AttachList.SelectedIndex >= 0 Then
            Me.AttachList.Items.RemoveAt(Me.AttachList.SelectedIndex)
            SetAttachFiles()
        End If
    End Sub

    Private Sub AttachList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AttachList.SelectedIndexChanged
        ' Remove is enabled only while an attachment is selected, which btnRemove_Click also
        ' checks.
        Me.btnRemove.Enabled = (Me.AttachList.SelectedIndex >= 0)
    End Sub

    ''' <summary>
    ''' AttachFiles holds the listed files; with none it keeps its one empty slot.
    ''' </summary>
    Private Sub SetAttachFiles()
        ' ReDim without Preserve empties the old array; three listed files give ReDim(2), indexes
        ' 0 to 2.
        ReDim AttachFiles(Math.Max(Me.AttachList.Items.Count - 1, 0))
        For I As Integer = 0 To Me.AttachList.Items.Count - 1
            AttachFiles(I) = Me.AttachList.Items(I)
        Next
    End Sub

#End Region

#Region "Select Addresses"

    ''' <summary>
    ''' Opens the address lists, each loaded the first time with the choice its options show.
    ''' </summary>
    Private Sub btnSelectAddresses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAddresses.Click
        ' Each table loads only while it is empty, through the handler of its checked option, so
        ' later openings keep the loaded rows and their selections; a list that loads no rows is
        ' queried again on the next opening.
        If Me.DB_MainMenu.Account.Rows.Count = 0 Then
            If Me.AcctAll.Checked Then AcctAll_CheckedChanged(sender, e)
            If Me.AcctActive.Checked Then AcctActive_CheckedChanged(sender, e)
            If Me.AcctInactive.Checked Then AcctInactive_CheckedChanged(sender, e)
            If Me.AcctProspect.Checked Then AcctProspect_CheckedChanged(sender, e)
        End If
        If Me.DB_MainMenu.Student.Rows.Count = 0 Then
            If Me.StuAll.Checked Then StuAll_CheckedChanged(sender, e)
            If Me.StuActive.Checked Then StuActive_CheckedChanged(sender, e)
            If Me.StuInactive.Checked Then StuInactive_CheckedChanged(sender, e)
            If Me.StuProspect.Checked Then StuProspect_CheckedChanged(sender, e)
        End If
        If Me.DB_MainMenu.Classes.Rows.Count = 0 Then
            If Me.ClDayTime.Checked Then
                ' The fill follows the class order option, as in ClDayTime_CheckedChanged and
                ' ClClass_CheckedChanged.
                Me.ClassesTableAdapter.FillBy2(Me.DB_MainMenu.Classes)
            Else
                Me.ClassesTableAdapter.FillBy0(Me.DB_MainMenu.Classes)
            End If
            ' Nothing is selected after a fresh load, so the counter starts at 0.
            Me.TotalClasses.Text = "Selected: 0/" & Me.ClassGrid.Rows.Count.ToString
        End If
        If Me.DB_MainMenu.Staff.Rows.Count = 0 Then
            Me.StaffTableAdapter.Fill(Me.DB_MainMenu.Staff)
            Me.TotalStaff.Text = "Selected: 0/" & Me.StaffGrid.Rows.Count.ToString
        End If
        If Me.DB_MainMenu.MailCode.Rows.Count = 0 Then
            Me.MailCodeTableAdapter.Fill(Me.DB_MainMenu.MailCode)
        End If
        ' The selection panel is shown over the form rather than in a separate window.
        Me.SelectAddr.Visible = True
        Me.SelectAddr.BringToFront()
        ' Resets the typed search and focuses the grid of whichever tab is open.
        EMailAddrTab_SelectedIndexChanged(sender, e)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel hides the panel and leaves the To list as it was.
        Me.SelectAddr.Visible = False
    End Sub

    ''' <summary>
    ''' Adds the addresses of the rows picked on the open tab to the To list: the accounts' or
    ''' students' own, the students (or their accounts) of the picked classes, the accounts or
    ''' students of the picked mail code groups, or the picked staff.
    ''' </summary>
    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        ' Starts from the addresses already in the To list, so copied ones are merged without
        ' repeats, and Before shows whether any were added.
        Dim Addresses As List(Of String) = AddressList(Me.ToList.Text)
        Dim Before As Integer = Addresses.Count
        Dim SQL As String

        ' The tabs are, in order, accounts, students, classes, mail code groups and staff.
        Select Case Me.EMailAddrTab.SelectedIndex
            Case 0
                For Each r As UltraGridRow In Me.AccountGrid.Selected.Rows
                    ' Appending "" turns an empty cell into an empty text, which adds nothing, and
                    ' a cell holding several addresses adds each of them.
                    AddAddresses(Addresses, r.Cells("EMail").Value & "")
                Next
            Case 1
                For Each r As UltraGridRow In Me.StudentGrid.Selected.Rows
                    AddAddresses(Addresses, r.Cells("EMail").Value & "")
                Next
            Case 2
                ' AcctEMails picks the accounts of the roster rows instead of the students
                ' themselves; DISTINCT drops repeats within each class.
                If Me.AcctEMails.Checked Then
                    SQL = "SELECT DISTINCT Account.EMail FROM ClRoster INNER JOIN Account ON ClRoster.AcctID=Account.AcctID WHERE ClRoster.ClID=?"
                Else
                    SQL = "SELECT DISTINCT Student.EMail FROM ClRoster INNER JOIN Student ON ClRoster.StuID=Student.StuID WHERE ClRoster.ClID=?"
                End If
                For Each r As UltraGridRow In Me.ClassGrid.Selected.Rows
                    ' One query runs for each selected class, its ClID filling the ? placeholder.
                    AddQueryAddresses(Addresses, SQL, r.Cells("ClID").Value)
                Next
            Case 3
                Dim Status As Integer
                ' The status codes 0, 1 and 2 match the ones the account and student options load
                ' with.
                If Me.rbAcctActiveByGroup.Checked Or Me.rbStuActiveByGroup.Checked Then
                    Status = 0
                ElseIf Me.rbAcctInactiveByGroup.Checked Or Me.rbStuInactiveByGroup.Checked Then
                    Status = 1
                Else
                    Status = 2
                End If
                ' Any account option picks the account query; otherwise the student query runs.
                If Me.rbAcctActiveByGroup.Checked Or Me.rbAcctInactiveByGroup.Checked Or Me.rbAcctProspectByGroup.Checked Then
                    SQL = "SELECT DISTINCT Account.EMail FROM AcctMail INNER JOIN Account ON AcctMail.AcctID=Account.AcctID WHERE AcctMail.MCode=? AND Account.Status=?"
                Else
                    SQL = "SELECT DISTINCT Student.EMail FROM StuMail INNER JOIN Student ON StuMail.StuID=Student.StuID WHERE StuMail.MCode=? AND Student.Status=?"
                End If
                For Each r As UltraGridRow In Me.AvailableGroupGrid.Selected.Rows
                    ' The values follow the order of the placeholders: the mail code first, then
                    ' the status.
                    AddQueryAddresses(Addresses, SQL, r.Cells("MailCode").Value & "", Status)
                Next
            Case 4
                For Each r As UltraGridRow In Me.StaffGrid.Selected.Rows
                    ' Staff addresses are read from the table by StaffID instead of from the grid
                    ' cells.
                    AddQueryAddresses(Addresses, "SELECT EMail FROM Staff WHERE StaffID=?", r.Cells("StaffID").Value)
                Next
        End Select

        ' With nothing new the panel stays open so the user can pick other entries.
        If Addresses.Count = Before Then
            MsgBox("The selected entries have no new email addresses.", MsgBoxStyle.Information, "Select Email Addresses")
            Exit Sub
        End If
        Me.ToList.Text = String.Join(oGlobal.School.EMailChr & " ", Addresses)
        Me.SelectAddr.Visible = False
    End Sub

    ''' <summary>
    ''' Each text is split with AddressList, so a field with several addresses adds every one,
    ''' skipping any already present in any case.
    ''' </summary>
    Private Sub AddAddresses(ByVal Addresses As List(Of String), ByVal Text As String)
        For Each Address As String In AddressList(Text)
            If Not Addresses.Contains(Address, StringComparer.OrdinalIgnoreCase) Then Addresses.Add(Address)
        Next
    End Sub

    ''' <summary>
    ''' The values go to ExecQueryReturnDR in the order of the query's placeholders; the Using block
    ''' disposes the reader even if adding fails.
    ''' </summary>
    Private Sub AddQueryAddresses(ByVal Addresses As List(Of String), ByVal SQL As String, ByVal ParamArray Values() As Object)
        Using dr As OleDbDataReader = ExecQueryReturnDR(SQL, Values)
            While dr.Read
                ' Rows whose email is null are skipped.
                If Not IsDBNull(dr.Item("EMail")) Then AddAddresses(Addresses, dr.Item("EMail"))
            End While
        End Using
    End Sub

    Private Sub AcctAll_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AcctAll.CheckedChanged
        ' CheckedChanged fires for the option being cleared as well, so only the newly checked one
        ' loads.
        If Me.AcctAll.Checked Then
            Me.AccountTableAdapter.FillBy1(Me.DB_MainMenu.Account)
            AccountsLoaded()
        End If
    End Sub

    Private Sub AcctActive_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AcctActive.CheckedChanged
        If Me.AcctActive.Checked Then
            ' The second argument is the status: 0 here, 1 for inactive and 2 for prospects.
            Me.AccountTableAdapter.FillBy2(Me.DB_MainMenu.Account, 0)
            AccountsLoaded()
        End If
    End Sub

    Private Sub AcctInactive_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AcctInactive.CheckedChanged
        If Me.AcctInactive.Checked Then
            Me.AccountTableAdapter.FillBy2(Me.DB_MainMenu.Account, 1)
            AccountsLoaded()
        End If
    End Sub

    Private Sub AcctProspect_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AcctProspect.CheckedChanged
        If Me.AcctProspect.Checked Then
            Me.AccountTableAdapter.FillBy2(Me.DB_MainMenu.Account, 2)
            AccountsLoaded()
        End If
    End Sub

    ''' <summary>
    ''' Reloading drops the selection and restarts the typed search.
    ''' </summary>
    Private Sub AccountsLoaded()
        Me.TotalAccounts.Text = "Selected: 0/" & Me.AccountGrid.Rows.Count.ToString
        Me.AcctKeys.Text = ""
        Me.KeyCnt = 0
        ' The focus moves only while the panel is open, because btnSelectAddresses_Click loads the
        ' lists before showing it.
        If Me.SelectAddr.Visible Then Me.AccountGrid.Focus()
    End Sub

    Private Sub AcctRegSort_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcctRegSort.CheckedChanged
        ' Clearing first leaves one sorted column, which the type-ahead search relies on; False
        ' sorts it ascending.
        Me.AccountGrid.DisplayLayout.Bands(0).SortedColumns.Clear()
        If Me.AcctRegSort.Checked = True Then
            Me.AccountGrid.DisplayLayout.Bands(0).SortedColumns.Add(Me.AccountGrid.DisplayLayout.Bands(0).Columns("DateReg"), False)
        Else
            Me.AccountGrid.DisplayLayout.Bands(0).SortedColumns.Add(Me.AccountGrid.DisplayLayout.Bands(0).Columns("AcctName"), False)
        End If
        Me.AcctKeys.Text = ""
        Me.KeyCnt = 0
        Me.AccountGrid.Focus()
    End Sub

    Private Sub btnSelectAccounts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAccounts.Click
        ' Selects every row in the grid.
        For Each r As UltraGridRow In Me.AccountGrid.Rows
            r.Selected = True
        Next
    End Sub

    Private Sub btnSelectStudents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectStudents.Click
        For Each r As UltraGridRow In Me.StudentGrid.Rows
            r.Selected = True
        Next
    End Sub

#End Region

#Region "Account and Student Lists"

    Private Sub AccountGrid_AfterSelectChange(ByVal sender As Object, ByVal e As AfterSelectChangeEventArgs) Handles AccountGrid.AfterSelectChange
        ' Shows the count as selected/total, for example "Selected: 3/12".
        Me.TotalAccounts.Text = "Selected: " & Me.AccountGrid.Selected.Rows.Count.ToString & "/" & Me.AccountGrid.Rows.Count.ToString
    End Sub

    Private Sub AccountGrid_AfterSortChange(ByVal sender As Object, ByVal e As BandEventArgs) Handles AccountGrid.AfterSortChange
        ' After a re-sort the typed text no longer matches the order, so the search starts over.
        Me.AcctKeys.Text = ""
        Me.KeyCnt = 0
    End Sub

    Private Sub AccountGrid_ClickCell(ByVal sender As Object, ByVal e As ClickCellEventArgs) Handles AccountGrid.ClickCell
        Me.AcctKeys.Text = ""
        Me.KeyCnt = 0
    End Sub

    Private Sub AccountGrid_InitializeLayout(ByVal sender As Object, ByVal e As InitializeLayoutEventArgs) Handles AccountGrid.InitializeLayout
        ' The active row takes the system caption colours so it stands out.
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = System.Drawing.SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
    End Sub

    Private Sub AccountGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles AccountGrid.KeyDown
        ' Moving with the arrow or page keys abandons the typed search.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.PageUp Or e.KeyCode = Keys.PageDown Then
            Me.AcctKeys.Text = ""
            Me.KeyCnt = 0
        End If
    End Sub

    Private Sub AccountGrid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AccountGrid.KeyPress
        ' Only name-like characters extend the search; KeyCnt is shared by all the grids and reset
        ' on every tab change.
        If Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = "'" Or e.KeyChar = "-" Or e.KeyChar = "(" Or e.KeyChar = ")" Or e.KeyChar = " " Then
            Me.KeyCnt += 1
            ' A first key after a reset replaces what the label still shows.
            If Me.KeyCnt = 1 Then
                Me.AcctKeys.Text = Char.ToUpper(e.KeyChar)
            Else
                Me.AcctKeys.Text &= Char.ToUpper(e.KeyChar)
            End If
        ElseIf e.KeyChar = vbBack Then
            If Me.AcctKeys.Text.Length > 0 Then
                Me.AcctKeys.Text = Mid(Me.AcctKeys.Text, 1, Me.AcctKeys.Text.Length - 1)
                Me.KeyCnt -= 1
            End If
        Else
            ' Any other key leaves before the search, so the selection does not move.
            e.KeyChar = ""
            Return
        End If

        ' The search runs on the column the list is sorted on, ascending.
        Dim Column As String = If(Me.AcctRegSort.Checked, "DateReg", "AcctName")
        ' The jump works only when the column is sorted ascending, since it stops at the first row
        ' at or after the typed text.
        If Me.AccountGrid.DisplayLayout.Bands(0).Columns(Column).SortIndicator = SortIndicator.Ascending Then
            For Each r As UltraGridRow In Me.AccountGrid.Rows
                ' Example: typing "SM" with AcctName ascending lands on the first name at or after
                ' "SM"; if no row qualifies, nothing changes.
                If r.Cells(Column).Value.ToString.ToUpper >= Me.AcctKeys.Text Then
                    ' The earlier selection is cleared so only the found row stays selected.
                    Me.AccountGrid.Selected.Rows.Clear()
                    Me.AccountGrid.ActiveRowScrollRegion.ScrollRowIntoView(r)
                    Me.AccountGrid.ActiveRow = r
                    r.Selected = True
                    Exit For
                End If
            Next
        End If
    End Sub

    Private Sub StudentGrid_AfterSelectChange(ByVal sender As Object, ByVal e As AfterSelectChangeEventArgs) Handles StudentGrid.AfterSelectChange
        ' Shows the count as selected/total, for example "Selected: 3/12".
        Me.TotalStudents.Text = "Selected: " & Me.StudentGrid.Selected.Rows.Count.ToString & "/" & Me.StudentGrid.Rows.Count.ToString
    End Sub

    Private Sub StudentGrid_AfterSortChange(ByVal sender As Object, ByVal e As BandEventArgs) Handles StudentGrid.AfterSortChange
        Me.StuKeys.Text = ""
        Me.KeyCnt = 0
    End Sub

    Private Sub StudentGrid_ClickCell(ByVal sender As Object, ByVal e As ClickCellEventArgs) Handles StudentGrid.ClickCell
        Me.StuKeys.Text = ""
        Me.KeyCnt = 0
    End Sub

    Private Sub StudentGrid_InitializeLayout(ByVal sender As Object, ByVal e As InitializeLayoutEventArgs) Handles StudentGrid.InitializeLayout
        ' The same active row colours as the account grid.
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = System.Drawing.SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
    End Sub

    Private Sub StudentGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles StudentGrid.KeyDown
        ' Moving with the arrow or page keys restarts the typed student search.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.PageUp Or e.KeyCode = Keys.PageDown Then
            Me.StuKeys.Text = ""
            Me.KeyCnt = 0
        End If
    End Sub

#End Region

End Class
