Public Class ClassRoster
    ''' <summary>
    ''' ClID filters the roster query and ClassName is added to the grid caption; a caller must set
    ''' both before the form loads, because Load reads them only once.
    ''' </summary>
    Public ClID As Integer = 0
    Public ClassName As String = ""

    Private Sub ClassRoster_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fonts are only ever shrunk, since a scale of 1 or more skips this. Only the form's
        ' direct child controls get a new font with the same name and the scaled size.
        If oGlobal.FontScale < 1 Then
            Dim ctrl As Object
            For Each ctrl In Me.Controls
                ctrl.font = New System.Drawing.Font(CStr(ctrl.font.name), ctrl.font.size * oGlobal.FontScale)
            Next
        End If
        ' The size is scaled before CenterToParent, so the form is centred at its final size.
        If oGlobal.ScreenSize <> 1 Then
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If
        Me.CenterToParent()

        ' The connection string is set before Fill, which loads only the ClRoster rows that match
        ' ClID.
        Me.ClRosterTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.ClRosterTableAdapter.Fill(Me.DB_Class.ClRoster, Me.ClID)
        ClRosterGrid.Text = ClRosterGrid.Text & Me.ClassName
    End Sub


    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub


    Private Sub ClRosterGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ClRosterGrid.InitializeLayout

    End Sub

    Private Sub ClRosterGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles ClRosterGrid.InitializeRow
        ' Only data rows are changed. Status codes 0, 1 and 2 set the StuStatus text and colour;
        ' any other code leaves that cell as it was.
        If e.Row.IsDataRow = True Then
            Select Case e.Row.Cells.Item("Status").Value
                Case 0
                    e.Row.Cells.Item("StuStatus").Value = "Active"
                    e.Row.Cells.Item("StuStatus").Appearance.ForeColor = oGlobal.ColorActive
                Case 1
                    e.Row.Cells.Item("StuStatus").Value = "Inactive"
                    e.Row.Cells.Item("StuStatus").Appearance.ForeColor = oGlobal.ColorInactive
                Case 2
                    e.Row.Cells.Item("StuStatus").Value = "Prospect"
                    e.Row.Cells.Item("StuStatus").Appearance.ForeColor = oGlobal.ColorProspect
            End Select
            ' A birth date of 1/1/1900 stands for an unknown date, so Age is left blank.
            If e.Row.Cells.Item("BirthDate").Value = "1/1/1900" Then
                e.Row.Cells.Item("Age").Value = ""
            Else
                Dim lngMonths As Long
                Dim intYears As Integer
                ' DateDiff counts month boundaries crossed, so one is taken off when this month's
                ' birthday has not yet come, and DivRem splits the whole months into years and
                ' leftover months. For example, 27 months shows as 2.03.
                lngMonths = DateDiff(DateInterval.Month, e.Row.Cells.Item("BirthDate").Value, Now, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                ' For example, for a birthday of 15 March checked on 10 May, DateDiff gives 2; 15
                ' May is later than 10 May, so the count drops to 1.
                If CDate(e.Row.Cells.Item("BirthDate").Value).AddMonths(lngMonths) > Now.Date Then lngMonths -= 1
                intYears = Math.DivRem(lngMonths, 12, lngMonths)
                e.Row.Cells.Item("Age").Value = intYears & "." & Format(lngMonths, "00")
            End If
        End If
    End Sub

End Class
