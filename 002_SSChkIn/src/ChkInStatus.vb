''' <summary>
''' The kiosk's message to a student who scanned in (Student and Message are set by the caller
''' before ShowDialog). It closes itself after CloseTimer's interval, so an unattended kiosk goes on
''' to the next scan; OK or Enter closes it at once.
''' </summary>
Public Class ChkInStatus

    Private Sub ChkInStatus_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' The same form is shown again for each message, so the time runs from each showing.
        CloseTimer.Enabled = Me.Visible
    End Sub

    Private Sub CloseTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseTimer.Tick
        CloseTimer.Enabled = False
        Me.Close()
    End Sub

End Class
