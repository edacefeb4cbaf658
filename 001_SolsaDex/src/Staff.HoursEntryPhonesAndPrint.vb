' Runs the Staff form's hours-worked entry panel, the three phone fields, the note-date button and
' the two print buttons. Add opens the panel with the current date and time and links each start
' picker (hour, minute, AM/PM) to its end picker through the SameHr, SameMin and SameAmPm flags,
' so start changes are copied to the end until the end is edited. Every picker change calls
' GetHours, and Save checks StaffHours before it adds or updates a row through _staffManager. Save
' then refills the grid and closes the panel through the Cancel handler. The phone fields prefill
' the school's default area code on entry, clear it if nothing else was typed, and check the digit
' count against the field's mask.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class Staff
    Inherits System.Windows.Forms.Form

    '**Hours WORKED**
    '*****************

    Private Sub HoursComment_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles HoursComment.GotFocus
        ' Selecting the whole comment on entry means typing replaces the old text instead of
        ' adding to it.
        HoursComment.Select(0, HoursComment.TextLength)
    End Sub

    Private Sub HoursType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HoursType.SelectedIndexChanged
        ' Save becomes available only once a Type entry is chosen.
        If HoursType.SelectedIndex > -1 Then btnHoursSave.Enabled = True
    End Sub


    Private Sub btnHoursAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHoursAdd.Click
        Dim Hr As Integer
        Dim [Rem] As Integer

        HoursFrame.Visible = True

        SDate.Value = Today.Date

        ' DivRem returns 0 before noon and 1 from noon on, which is used directly as the AM/PM
        ' index; Rem is the hour within the half day, 0 to 11. For example, 15:40 gives Hr 1 and
        ' Rem 3, so SHr gets index 2 (the third hour entry).
        Hr = Math.DivRem(Now.Hour, 12, [Rem])
        ' Rem is 0 at midnight and noon, and that maps to the last entry, index 11. A remainder of
        ' 12 cannot come out of a division by 12.
        If [Rem] = 12 Or [Rem] = 0 Then
            SHr.SelectedIndex = 11
        Else
            SHr.SelectedIndex = [Rem] - 1
        End If
        ' The minute list is indexed directly by the minute value, 0 to 59.
        SMin.SelectedIndex = Now.Minute
        SAmPm.SelectedIndex = Hr

        ' Setting the end pickers fires their SelectedIndexChanged handlers, and those clear the
        ' Same flags. That is why the flags are set back to True only after these three lines.
        EHr.SelectedIndex = SHr.SelectedIndex
        EMin.SelectedIndex = SMin.SelectedIndex
        EAmPm.SelectedIndex = SAmPm.SelectedIndex
        SameHr = True
        SameMin = True
        SameAmPm = True

        ' These two lines reset the running total and its display so a new entry starts from zero.
        StaffHours = 0

        Hours.Text = "0:00"

        HoursComment.Text = ""
        HoursType.SelectedIndex = 0

        ' This line comes after HoursType is set to index 0, which can fire the handler that
        ' enables Save. So Save starts disabled here until the type is chosen again.
        btnHoursSave.Enabled = False
        btnHoursSave.Text = "Save"
        btnHoursAdd.Enabled = False
        ' The grid stays locked while the panel is open because the update path in Save reads
        ' HoursGrid.ActiveRow.
        HoursGrid.Enabled = False

        SDate.Focus()
    End Sub

    Private Sub btnHoursSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHoursSave.Click
        Dim oStaff As New _staffManager
        Dim iTime As Integer
        Dim iHH As Integer
        Dim NewHourRow As Integer
        Dim dSD As Date
        Dim dED As Date

        ' An early exit here, or at the zero-hours check, leaves the panel open so the user can
        ' correct the entry.
        If HoursType.SelectedIndex < 0 Or HoursType.SelectedIndex >= HoursType.Items.Count Then
            MsgBox("Please select an entry" & Chr(13) & _
                    "from the 'Type' dropdown", MsgBoxStyle.Information, _
                    "Save Hours Entry")
            Exit Sub
        End If

        ' StaffHours is tested right after GetHours runs, so a zero total blocks the save.
        GetHours()
        If StaffHours = 0 Then
            MsgBox("'Hours Worked' must not be zero.", MsgBoxStyle.Information)
            Hours.Focus()
            Exit Sub
        Else
            ' Both times default to the current moment and are replaced only when the joined
            ' picker text parses as a date.
            dSD = Now
            dED = Now
            NewHourRow = 0
            ' The date text, hour, minute and AM/PM text are joined into one string such as
            ' "<date> 3:05 PM" and converted only if IsDate accepts it.
            If IsDate(SDate.Text & " " & SHr.Text & ":" & SMin.Text & " " & _
                        SAmPm.Text) Then _
                    dSD = CDate(SDate.Text & " " & SHr.Text & ":" & SMin.Text & " " & _
                        SAmPm.Text)
            If IsDate(EDate.Text & " " & EHr.Text & ":" & EMin.Text & " " & _
                        EAmPm.Text) Then _
                    dED = CDate(EDate.Text & " " & EHr.Text & ":" & EMin.Text & " " & _
                        EAmPm.Text)

            ' InStr is 1-based, so iTime is the colon's position. A colon at position 1 or no
            ' colon at all leaves the hours part at 0.
            iTime = InStr(Hours.Text, ":")
            If iTime > 1 Then
                iHH = CInt(Hours.Text.Substring(0, iTime - 1))
            Else
                iHH = 0
            End If
            ' Because the colon's 1-based position equals the 0-based index of the next character,
            ' Substring(iTime) takes the minutes. For example, "7:30" gives colon 2, iHH 7,
            ' minutes "30", so 450 minutes and StaffHours 7.5. With no colon, InStr returns 0 and
            ' the whole text is read as minutes.
            iTime = CInt(Hours.Text.Substring(iTime))
            iTime += iHH * 60
            ' The saved figure comes from the Hours text, not from whatever GetHours left in
            ' StaffHours.
            StaffHours = CSng(iTime / 60)

            ' Add and Cancel set the caption to "Save". Any other caption takes the update path,
            ' which uses HourID and the grid's active row.
            If btnHoursSave.Text = "Save" Then
                oStaff.addStaffHours(oGlobal.SchID, oGlobal.StaffID, CStr(dSD), CStr(dED), _
                        StaffHours, CInt(HoursType.SelectedValue), _
                        HoursComment.Text)
                ' The row count before the refill is the index the new row gets if it lands at the
                ' end of the refilled grid.
                NewHourRow = HoursGrid.Rows.Count
            Else
                ' The row position is read before the refill so the same position can be made
                ' active again afterwards.
                NewHourRow = HoursGrid.ActiveRow.Index
                oStaff.updateStaffHours(HourID, dSD, dED, StaffHours, _
                        CInt(HoursType.SelectedValue), HoursComment.Text)
            End If
            ' The refill reloads every hours row for the current staff member, so the grid shows
            ' what was just written.
            StaffHoursTableAdapter.Fill(Me.DB_Staff.StaffHours, oGlobal.StaffID)
            HoursGrid.ActiveRow = HoursGrid.Rows(NewHourRow)
            HoursGrid.ActiveRowScrollRegion.ScrollRowIntoView(HoursGrid.ActiveRow)
        End If

        ' The Cancel handler closes the panel and re-enables Add and the grid. It also makes the
        ' last grid row active, which replaces the row chosen just above.
        btnHoursCancel_Click(sender, e)
    End Sub

    Private Sub btnHoursCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHoursCancel.Click
        ' This guard keeps an empty grid from being indexed at -1.
        If HoursGrid.Rows.Count > 0 Then
            HoursGrid.ActiveRow = HoursGrid.Rows(HoursGrid.Rows.Count - 1)
            HoursGrid.ActiveRowScrollRegion.ScrollRowIntoView(HoursGrid.ActiveRow)
        End If
        HoursFrame.Visible = False
        btnHoursSave.Text = "Save"
        btnHoursAdd.Enabled = True
        HoursGrid.Enabled = True
    End Sub

    Private Sub btnInsertDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsertDate.Click
        ' The note line is added at the top: the short date, a dash and a space, and a line break
        ' before the existing text.
        Notes.Text = Now.Date.ToShortDateString & "- " & ControlChars.CrLf & Notes.Text
        ' InStr gives the 1-based position of "- ", so adding 1 yields the 0-based index just past
        ' the space. The caret lands after the dash, ready for typing.
        Notes.SelectionStart = InStr(Notes.Text, "- ") + 1
        Notes.SelectionLength = 0
        Notes.Focus()
    End Sub

    Private Sub Phone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Phone.Click
        Dim strPhone As String

        ' Mask punctuation (parentheses, spaces and dashes) is stripped so only the typed
        ' characters are counted and compared.
        strPhone = Phone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "")
        ' If only the area code is present, a click puts the caret after it. The +1 steps over the
        ' opening parenthesis of the "(###)" mask.
        If strPhone.Length = oGlobal.School.DefaultAreaCode.Length Then
            Phone.SelectionStart = oGlobal.School.DefaultAreaCode.Length + 1
        End If
    End Sub

    Private Sub Phone_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Phone.GotFocus
        Dim strPhone As String

        strPhone = Phone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "")
        ' An empty field gets the default area code on entry. With an empty default, the caret is
        ' not moved.
        If strPhone.Length = 0 Then
            Phone.Text = oGlobal.School.DefaultAreaCode
            If oGlobal.School.DefaultAreaCode.Length > 0 Then
                Phone.SelectionStart = 1 + oGlobal.School.DefaultAreaCode.Length
            End If
        End If
    End Sub

    Private Sub Phone_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Phone.LostFocus
        Dim strPhone As String
        Dim iPhone As Integer

        strPhone = Phone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "")
        ' A field holding nothing but the default area code is cleared, so an untouched field is
        ' left empty rather than partly filled.
        If strPhone = oGlobal.School.DefaultAreaCode Then
            Phone.Text = ""
        End If

        ' The digits are counted again after that possible clear, and an empty field skips
        ' validation.
        iPhone = Phone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length
        If iPhone > 0 Then
            ' Masks that start with a 7-character local pattern need at least 7 characters. Every
            ' other mask is treated as the area-code form and needs 10.
            If Strings.Left(Phone.Mask, 8) = "###-####" Or Strings.Left(Phone.Mask, 8) = "&&&&&&&&" Then
                If iPhone < 7 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    ' Refocusing keeps the user in the field. The GotFocus handler prefills only
                    ' an empty field, so the typed digits stay.
                    Phone.Focus()
                End If
            Else ' Phone.Mask = "(###) ###-####"
                If iPhone < 10 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    Phone.Focus()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The Cell handlers follow the same area-code and length rules as the Phone handlers.
    ''' </summary>
    Private Sub Cell_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cell.Click
        Dim strPhone As String

        strPhone = Cell.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "")
        If strPhone.Length = oGlobal.School.DefaultAreaCode.Length Then
            Cell.SelectionStart = oGlobal.School.DefaultAreaCode.Length + 1
        End If
    End Sub

    Private Sub Cell_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cell.GotFocus
        Dim strPhone As String

        strPhone = Cell.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "")
        If strPhone.Length = 0 Then
            Cell.Text = oGlobal.School.DefaultAreaCode
            If oGlobal.School.DefaultAreaCode.Length > 0 Then
                Cell.SelectionStart = 1 + oGlobal.School.DefaultAreaCode.Length
            End If
        End If
    End Sub

    Private Sub Cell_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cell.LostFocus
        Dim strPhone As String
        Dim iPhone As Integer

        strPhone = Cell.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "")
        If strPhone = oGlobal.School.DefaultAreaCode Then
            Cell.Text = ""
        End If

        iPhone = Cell.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length
        If iPhone > 0 Then
            If Strings.Left(Cell.Mask, 8) = "###-####" Or Strings.Left(Cell.Mask, 8) = "&&&&&&&&" Then
                If iPhone < 7 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    Cell.Focus()
                End If
            Else ' Cell.Mask = "(###) ###-####"
                If iPhone < 10 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    Cell.Focus()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The WorkPhone handlers follow the same area-code and length rules as the Phone handlers.
    ''' </summary>
    Private Sub WorkPhone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WorkPhone.Click
        Dim strPhone As String

        strPhone = WorkPhone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "")
        If strPhone.Length = oGlobal.School.DefaultAreaCode.Length Then
            WorkPhone.SelectionStart = oGlobal.School.DefaultAreaCode.Length + 1
        End If
    End Sub

    Private Sub WorkPhone_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles WorkPhone.GotFocus
        Dim strPhone As String

        strPhone = WorkPhone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "")
        If strPhone.Length = 0 Then
            WorkPhone.Text = oGlobal.School.DefaultAreaCode
            If oGlobal.School.DefaultAreaCode.Length > 0 Then
                WorkPhone.SelectionStart = 1 + oGlobal.School.DefaultAreaCode.Length
            End If
        End If
    End Sub

    Private Sub WorkPhone_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles WorkPhone.LostFocus
        Dim strPhone As String
        Dim iPhone As Integer

        strPhone = WorkPhone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "")
        If strPhone = oGlobal.School.DefaultAreaCode Then
            WorkPhone.Text = ""
        End If

        iPhone = WorkPhone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length
        If iPhone > 0 Then
            If Strings.Left(WorkPhone.Mask, 8) = "###-####" Or Strings.Left(WorkPhone.Mask, 8) = "&&&&&&&&" Then
                If iPhone < 7 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    WorkPhone.Focus()
                End If
            Else ' WorkPhone.Mask = "(###) ###-####"
                If iPhone < 10 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    WorkPhone.Focus()
                End If
            End If
        End If
    End Sub

    Private Sub btnPrintScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintScreen.Click
        Dim oRpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim PS As New Printing.PrinterSettings
        Dim PgS As New Printing.PageSettings
        Dim PD As New PrintDialog

        ' The staff record is saved first so the report, which reads from the database, sees the
        ' current notes.
        SaveStaff()
        If Notes.Text.Length = 0 Then
            MsgBox("You have not entered any Staff notes.", MsgBoxStyle.Information, "No Staff Note")
            Exit Sub
        End If

        ' DoEvents lets the wait cursor appear before the report loads.
        Me.UseWaitCursor = True : Application.DoEvents()

        Try
            oRpt.FileName = oGlobal.ReportPath & "stfnote.rpt"
            ' The selection formula limits the report to the current staff member's record.
            oRpt.RecordSelectionFormula = "{Staff.StaffID}=" & CStr(oGlobal.StaffID)
            oGlobal.SetDBLogonForReport(oRpt)
            ' The dialog offers whole-report printing only, since selection and page ranges are
            ' switched off.
            PD.AllowSelection = False
            PD.AllowSomePages = False
            If PD.ShowDialog = DialogResult.OK Then
                PS = PD.PrinterSettings
                PgS = PD.PrinterSettings.DefaultPageSettings
                oRpt.PrintToPrinter(PS, PgS, False)
            End If
            PD.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Print Report Error")
        Finally
            ' The report is disposed on both success and failure. The cursor is reset after the
            ' Try block, so it also returns to normal after an error message.
            oRpt.Dispose()
        End Try
        Me.UseWaitCursor = False
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        My.Forms.StaffReports.ShowDialog()
        ' Disposing the default instance means the next My.Forms.StaffReports access creates a
        ' fresh form.
        My.Forms.StaffReports.Dispose()
    End Sub

    Private Sub SHr_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SHr.LostFocus
        ' IsNumeric is checked before CInt so typed text cannot make the conversion throw.
        ' Out-of-range input falls back to the current hour.
        If Not IsNumeric(SHr.Text) Then
            ' (Now.Hour + 11) Mod 12 maps the 24-hour clock onto the 1 to 12 list the same way Add
            ' does. For example, 15 gives 26 Mod 12 = 2, the same index as a 3 o'clock hour, and
            ' hours 0 and 12 give 11.
            SHr.SelectedIndex = (Now.Hour + 11) Mod 12
        Else
            If CInt(SHr.Text) < 1 Or CInt(SHr.Text) > 12 Then
                SHr.SelectedIndex = (Now.Hour + 11) Mod 12
            End If
        End If
    End Sub

    Private Sub SHr_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SHr.SelectedIndexChanged
        ' The colon-joined assignment belongs to the single-line If, so it runs only while linked.
        ' It restores the flag that the EHr handler clears during the copy.
        If SameHr Then EHr.SelectedIndex = SHr.SelectedIndex : SameHr = True
        GetHours()
    End Sub

    Private Sub SMin_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SMin.LostFocus
        If Not IsNumeric(SMin.Text) Then
            SMin.SelectedIndex = Now.Minute
        Else
            ' Typed minutes outside 0 to 59 fall back to the current minute.
            If CInt(SMin.Text) < 0 Or CInt(SMin.Text) > 59 Then
                SMin.SelectedIndex = Now.Minute
            End If
        End If
    End Sub

    Private Sub SMin_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SMin.SelectedIndexChanged
        If SameMin Then EMin.SelectedIndex = SMin.SelectedIndex : SameMin = True
        GetHours()
    End Sub

    Private Sub SAmPm_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SAmPm.LostFocus
        If SAmPm.SelectedIndex < 0 Or SAmPm.SelectedIndex > 1 Then
            ' Integer division of the hour by 12 gives 0 before noon and 1 from noon on.
            SAmPm.SelectedIndex = Now.Hour \ 12
        End If
    End Sub

    Private Sub SAmPm_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SAmPm.SelectedIndexChanged
        If SameAmPm Then EAmPm.SelectedIndex = SAmPm.SelectedIndex : SameAmPm = True
        GetHours()
    End Sub

    Private Sub EHr_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EHr.LostFocus
        If Not IsNumeric(EHr.Text) Then
            EHr.SelectedIndex = (Now.Hour + 11) Mod 12
        Else
            If CInt(EHr.Text) < 1 Or CInt(EHr.Text) > 12 Then
                EHr.SelectedIndex = (Now.Hour + 11) Mod 12
            End If
        End If
    End Sub

    Private Sub EHr_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EHr.SelectedIndexChanged
        GetHours()
        ' This runs after GetHours. An end-hour change unlinks it from the start hour; the start-hour
        ' handler links it again after its own change.
        SameHr = False
    End Sub

    Private Sub EMin_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EMin.LostFocus
        If Not IsNumeric(EMin.Text) Then
            EMin.SelectedIndex = Now.Minute
        Else
            If CInt(EMin.Text) < 0 Or CInt(EMin.Text) > 59 Then
                EMin.SelectedIndex = Now.Minute
            End If
        End If
    End Sub

    Private Sub EMin_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EMin.SelectedIndexChanged
        ' As with the end hour, GetHours runs first and then the minute link is cleared.
        GetHours()
        SameMin = False
    End Sub

    Private Sub EAmPm_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EAmPm.LostFocus
        If EAmPm.SelectedIndex < 0 Or EAmPm.SelectedIndex > 1 Then
            EAmPm.SelectedIndex = Now.Hour \ 12
        End If
    End Sub

    Private Sub EAmPm_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EAmPm.SelectedIndexChanged
        ' The same unlink pattern applies to the AM/PM picker.
        GetHours()
        SameAmPm = False
    End Sub

    Private Sub SDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SDate.ValueChanged
        ' The end date always follows the start date, with no link flag, so an edited end date is
        ' overwritten by the next start-date change.
        EDate.Value = SDate.Value
    End Sub

End Class
