Imports System.Data.OleDb

Partial Public Class SetupSystem
    Inherits System.Windows.Forms.Form

    ' Each setup list below works as the charge and mail codes do: New opens the list's frame with
    ' its Save button reading "Save", the grid's Edit button opens it filled with "Update", Save
    ' writes through _setupManager and refills the grid, and Cancel closes the frame. Delete asks
    ' first and says how many records use the entry.

#Region "Account Alerts"

    ''' <summary>
    ''' AcctAlert.Color is a colour's ARGB value, 0 for none; Account shows it the same way.
    ''' </summary>
    Private Function AlertColor(ByVal Value As Integer) As Color
        ' Zero is what the save handler stores when the alert keeps the window colour, so it maps
        ' back to that plain background here.
        If Value = 0 Then
            Return SystemColors.Window
        ElseIf Value < 0 Then
            ' A negative value already has its high alpha bits set, as Color.ToArgb gives for an
            ' opaque colour, so it is used as it stands.
            Return Color.FromArgb(Value)
        Else
            ' A positive value is read as red, green and blue only and gets a full alpha byte. The
            ' hex literal is the Integer -16777216, so for example 16711680 becomes -65536, which
            ' is opaque red.
            Return Color.FromArgb(CInt(&HFF000000 + Value))
        End If
    End Function

    ''' <summary>
    ''' Edit loads the clicked row into the alert frame in Update mode. Delete shows the usage count
    ''' and deletes only on Yes. Other button columns fall through and do nothing.
    ''' </summary>
    Private Sub AcctAlertGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles AcctAlertGrid.ClickCellButton
        Dim cSet As New _setupManager
        ' The alert text is read before the column test because both branches use it: Edit shows
        ' it, and Delete names it and passes it to the count and delete calls.
        Dim Alert As String = e.Cell.Row.Cells("Alert").Value

        If e.Cell.Column.Key = "Edit" Then
            AcctAlertFrame.Text = "Edit Account Alert"
            btnAlertSave.Text = "Update"
            ' AlertID holds the row key while the frame is open. Update sends it to
            ' updateAcctAlert, and New sets it to 0.
            AlertID.Text = e.Cell.Row.Cells("AlertID").Value
            AcctAlert.Text = Alert
            ' The text box background is the working colour. The colour button starts from it, and
            ' the save handler turns it back into a number.
            AcctAlert.BackColor = AlertColor(e.Cell.Row.Cells("Color").Value)
            chkAlertPopup.Checked = e.Cell.Row.Cells("Popup").Value
            AcctAlertFrame.Visible = True
            ' BringToFront raises the frame above its sibling controls in z-order, so it is not
            ' drawn behind them.
            AcctAlertFrame.BringToFront()
            AcctAlert.Focus()
        ElseIf e.Cell.Column.Key = "Delete" Then
            ' Deleting clears the alert from every account that has it.
            If MsgBox("Account Alert '" & Alert & "' is used by " & cSet.chkAcctAlert(Alert, oGlobal.SchID).ToString & " accounts." & vbCr & "Do you want to delete it?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete Account Alert") = MsgBoxResult.Yes Then
                ' The ID and the alert text are both passed to deleteAcctAlert. The refill runs
                ' only after a confirmed delete, so a No answer leaves the grid as it was.
                cSet.deleteAcctAlert(CInt(e.Cell.Row.Cells("AlertID").Value), Alert)
                AcctAlertTableAdapter.Fill(Me.DB_Setup.AcctAlert)
            End If
        End If
    End Sub

    Private Sub AcctAlertGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles AcctAlertGrid.InitializeRow
        If e.Row.IsDataRow Then
            ' Only the Alert cell is tinted, and it uses the same mapping as the edit frame, so
            ' the grid and the frame show a stored value alike.
            e.Row.Cells("Alert").Appearance.BackColor = AlertColor(e.Row.Cells("Color").Value)
        End If
    End Sub

    Private Sub btnAlertNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAlertNew.Click
        AcctAlertFrame.Text = "New Account Alert"
        btnAlertSave.Text = "Save"
        ' An AlertID of 0 marks an alert that is not saved yet.
        AlertID.Text = "0"
        AcctAlert.Text = ""
        ' The window colour is the no-colour state, and the save handler turns it back into 0.
        AcctAlert.BackColor = SystemColors.Window
        chkAlertPopup.Checked = False
        AcctAlertFrame.Visible = True
        AcctAlertFrame.BringToFront()
        AcctAlert.Focus()
    End Sub

    Private Sub btnAlertColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAlertColor.Click
        Dim cd As New ColorDialog
        ' AllowFullOpen lets the user open the custom colour part of the dialog. AnyColor offers
        ' all available colours, not only the basic set.
        cd.AllowFullOpen = True
        cd.AnyColor = True
        ' The dialog opens on the alert's current colour. Cancel leaves the text box colour
        ' unchanged.
        cd.Color = AcctAlert.BackColor
        If cd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            AcctAlert.BackColor = cd.Color
        End If
        ' A new dialog is made on every click, so each one is disposed once it closes.
        cd.Dispose()
    End Sub

    Private Sub btnAlertSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAlertSave.Click
        Dim cSet As New _setupManager
        ' The trimmed text is what gets checked, compared and saved, so an entry of spaces alone
        ' counts as blank.
        Dim Alert As String = AcctAlert.Text.Trim
        Dim AlertColorValue As Integer = 0

        If Alert.Length = 0 Then
            MsgBox("Account Alert may not be blank.", MsgBoxStyle.Information, "Save Account Alert")
            Exit Sub
        End If
        ' A colour other than the window colour is stored as its ToArgb Integer. Otherwise the
        ' value stays 0.
        If AcctAlert.BackColor <> SystemColors.Window Then AlertColorValue = AcctAlert.BackColor.ToArgb
        If btnAlertSave.Text = "Save" Then
            ' For a new alert, the duplicate test runs against the rows already loaded in DB_Setup
            ' and ignores case, so "Late" and "LATE" clash.
            For Each r As DB_Setup.AcctAlertRow In Me.DB_Setup.AcctAlert
                If String.Compare(r.Alert, Alert, True) = 0 Then
                    MsgBox("Account Alert '" & Alert & "' is already defined.", MsgBoxStyle.Information, "Save Account Alert")
                    Exit Sub
                End If
            Next
            ' On this path the in-memory test above is the duplicate check, and the result of
            ' addAcctAlert is not read.
            cSet.addAcctAlert(oGlobal.SchID, Alert, AlertColorValue, chkAlertPopup.Checked)
        ElseIf Not cSet.updateAcctAlert(CInt(AlertID.Text), Alert, AlertColorValue, chkAlertPopup.Checked) Then
            MsgBox("Account Alert '" & Alert & "' is already defined.", MsgBoxStyle.Information, "Save Account Alert")
            Exit Sub
        End If
        ' The refill and the close run only after a save goes through, because every failure path
        ' above exits first.
        AcctAlertTableAdapter.Fill(Me.DB_Setup.AcctAlert)
        AcctAlertFrame.Visible = False
    End Sub

    Private Sub btnAlertCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAlertCancel.Click
        AcctAlertFrame.Visible = False
    End Sub

#End Region

#Region "Account Sources"

    ' A source is one short name, so it is asked for with an input box rather than a frame.

    Private Sub AcctSourceGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles AcctSourceGrid.ClickCellButton
        Dim cSet As New _setupManager
        ' Source and SourceID are read from the clicked row up front. Edit sends the ID with the
        ' new name, and Delete sends both.
        Dim Source As String = e.Cell.Row.Cells("Source").Value
        Dim SourceID As Integer = e.Cell.Row.Cells("SourceID").Value

        If e.Cell.Column.Key = "Edit" Then
            ' InputBox returns "" on Cancel, which leaves the source as it is.
            Dim NewSource As String = Mid(InputBox("Account Source:", "Edit Account Source", Source).Trim, 1, 20)
            ' Nothing is saved when the answer is empty or unchanged. The equality test is case
            ' sensitive, so changing only the case still goes on to the update.
            If NewSource.Length = 0 Or NewSource = Source Then Exit Sub
            ' Renaming a source renames it on every account that has it.
            If Not cSet.updateAcctSource(oGlobal.SchID, NewSource, SourceID) Then
                MsgBox("Account Source '" & NewSource & "' is already defined.", MsgBoxStyle.Information, "Edit Account Source")
                Exit Sub
            End If
            AcctSourceTableAdapter.Fill(Me.DB_Setup.AcctSource)
        ElseIf e.Cell.Column.Key = "Delete" Then
            ' The count from chkAcctSource is built into the prompt, so it is fetched before the
            ' question is shown, even if the user then answers No.
            If MsgBox("Account Source '" & Source & "' is used by " & cSet.chkAcctSource(Source, oGlobal.SchID).ToString & " accounts." & vbCr & "Do you want to delete it?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete Account Source") = MsgBoxResult.Yes Then
                cSet.deleteAcctSource(SourceID, Source, oGlobal.SchID)
                AcctSourceTableAdapter.Fill(Me.DB_Setup.AcctSource)
            End If
        End If
    End Sub

    Private Sub btnSourceNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSourceNew.Click
        Dim cSet As New _setupManager
        ' As in Edit, the trimmed answer is cut to its first 20 characters, so for example a
        ' 25-character name keeps only 20.
        Dim Source As String = Mid(InputBox("Account Source:", "New Account Source", "").Trim, 1, 20)

        If Source.Length = 0 Then Exit Sub
        ' The duplicate check reads the loaded AcctSource rows and ignores case. A name already
        ' listed in any casing is refused.
        For Each r As DB_Setup.AcctSourceRow In Me.DB_Setup.AcctSource
            If String.Compare(r.Source, Source, True) = 0 Then
                MsgBox("Account Source '" & Source & "' is already defined.", MsgBoxStyle.Information, "New Account Source")
                Exit Sub
            End If
        Next
        cSet.addAcctSource(oGlobal.SchID, Source)
        AcctSourceTableAdapter.Fill(Me.DB_Setup.AcctSource)
    End Sub

#End Region

#Region "Class Rooms"

    Private Sub ClRoomGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles ClRoomGrid.ClickCellButton
        Dim cSet As New _setupManager
        ' Room holds the RoomName cell. Edit copies it into the frame, and Delete uses it for the
        ' class count and the messages.
        Dim Room As String = e.Cell.Row.Cells("RoomName").Value

        If e.Cell.Column.Key = "Edit" Then
            ClRoomFrame.Text = "Edit Class Room"
            btnClRoomSave.Text = "Update"
            ' RoomID carries the key of the edited room. New sets it to 0, and Update converts it
            ' with CInt.
            RoomID.Text = e.Cell.Row.Cells("RoomID").Value
            RoomName.Text = Room
            RoomDesc.Text = e.Cell.Row.Cells("Description").Value
            ClRoomFrame.Visible = True
            ClRoomFrame.BringToFront()
            RoomName.Focus()
        ElseIf e.Cell.Column.Key = "Delete" Then
            ' The classes keep their room, so a room in use is never deleted.
            Dim Classes As Integer = cSet.chkClRoom(Room, oGlobal.SchID)
            ' Because the count is taken first, a room still in use only gets a notice and never
            ' reaches the delete prompt.
            If Classes > 0 Then
                MsgBox("Class Room '" & Room & "' is used by " & Classes.ToString & " classes" & vbCr & "and cannot be deleted.", MsgBoxStyle.Information, "Delete Class Room")
            ElseIf MsgBox("Delete Class Room '" & Room & "' ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete Class Room") = MsgBoxResult.Yes Then
                ' The delete goes by RoomID and school. The name is used only for the checks and
                ' messages.
                cSet.deleteClRoom(CInt(e.Cell.Row.Cells("RoomID").Value), oGlobal.SchID)
                ClRoomTableAdapter.Fill(Me.DB_Setup.ClRoom)
            End If
        End If
    End Sub

    Private Sub btnClRoomNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClRoomNew.Click
        ClRoomFrame.Text = "New Class Room"
        btnClRoomSave.Text = "Save"
        RoomID.Text = "0"
        RoomName.Text = ""
        RoomDesc.Text = ""
        ClRoomFrame.Visible = True
        ClRoomFrame.BringToFront()
        RoomName.Focus()
    End Sub

    Private Sub btnClRoomSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClRoomSave.Click
        Dim cSet As New _setupManager

        ' A blank or spaces-only name is refused before either mode runs.
        If RoomName.Text.Trim.Length = 0 Then
            MsgBox("Class Room may not be blank.", MsgBoxStyle.Information, "Save Class Room")
            Exit Sub
        End If
        If btnClRoomSave.Text = "Save" Then
            ' A result above zero is the ID of a room with that name already.
            If cSet.addClRoom(oGlobal.SchID, RoomName.Text.Trim, RoomDesc.Text) > 0 Then
                MsgBox("Class Room '" & RoomName.Text & "' is already defined.", MsgBoxStyle.Information, "Save Class Room")
                Exit Sub
            End If
        Else
            ' Renaming a room renames it on every class in it.
            cSet.updateClRoom(oGlobal.SchID, CInt(RoomID.Text), RoomName.Text.Trim, RoomDesc.Text)
        End If
        ' This is reached only when the add reports no clash, or after an update.
        ClRoomTableAdapter.Fill(Me.DB_Setup.ClRoom)
        ClRoomFrame.Visible = False
    End Sub

    Private Sub btnClRoomCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClRoomCancel.Click
        ClRoomFrame.Visible = False
    End Sub

    Private Sub RoomName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RoomName.KeyPress
        ' Typed letters become capitals, as with mail codes, so a typed room name is stored in
        ' upper case.
        e.KeyChar = Char.ToUpper(e.KeyChar)
    End Sub

    Private Sub RoomName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RoomName.LostFocus
        ' A class keeps its room in three characters (Class.ClRoom).
        RoomName.Text = Mid(RoomName.Text.Trim, 1, 3)
    End Sub

#End Region

#Region "Student Schools"

    Private Sub StuSchoolGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles StuSchoolGrid.ClickCellButton
        Dim cSet As New _setupManager
        ' SchoolName is the School cell. The usage count is taken by this name, while the delete
        ' also gets SchoolID.
        Dim SchoolName As String = e.Cell.Row.Cells("School").Value

        If e.Cell.Column.Key = "Edit" Then
            SchoolFrame.Text = "Edit School"
            btnSchoolSave.Text = "Update"
            ' SchoolID keeps the row key for Update. New sets it to 0.
            SchoolID.Text = e.Cell.Row.Cells("SchoolID").Value
            School.Text = SchoolName
            SchoolFrame.Visible = True
            SchoolFrame.BringToFront()
            School.Focus()
        ElseIf e.Cell.Column.Key = "Delete" Then
            ' Deleting clears the school from every student who has it.
            If MsgBox("School '" & SchoolName & "' is used by " & cSet.chkStuSchool(SchoolName, oGlobal.SchID).ToString & " students." & vbCr & "Do you want to delete it?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete School") = MsgBoxResult.Yes Then
                cSet.deleteStuSchool(CInt(e.Cell.Row.Cells("SchoolID").Value), SchoolName, oGlobal.SchID)
                StuSchoolTableAdapter.Fill(Me.DB_Setup.StuSchool)
            End If
        End If
    End Sub

    Private Sub btnSchoolNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSchoolNew.Click
        SchoolFrame.Text = "New School"
        btnSchoolSave.Text = "Save"
        SchoolID.Text = "0"
        School.Text = ""
        SchoolFrame.Visible = True
        SchoolFrame.BringToFront()
        School.Focus()
    End Sub

    Private Sub btnSchoolSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSchoolSave.Click
        Dim cSet As New _setupManager

        If School.Text.Trim.Length = 0 Then
            MsgBox("School may not be blank.", MsgBoxStyle.Information, "Save School")
            Exit Sub
        End If
        If btnSchoolSave.Text = "Save" Then
            ' A result above zero means the school name is already defined, so the frame stays
            ' open.
            If cSet.addStuSchool(oGlobal.SchID, School.Text.Trim) > 0 Then
                MsgBox("School '" & School.Text & "' is already defined.", MsgBoxStyle.Information, "Save School")
                Exit Sub
            End If
        Else
            ' The update goes by SchoolID, so the name itself can change.
            cSet.updateStuSchool(oGlobal.SchID, School.Text.Trim, CInt(SchoolID.Text))
        End If
        StuSchoolTableAdapter.Fill(Me.DB_Setup.StuSchool)
        SchoolFrame.Visible = False
    End Sub

    Private Sub btnSchoolCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSchoolCancel.Click
        SchoolFrame.Visible = False
    End Sub

#End Region

#Region "Skills"

    Private Sub SkillsGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles SkillsGrid.ClickCellButton
        Dim cSet As New _setupManager
        Dim Skill As String = e.Cell.Row.Cells("SkillName").Value
        ' Unlike the other lists, skill usage is counted by SkillID rather than by name.
        Dim ID As Integer = e.Cell.Row.Cells("SkillID").Value

        If e.Cell.Column.Key = "Edit" Then
            SkillFrame.Text = "Edit Skill"
            btnSkillSave.Text = "Update"
            ' The Integer ID is assigned to Text, and Visual Basic converts it to its digits.
            SkillID.Text = ID
            SkillName.Text = Skill
            SkillFrame.Visible = True
            SkillFrame.BringToFront()
            SkillName.Focus()
        ElseIf e.Cell.Column.Key = "Delete" Then
            ' Deleting a skill also deletes it from every student's skills.
            If MsgBox("Skill '" & Skill & "' is held by " & cSet.chkStuSkill(ID).ToString & " students." & vbCr & "Do you want to delete it?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete Skill") = MsgBoxResult.Yes Then
                cSet.deleteStuSkill(ID, oGlobal.SchID)
                SkillsTableAdapter.Fill(Me.DB_Setup.Skills)
            End If
        End If
    End Sub

    Private Sub btnSkillNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSkillNew.Click
        SkillFrame.Text = "New Skill"
        btnSkillSave.Text = "Save"
        SkillID.Text = "0"
        SkillName.Text = ""
        SkillFrame.Visible = True
        SkillFrame.BringToFront()
        SkillName.Focus()
    End Sub

    Private Sub btnSkillSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSkillSave.Click
        Dim cSet As New _setupManager

        If SkillName.Text.Trim.Length = 0 Then
            MsgBox("Skill may not be blank.", MsgBoxStyle.Information, "Save Skill")
            Exit Sub
        End If
        If btnSkillSave.Text = "Save" Then
            ' A result above zero means the skill name already exists, and the frame stays open.
            If cSet.addStuSkill(oGlobal.SchID, SkillName.Text.Trim) > 0 Then
                MsgBox("Skill '" & SkillName.Text & "' is already defined.", MsgBoxStyle.Information, "Save Skill")
                Exit Sub
            End If
        Else
            ' Update is keyed on SkillID, which New sets to 0 and Edit fills from the row.
            cSet.updateStuSkill(CInt(SkillID.Text), SkillName.Text.Trim, oGlobal.SchID)
        End If
        SkillsTableAdapter.Fill(Me.DB_Setup.Skills)
        SkillFrame.Visible = False
    End Sub

    Private Sub btnSkillCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSkillCancel.Click
        SkillFrame.Visible = False
    End Sub

#End Region

#Region "Account and Student Fees"

    Private Sub AcctStuFeeGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles AcctStuFeeGrid.ClickCellButton
        Dim cSet As New _setupManager
        Dim Fee As String = e.Cell.Row.Cells("FeeDesc").Value

        If e.Cell.Column.Key = "Edit" Then
            FeeFrame.Text = "Edit Fee"
            btnFeeSave.Text = "Update"
            FeeID.Text = e.Cell.Row.Cells("FeeID").Value
            FeeDesc.Text = Fee
            ' The amount is shown with two decimals, the same format FeeAmount keeps after it
            ' loses focus.
            FeeAmount.Text = FormatNumber(e.Cell.Row.Cells("Amount").Value, 2)
            FeeFrame.Visible = True
            FeeFrame.BringToFront()
            FeeDesc.Focus()
        ElseIf e.Cell.Column.Key = "Delete" Then
            ' Accounts and students with the fee are set back to "<none>".
            If MsgBox("Fee '" & Fee & "' is used by " & cSet.chkAcctStuFee(Fee, oGlobal.SchID).ToString & " accounts and students." & vbCr & "Do you want to delete it?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete Fee") = MsgBoxResult.Yes Then
                cSet.deleteAcctStuFee(CInt(e.Cell.Row.Cells("FeeID").Value), Fee, oGlobal.SchID)
                AcctStuFeeTableAdapter.Fill(Me.DB_Setup.AcctStuFee)
            End If
        End If
    End Sub

    Private Sub btnFeeNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFeeNew.Click
        FeeFrame.Text = "New Fee"
        btnFeeSave.Text = "Save"
        FeeID.Text = "0"
        FeeDesc.Text = ""
        FeeAmount.Text = "0.00"
        FeeFrame.Visible = True
        FeeFrame.BringToFront()
        FeeDesc.Focus()
    End Sub

    Private Sub btnFeeSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFeeSave.Click
        Dim cSet As New _setupManager

        ' Both a description and a numeric amount are required. LostFocus has normally already
        ' turned a bad amount into 0.00 by this point.
        If FeeDesc.Text.Trim.Length = 0 Or Not IsNumeric(FeeAmount.Text) Then
            MsgBox("Please provide the Fee Description and Amount.", MsgBoxStyle.Information, "Save Fee")
            Exit Sub
        End If
        If btnFeeSave.Text = "Save" Then
            ' The amount reaches addAcctStuFee as a Decimal. A result above zero means the fee
            ' name is taken.
            If cSet.addAcctStuFee(oGlobal.SchID, FeeDesc.Text.Trim, CDec(FeeAmount.Text)) > 0 Then
                MsgBox("Fee '" & FeeDesc.Text & "' is already defined.", MsgBoxStyle.Information, "Save Fee")
                Exit Sub
            End If
        Else
            ' Update is keyed on FeeID, so the description and the amount can both change.
            cSet.updateAcctStuFee(oGlobal.SchID, FeeDesc.Text.Trim, CDec(FeeAmount.Text), CInt(FeeID.Text))
        End If
        AcctStuFeeTableAdapter.Fill(Me.DB_Setup.AcctStuFee)
        FeeFrame.Visible = False
    End Sub

    Private Sub btnFeeCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFeeCancel.Click
        FeeFrame.Visible = False
    End Sub

    Private Sub FeeAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FeeAmount.KeyPress
        ' Only digits, a decimal point and Backspace pass. Any other key is replaced with ChrW(0).
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub FeeAmount_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FeeAmount.LostFocus
        ' "1.2" passes, but "1.2.3" or a lone "." is not numeric and resets to 0, so the CDec
        ' below always gets a number.
        If IsNumeric(FeeAmount.Text) = False Then
            FeeAmount.Text = "0"
        End If
        ' FormatNumber gives two decimals, for example "7" becomes "7.00".
        FeeAmount.Text = FormatNumber(CDec(FeeAmount.Text), 2)
    End Sub

#End Region

#Region "Doctors"

    Private Sub StuDoctorGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles StuDoctorGrid.ClickCellButton
        Dim cSet As New _setupManager
        ' DoctorName is the Doctor cell. The usage count and the delete both use it, and the
        ' delete also gets the ID.
        Dim DoctorName As String = e.Cell.Row.Cells("Doctor").Value

        If e.Cell.Column.Key = "Edit" Then
            DoctorFrame.Text = "Edit Doctor"
            btnDoctorSave.Text = "Update"
            DoctorID.Text = e.Cell.Row.Cells("DoctorID").Value
            Doctor.Text = DoctorName
            ' The phone is copied as it stands into DRPhone, whose GotFocus and LostFocus handlers
            ' then check it.
            DRPhone.Text = e.Cell.Row.Cells("Phone").Value
            DoctorFrame.Visible = True
            DoctorFrame.BringToFront()
            Doctor.Focus()
        ElseIf e.Cell.Column.Key = "Delete" Then
            ' Students with the doctor lose the doctor's name and phone.
            If MsgBox("Doctor '" & DoctorName & "' is used by " & cSet.chkStuDoctor(DoctorName, oGlobal.SchID).ToString & " students." & vbCr & "Do you want to delete it?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete Doctor") = MsgBoxResult.Yes Then
                cSet.deleteStuDoctor(CInt(e.Cell.Row.Cells("DoctorID").Value), DoctorName, oGlobal.SchID)
                StuDoctorTableAdapter.Fill(Me.DB_Setup.StuDoctor)
            End If
        End If
    End Sub

    Private Sub btnDoctorNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDoctorNew.Click
        DoctorFrame.Text = "New Doctor"
        btnDoctorSave.Text = "Save"
        DoctorID.Text = "0"
        Doctor.Text = ""
        DRPhone.Text = ""
        DoctorFrame.Visible = True
        DoctorFrame.BringToFront()
        Doctor.Focus()
    End Sub

    Private Sub btnDoctorSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDoctorSave.Click
        Dim cSet As New _setupManager

        If Doctor.Text.Trim.Length = 0 Then
            MsgBox("Doctor Name may not be blank.", MsgBoxStyle.Information, "Save Doctor")
            Exit Sub
        End If
        If btnDoctorSave.Text = "Save" Then
            ' A result above zero means the doctor's name is already defined, and the frame stays
            ' open.
            If cSet.addStuDoctor(oGlobal.SchID, Doctor.Text.Trim, DRPhone.Text) > 0 Then
                MsgBox("Doctor '" & Doctor.Text & "' is already defined.", MsgBoxStyle.Information, "Save Doctor")
                Exit Sub
            End If
        Else
            ' The new name and phone are written to every student with the doctor.
            cSet.updateStuDoctor(oGlobal.SchID, Doctor.Text.Trim, DRPhone.Text, CInt(DoctorID.Text))
        End If
        StuDoctorTableAdapter.Fill(Me.DB_Setup.StuDoctor)
        DoctorFrame.Visible = False
    End Sub

    Private Sub btnDoctorCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDoctorCancel.Click
        DoctorFrame.Visible = False
    End Sub

    Private Sub DRPhone_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DRPhone.GotFocus
        ' As the school's phone: an empty number starts with the default area code.
        If DRPhone.Text.Replace(" ", "").Replace("-", "").Length = 0 Then
            ' The box then holds only the area code, which LostFocus treats as empty if nothing
            ' more is typed.
            DRPhone.Text = oGlobal.School.DefaultAreaCode
            If oGlobal.School.DefaultAreaCode.Length > 0 Then
                ' The caret goes to one past the area code's length, for example position 4 for a
                ' three-character code, so typing continues after it.
                DRPhone.SelectionStart = 1 + oGlobal.School.DefaultAreaCode.Length
            End If
        End If
    End Sub

    Private Sub DRPhone_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DRPhone.LostFocus
        Dim i As Integer

        ' The area code alone counts as no number.
        If DRPhone.Text.Replace(" ", "").Replace("-", "") = oGlobal.School.DefaultAreaCode Then
            DRPhone.Text = ""
        End If
        ' i counts the characters left once spaces and dashes are removed.
        i = DRPhone.Text.Replace(" ", "").Replace("-", "").Length
        ' A count from 1 to 6 is too short, and focus goes back to the box. 0 means no phone, and
        ' 7 or more passes. For example "555-12" counts 5 and is refused.
        If i > 0 And i < 7 Then
            MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
            DRPhone.Focus()
        End If
    End Sub

#End Region

#Region "Users"

    ''' <summary>
    ''' The user option for right n. Users.Access holds one bit per right: bit n is CheckBox n (bit
    ''' 0 Register / Setup ... bit 29 Delete Transactions), as Login reads it; -1 gives every right.
    ''' </summary>
    Private Function UserOption(ByVal n As Integer) As CheckBox
        ' Each right's box is found by name in UserOptionsFrame.Controls, so CheckBox0 through
        ' CheckBox29 must sit directly in that frame under those names.
        Return CType(UserOptionsFrame.Controls("CheckBox" & n.ToString), CheckBox)
    End Function

    Private Sub UserGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles UserGrid.ClickCellButton
        Dim cSet As New _setupManager
        Dim n As Integer

        If e.Cell.Column.Key = "Edit" Then
            Dim Access As Integer = e.Cell.Row.Cells("Access").Value
            btnUserSave.Text = "Update"
            ' UserID keeps the row key, and Update passes it to updateUserName.
            UserID.Text = e.Cell.Row.Cells("UserID").Value
            User_UserName.Text = e.Cell.Row.Cells("UserName").Value
            ' A user's name is the key Login looks up, so only the other fields can change.
            User_UserName.Enabled = False
            User_Password.Text = e.Cell.Row.Cells("PassWord").Value
            User_Email.Text = e.Cell.Row.Cells("EMail").Value
            For n = 0 To 29
                ' Each box is checked when its bit is set, for example Access 5 checks boxes 0 and
                ' 2. A value of -1 has every bit set and checks all thirty.
                UserOption(n).Checked = (Access And (1 << n)) <> 0
            Next
            UserFrame.Visible = True
            ' The rights frame opens together with the user frame, and both are raised above their
            ' siblings.
            UserOptionsFrame.Visible = True
            UserFrame.BringToFront()
            UserOptionsFrame.BringToFront()
            User_Password.Focus()
        ElseIf e.Cell.Column.Key = "Delete" Then
            If MsgBox("Delete User '" & e.Cell.Row.Cells("UserName").Value & "' ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete User") = MsgBoxResult.Yes Then
                ' A user is deleted by UserID within the school.
                cSet.deleteUserName(oGlobal.SchID, CInt(e.Cell.Row.Cells("UserID").Value))
                UsersTableAdapter.Fill(Me.DB_Setup.Users)
            End If
        End If
    End Sub

    Private Sub UserGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles UserGrid.InitializeRow
        If e.Row.IsDataRow Then
            ' ADMIN is the user who sets up the others, so it cannot be deleted.
            If e.Row.Cells("UserName").Value.ToString.ToUpper = "ADMIN" Then
                e.Row.Cells("Delete").Hidden = True
            End If
        End If
    End Sub

    Private Sub btnUserNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUserNew.Click
        Dim n As Integer
        btnUserSave.Text = "Save"
        UserID.Text = "0"
        User_UserName.Text = ""
        ' The name box is unlocked for a new user, because Edit leaves it locked.
        User_UserName.Enabled = True
        User_Password.Text = ""
        User_Email.Text = ""
        For n = 0 To 29
            ' A new user starts with no rights.
            UserOption(n).Checked = False
        Next
        UserFrame.Visible = True
        UserOptionsFrame.Visible = True
        UserFrame.BringToFront()
        UserOptionsFrame.BringToFront()
        User_UserName.Focus()
    End Sub

    Private Sub btnUserSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUserSave.Click
        Dim cSet As New _setupManager
        Dim Access As Integer = 0
        Dim n As Integer

        ' The name and password are required and are checked after trimming. The e-mail may be
        ' empty.
        If User_UserName.Text.Trim.Length = 0 Or User_Password.Text.Trim.Length = 0 Then
            MsgBox("Please provide the User Name and Password.", MsgBoxStyle.Information, "Save User")
            Exit Sub
        End If
        For n = 0 To 29
            ' The mask is rebuilt from the thirty boxes, one bit per box.
            If UserOption(n).Checked Then Access = Access Or (1 << n)
        Next
        ' All thirty bits set gives 1073741823, which is stored as -1, the all-rights value. Any
        ' other mix is stored as it is.
        If Access = (1 << 30) - 1 Then Access = -1
        If btnUserSave.Text = "Save" Then
            ' Only a new user is checked for a taken name, because Edit keeps the name locked.
            If cSet.chkUserName(oGlobal.SchID, User_UserName.Text.Trim) > 0 Then
                MsgBox("User '" & User_UserName.Text & "' is already defined.", MsgBoxStyle.Information, "Save User")
                Exit Sub
            End If
            ' The ID returned by addUserName is written back to UserID.
            UserID.Text = cSet.addUserName(oGlobal.SchID, User_UserName.Text.Trim, User_Password.Text.Trim, User_Email.Text.Trim, Access)
        Else
            ' The name is not passed: an update changes the password, e-mail and rights of the
            ' user with that ID.
            cSet.updateUserName(oGlobal.SchID, CInt(UserID.Text), User_Password.Text.Trim, User_Email.Text.Trim, Access)
        End If
        UsersTableAdapter.Fill(Me.DB_Setup.Users)
        UserFrame.Visible = False
        UserOptionsFrame.Visible = False
    End Sub

    Private Sub btnUserCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUserCancel.Click
        UserFrame.Visible = False
        UserOptionsFrame.Visible = False
    End Sub

    ' Names and passwords are typed in capitals, as the default ADMIN user's are; Login and the
    ' password checks compare them without regard to case.

    Private Sub User_UserName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles User_UserName.KeyPress
        e.KeyChar = Char.ToUpper(e.KeyChar)
    End Sub

    Private Sub User_Password_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles User_Password.KeyPress
        e.KeyChar = Char.ToUpper(e.KeyChar)
    End Sub

    Private Sub SystemPassword_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SystemPassword.KeyPress
        e.KeyChar = Char.ToUpper(e.KeyChar)
    End Sub

    Private Sub PaymentPassword_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PaymentPassword.KeyPress
        e.KeyChar = Char.ToUpper(e.KeyChar)
    End Sub

    Private Sub User_Email_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles User_Email.KeyPress
        ' An e-mail address has no spaces.
        If e.KeyChar = " " Then e.KeyChar = ChrW(0)
    End Sub

#End Region

#Region "Tuition by Time"

    Private Sub btnTTAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTTAdd.Click
        ' A new step starts where the last one stops and takes its amount; its stop starts a
        ' quarter hour later. Steps are known by their start, so the last step needs its stop
        ' first.
        TuitionTimeGrid.ActiveRow = TuitionTimeGrid.Rows(TuitionTimeGrid.Rows.Count - 1)
        ' The last step must stop later than it starts before another step can follow it. For
        ' example, a step from 2.00 to 2.00 is refused.
        If TuitionTimeGrid.ActiveRow.Cells("Stop").Value <= TuitionTimeGrid.ActiveRow.Cells("Start").Value Then
            MsgBox("Please edit the stop time of the last entry first.", MsgBoxStyle.Information, "New Tuition Time")
            Exit Sub
        End If
        TTFrame.Visible = True
        btnTTSave.Text = "Save"
        ' With a last stop of 3.50, the new step reads 3.50 to 3.75 and copies the last amount.
        TTStart.Text = FormatNumber(TuitionTimeGrid.ActiveRow.Cells("Stop").Value, 2)
        TTStop.Text = FormatNumber(TuitionTimeGrid.ActiveRow.Cells("Stop").Value + 0.25, 2)
        TTTuition.Text = FormatNumber(TuitionTimeGrid.ActiveRow.Cells("Amount").Value, 2)
        ' Focus goes to the stop, where TTStop_LostFocus rounds it down to a quarter hour and
        ' keeps it from falling before the start.
        TTStop.Focus()
    End Sub

    Private Sub btnTTClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTTClear.Click
        Dim oSetupMgr As New _setupManager
        ' As Clear All of the class table: every step but the first goes.
        oSetupMgr.clearTuitionTime(oGlobal.SchID)
        TuitionTimeTableAdapter.Fill(Me.DB_Setup.TuitionTime)
    End Sub

    Private Sub btnTTSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTTSave.Click
        Dim oSetupMgr As New _setupManager
        If btnTTSave.Text = "Save" Then
            ' The start and stop go to the manager as Single values and the amount as a Decimal,
            ' each parsed from its formatted text box.
            oSetupMgr.addTuitionTime(oGlobal.SchID, CSng(TTStart.Text), CSng(TTStop.Text), CDec(TTTuition.Text))
        ElseIf btnTTSave.Text = "Update" Then
            ' The start passed is the one loaded from the row, which identifies the step being
            ' updated.
            oSetupMgr.updateTuitionTime(oGlobal.SchID, CSng(TTStart.Text), CSng(TTStop.Text), CDec(TTTuition.Text))
        End If
        TuitionTimeTableAdapter.Fill(Me.DB_Setup.TuitionTime)
        TTFrame.Visible = False
    End Sub

#End Region

#Region "Student Grade and Years"

    ''' <summary>
    ''' Moves every active student up one grade: a number goes up by one to 12, "K" becomes "1"
    ''' and "P" or "PK" becomes "K"; other grades stay. The date of the update is kept with the
    ''' school and saved on leaving.
    ''' </summary>
    Private Sub btnUpdateStudentGrade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateStudentGrade.Click
        ' Grades maps each active student's ID to the grade as read, trimmed and in upper case.
        Dim Grades As New Dictionary(Of Integer, String)
        Dim Grade As String

        If MsgBox("Move every active student up one grade?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Update Student Grade") <> MsgBoxResult.Yes Then Exit Sub
        ' End Using closes the reader before any UPDATE runs, so the writes never overlap the open
        ' read.
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT StuID, Grade FROM Student WHERE SchID=? AND Status=0", oGlobal.SchID)
            While dr.Read
                Grades.Add(CInt(dr("StuID")), dr("Grade").ToString.Trim.ToUpper)
            End While
        End Using
        For Each s As KeyValuePair(Of Integer, String) In Grades
            Grade = s.Value
            ' A numeric grade rises by one up to 12, for example "11" becomes "12" while "12"
            ' stays.
            If IsNumeric(Grade) Then
                If CInt(Grade) < 12 Then Grade = (CInt(Grade) + 1).ToString
            ElseIf Grade = "K" Then
                Grade = "1"
            ElseIf Grade = "P" Or Grade = "PK" Then
                Grade = "K"
            End If
            ' Only changed grades are written. OleDb placeholders are positional, so the arguments
            ' follow the order of the ? marks: Grade first, then StuID.
            If Grade <> s.Value Then __DataBaseCore.ExecQuery("UPDATE Student SET Grade=? WHERE StuID=?", Grade, s.Key)
        Next
        ' The date goes onto the in-memory School row, and the box below shows it in the short
        ' date format.
        Me.DB_Setup.School(0).StudentGradeUpdate = Now.Date
        StudentGradeUpdate.Text = Format(Now.Date, "Short Date")
        MsgBox("Student grades are updated.", MsgBoxStyle.Information, "Update Student Grade")
    End Sub

    Private Sub btnUpdateStudentYears_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateStudentYears.Click
        If MsgBox("Add one to 'Years at School' for every active student?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Update Years at School") <> MsgBoxResult.Yes Then Exit Sub
        ' One statement raises the count for all of the school's active students. Under SQL
        ' arithmetic, a Null count stays Null.
        __DataBaseCore.ExecQuery("UPDATE Student SET YearsAtSchool=YearsAtSchool+1 WHERE SchID=? AND Status=0", oGlobal.SchID)
        ' As with grades, the date is set on the in-memory School row and shown below.
        Me.DB_Setup.School(0).YearUpdate = Now.Date
        YearUpdate.Text = Format(Now.Date, "Short Date")
        MsgBox("Years at School are updated.", MsgBoxStyle.Information, "Update Years at School")
    End Sub

#End Region

#Region "Credit Card Processor"

    Private Sub CCProcessorList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCProcessorList.SelectedIndexChanged
        ' Snap* is the processor that is tested here: its two merchant IDs fill the boxes the
        ' test reads.
        If CCProcessorList.SelectedIndex = 2 Then
            CCUserName.Text = oGlobal.EVOMerchantIDCardPresent
            CCPassword.Text = oGlobal.EVOMerchantIDCardNotPresent
            btnCCTest.Enabled = True
        Else
            ' Any other selection disables the test button and leaves the two boxes as they are.
            btnCCTest.Enabled = False
        End If
    End Sub

#End Region

End Class
