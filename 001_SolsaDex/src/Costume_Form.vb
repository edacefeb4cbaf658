' Closing this form brings the main menu back, reset to its first tab.
Imports ChilkatDotNet4
Imports Infragistics.Win.UltraWinGrid

Partial Public Class Costume
    Inherits System.Windows.Forms.Form

    Private Sub Costume_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' The tab is selected before Show, so the menu reappears already on tab 0.
        MainMenu.MainMenuTabs.SelectTab(0)
        MainMenu.Show()
    End Sub


End Class
