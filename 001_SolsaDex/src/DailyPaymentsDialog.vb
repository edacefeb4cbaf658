''' <summary>
''' Asks how to show the day's payments report: the caller reads ShowDialog's answer as a
''' MsgBoxResult, Yes to display it, No to print it and Cancel for neither. The report covers
''' today, the day shown here.
''' </summary>
Public Class DailyPaymentsDialog

    ''' <summary>
    ''' The menu shows the same instance each time, so the day is set on every showing.
    ''' </summary>
    Private Sub DailyPaymentsDialog_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            Me.Text = Application.ProductName & " - Daily Payments"
            Me.BackColor = oGlobal.ColorDialog
            ReportDate.Text = Format(Now.Date, "dddd, MMMM d, yyyy")
        End If
    End Sub

End Class
