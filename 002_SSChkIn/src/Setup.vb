''' <summary>
''' Edits the check-in settings and two lookup lists, staff logins and staff hours types, and keeps
''' them in the database through _chkinManager. On load it scales the form, points three table
''' adapters at the shared connection string, fills the dataset and copies the single SChkIn
''' settings row into the controls. Closing the form writes those controls back. Each grid follows
''' the same cycle: its Edit button loads a row into text boxes and enables Save and Cancel. Save
''' then checks the input, calls _chkinManager and refills the adapter so the grid shows the change.
''' </summary>
Public Class Setup
    ''' <summary>
    ''' Key of the staff row loaded by the grid's Edit button. It stays 0 until the first Edit click
    ''' and is not reset after Save or Cancel. btnSave_Click compares it so that a login does not
    ''' count as a duplicate of its own row.
    ''' </summary>
    Dim StaffID As Integer = 0
    ''' <summary>
    ''' Hours type key passed to add or update. It is set by the Edit button from an existing row,
    ''' or by btnAdd_Click as the last row's Type plus one.
    ''' </summary>
    Dim TypeID As Integer = 0
    Private Sub Setup_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Dim oChkIn As New _chkinManager
        ' Keeps only the first whitespace-separated word of the selected entry, so only the port
        ' name is stored.
        Dim ComPort As String = Split(Me.ComPort.SelectedItem)(0)
        ' Settings are written on every close, changed or not. Parity and FlowControl are saved as
        ' list positions, while the other port fields are saved as their displayed text, which is
        ' how Setup_Load reads them back.
        oChkIn.updateSChkIn(Me.EachClass.Checked, Me.PriorTo.Value, Me.AbsentAfter.Value, ComPort, _
                            Me.BaudRate.SelectedItem, _
                            Me.Parity.SelectedIndex, _
                            Me.DataBits.SelectedItem, Me.StopBits.SelectedItem, _
                            Me.FlowControl.SelectedIndex)
    End Sub

    Private Sub Setup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Scaling only ever shrinks. For example, a 10pt font at FontScale 0.8 becomes 8pt, and a
        ' FontScale of 1 or more leaves fonts unchanged. The loop uses late binding through
        ' Object, and the two grids are given scaled fonts explicitly afterwards.
        If oGlobal.FontScale < 1 Then
            Dim l As Object
            For Each l In Controls
                l.font = New Font(CStr(l.font.name), l.font.size * oGlobal.FontScale)
            Next
            Me.StaffGrid.Font = New Font(Me.StaffGrid.Font.Name, Me.StaffGrid.Font.Size * oGlobal.FontScale)
            Me.HoursGrid.Font = New Font(Me.HoursGrid.Font.Name, Me.HoursGrid.Font.Size * oGlobal.FontScale)
        End If
       
        ' Both dimensions are multiplied, so 800x600 at 1.25 becomes 1000x750. This happens before
        ' CenterToParent so that centering uses the final size.
        If Not oGlobal.ScreenSize = 1 Then
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If

        Me.CenterToParent()

        ' Connection strings must be set before the Fill calls below, or the adapters would query
        ' their designer defaults.
        Me.SChkInTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.StaffTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.StaffHoursTypeTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString

        Me.SChkInTableAdapter.Fill(Me.DB_ChkIn.SChkIn)
        Me.StaffTableAdapter.Fill(Me.DB_ChkIn.Staff)
        Me.StaffHoursTypeTableAdapter.Fill(Me.DB_ChkIn.StaffHoursType)

        'get existing serial port names
        For Each sname As String In My.Computer.Ports.SerialPortNames
            Me.ComPort.Items.Add(sname)

        Next

        ' Only the first SChkIn row is read, so that table must hold at least one row for Item(0)
        ' to succeed.
        With Me.DB_ChkIn.SChkIn.Item(0)

            Me.EachClass.Checked = .EachClass
            Me.AllClasses.Checked = Not .EachClass
            Me.AbsentAfter.Value = .AbsentAfter
            Me.PriorTo.Value = .PriorTo
            ' FindStringExact returns -1 when the saved port is not on this machine, and the next
            ' check then falls back to the first port in the list.
            Me.ComPort.SelectedIndex = Me.ComPort.FindStringExact(.ComPort)
            If Me.ComPort.SelectedIndex < 0 Then
                Me.ComPort.SelectedIndex = 0

            End If
            Me.BaudRate.SelectedIndex = Me.BaudRate.FindStringExact(.BaudRate)

            ' Parity and FlowControl are stored as indexes, so their list order must match the
            ' stored numbers.
            Me.Parity.SelectedIndex = .Parity
            Me.DataBits.SelectedIndex = Me.DataBits.FindStringExact(.DataBits)
            Me.StopBits.SelectedIndex = Me.StopBits.FindStringExact(.StopBits)
            Me.FlowControl.SelectedIndex = .FlowControl

        End With

        ' Defaults to today. btnClearLog_Click uses this date as its cutoff.
        Me.ClassDate.Value = Now.Date

        ' Save and Cancel stay disabled until a staff row is chosen with Edit.
        Me.btnSave.Enabled = False
        Me.btnCancel.Enabled = False

    End Sub


    Private Sub StaffGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles StaffGrid.ClickCellButton

        If e.Cell.Column.Key = "Edit" Then

            Me.StaffID = e.Cell.Row.Cells("StaffID").Value
            Me.Login.Text = e.Cell.Row.Cells("Login").Value
            Me.Password.Text = e.Cell.Row.Cells("Password").Value
            Me.btnSave.Enabled = True
            Me.btnCancel.Enabled = True
            Me.Login.Focus()

        End If

    End Sub


    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If Me.Login.Text.Length = 0 Then
            MsgBox("You must enter a Staff Login.")
            Me.Login.Focus()
            Exit Sub

        End If

        If Me.Password.Text.Length = 0 Then
            MsgBox("You must enter a Password.")
            Me.Password.Focus()
            Exit Sub

        End If

        Dim oChkIn As New _chkinManager
        Dim bStaffExist As Boolean = False

        Dim row As Infragistics.Win.UltraWinGrid.UltraGridRow
        For Each row In Me.StaffGrid.Rows
            ' The duplicate test runs against the rows already in the grid and skips the row being
            ' edited. Login_KeyPress upper-cases typed letters, so logins are compared in that
            ' form.
            If Me.Login.Text = row.Cells("Login").Value AndAlso Not Me.StaffID = row.Cells("StaffID").Value Then
                MsgBox("Staff Login is already in use.")
                bStaffExist = True
                Exit For
            End If
        Next


        If Not bStaffExist Then
            oChkIn.saveStaffLogin(Me.StaffID, Me.Login.Text, Me.Password.Text)
            Me.btnSave.Enabled = False
            Me.btnCancel.Enabled = False
            Me.Login.Text = ""
            Me.Password.Text = ""
            ' Refilling reloads the Staff table so the grid shows the saved login.
            Me.StaffTableAdapter.Fill(Me.DB_ChkIn.Staff)

        End If
    End Sub

    Private Sub HoursGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles HoursGrid.ClickCellButton
        If e.Cell.Column.Key = "Edit" Then
            Me.Description.Text = e.Cell.Row.Cells("Description").Value
            Me.btnSave1.Enabled = True
            Me.btnCancel1.Enabled = True
            ' The caption "Update" is what makes btnsave1_Click take its update branch instead of
            ' add.
            Me.btnSave1.Text = "Update"
            Me.TypeID = e.Cell.Row.Cells("Type").Value
            Me.Description.Focus()

        End If

        If e.Cell.Column.Key = "Delete" Then
            Dim oChkIn As New _chkinManager
            ' A count above zero from checkStaffHoursType blocks the delete before the user is
            ' asked to confirm.
            If oChkIn.checkStaffHoursType(e.Cell.Row.Cells("Type").Value) > 0 Then
                MsgBox("This time type is in use and cannot be deleted.")
                Exit Sub

            End If
            If MsgBox("Delete " & e.Cell.Row.Cells("Description").Value & "?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                oChkIn.deleteStaffHoursType(e.Cell.Row.Cells("Type").Value)
                Me.StaffHoursTypeTableAdapter.Fill(Me.DB_ChkIn.StaffHoursType)

            End If
        End If

    End Sub

    Private Sub HoursGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles HoursGrid.InitializeLayout
        ' Save and Cancel for hours types start disabled when the grid layout is built, until Edit
        ' or Add enables them.
        Me.btnSave1.Enabled = False
        Me.btnCancel1.Enabled = False
    End Sub

    Private Sub btnsave1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave1.Click
        Dim oChkIn As New _chkinManager
        If Me.Description.Text.Length = 0 Then
            MsgBox("You must enter a Description.")
            Me.Description.Focus()
            Exit Sub

        End If
        ' The caption chooses the action: btnAdd_Click sets "Save" and the Edit button sets
        ' "Update". Both branches clear the editor and reload the grid.
        If Me.btnSave1.Text = "Save" Then
            oChkIn.addStaffHoursType(Me.TypeID, Me.Description.Text)
            Me.btnSave1.Enabled = False
            Me.btnCancel1.Enabled = False
            Me.Description.Text = ""
            Me.StaffHoursTypeTableAdapter.Fill(Me.DB_ChkIn.StaffHoursType)

        ElseIf Me.btnSave1.Text = "Update" Then
            oChkIn.updateStaffHoursType(Me.TypeID, Me.Description.Text)
            Me.btnSave1.Enabled = False
            Me.btnCancel1.Enabled = False
            Me.Description.Text = ""
            Me.StaffHoursTypeTableAdapter.Fill(Me.DB_ChkIn.StaffHoursType)

        End If

    End Sub

    Private Sub HoursGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles HoursGrid.InitializeRow
        If e.Row.IsDataRow Then
            ' Rows whose Type is below 7 never show a Delete button. For example, Type 6 has
            ' Delete hidden and Type 7 shows it.
            If e.Row.Cells("Type").Value < 7 Then
                e.Row.Cells("Delete").Hidden = True

            End If
        End If
    End Sub

    Private Sub Login_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Login.GotFocus
        Me.Login.SelectAll()
    End Sub

    Private Sub Login_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Login.KeyPress
        ' Only letters, digits and backspace pass, with letters upper-cased. Any other key is
        ' replaced so it does not enter the text.
        If Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = vbBack Then
            e.KeyChar = Char.ToUpper(e.KeyChar)
        Else
            e.KeyChar = ""

        End If
    End Sub

    Private Sub Login_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Login.TextChanged

    End Sub

    Private Sub Password_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Password.GotFocus
        Me.Password.SelectAll()
    End Sub

    Private Sub Password_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Password.KeyPress
        ' Uses the same filter as Login, so passwords are typed in upper case as well.
        If Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = vbBack Then
            e.KeyChar = Char.ToUpper(e.KeyChar)
        Else
            e.KeyChar = ""

        End If
    End Sub

    Private Sub Password_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Password.TextChanged

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The new key is the last grid row's Type plus one, so a last Type of 9 gives 10. This
        ' assumes the grid has at least one row and that its last row holds the highest Type.
        Me.TypeID = Me.HoursGrid.Rows.Item(Me.HoursGrid.Rows.Count - 1).Cells("Type").Value + 1
        Me.btnSave1.Text = "Save"
        Me.btnSave1.Enabled = True
        Me.btnCancel1.Enabled = True
        Me.Description.Focus()

    End Sub

    Private Sub btnCancel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel1.Click
        Me.Description.Text = ""
        Me.btnSave1.Enabled = False
        Me.btnCancel1.Enabled = False
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Login.Text = ""
        Me.Password.Text = ""
        Me.btnSave.Enabled = False
        Me.btnCancel.Enabled = False
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        Dim i As Integer = Me.TabControl1.SelectedIndex

    End Sub


    Private Sub ComPort_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComPort.SelectedIndexChanged
        Dim index As Integer = Me.ComPort.SelectedIndex

        ' The first port entry hides GroupBox1 and any other entry shows it. Setup_Load falls back
        ' to that first entry when the saved port is missing.
        If index = 0 Then
            Me.GroupBox1.Visible = False

        Else
            Me.GroupBox1.Visible = True

        End If
    End Sub
       

    Private Sub btnClearLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearLog.Click
        Dim _chkinMgr As New _chkinManager
        If MsgBox("Do you want to clear all entries in" & vbCr & _
                        "the Check In Log prior to " & ClassDate.Value.ToShortDateString & "?", _
                        MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Clear Check In Log") = MsgBoxResult.Yes Then
            ' Passes the chosen ClassDate to clearSChkInLog, matching the "prior to" date shown in
            ' the prompt.
            _chkinMgr.clearSChkInLog(ClassDate.Value)

        End If
    End Sub

End Class
