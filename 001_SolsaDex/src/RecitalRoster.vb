Imports System.Data.OleDb

''' <summary>
''' The active students of one class and whether each takes part in the recital. The caller sets
''' ClID before ShowDialog; the schedule shows the same instance again for another class, so the
''' roster is read on every showing.
''' </summary>
Public Class RecitalRoster
    Public ClID As Integer

    Private Sub RecitalRoster_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            Me.Text = Application.ProductName & " - Recital Class Roster"
            Me.BackColor = oGlobal.ColorDialog
            LoadRoster()
        End If
    End Sub

    Private Sub LoadRoster()
        Dim InRecital As Integer = 0

        ClassName.Text = ""
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT ClType, ClLevel, ClDay, ClStart, ClInstructor FROM Class WHERE ClID=?", ClID)
            If dr.Read Then
                ClassName.Text = (dr.Item("ClType").ToString.Trim & " " & dr.Item("ClLevel").ToString.Trim & "  " & dr.Item("ClDay").ToString.Trim & " " & _
                                  dr.Item("ClStart").ToString.Trim & "  " & dr.Item("ClInstructor").ToString.Trim).Trim
            End If
        End Using

        RosterGrid.Rows.Clear()
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT Student.FName, Student.LName, Student.BirthDate, ClRoster.Recital FROM ClRoster INNER JOIN Student ON ClRoster.StuID = Student.StuID" & _
                                                                        " WHERE ClRoster.ClID=? AND Student.Status=0 ORDER BY Student.LName, Student.FName", ClID)
            Do While dr.Read
                Dim Recital As Boolean = Not IsDBNull(dr.Item("Recital")) AndAlso CBool(dr.Item("Recital"))
                If Recital Then InRecital += 1
                RosterGrid.Rows.Add(dr.Item("LName").ToString & ", " & dr.Item("FName").ToString, Age(dr.Item("BirthDate")), Recital)
            Loop
        End Using
        RosterCount.Text = RosterGrid.Rows.Count & " students, " & InRecital & " in the recital"
    End Sub

    ''' <summary>
    ''' Years and months, e.g. "7.03"; blank for no birth date (1/1/1900).
    ''' </summary>
    Private Function Age(ByVal BirthDate As Object) As String
        If IsDBNull(BirthDate) OrElse CDate(BirthDate).Year <= 1900 Then Return ""
        Dim Months As Long = DateDiff(DateInterval.Month, CDate(BirthDate), Now)
        If CDate(BirthDate).AddMonths(Months) > Now.Date Then Months -= 1
        Return (Months \ 12) & "." & Format(Months Mod 12, "00")
    End Function

End Class
