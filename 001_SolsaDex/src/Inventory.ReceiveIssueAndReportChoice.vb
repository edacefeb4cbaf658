' Runs the type-ahead search, the receive, issue and adjust entry panel, and the report choice for
' the Inventory form's product grid InventoryGrid2. Keypresses in the grid build an uppercase
' prefix in InvKeys2, and the shared KeyCnt counts its characters. Each action button copies the
' active row into RecIssueFrame and sets the frame's caption, and btnReceiveIssue_Click later
' reads that caption to choose the manager call. The field LostFocus handlers normalise numbers
' and recompute the total, except in Adjust mode. Option Strict Off allows the implicit
' conversions used here, such as assigning cell values to Text properties.
Option Strict Off
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid

Partial Public Class Inventory
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Type-ahead search: each accepted key updates the prefix, then the grid jumps to the first
    ''' row whose sorted column is at or after that prefix.
    ''' </summary>
    Private Sub InventoryGrid2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InventoryGrid2.KeyPress
        If Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = "'" Or e.KeyChar = "-" Or e.KeyChar = " " Then
            KeyCnt = KeyCnt + 1
            ' The first key after a reset replaces any leftover text instead of appending to it,
            ' because the action buttons clear InvKeys2 and set KeyCnt back to zero.
            If KeyCnt = 1 Then
                InvKeys2.Text = Char.ToUpper(e.KeyChar)
            Else
                InvKeys2.Text &= Char.ToUpper(e.KeyChar)
            End If
        ElseIf e.KeyChar = vbBack Then
            ' Backspace trims one character and keeps KeyCnt matched to the text length, and it
            ' does nothing on an empty prefix.
            If InvKeys2.Text.Length > 0 Then
                InvKeys2.Text = Mid(InvKeys2.Text, 1, InvKeys2.Text.Length - 1)
                KeyCnt -= 1
            End If
        Else
            ' Any other key is swallowed and no search runs.
            e.KeyChar = ""
            Exit Sub
        End If

        ' The search only runs when the grid is sorted and one of these four columns is ascending,
        ' checked in this order, so the first ascending column found decides which column is
        ' searched.
        If InventoryGrid2.DisplayLayout.Bands(0).SortedColumns.Count > 0 Then
            If InventoryGrid2.DisplayLayout.Bands(0).Columns("ProdCode").SortIndicator = SortIndicator.Ascending Then
                For i = 0 To InventoryGrid2.Rows.Count - 1
                    ' Rows are in ascending order, so the first value that compares greater than
                    ' or equal to the prefix is the nearest match. For example, typing "BO" stops
                    ' on "BOLT", or on "BRACKET" if nothing starts with BO. If no row qualifies,
                    ' the selection is left unchanged.
                    If InventoryGrid2.Rows(i).Cells("ProdCode").Value.ToString.ToUpper >= InvKeys2.Text Then
                        ' Selection in the other grid is cleared too, so only the matched row
                        ' stays selected.
                        InventoryGrid1.Selected.Rows.Clear()
                        InventoryGrid2.Selected.Rows.Clear()
                        InventoryGrid2.ActiveRowScrollRegion.ScrollRowIntoView(InventoryGrid2.Rows(i))
                        InventoryGrid2.ActiveRow = InventoryGrid2.Rows(i)
                        InventoryGrid2.Rows(i).Selected = True
                        Exit For
                    End If
                Next
            ElseIf InventoryGrid2.DisplayLayout.Bands(0).Columns("Description").SortIndicator = SortIndicator.Ascending Then
                For i = 0 To InventoryGrid2.Rows.Count - 1
                    If InventoryGrid2.Rows(i).Cells("Description").Value.ToString.ToUpper >= InvKeys2.Text Then
                        InventoryGrid1.Selected.Rows.Clear()
                        InventoryGrid2.Selected.Rows.Clear()
                        InventoryGrid2.ActiveRowScrollRegion.ScrollRowIntoView(InventoryGrid2.Rows(i))
                        InventoryGrid2.ActiveRow = InventoryGrid2.Rows(i)
                        InventoryGrid2.Rows(i).Selected = True
                        Exit For
                    End If
                Next
            ElseIf InventoryGrid2.DisplayLayout.Bands(0).Columns("Department").SortIndicator = SortIndicator.Ascending Then
                For i = 0 To InventoryGrid2.Rows.Count - 1
                    If InventoryGrid2.Rows(i).Cells("Department").Value.ToString.ToUpper >= InvKeys2.Text Then
                        InventoryGrid1.Selected.Rows.Clear()
                        InventoryGrid2.Selected.Rows.Clear()
                        InventoryGrid2.ActiveRowScrollRegion.ScrollRowIntoView(InventoryGrid2.Rows(i))
                        InventoryGrid2.ActiveRow = InventoryGrid2.Rows(i)
                        InventoryGrid2.Rows(i).Selected = True
                        Exit For
                    End If
                Next
            ElseIf InventoryGrid2.DisplayLayout.Bands(0).Columns("Category").SortIndicator = SortIndicator.Ascending Then
                For i = 0 To InventoryGrid2.Rows.Count - 1
                    If InventoryGrid2.Rows(i).Cells("Category").Value.ToString.ToUpper >= InvKeys2.Text Then
                        InventoryGrid1.Selected.Rows.Clear()
                        InventoryGrid2.Selected.Rows.Clear()
                        InventoryGrid2.ActiveRowScrollRegion.ScrollRowIntoView(InventoryGrid2.Rows(i))
                        InventoryGrid2.ActiveRow = InventoryGrid2.Rows(i)
                        InventoryGrid2.Rows(i).Selected = True
                        Exit For
                    End If
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the panel in Receive mode: the unit cost defaults to the item's average cost, the
    ''' quantity to 1, and the total to quantity times unit cost.
    ''' </summary>
    Private Sub btnReceive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReceive.Click
        If Not IsNothing(InventoryGrid2.ActiveRow) Then
            InvKeys2.Text = ""
            KeyCnt = 0
            With InventoryGrid2.ActiveRow.Cells
                ProdCode.Text = .Item("ProdCode").Value
                Description.Text = .Item("Description").Value
                Reference.Text = ""
                RDate.Value = Now.Date
                OnHand.Text = FormatNumber(.Item("OnHand").Value, 0)
                UnitPrice.Text = FormatNumber(.Item("ListPrice").Value, 2)
                AvgCost.Text = FormatNumber(.Item("AvgCost").Value, 2)
                invID.Text = .Item("InvID").Value
                btnReceiveIssue.Text = "Receive"
                ' The frame caption is the mode flag that btnReceiveIssue_Click and the LostFocus
                ' handlers test, so these exact strings must match there.
                RecIssueFrame.Text = "Receive Item"
                lblUnit.Text = "Unit Cost"
                lblTotal.Text = "Total Cost"
                PrintLabels.Visible = True
                UnitCost.Text = FormatNumber(.Item("AvgCost").Value, 2)
                Qty.Text = "1"
                ' For example, with an average cost of 2.50 the total starts at 1 × 2.50 = 2.50.
                TotalCost.Text = FormatNumber(CInt(Qty.Text) * CDec(UnitCost.Text), 2)
            End With
            Qty.Text = "1"
            ' For receive and issue the total is derived from the other fields, so it is locked
            ' and skipped by Tab.
            TotalCost.Enabled = False
            TotalCost.TabStop = False
            RecIssueFrame.Visible = True
            Reference.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Opens the panel in Issue mode, pricing at the list price instead of the average cost and
    ''' hiding the label-printing option.
    ''' </summary>
    Private Sub btnIssue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIssue.Click
        If Not IsNothing(InventoryGrid2.ActiveRow) Then
            InvKeys2.Text = ""
            KeyCnt = 0
            With InventoryGrid2.ActiveRow.Cells
                ProdCode.Text = .Item("ProdCode").Value
                Description.Text = .Item("Description").Value
                Reference.Text = "Issue Item"
                RDate.Value = Now.Date
                OnHand.Text = FormatNumber(.Item("OnHand").Value, 0)
                UnitPrice.Text = FormatNumber(.Item("ListPrice").Value, 2)
                AvgCost.Text = FormatNumber(.Item("AvgCost").Value, 2)
                invID.Text = .Item("InvID").Value
                btnReceiveIssue.Text = "Issue"
                RecIssueFrame.Text = "Issue Item"
                lblUnit.Text = "Unit Price"
                lblTotal.Text = "Total Price"
                PrintLabels.Visible = False
                UnitCost.Text = FormatNumber(.Item("ListPrice").Value, 2)
                Qty.Text = "1"
                TotalCost.Text = FormatNumber(CInt(Qty.Text) * CDec(UnitCost.Text), 2)
            End With
            Qty.Text = "1"
            TotalCost.Enabled = False
            TotalCost.TabStop = False
            RecIssueFrame.Visible = True
            Reference.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Opens the panel in Adjust mode. Qty starts at the current on-hand count for the user to
    ''' overwrite with the counted amount, and TotalCost holds an editable list price instead of a
    ''' computed total.
    ''' </summary>
    Private Sub btnAdjust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdjust.Click
        If Not IsNothing(InventoryGrid2.ActiveRow) Then
            InvKeys2.Text = ""
            KeyCnt = 0
            With InventoryGrid2.ActiveRow.Cells
                ProdCode.Text = .Item("ProdCode").Value
                Description.Text = .Item("Description").Value
                Reference.Text = "Adjust Item"
                RDate.Value = Now.Date
                OnHand.Text = FormatNumber(.Item("OnHand").Value, 0)
                UnitPrice.Text = FormatNumber(.Item("ListPrice").Value, 2)
                AvgCost.Text = FormatNumber(.Item("AvgCost").Value, 2)
                invID.Text = .Item("InvID").Value
                btnReceiveIssue.Text = "Adjust"
                RecIssueFrame.Text = "Adjust Item"
                lblUnit.Text = "Unit Cost"
                lblTotal.Text = "List Price"
                PrintLabels.Visible = False
                UnitCost.Text = FormatNumber(.Item("AvgCost").Value, 2)
                TotalCost.Text = FormatNumber(.Item("ListPrice").Value, 2)
            End With
            Qty.Text = OnHand.Text
            TotalCost.Enabled = True
            TotalCost.TabStop = True
            RecIssueFrame.Visible = True
            ' Focus goes to Qty because the count is the value usually changed in an adjustment.
            Qty.Focus()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        RecIssueFrame.Visible = False
        InventoryGrid2.Focus()
    End Sub

    ''' <summary>
    ''' Posts the panel's values through the inventory manager according to the frame caption, then
    ''' reloads the grid.
    ''' </summary>
    Private Sub btnReceiveIssue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReceiveIssue.Click
        Dim imgr As New _inventoryManager
        Dim iRow As Integer
        Dim nAvgCost As Decimal

        If RecIssueFrame.Text = "Receive Item" Then
            ' Receiving into positive stock blends the costs into a weighted average. For example,
            ' 10 on hand at 2.00 (20.00) plus 5 received for 15.00 gives 35.00 / 15 = 2.3333.
            If CInt(OnHand.Text) > 0 Then
                nAvgCost = CInt(OnHand.Text) * CDec(AvgCost.Text)
                nAvgCost += CDec(TotalCost.Text)
                nAvgCost = nAvgCost / (CInt(OnHand.Text) + CInt(Qty.Text))
            Else
                ' With zero or negative stock the old average is ignored and the new unit cost
                ' becomes the average.
                nAvgCost = UnitCost.Text
            End If
            imgr.addReceipt(oGlobal.SchID, CInt(invID.Text), RDate.Value, CInt(Qty.Text), CDec(UnitCost.Text), CDec(UnitPrice.Text), Reference.Text, nAvgCost)
            ' Label printing is tied to the received quantity and is only offered in Receive mode.
            If PrintLabels.Checked Then imgr.updateProductLabels(CInt(invID.Text), CInt(Qty.Text))
        ElseIf RecIssueFrame.Text = "Issue Item" Then
            imgr.addIssue(oGlobal.SchID, CInt(invID.Text), RDate.Value, CInt(Qty.Text), CDec(UnitCost.Text), CDec(UnitPrice.Text), Reference.Text)
        Else    ' Adjust Item
            ' Passes both the change and the new count. For example, 10 on hand counted as 8 gives
            ' 8 − 10 = −2.
            imgr.addAdjust(oGlobal.SchID, CInt(invID.Text), RDate.Value, CInt(Qty.Text) - CInt(OnHand.Text), CInt(Qty.Text), CDec(UnitCost.Text), CDec(TotalCost.Text), Reference.Text)
        End If

        RecIssueFrame.Visible = False
        ' The row position is captured before the refill rebuilds the rows, and the row at that
        ' position is reselected afterwards.
        iRow = InventoryGrid2.ActiveRow.Index
        ' Refilling reloads the updated on-hand and cost values into the grid.
        InventoryTableAdapter.Fill(DBaseINDataSet.Inventory)
        InventoryGrid2.ActiveRow = InventoryGrid2.Rows(iRow)
        InventoryGrid2.ActiveRowScrollRegion.ScrollRowIntoView(InventoryGrid2.ActiveRow)
        InventoryGrid2.Focus()

    End Sub

    Private Sub Qty_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Qty.Enter
        ' Selecting all lets the first key typed replace the value instead of appending to it.
        Qty.SelectAll()
    End Sub

    Private Sub Qty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Qty.KeyPress
        ' Only digits and backspace are allowed, so a sign or decimal point cannot be typed.
        If Char.IsNumber(e.KeyChar) Or e.KeyChar = vbBack Then
        Else
            e.KeyChar = ""
        End If
    End Sub

    Private Sub Qty_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Qty.LostFocus
        ' Blank or invalid text falls back to 1. Valid text is reformatted as a whole number.
        If IsNumeric(Qty.Text) Then
            Qty.Text = FormatNumber(CDec(Qty.Text), 0)
        Else
            Qty.Text = "1"
        End If
        ' In Adjust mode TotalCost holds the list price, so it is not recomputed.
        If RecIssueFrame.Text <> "Adjust Item" Then TotalCost.Text = FormatNumber(CInt(Qty.Text) * CDec(UnitCost.Text), 2)
    End Sub

    Private Sub Qty_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Qty.TextChanged

    End Sub

    Private Sub UnitCost_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles UnitCost.KeyPress
        ' Digits, a decimal point and backspace are allowed. A second decimal point can still be
        ' typed, and the LostFocus check below catches that.
        If Char.IsNumber(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack Then
        Else
            e.KeyChar = ""
        End If
    End Sub

    Private Sub UnitCost_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnitCost.LostFocus
        If IsNumeric(UnitCost.Text) Then
            UnitCost.Text = FormatNumber(CDec(UnitCost.Text), 2)
        Else
            ' Invalid text falls back to the item's average cost.
            UnitCost.Text = FormatNumber(CDec(AvgCost.Text), 2)
        End If
        If RecIssueFrame.Text <> "Adjust Item" Then TotalCost.Text = FormatNumber(CInt(Qty.Text) * CDec(UnitCost.Text), 2)
    End Sub

    Private Sub UnitCost_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnitCost.TextChanged

    End Sub

    Private Sub TotalCost_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TotalCost.KeyPress
        If Char.IsNumber(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack Then
        Else
            e.KeyChar = ""
        End If
    End Sub

    Private Sub TotalCost_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TotalCost.LostFocus
        ' Invalid text falls back to the list price shown in UnitPrice.
        If IsNumeric(TotalCost.Text) Then
            TotalCost.Text = FormatNumber(CDec(TotalCost.Text), 2)
        Else
            TotalCost.Text = UnitPrice.Text
        End If
    End Sub

    ''' <summary>
    ''' Every optional control is hidden first, then only those the chosen report needs are shown.
    ''' Choices 0 and 2 need no extra input.
    ''' </summary>
    Private Sub InventoryReports_ValueChanged(sender As Object, e As EventArgs) Handles InventoryReports.ValueChanged
        InventoryGrid3.Visible = False
        DeptGrid2.Visible = False
        DateGroup.Visible = False
        Select Case InventoryReports.Value
            Case 0  ' Inventory List
            Case 1  ' Inventory List by Department
                ' The department grid lets the user pick departments for the by-department list.
                DeptGrid2.Visible = True
            Case 2  ' Inventory Valuation Summary
            Case 3  ' Inventory Valuation Summary by Department
                DeptGrid2.Visible = True
                ' The valuation reports also need the date group, presumably for the valuation
                ' date range.
                DateGroup.Visible = True
            Case 4  ' Inventory Valuation Detail
                ' The detail report uses a third product grid in place of the department grid.
                InventoryGrid3.Visible = True
                DateGroup.Visible = True
        End Select
    End Sub

End Class
