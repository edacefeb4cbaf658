' Shows the Crystal Reports viewer on load and silently ignores any error.
Imports System.Windows.Forms

Public Class ReportDisplay
    Private Sub ReportDisplay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            CrystalReportViewer1.Show()
        Catch ex As Exception
        End Try

    End Sub
End Class
