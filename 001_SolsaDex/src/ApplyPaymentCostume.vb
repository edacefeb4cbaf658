''' <summary>
''' Lists the costume payment rows for one account and saves each edit to a row's Paid cell through
''' _costumeManager.markPaid. On load it scales fonts and size by global settings, points the table
''' adapter at the global connection string and fills the grid for AcctID, closing if no rows come
''' back. A flag raised only while a cell leaves edit mode limits saving to user edits.
''' </summary>
Public Class ApplyPaymentCostume
    ''' <summary>
    ''' True only between BeforeExitEditMode and AfterExitEditMode, so AfterCellUpdate saves edits
    ''' committed from edit mode and ignores other cell updates.
    ''' </summary>
    Private CostumeUpdateOK As Boolean = False
    ''' <summary>
    ''' Must be set before the form is shown, since Load uses it to pick the rows.
    ''' </summary>
    Public AcctID As Integer

    Private Sub ApplyPaymentCostume_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fonts are only shrunk; a scale of 1 or more keeps the designed sizes.
        If oGlobal.FontScale < 1 Then
            For Each Item In Me.Controls
                Item.font = New Font(CStr(Item.font.name), Item.font.size * oGlobal.FontScale)
            Next
        End If
        If oGlobal.ScreenSize <> 1 Then
            ' The 800 by 280 base is multiplied, e.g. ScreenSize 1.25 gives 1000 by 350.
            Me.Width = 800 * (oGlobal.ScreenSize)
            Me.Height = 280 * (oGlobal.ScreenSize)
        End If
        CenterToParent()

        '-------------------------------------------------------------------
        POReportTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        POReportTableAdapter.Fill(DB_ApplyPaymentCostume.POReport, AcctID)

        ' An account with no costume rows has nothing to pay, so the form closes at once.
        If ClCostumeGrid.Rows.Count = 0 Then
            Me.Close()
            Exit Sub
        End If
    End Sub

    Private Sub ClCostumeGrid_AfterCellUpdate(sender As Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles ClCostumeGrid.AfterCellUpdate
        If CostumeUpdateOK Then
            Dim mgr As New _costumeManager
            If e.Cell.Column.Key = "Paid" Then
                mgr.markPaid(e.Cell.Row.Cells("CostID").Value, e.Cell.Row.Cells("StuID").Value, e.Cell.Value)
            End If
        End If
    End Sub

    Private Sub ClCostumeGrid_AfterExitEditMode(sender As Object, e As EventArgs) Handles ClCostumeGrid.AfterExitEditMode
        CostumeUpdateOK = False
    End Sub

    Private Sub ClCostumeGrid_BeforeExitEditMode(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles ClCostumeGrid.BeforeExitEditMode
        CostumeUpdateOK = True
    End Sub

    Private Sub ClCostumeGrid_ClickCellButton(sender As Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles ClCostumeGrid.ClickCellButton

    End Sub

    Private Sub ClCostumeGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ClCostumeGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = System.Drawing.SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
    End Sub

    Private Sub ClCostumeGrid_InitializeRow(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles ClCostumeGrid.InitializeRow
        If e.Row.IsDataRow Then

        End If
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
End Class
