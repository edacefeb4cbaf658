''' <summary>
''' Dialog that gathers a new staff member's name, address and phones and saves them as a StaffRec
''' through _staffManager. Load scales the form from oGlobal and prefills school defaults; Add is
''' enabled by last-name text and closes the form after saving.
''' </summary>
Public Class AddStaff

    Private Sub AddStaff_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim ctl

        ' Fonts only shrink; a scale of 0.8 turns a 10-point font into 8, and nested controls are
        ' untouched.
        If oGlobal.FontScale < 1.0 Then
            For Each ctl In Me.Controls
                ctl.font = New Font(CStr(ctl.font.name), ctl.font.size * oGlobal.FontScale)
            Next
        End If

        If oGlobal.ScreenSize <> 1.0 Then
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If

        Me.CenterToParent()
        Me.BackColor = oGlobal.BackColor

        City.Text = oGlobal.School.DefaultCity
        State.Text = oGlobal.School.DefaultState
        Zip.Text = oGlobal.School.DefaultZip
        StfType.SelectedIndex = 0
    End Sub

    Private Sub LName_TextChanged(sender As Object, e As EventArgs) Handles LName.TextChanged
        ' Clearing the last name disables Add again.
        If LName.TextLength > 0 Then
            btnAdd.Enabled = True
        Else
            btnAdd.Enabled = False
        End If
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnAdd_Click(sender As Object,  e As EventArgs) Handles btnAdd.Click
        Dim psMgr As New _staffManager
        Dim Rec As New StaffRec

        ' A blank first name is saved as "-" and also shown in the box.
        If FName.TextLength = 0 Then
            FName.Text = "-"
        End If

        Rec.SchID = oGlobal.SchID
        ' Stores the list position, so StfType item order decides the staff type.
        Rec.StaffType = StfType.SelectedIndex
        Rec.LName = LName.Text
        Rec.FName = FName.Text
        Rec.Address = Address.Text
        Rec.City = City.Text
        Rec.State = State.Text
        Rec.ZipCode = Zip.Text
        Rec.SSN = ""
        Rec.EMail = ""
        Rec.Phone = Phone.Text
        Rec.Cell = Cell.Text
        Rec.WorkPhone = WorkPhone.Text
        Rec.Login = ""
        Rec.Password = ""
        Rec.Teach = 0
        Rec.Assist = 0
        Rec.Notes = ""

        ' New staff start available all seven days.
        Rec.Mon = True
        Rec.Tue = True
        Rec.Wed = True
        Rec.Thr = True
        Rec.Fri = True
        Rec.Sat = True
        Rec.Sun = True

        psMgr.addStaff(Rec)

        btnCancel_Click(sender, e)

    End Sub
End Class
