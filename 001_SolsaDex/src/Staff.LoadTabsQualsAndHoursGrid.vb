' Loads one staff member's record, with their classes, hours and qualifications, into the form's
' fields and grids, moves between staff records, and edits qualification and hours entries.
' Staff_Load is the central routine: the find, previous, next and delete handlers call SaveStaff,
' switch oGlobal.StaffID, reset FormClose, UpdateOK and TotalClassMinutes, then run Staff_Load
' again so every table is refilled for the new ID. Qualifications and hours each use an inline
' frame for both adding and editing; the save button's caption chooses between insert and update,
' and each change refills that table for the current staff member. For hours, GetHours derives the
' duration from start and end, while Hours_LostFocus derives the end from start plus a typed
' duration.
Imports SolsaDex.MyGlobal
Imports Infragistics.Win.UltraWinGrid

Partial Public Class Staff
    Inherits Form

    Private Sub Staff_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim oStaff As _staffManager = New _staffManager

        ' FormActivated lets fonts be scaled only once; Staff_Load runs again on every record
        ' change, so without it a FontScale of 0.8 would turn a 10pt font into 8pt on the first
        ' load and 6.4pt on the next.
        If FormActivated = False Then
            FormActivated = True

            ' Dynamically scale the form if the font size is large
            If oGlobal.FontScale < 1.0F Then
                ' This loop reaches only the form's direct child controls, so the three grids are
                ' scaled separately below.
                For Each ctl In Me.Controls
                    ctl.font = New System.Drawing.Font(CStr(ctl.font.name), ctl.font.size * oGlobal.FontScale)
                Next

                Me.ClassGrid.Font = New System.Drawing.Font(Me.ClassGrid.Font.Name, Me.ClassGrid.Font.Size * oGlobal.FontScale)
                Me.HoursGrid.Font = New System.Drawing.Font(Me.HoursGrid.Font.Name, Me.HoursGrid.Font.Size * oGlobal.FontScale)
                Me.QualGrid.Font = New System.Drawing.Font(Me.QualGrid.Font.Name, Me.QualGrid.Font.Size * oGlobal.FontScale)
            End If
        End If

        ' Size is scaled from an 800x600 base, so a ScreenSize of 1.25 gives 1000x750.
        If oGlobal.ScreenSize <> 1.0F Then
            Me.Width = CInt(800 * oGlobal.ScreenSize)
            Me.Height = CInt(600 * oGlobal.ScreenSize)
        End If

        Me.CenterToParent()

        Me.Text = Application.ProductName & " -Staff V" & Application.ProductVersion

        Me.BackColor = oGlobal.BackColor
        Me.StaffTab.TabHeaderAreaAppearance.BackColor = oGlobal.BackColor

        ' Every adapter needs the connection string before the Fill calls below use it.
        Me.StaffTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.StaffClassTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.StaffHoursTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.StaffHoursTypeTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.StaffQualTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString

        ' Staff(0) throughout this method is the row loaded for oGlobal.StaffID. A null Password
        ' is replaced with an empty string so the typed Password property can be read without a
        ' DBNull error.
        Me.StaffTableAdapter.Fill(Me.DB_Staff.Staff, oGlobal.StaffID)
        If IsDBNull(Me.DB_Staff.Staff(0).Item("Password")) Then Me.DB_Staff.Staff(0).Password = ""

        Me.Phone.Mask = oGlobal.School.PhoneMask
        Me.WorkPhone.Mask = oGlobal.School.PhoneMask
        Me.Cell.Mask = oGlobal.School.PhoneMask

        ' A mask with "&" accepts any character, so the stored text is used as is. Otherwise
        ' spaces, dashes and parentheses are removed so that only digits fill the mask, e.g.
        ' "(555) 123-4567" becomes "5551234567". The Catch blanks the field when the stored value
        ' cannot be read, such as a null phone.
        Try
            If oGlobal.School.PhoneMask.Contains("&") Then
                Me.Phone.Text = Me.DB_Staff.Staff(0).Phone
            Else
                Me.Phone.Text = Me.DB_Staff.Staff(0).Phone.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "")
            End If
        Catch ex As Exception
            Me.Phone.Text = ""
        End Try

        Try
            If oGlobal.School.PhoneMask.Contains("&") Then
                Me.WorkPhone.Text = Me.DB_Staff.Staff(0).WorkPhone
            Else
                Me.WorkPhone.Text = Me.DB_Staff.Staff(0).WorkPhone.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "")
            End If
        Catch ex As Exception
            Me.WorkPhone.Text = ""
        End Try

        Try
            If oGlobal.School.PhoneMask.Contains("&") Then
                Me.Cell.Text = Me.DB_Staff.Staff(0).Cell
            Else
                Me.Cell.Text = Me.DB_Staff.Staff(0).Cell.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "")
            End If
        Catch ex As Exception
            Me.Cell.Text = ""
        End Try

        ' The related tables are filled by the current StaffID. Hours types are loaded without a
        ' staff filter because they are a lookup list for the HoursType choice.
        Me.StaffClassTableAdapter.Fill(Me.DB_Staff.StaffClass, oGlobal.StaffID)
        Me.StaffHoursTableAdapter.Fill(Me.DB_Staff.StaffHours, oGlobal.StaffID)
        Me.StaffHoursTypeTableAdapter.Fill(Me.DB_Staff.StaffHoursType)
        Me.StaffQualTableAdapter.Fill(Me.DB_Staff.StaffQual, oGlobal.StaffID)

        ' The stored StaffType number is used directly as the combo index.
        Me.StfType.SelectedIndex = DB_Staff.Staff(0).StaffType

        If Me.EMail.TextLength = 0 Then
            Me.btnEMail.Enabled = False
        Else
            Me.btnEMail.Enabled = True
        End If

        ' Rows in ClassGrid come from StaffClass, filled above. "T" counts as teaching and every
        ' other value counts as assisting, so three teaching rows and one assistant row display "3
        ' / 1".
        Dim ClassesTeaching As Integer = 0
        Dim ClassesAssisting As Integer = 0

        For Each row As UltraGridRow In Me.ClassGrid.Rows
            If row.Cells("StaffType").Value = "T" Then
                ClassesTeaching += 1
            Else
                ClassesAssisting += 1
            End If
        Next

        Me.StaffClasses.Text = ClassesTeaching.ToString & " / " & ClassesAssisting.ToString

        Try
            Me.Notes.Text = oStaff.getStaffNotes(oGlobal.StaffID)
        Catch ex As Exception
            Me.Notes.Text = ""
        End Try

        ' The Notes tab shows a note icon only when the staff member has notes.
        If Me.Notes.Text.Length > 0 Then
            Me.StaffTab.Tabs("StfNotes").Appearance.Image = Image.FromFile(Application.StartupPath & "/Icons/note.ico")
        Else
            Me.StaffTab.Tabs("StfNotes").Appearance.Image = Nothing
        End If

        ' The counted classes are written back into the staff row, and SSN is blanked in the
        ' loaded row.
        Me.DB_Staff.Staff(0).Teach = ClassesTeaching
        Me.DB_Staff.Staff(0).Assist = ClassesAssisting
        Me.DB_Staff.Staff(0).SSN = ""

        ' Both lists are cleared first because this method runs again for each record. Item index
        ' equals the minute, which lets the hours code set SelectedIndex straight from a
        ' DateTime's Minute.
        Me.SMin.Items.Clear()
        Me.EMin.Items.Clear()
        For x = 0 To 59
            Me.SMin.Items.Add(Format(x, "00"))
            Me.EMin.Items.Add(Format(x, "00"))
        Next

        Me.SchSession.Text = "Session Name: " & oGlobal.School.SessionName
        Me.SchUserName.Text = "User: " & oGlobal.UserName
        Me.SchDate.Text = Now.ToShortDateString
        Me.SchTime.Text = Now.ToShortTimeString
        ' UpdateOK becomes True only after the whole load completes; the navigation handlers set
        ' it False before reloading.
        UpdateOK = True
    End Sub

    ''' <summary>
    ''' The finder is seeded with the current ID. On OK the chosen ID is read before Dispose, and
    ''' SaveStaff runs while oGlobal.StaffID still points at the displayed record, before it is
    ''' switched.
    ''' </summary>
    Private Sub btnFindStaff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFindStaff.Click

        Dim StfID As Integer

        FindStaff.ID = oGlobal.StaffID
        FindStaff.ShowDialog()

        If FindStaff.DialogResult = System.Windows.Forms.DialogResult.OK Then
            StfID = FindStaff.ID
            FindStaff.Dispose()

            SaveStaff()

            oGlobal.StaffID = StfID

            FormClose = True            ' Let the toolbar and class & session buttons know to stay invisible
            UpdateOK = False
            TotalClassMinutes = 0
            ' Exit Sub skips the Dispose at the end, because the dialog was already disposed
            ' above.
            Staff_Load(sender, e)
            Exit Sub
        End If

        FindStaff.Dispose()
    End Sub

    Private Sub btnStfPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStfPrev.Click
        Dim StfID As Integer
        Dim oStaff As New _staffManager

        ' A result of 0 means there is no earlier record, and nothing is saved or reloaded.
        StfID = oStaff.getPrevStaff(oGlobal.StaffID, LName.Text, FName.Text)

        If StfID = 0 Then
            MsgBox("Beginning of Staff.", MsgBoxStyle.Information, "Previous Staff")
            Exit Sub
        End If

        SaveStaff()

        oGlobal.StaffID = StfID

        FormClose = True
        UpdateOK = False
        TotalClassMinutes = 0
        Staff_Load(sender, e)
    End Sub

    Private Sub btnStfNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStfNext.Click
        Dim StfID As Integer
        Dim oStaff As New _staffManager

        ' A result of 0 means there is no later record, and the current record stays loaded
        ' without saving.
        StfID = oStaff.getNextStaff(oGlobal.StaffID, LName.Text, FName.Text)

        If StfID = 0 Then
            MsgBox("End of Staff.", MsgBoxStyle.Information, "Next Staff")
            Exit Sub
        End If

        SaveStaff()

        oGlobal.StaffID = StfID

        FormClose = True
        UpdateOK = False
        TotalClassMinutes = 0
        Staff_Load(sender, e)
    End Sub

    ''' <summary>
    ''' Opening the Hours or Qualifications tab closes any half-finished edit frame through its
    ''' cancel handler. The Hours tab also activates the last row and scrolls it into view; the
    ''' Classes tab needs no action.
    ''' </summary>
    Private Sub StaffTab_SelectedTabChanged(sender As Object, e As EventArgs) Handles StaffTab.SelectedTabChanged

        If Me.StaffTab.SelectedTab.Key <> "StfClasses" Then
            If Me.StaffTab.SelectedTab.Key = "StfHours" Then
                btnHoursCancel_Click(sender, e)
                If Me.HoursGrid.Rows.Count > 0 Then
                    Me.HoursGrid.ActiveRow = Me.HoursGrid.Rows(Me.HoursGrid.Rows.Count - 1)
                    Me.HoursGrid.ActiveRowScrollRegion.ScrollRowIntoView(Me.HoursGrid.ActiveRow)
                End If
            ElseIf Me.StaffTab.SelectedTab.Key = "StfNotes" Then
                Me.Notes.Focus()
            ElseIf Me.StaffTab.SelectedTab.Key = "StfQual" Then
                btnQualCancel_Click(sender, e)
            End If
        End If
    End Sub

    ''' <summary>
    ''' View stores the row's ClID globally, opens the Classes form and closes this one. FormClose
    ''' is False here, whereas the reload paths set it True.
    ''' </summary>
    Private Sub ClassGrid_ClickCellButton(sender As Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles ClassGrid.ClickCellButton
        If e.Cell.Column.key = "View" Then
            FormClose = False
            oGlobal.ClID = CInt(e.Cell.Row.Cells("ClID").Value)
            Classes.Show()
            Me.Close()
        End If
    End Sub

    Private Sub ClassGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ClassGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

    ''' <summary>
    ''' Fills the SType display cell from the StaffType code, with any code other than T or A shown
    ''' as "Other".
    ''' </summary>
    Private Sub ClassGrid_InitializeRow(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles ClassGrid.InitializeRow
        If e.Row.Cells.Count > 0 Then
            Select Case e.Row.Cells("StaffType").Value
                Case "T"
                    e.Row.Cells("SType").Value = "Teacher"
                Case "A"
                    e.Row.Cells("SType").Value = "Assistant"
                Case Else
                    e.Row.Cells("SType").Value = "Other"
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Users without the e-mail access flag must pass the password check, and sending is abandoned
    ''' unless oGlobal.AccessOK comes back True.
    ''' </summary>
    Private Sub btnEMail_Click(sender As Object, e As EventArgs) Handles btnEMail.Click
        If oGlobal.AccF_EMail = False Then
            oGlobal.ModuleName = "Send EMail"

            ChkPassword.ShowDialog()

            If oGlobal.AccessOK = False Then Exit Sub
        End If

        EMailScrn.ToList.Text = Me.EMail.Text
        EMailScrn.ShowDialog()
        EMailScrn.Close()
    End Sub

    ''' <summary>
    ''' Keeps the e-mail button enabled only while an address is present, matching the check in
    ''' Staff_Load.
    ''' </summary>
    Private Sub EMail_TextChanged(sender As Object, e As EventArgs) Handles EMail.TextChanged
        If Me.EMail.TextLength = 0 Then
            Me.btnEMail.Enabled = False
        Else
            Me.btnEMail.Enabled = True
        End If
    End Sub

    Private Sub btnMainMenu_Click(sender As Object, e As EventArgs) Handles btnMainMenu.Click
        Me.Close()
    End Sub

    Private Sub btnDeleteStaff_Click(sender As Object, e As EventArgs) Handles btnDeleteStaff.Click
        Dim StfID As Integer
        Dim oStaff As New _staffManager

        ' After deleting, the next staff member is looked up starting from ID 0 with the deleted
        ' name, falling back to the previous one. If neither exists, StaffID becomes 0 and the
        ' form closes instead of reloading.
        If MsgBox("Do you want to delete" & vbCr & "staff member: " & Me.FName.Text & " " & Me.LName.Text & "?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Delete Staff Member") = MsgBoxResult.Yes Then
            oStaff.deleteStaff(oGlobal.StaffID)
            StfID = oStaff.getNextStaff(0, LName.Text, FName.Text)
            If StfID = 0 Then
                StfID = oStaff.getPrevStaff(0, LName.Text, FName.Text)
            End If
            oGlobal.StaffID = StfID
            FormClose = True
            UpdateOK = False
            TotalClassMinutes = 0
            If oGlobal.StaffID > 0 Then Staff_Load(sender, e) Else Me.Close()
        End If
    End Sub

#Region "Qualifications"

    ''' <summary>
    ''' Edit opens the frame in update mode, remembering the row's QualID. Delete asks for
    ''' confirmation, then refills the grid from the database.
    ''' </summary>
    Private Sub QualGrid_ClickCellButton(sender As Object, e As CellEventArgs) Handles QualGrid.ClickCellButton
        If e.Cell.Column.key = "Edit" Then
            Me.QualFrame.Visible = True
            Me.Qualification.Text = e.Cell.Row.Cells("Qualification").Value
            Me.QualID = e.Cell.Row.Cells("QualID").Value
            Me.btnQualAdd.Enabled = False
            Me.btnQualSave.Text = "Update"
            Me.Qualification.Focus()
        ElseIf e.Cell.Column.key = "Delete" Then
            If MsgBox("Delete Staff Qualification:" & vbCr & "' " & e.Cell.Row.Cells("Qualification").Value & " ' ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Dim oManager As New _staffManager
                oManager.deleteStaffQual(e.Cell.Row.Cells("QualID").Value)
                Me.StaffQualTableAdapter.Fill(Me.DB_Staff.StaffQual, oGlobal.StaffID)
            End If
        End If
    End Sub

    Private Sub QualGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles QualGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

    ''' <summary>
    ''' A QualID of 0 and the caption "Save" put the shared frame into insert mode; Add stays
    ''' disabled until the frame is closed.
    ''' </summary>
    Private Sub btnQualAdd_Click(sender As Object, e As EventArgs) Handles btnQualAdd.Click
        Me.QualFrame.Visible = True
        Me.Qualification.Text = ""
        Me.QualID = 0
        Me.btnQualSave.Text = "Save"
        Me.btnQualAdd.Enabled = False
        Me.Qualification.Focus()
    End Sub

    Private Sub Qualification_TextChanged(sender As Object, e As EventArgs) Handles Qualification.TextChanged

    End Sub

    ''' <summary>
    ''' Resets the frame to its idle state. It is also called after a save and when the
    ''' Qualifications tab is opened.
    ''' </summary>
    Private Sub btnQualCancel_Click(sender As Object, e As EventArgs) Handles btnQualCancel.Click
        Me.QualFrame.Visible = False
        Me.QualID = 0
        Me.btnQualAdd.Enabled = True
    End Sub

    Private Sub btnQualSave_Click(sender As Object, e As EventArgs) Handles btnQualSave.Click
        Dim oManager As New _staffManager
        ' The button caption set by Add or Edit decides between inserting for the current school
        ' and staff member and updating the remembered QualID.
        If Me.btnQualSave.Text = "Save" Then
            oManager.addStaffQual(oGlobal.SchID, oGlobal.StaffID, Qualification.Text)
        Else
            oManager.updateStaffQual(Me.QualID, Me.Qualification.Text)
        End If

        Me.StaffQualTableAdapter.Fill(Me.DB_Staff.StaffQual, oGlobal.StaffID)
        btnQualCancel_Click(sender, e)
    End Sub

#End Region

#Region "Hours"

    ''' <summary>
    ''' Edit loads the row into the hours frame and disables the grid and Add until the frame is
    ''' saved or cancelled. Delete confirms, removes the entry by HourID and refills the grid.
    ''' </summary>
    Private Sub HoursGrid_ClickCellButton(sender As Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles HoursGrid.ClickCellButton
        If e.Cell.Column.key = "Edit" Then
            Dim mHour As Integer
            Dim mAmPm As Integer


            HoursFrame.Visible = True

            Dim S As DateTime = e.Cell.Row.Cells("SDate").Value
            Dim EndTime As DateTime = e.Cell.Row.Cells("EDate").Value

            SDate.Value = e.Cell.Row.Cells("SDate").Value
            ' DivRem splits the 24-hour clock: the quotient is 0 for AM and 1 for PM and is used
            ' as the AM/PM index, while the remainder gives the hour. For 14:30, mAmPm is 1 and
            ' mHour is 2, so SHr index 1 is selected. A remainder of 0 (midnight or noon) maps to
            ' index 11.
            mAmPm = Math.DivRem(S.Hour, 12, mHour)
            If mHour = 12 Or mHour = 0 Then
                SHr.SelectedIndex = 11
            Else
                SHr.SelectedIndex = mHour - 1
            End If

            SMin.SelectedIndex = S.Minute
            SAmPm.SelectedIndex = mAmPm

            EDate.Value = e.Cell.Row.Cells("EDate").Value
            mAmPm = Math.DivRem(EndTime.Hour, 12, mHour)
            If mHour = 12 Or mHour = 0 Then
                EHr.SelectedIndex = 11
            Else
                EHr.SelectedIndex = mHour - 1
            End If
            EMin.SelectedIndex = EndTime.Minute
            EAmPm.SelectedIndex = mAmPm

            SameHr = False
            SameMin = False
            SameAmPm = False

            ' The decimal Hours value becomes h:mm, so 2.5 shows as "2:30".
            Dim hrs As Integer = Math.Truncate(e.Cell.Row.Cells("Hours").Value)
            Dim min As Integer = (e.Cell.Row.Cells("Hours").Value - hrs) * 60
            Me.Hours.Text = Format(hrs, "#0:") & min.ToString("00")
            ' The type is chosen by matching the row's Description text exactly against the combo
            ' items.
            HoursType.SelectedIndex = HoursType.FindStringExact(e.Cell.Row.Cells("Description").Text)
            HoursComment.Text = e.Cell.Row.Cells("Comment").Value
            HourID = e.Cell.Row.Cells("HourID").Value
            Me.btnHoursSave.Text = "Update"

            Me.btnHoursAdd.Enabled = False
            Me.HoursGrid.Enabled = False
        ElseIf e.Cell.Column.key = "Delete" Then
            If MsgBox("Delete Hours Entry:" & vbCr & e.Cell.Row.Cells("SDate").Value & "  " & e.Cell.Row.Cells("Comment").Value, MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Dim oManager As New _staffManager
                oManager.deleteStaffHours(e.Cell.Row.Cells("HourID").Value)
                Me.StaffHoursTableAdapter.Fill(Me.DB_Staff.StaffHours, oGlobal.StaffID)
            End If
        End If
    End Sub

    Private Sub HoursGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles HoursGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

    ''' <summary>
    ''' Only data rows get the display values. For example, Hours 1.75 shows as "1:45", and the
    ''' start and end times are formatted as h:mm followed by the first letter of the AM/PM
    ''' designator, such as "2:30 P".
    ''' </summary>
    Private Sub HoursGrid_InitializeRow(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles HoursGrid.InitializeRow
        Dim hrs, min As Integer

        If e.Row.IsDataRow Then
            hrs = Math.Truncate(e.Row.Cells("Hours").Value)
            min = (e.Row.Cells("Hours").Value - hrs) * 60
            e.Row.Cells("HoursD").Value = Format(hrs, "#0:") & Format(min, "00")
            e.Row.Cells("Start").Value = Format(e.Row.Cells("SDate").Value, "h:mm t")
            e.Row.Cells("End").Value = Format(e.Row.Cells("EDate").Value, "h:mm t")

        End If
    End Sub

    ''' <summary>
    ''' Builds the start and end from the date text and the hour, minute and AM/PM combos. Either
    ''' part falls back to Now if the text does not parse as a date.
    ''' </summary>
    Private Sub GetHours()

        Dim NewStart As DateTime = Now
        Dim NewEnd As DateTime = Now

        If IsDate(Me.SDate.Text & " " & Me.SHr.Text & ":" & Me.SMin.Text & " " & Me.SAmPm.Text) = True Then
            NewStart = CDate(Me.SDate.Text & " " & Me.SHr.Text & ":" & Me.SMin.Text & " " & Me.SAmPm.Text)
        End If

        If IsDate(Me.EDate.Text & " " & Me.EHr.Text & ":" & Me.EMin.Text & " " & Me.EAmPm.Text) = True Then
            NewEnd = CDate(Me.EDate.Text & " " & Me.EHr.Text & ":" & Me.EMin.Text & " " & Me.EAmPm.Text)
        End If

        ' A positive span sets StaffHours to decimal hours and fills the text box, so 9:00 AM to
        ' 11:45 AM gives 165 minutes, StaffHours 2.75 and "2:45". A zero or negative span shows
        ' "0:00" and disables saving.
        Dim NewMinutes As Integer = DateDiff(DateInterval.Minute, NewStart, NewEnd)

        If NewMinutes > 0 Then
            StaffHours = NewMinutes / 60
            Dim hrs As Integer = CInt(NewMinutes \ 60)
            Dim min As Integer = NewMinutes Mod 60
            CType(Me.Hours, TextBox).Text = Format(hrs, "#0:") & Format(min, "00")
            btnHoursSave.Enabled = True
        Else
            StaffHours = 0
            CType(Me.Hours, TextBox).Text = "0:00"
            btnHoursSave.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' The duration is recalculated from start and end on entry, then all of its text is selected
    ''' so typing replaces it.
    ''' </summary>
    Private Sub Hours_GotFocus(sender As Object, e As EventArgs) Handles Hours.GotFocus
        GetHours()
        CType(Me.Hours, TextBox).Select(0, CType(Me.Hours, TextBox).TextLength)

    End Sub

    ''' <summary>
    ''' Only digits, backspace and ':' keep their character; the character of any other key is
    ''' blanked out.
    ''' </summary>
    Private Sub Hours_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Hours.KeyPress
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = Chr(Keys.Back) Or e.KeyChar = ":") Then e.KeyChar = ""
    End Sub

    ''' <summary>
    ''' Normalises the typed duration, then moves the end date and time to start plus that duration.
    ''' </summary>
    Private Sub Hours_LostFocus(sender As Object, e As EventArgs) Handles Hours.LostFocus
        Dim x, hrs, min As Integer

        x = 0

        StaffHours = 0

        ' The replace runs twice because a single pass turns "::::" into "::" and only the second
        ' pass leaves ":".
        CType(Me.Hours, TextBox).Text = CType(Me.Hours, TextBox).Text.Replace("::", ":")
        CType(Me.Hours, TextBox).Text = CType(Me.Hours, TextBox).Text.Replace("::", ":")

        ' A bare number is read as whole hours: "3" becomes "3:" and then "3:00". A leading colon
        ' gives 0 hours.
        If InStr(1, CType(Me.Hours, TextBox).Text, ":") = 0 Then CType(Me.Hours, TextBox).Text = CType(Me.Hours, TextBox).Text & ":"

        If CType(Me.Hours, TextBox).Text.Substring(CType(Me.Hours, TextBox).TextLength - 1) = ":" Then CType(Me.Hours, TextBox).Text = CType(Me.Hours, TextBox).Text & "00"

        x = InStr(CType(Me.Hours, TextBox).Text, ":")
        If x > 1 Then hrs = CType(CType(Me.Hours, TextBox).Text.Substring(0, x - 1), Integer) Else hrs = 0
        min = Val(CType(Me.Hours, TextBox).Text.Substring(x))
        ' Minutes over 59 carry into hours, so "1:90" becomes 150 minutes, shown as "2:30" with
        ' StaffHours 2.5.
        min = min + (hrs * 60)
        hrs = min \ 60
        min = min Mod 60
        CType(Me.Hours, TextBox).Text = Format(hrs, "#0") & ":" & Format(min, "00")
        StaffHours = hrs + (min / 60)

        Dim tmpNewDate As DateTime
        Dim tmpNewMinutes As Integer

        tmpNewMinutes = min + (hrs * 60)
        ' The start is rebuilt from the date and the start combos, with the minute padded so the
        ' AM/PM text follows a space. Adding the duration can cross midnight: 10:30 PM plus 2:30
        ' gives 1:00 AM, and EDate moves to the next day.
        tmpNewDate = DateAdd(DateInterval.Minute, tmpNewMinutes, CDate(Me.SDate.Text & " " & Me.SHr.Text & ":" & Me.SMin.Text.PadRight(3) & Me.SAmPm.Text))

        Dim mHour As Integer
        Dim mAmPm As Integer


        mAmPm = Math.DivRem(tmpNewDate.Hour, 12, mHour)
        If mHour = 12 Or mHour = 0 Then
            EHr.SelectedIndex = 11
        Else
            EHr.SelectedIndex = mHour - 1
        End If

        EMin.SelectedIndex = tmpNewDate.Minute
        EAmPm.SelectedIndex = mAmPm
        EDate.Value = tmpNewDate

        ' Saving needs both a positive duration and a selected hours type.
        If StaffHours > 0 And HoursType.SelectedIndex >= 0 Then
            btnHoursSave.Enabled = True
        Else
            btnHoursSave.Enabled = False
        End If

    End Sub

#End Region

End Class
