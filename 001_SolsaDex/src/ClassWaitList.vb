''' <summary>
''' Adds or edits a wait-list entry for the current class. In add mode, picking a student category
''' reloads the student list. Picking a student then fills the account, parent name and phone
''' fields, while the last category lets a name be typed with no linked student. In edit mode the
''' caller sets EditWaitList, WaitID and PhoneNumber before the form loads. The Save button's
''' caption then decides whether btnSave_Click adds or updates the entry through _classManager.
''' </summary>
Public Class ClassWaitList

    ''' <summary>
    ''' Read only in Load, so it must be set before the form is shown.
    ''' </summary>
    Public EditWaitList As Boolean = False
    Public WaitID As Integer

    Public PhoneNumber As String

    ''' <summary>
    ''' StuID and AcctID come from the selected student, or are zeroed for the free-entry category,
    ''' and are passed unchanged to addClWaitList.
    ''' </summary>
    Private StuID As Integer
    Private AcctID As Integer

    Private Sub ClassWaitList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fonts are scaled only when the factor is below 1; a factor above 1 leaves them
        ' unchanged.
        If oGlobal.FontScale < 1 Then
            For Each _Ctrl In Me.Controls
                _Ctrl.font = New Font(CStr(_Ctrl.font.name), _Ctrl.font.size * oGlobal.FontScale)
            Next
        End If

        If oGlobal.ScreenSize <> 1 Then
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If

        Me.CenterToParent()
        ' Top is aligned with the Classes form after centering, so only the horizontal centering
        ' is kept.
        Me.Top = Classes.Top

        Me.BackColor = oGlobal.ColorDialog
        StudentTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Phone.Mask = oGlobal.School.PhoneMask

        If EditWaitList = False Then
            WDate.Value = Now.Date
            CName.Text = ""
            CName.Visible = False
            PName.Text = ""
            Notes.Text = ""
            StuType.SelectedIndex = 0
        Else
            ' With an & mask the stored number is shown as-is; otherwise punctuation is stripped
            ' so the digits fill the mask's slots, e.g. "(12) 34-5" becomes "12345".
            If oGlobal.School.PhoneMask.Contains("&") Then
                Phone.Text = PhoneNumber
            Else
                Phone.Text = PhoneNumber.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "")
            End If

            CName.Visible = True
            StuList.Visible = False
            StuType.Visible = False

            btnSave.Text = "Update"
        End If
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim _classMan As New _classManager

        ' The mode is chosen by the caption that Load sets to "Update", so changing that text
        ' changes which call runs.
        If btnSave.Text = "Save" Then
            _classMan.addClWaitList(oGlobal.SchID, StuID, AcctID, oGlobal.ClID, WDate.Value, CName.Text, PName.Text, Phone.Text, Notes.Text)
        Else
            _classMan.updateClWaitList(WaitID, WDate.Value, CName.Text, PName.Text, Phone.Text, Notes.Text)
        End If

        Me.Close()
    End Sub

    Private Sub CName_TextChanged(sender As Object, e As EventArgs) Handles CName.TextChanged
        If CName.Text.Length > 0 Then
            btnSave.Enabled = True
        Else
            btnSave.Enabled = False
        End If
    End Sub

    Private Sub StuType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles StuType.SelectedIndexChanged
        StuList.Visible = True
        CName.Visible = False
        CName.Text = ""
        PName.Text = ""
        Notes.Text = ""
        Phone.Text = ""

        ' Indexes 0 to 2 load students through FillBy2 with that index as the argument, and 3 uses
        ' FillBy1. Index 4 is free entry with no student or account, so both IDs are zeroed.
        Select Case StuType.SelectedIndex
            Case 0
                StudentTableAdapter.FillBy2(Me.DB_MainMenu.Student, 0)
            Case 1
                StudentTableAdapter.FillBy2(Me.DB_MainMenu.Student, 1)
            Case 2
                StudentTableAdapter.FillBy2(Me.DB_MainMenu.Student, 2)
            Case 3
                StudentTableAdapter.FillBy1(Me.DB_MainMenu.Student)
            Case 4
                StuID = 0
                AcctID = 0
                StuList.Visible = False
                CName.Visible = True
                CName.Focus()
        End Select

        ' For list categories the selection is cleared and Save is disabled until a student is
        ' picked.
        If StuType.SelectedIndex < 4 Then
            StuList.SelectedIndex = -1
            btnSave.Enabled = False
        End If
    End Sub

    Private Sub StuList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles StuList.SelectedIndexChanged
        If StuList.SelectedIndex >= 0 Then
            Dim _studentMan As New _studentManager
            StuID = StuList.SelectedValue

            ' AcctID must be set before getStuAcctPhone, which takes the account ID rather than
            ' the student ID.
            AcctID = _studentMan.getStuAcctID(StuID)
            PName.Text = _studentMan.getStuAcctName(StuID)
            Phone.Text = _studentMan.getStuAcctPhone(AcctID)
            CName.Text = StuList.Text
            CName.Visible = True
            StuList.Visible = False
            btnSave.Enabled = True
        End If
    End Sub

    Private Sub Phone_GotFocus(sender As Object, e As EventArgs) Handles Phone.GotFocus
        ' A field holding only mask punctuation is prefilled with the default area code. The caret
        ' goes one past its length, e.g. position 4 for a three-character code.
        If Phone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length = 0 Then
            Phone.Text = oGlobal.School.DefaultAreaCode
            If oGlobal.School.DefaultAreaCode.Length > 0 Then Phone.SelectionStart = 1 + oGlobal.School.DefaultAreaCode.Length
        End If
    End Sub

    Private Sub Phone_LostFocus(sender As Object, e As EventArgs) Handles Phone.LostFocus
        ' If nothing but the area code was entered, the field is cleared so it counts as empty and
        ' skips validation.
        If Phone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "") = oGlobal.School.DefaultAreaCode Then Phone.Text = ""

        Dim PhoneNum = Phone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length

        If PhoneNum > 0 Then
            ' A mask starting with a seven-digit local pattern needs at least 7 characters and any
            ' other mask needs 10. On failure, focus is sent back to the field.
            If Microsoft.VisualBasic.Left(Phone.Mask, 8) = "###-####" Or Microsoft.VisualBasic.Left(Phone.Mask, 8) = "&&&&&&&&" Then
                If PhoneNum < 7 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    Phone.Focus()
                End If
            Else
                If PhoneNum < 10 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    Phone.Focus()
                End If
            End If
        End If

    End Sub
End Class
