Imports System.Reflection
Imports Infragistics.Win.UltraWinGrid

''' <summary>
''' What a user does on the Student and Costume forms (type into a box and leave it, click a button, click a
''' grid's cell button, edit a grid cell) and the data those tests start from, made through the program's own
''' managers.
''' </summary>
Public Module FormInput

    ''' <summary>Focuses the box as a click would and types the text; the next Type or Press leaves it.</summary>
    Public Sub TypeInto(ByVal box As Control, ByVal text As String)
        Assert.True(box.Focus(), box.Name & " cannot take focus")
        box.Text = text
    End Sub

    ''' <summary>Clicks the button: it takes the focus (the box left behind validates) and its Click runs.</summary>
    Public Sub Press(ByVal button As Button)
        button.Focus()
        button.PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>The grid's own view, the DataGridView the stand-in draws with.</summary>
    Public Function View(ByVal grid As UltraGrid) As DataGridView
        Return grid.Controls.OfType(Of DataGridView)().First()
    End Function

    ''' <summary>Clicks the cell of the column in the row: the row becomes active, then the grid reacts to the click.</summary>
    Public Sub ClickCell(ByVal grid As UltraGrid, ByVal key As String, ByVal row As Integer)
        grid.ActiveRow = grid.Rows(row)
        Dim dgv As DataGridView = View(grid)
        GetType(DataGridView).GetMethod("OnCellMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dgv,
            {New DataGridViewCellMouseEventArgs(dgv.Columns(key).Index, row, 1, 1, New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Clicks the cell of the column in the row with the mouse button: the grid's view gets the button's window
    ''' messages at the cell's middle and handles them as it does a user's.
    ''' </summary>
    Public Sub MouseOn(ByVal grid As UltraGrid, ByVal key As String, ByVal row As Integer, ByVal button As MouseButtons)
        Dim dgv As DataGridView = View(grid)
        Dim r As Drawing.Rectangle = dgv.GetCellDisplayRectangle(dgv.Columns(key).Index, row, True)
        Dim at As New IntPtr((r.Y + r.Height \ 2) << 16 Or (r.X + r.Width \ 2))
        Dim down As Integer = If(button = MouseButtons.Right, &H204, &H201) ' WM_RBUTTONDOWN / WM_LBUTTONDOWN; +1 is its button-up
        Dim wndProc As MethodInfo = GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
        wndProc.Invoke(dgv, {Message.Create(dgv.Handle, down, New IntPtr(If(button = MouseButtons.Right, 2, 1)), at)})
        wndProc.Invoke(dgv, {Message.Create(dgv.Handle, down + 1, IntPtr.Zero, at)})
        Application.DoEvents()
    End Sub

    ''' <summary>Edits the cell as a user does: enters it, types the value (ticks or clears a check box) and commits.</summary>
    Public Sub EditCell(ByVal grid As UltraGrid, ByVal key As String, ByVal row As Integer, ByVal value As Object)
        Dim dgv As DataGridView = View(grid)
        dgv.Focus()
        dgv.CurrentCell = dgv.Rows(row).Cells(key)
        Assert.True(dgv.BeginEdit(True), key & " cannot be edited")
        If TypeOf dgv.CurrentCell Is DataGridViewCheckBoxCell Then
            CType(dgv.CurrentCell, DataGridViewCheckBoxCell).EditingCellFormattedValue = value
            dgv.NotifyCurrentCellDirty(True)
        Else
            dgv.EditingControl.Text = CStr(value)
        End If
        dgv.EndEdit()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' For Ui.Run's onForm: the user works on the dialog once it is up (not inside the answering timer), so the
    ''' message boxes that work shows are answered as well.
    ''' </summary>
    Public Function OnDialog(Of T As Form)(ByVal work As Action(Of T)) As Action(Of Form)
        Return Sub(form) form.BeginInvoke(New MethodInvoker(Sub() work(CType(form, T))))
    End Function

    ''' <summary>The row of the grid whose cell holds the value.</summary>
    Public Function RowOf(ByVal grid As UltraGrid, ByVal key As String, ByVal value As Object) As Integer
        For i As Integer = 0 To grid.Rows.Count - 1
            If Equals(CStr(grid.Rows(i).Cells(key).Value), CStr(value)) Then Return i
        Next
        Throw New Xunit.Sdk.XunitException(key & " " & CStr(value) & " is not in " & grid.Name)
    End Function

    Public Function DbInt(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        Return SolsaDex.__DataBaseCore.ExecScalarI(sql, values)
    End Function

    Public Function DbStr(ByVal sql As String, ByVal ParamArray values() As Object) As String
        Return SolsaDex.__DataBaseCore.ExecScalarStr(sql, values)
    End Function

    ''' <summary>
    ''' The forms show their tab icons from the Icons folder beside the program, which under the test runner is
    ''' the runner's folder: the icons the build puts beside the tests are copied there.
    ''' </summary>
    Public Sub ProgramIcons()
        Dim target As String = Path.Combine(Application.StartupPath, "Icons")
        Dim source As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Icons")
        Directory.CreateDirectory(target)
        For Each ico As String In Directory.GetFiles(source)
            If Not File.Exists(Path.Combine(target, Path.GetFileName(ico))) Then File.Copy(ico, Path.Combine(target, Path.GetFileName(ico)))
        Next
    End Sub

    ''' <summary>An account with one student (female, active, no classes); returns the student, the account in acct.</summary>
    Public Function NewStudent(ByVal fName As String, ByVal lName As String, ByRef acct As Integer) As Integer
        acct = New SolsaDex._accountManager().addAccount(1, fName & "'s parent", lName, 0)
        Return New SolsaDex._studentManager().addStudent(acct, fName, lName, 0, True, False)
    End Function

    ''' <summary>A one-hour class at 4:00PM on the day (dayNo 0 Sunday to 6 Saturday), 50.00 a month.</summary>
    Public Function NewClass(ByVal clType As String, ByVal day As String, ByVal dayNo As Integer) As Integer
        Return New SolsaDex._classManager().addClass(New SolsaDex.ClassRec With {.ClType = clType, .ClLevel = "1", .ClRoom = "A",
            .ClDay = day, .ClTime = "1600", .ClStart = "4:00PM", .ClStop = "5:00PM", .ClMax = 10, .ClTuition = 50, .ClDayNo = dayNo,
            .ClLength = 60, .ClInstructor = "Jo", .Recital = True})
    End Function

    ''' <summary>Puts the student on the class roster, in the recital, with the class history started.</summary>
    Public Sub Enrol(ByVal stu As Integer, ByVal acct As Integer, ByVal clid As Integer)
        Dim classes As New SolsaDex._classManager
        classes.addClRoster(New SolsaDex.ClRoster With {.SchID = 1, .ClID = clid, .StuID = stu, .AcctID = acct, .Tuition = 50, .Length = 60, .Recital = True})
        Dim rec As New SolsaDex.ClassRec
        classes.getClassFromID(clid, rec)
        Dim students As New SolsaDex._studentManager
        students.addStuHistory(stu, acct, rec)
    End Sub

    ''' <summary>A vendor of the school with empty details; returns its VID.</summary>
    Public Function NewVendor(ByVal name As String, ByVal costumes As Boolean) As Integer
        Dim v As New SolsaDex.Vendorrecord With {.SchID = 1, .Name = name, .CostumeVendor = costumes, .CustNo = "", .Contact = "",
            .Address = "", .City = "", .State = "", .ZipCode = "", .Phone = "", .Fax = "", .OrderDate = #1/1/1900#,
            .PictureDate = #1/1/1900#, .ReqDate = #1/1/1900#, .Notes = "", .EMail = ""}
        Dim vendors As New SolsaDex._vendorManager
        vendors.addVendor(v)
        Return v.VID
    End Function

End Module
