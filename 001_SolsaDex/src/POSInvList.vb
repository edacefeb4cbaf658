' Lists POS invoices so the user can pick one. On load the form scales and places itself over POS,
' fills the invoice table and clears POS.POSInvoiceID to 0. Picking a row through the Select
' button or a double-click copies its AcctID and InvoiceID out and closes the form. Cancelling
' leaves the ID at 0.
Imports System.Data.SqlClient

Public Class POSInvList

    Private Sub LoadInvoiceGrid()

        ' The count is taken after the grid is filled in the load handler.
        Me.TotalInvoices.Text = "Total Invoices: " & Me.InvoiceGrid.Rows.Count.ToString

        Me.InvoiceGrid.Focus()
    End Sub

 
    Private Sub POSInvList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load


        'Size and Locate the Screen
        If FontScale < 1 Then
            For Each c As Object In Me.Controls
                ' Late-bound, so each control is assumed to have a font. A size of 10 with
                ' FontScale 0.8 becomes 8.
                c.font = New Font(CStr(c.font.name), c.font.size * FontScale)
            Next
 
        End If

        If ScreenSize <> 1 Then
            ' A ScreenSize of 1.25 turns a width of 800 into 1000.
            Me.Width = Me.Width * ScreenSize
            Me.Height = Me.Height * ScreenSize
        End If

        Me.Top = POS.Top
        Me.Left = POS.Left
        Me.BackColor = ColorDialog

        ' The connection string is set before Fill so the adapter reads from the configured
        ' database.
        Me.PInvListTableAdapter.Connection.ConnectionString = ConnectionString
        Me.PInvListTableAdapter.Fill(Me.DB_POS.PInvList)
        POS.POSInvoiceID = 0
        LoadInvoiceGrid()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub InvoiceGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles InvoiceGrid.ClickCellButton
        ' Only the Select column's button picks a row.
        If e.Cell.Column.Key = "Select" Then
            POSAcctID = e.Cell.Row.Cells("AcctID").Value
            POS.POSInvoiceID = e.Cell.Row.Cells("InvoiceID").Value
            Me.Close()
        End If
    End Sub

    Private Sub InvoiceGrid_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles InvoiceGrid.DoubleClickRow
        POSAcctID = e.Row.Cells("AcctID").Value
        POS.POSInvoiceID = e.Row.Cells("InvoiceID").Value
        Me.Close()
    End Sub

    Private Sub InvoiceGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles InvoiceGrid.InitializeLayout
    End Sub

End Class
