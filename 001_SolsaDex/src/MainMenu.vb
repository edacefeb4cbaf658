Imports System.Data.SqlClient
Imports System.Math
Imports System.ComponentModel
Imports SKCLNET
Imports System.Timers
Imports Newtonsoft.Json
Imports System.Linq

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class MainMenu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' FormActivated and MMLoaded start False and are the form's own state flags. Their starting
    ''' values decide what the first pass through the form's handlers sees.
    ''' </summary>
    Dim FormActivated As Boolean = False
    Dim MMLoaded As Boolean = False
    ''' <summary>
    ''' KeyCnt starts at 0 and is put back to 0 whenever the accounts grid is reloaded on the
    ''' accounts tab.
    ''' </summary>
    Dim KeyCnt As Integer = 0
    Dim DayNo As Integer = 1
    Dim ClassGridRightClick As Boolean = False

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' InitializeComponent creates every WithEvents control and adapter used below. It must run
    ''' before any of them is touched, including from event handlers.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' LoadAcctGrid reloads DB_MainMenu.Account for the status chosen in AcctSelectFrame and
    ''' updates the accounts total. When the accounts tab is the one showing, it also re-sorts the
    ''' grid, clears the typed-key state and moves focus back to the grid.
    ''' </summary>
    Private Sub LoadAcctGrid()
        ' First pull data from the database according to the selected sort (active, inactive, etc.)
        If AcctActive.Checked = True Then ' Change to get by active
            ' FillBy2 takes the status value chosen by the branch: 0 for active, 1 for inactive
            ' and 2 for prospect. FillBy3 and FillBy1 take no status value.
            Me.AccountTableAdapter.FillBy2(Me.DB_MainMenu.Account, 0)
        ElseIf AcctInactive.Checked = True Then ' Change to get by inactive
            Me.AccountTableAdapter.FillBy2(Me.DB_MainMenu.Account, 1)
        ElseIf AcctActiveInactive.Checked = True Then ' Change to get by active & inactive
            Me.AccountTableAdapter.FillBy3(Me.DB_MainMenu.Account)
        ElseIf AcctProspect.Checked = True Then ' Change to get by prospective
            Me.AccountTableAdapter.FillBy2(Me.DB_MainMenu.Account, 2)
        Else ' Change to get by all, redundant, but protecting the default behavior.
            Me.AccountTableAdapter.FillBy1(Me.DB_MainMenu.Account)
        End If

        ' Deals with the number of Accounts listed
        TotalAccounts.Text = "Total Accounts: " & AccountGrid.Rows.Count.ToString
        ' HideAcct controls only whether the label is visible. The text is still updated above, so
        ' it is already current if the label is shown again.
        If oGlobal.School.HideAcct = True Then
            TotalAccounts.Visible = False
        Else
            TotalAccounts.Visible = True
        End If

        ' The tab is matched by its Name string, so renaming TabAcct in the designer silently
        ' stops the sort, key reset, highlight and focus steps below. When another tab is showing,
        ' only the fill and the total run here.
        If Me.MainMenuTabs.SelectedTab.Name = "TabAcct" Then
            ' The sort runs before HighlightCurrentAccount. The highlight is applied to the rows
            ' in the order this sort leaves them, and focus is given last so the grid receives it
            ' after that.
            SortAcctGrid()
            ' KeyCnt and AcctKeys are cleared together, so both start empty after every reload
            ' while the accounts tab is showing. If only one of them is reset, the two go out of
            ' step.
            KeyCnt = 0
            AcctKeys.Text = ""

            HighlightCurrentAccount()
            AccountGrid.Focus()
        End If
    End Sub

End Class
