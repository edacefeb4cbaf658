''' <summary>
''' Import form that scales its fonts and size from global settings on load, then centres and titles
''' itself; the main-menu button closes it.
''' </summary>
Public Class DataImport

    Private Sub DataImport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only top-level controls are rescaled, and only downward: a 10pt font at scale 0.8
        ' becomes 8pt.
        If oGlobal.FontScale < 1 Then
            For Each control In Me.Controls
                control.font = New Font(CStr(control.font.name), control.font.size * oGlobal.FontScale)
            Next
        End If


        If oGlobal.ScreenSize <> 1 Then
            Me.Width = (Me.Width * oGlobal.ScreenSize)
            Me.Height = (Me.Height * oGlobal.ScreenSize)
        End If

        ' Centring comes after resizing so it uses the scaled size.
        Me.CenterToParent()
        Me.Text = Application.ProductName & " -Import Data V" & Application.ProductVersion
    End Sub

    Private Sub btnMainMenu_Click(sender As Object, e As EventArgs) Handles btnMainMenu.Click
        Me.Close()
    End Sub

    Private Sub btnImport_Click(sender As Object, e As EventArgs) Handles btnImport.Click

    End Sub
End Class
