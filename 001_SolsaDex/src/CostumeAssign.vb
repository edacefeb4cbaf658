''' <summary>
''' A form that assigns a costume to a class, either to the whole class or to chosen students. When
''' ClID is left at 0, the load handler reads the class details from the active row of
''' Costume.ClassGrid1 and sets ClID from it. The load handler also fills the costume grid. ClID is
''' the shared state: the grid button handler uses it to fill the roster, and both assignment paths
''' pass it to _costumeManager. For each assignment, addClCostume is called and then
''' addCostumeToClass.
''' </summary>
Public Class CostumeAssign

    ''' <summary>
    ''' A value of 0 means no class has been chosen yet. Load then takes the class from the Costume
    ''' form's grid and aligns the form with that form instead of Classes.
    ''' </summary>
    Public ClID As Integer = 0

    Private Sub CostumeAssign_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Uses global fontscalefactor to adjust for screen resolution change
        If oGlobal.FontScale < 1 Then
            For Each c As Object In Me.Controls
                ' Font sizes shrink only when the factor is below 1, so 10pt at 0.8 becomes 8pt.
                ' Only the font name is carried over, not the style.
                c.font = New Font(CStr(c.font.name), c.font.Size * oGlobal.fontscale)
            Next
            ' StudentList is scaled by itself because Me.Controls lists only direct children of
            ' the form.
            StudentList.Font = New Font(StudentList.Font.Name, StudentList.Font.Size * oGlobal.FontScale)
        End If
        'Uses global screensizefactor to adjust for screen resolution change
        If oGlobal.ScreenSize <> 1 Then
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If

        CenterToParent()
        Me.Text = Application.ProductName & " -Assign Costume to Class " & "V" & Application.ProductVersion
        'set position of form
        If ClID = 0 Then
            Me.Top = Costume.Top
        Else
            Me.Top = Classes.Top
        End If
        StudentFrame.Visible = False

        If ClID = 0 Then
            With Costume.ClassGrid1.ActiveRow.Cells
                ClID = .Item("ClID").Value
                ClType.Text = .Item("ClTYpe").Value
                ClLevel.Text = .Item("ClLevel").Value
                ClRoom.Text = .Item("ClRoom").Value
                ClDay.Text = .Item("ClDay").Value
                ClStart.Text = .Item("ClStart").Value
                ClEnd.Text = .Item("ClStop").Value
                ClTeacher.Text = .Item("ClInstructor").Value
            End With
        End If

        ' The connection strings must be set before any Fill call, or the adapters would use their
        ' design-time connection.
        CostumeTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        ClRosterTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.CostumeTableAdapter.Fill(Me.DB_Costume.Costume)

    End Sub

    Private Sub CostumeGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles CostumeGrid.ClickCellButton
        If e.Cell.Column.Key = "Students" Then
            StudentFrame.Visible = True
            ' A CostumeFor value of 0 loads every active student. A value of 1 loads girls (gender
            ' True) and 2 loads boys (gender False). Any other value keeps the roster and frame
            ' caption from the last fill.
            Select Case e.Cell.Row.Cells("CostumeFor").Value
                Case 0
                    StudentFrame.Text = "Active Students"
                    ClRosterTableAdapter.FillByAll(DB_Class.ClRoster, ClID)
                Case 1
                    StudentFrame.Text = "Active Girls"
                    ClRosterTableAdapter.FillByGender(DB_Class.ClRoster, ClID, True)
                Case 2
                    StudentFrame.Text = "Active Boys"
                    ClRosterTableAdapter.FillByGender(DB_Class.ClRoster, ClID, False)
            End Select
            btnCancel.Text = "Cancel"
            ' When the roster is empty the frame stays visible, and the message names the caption
            ' chosen above.
            If DB_Class.ClRoster.Rows.Count = 0 Then
                MsgBox("There are no " & StudentFrame.Text & " in this class.", MsgBoxStyle.Information, "Assign To Students")
                Exit Sub
            End If
        ElseIf e.Cell.Column.Key = "Class" Then
            Dim cm As New _costumeManager
            StudentFrame.Visible = False
            ' Passing 0 for the student and account marks the costume as assigned to the class as
            ' a whole.
            cm.addClCostume(oGlobal.SchID, ClID, e.Cell.Row.Cells("CostID").Value, e.Cell.Row.Cells("VID").Value, 0, 0)
            cm.addCostumeToClass(ClID, e.Cell.Row.Cells("CostID").Value, 0)
            MsgBox("Costume Assigned to Active Students in Class", MsgBoxStyle.Information, "Assign Costume")
        End If
    End Sub

    Private Sub CostumeGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles CostumeGrid.InitializeLayout
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        StudentFrame.Visible = False
    End Sub

    Private Sub btnAssignStudents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAssignStudents.Click
        ' Each selected index is used directly as a row index into DB_Class.ClRoster. The costume
        ' comes from whichever CostumeGrid row is active when the button is pressed.
        For Each x As Object In StudentList.SelectedIndices
            Dim cm As New _costumeManager
            cm.addClCostume(oGlobal.SchID, ClID, CostumeGrid.ActiveRow.Cells("CostID").Value, CostumeGrid.ActiveRow.Cells("VID").Value, _
                            DB_Class.ClRoster(x).Item("StuID"), DB_Class.ClRoster(x).Item("AcctID"))
            cm.addCostumeToClass(ClID, CostumeGrid.ActiveRow.Cells("CostID").Value, DB_Class.ClRoster(x).Item("StuID"))
        Next
        MsgBox("Costume Assigned to Selected Students in Class", MsgBoxStyle.Information, "Assign Costume")
        ' Once at least one save has run, the button reads Exit. It still only hides the student
        ' frame.
        btnCancel.Text = "Exit"
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
End Class
