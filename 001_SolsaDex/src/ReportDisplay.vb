Partial Public Class ReportDisplay

    Private Sub ReportDisplay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' need to scale the font if screen font is scaled
        If (OGlobal.FontScale < 1) Then
            For Each ctrl In Me.Controls
                ctrl.font = New Font(CStr(ctrl.font.name), ctrl.font.size * OGlobal.FontScale)
            Next
        End If

        ' Display failures are swallowed so the window still opens.
        Try
            CrystalReportViewer1.Show()
        Catch ex As Exception
            'UNABLE to display the Crystal Runtime Libraries are present on the client machine.
        End Try

    End Sub

    ''' <summary>
    ''' Puts NewReport in the viewer, disposes the report it replaces, and shows the window.
    ''' </summary>
    Public Sub ShowReport(ByVal NewReport As CrystalDecisions.CrystalReports.Engine.ReportDocument)
        Dim OldReport As Object = CrystalReportViewer1.ReportSource
        CrystalReportViewer1.ReportSource = NewReport
        If TypeOf OldReport Is CrystalDecisions.CrystalReports.Engine.ReportDocument AndAlso OldReport IsNot NewReport Then
            CType(OldReport, CrystalDecisions.CrystalReports.Engine.ReportDocument).Dispose()
        End If
        Show()
    End Sub
End Class
