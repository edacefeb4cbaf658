' Handles the event logic for the measurement, class, class-costume and purchase-order grids of
' the Costume form. Activating a row in one grid refills a table adapter filtered by that row's
' ID, which feeds the next grid down. Cell buttons call _classManager, _costumeManager or
' _studentManager and then refill the affected table so the grid shows the stored state. In the
' purchase-order student grid, edits reach updatePOReport only while the form-level CostumeEditOK
' flag is set, which the exit-edit and list-close handlers control. The sort option controls
' choose which FillBy query reloads Classes and keep ClSortOpt0 in step with the option last used.
Partial Public Class Costume
    Inherits System.Windows.Forms.Form

    Private Sub MeasurementGrid_AfterRowUpdate(sender As Object, e As Infragistics.Win.UltraWinGrid.RowEventArgs) Handles MeasurementGrid.AfterRowUpdate

    End Sub

    ''' <summary>
    ''' Rejects a non-numeric value in an editable measurement cell. The cell is put back to its
    ''' original value and the commit is cancelled, so text such as "abc" never reaches the bound
    ''' row.
    ''' </summary>
    Private Sub MeasurementGrid_BeforeCellUpdate(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeCellUpdateEventArgs) Handles MeasurementGrid.BeforeCellUpdate
        If e.Cell.CanEnterEditMode Then
            If Not IsNumeric(e.NewValue) Then
                e.Cell.Value = e.Cell.OriginalValue
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks the text on each change, while the user is still typing. Clearing the cell turns it
    ''' into 0 rather than leaving it blank. Any other non-numeric text, such as "3a", cancels the
    ''' pending edit.
    ''' </summary>
    Private Sub MeasurementGrid_CellChange(sender As Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles MeasurementGrid.CellChange
        If Not IsNumeric(e.Cell.Text) Then
            If e.Cell.Text = "" Then
                e.Cell.Value = 0
            Else
                e.Cell.CancelUpdate()
            End If

            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Only the "Update" button column saves anything. It saves the row's five measurements for
    ''' that student through updateStuMeasurements. The grid is not refilled afterwards, so it goes
    ''' on showing the values as edited.
    ''' </summary>
    Private Sub MeasurementGrid_ClickCellButton(sender As Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles MeasurementGrid.ClickCellButton
        If e.Cell.Column.Key = "Update" Then
            Dim oClass As New _classManager

            ' Each cell value is implicitly converted to Integer or Single as it is read.
            Dim stuid As Integer = e.Cell.Row.Cells("StuID").Value
            Dim bust As Single = e.Cell.Row.Cells("Bust").Value
            Dim hips As Single = e.Cell.Row.Cells("Hips").Value
            Dim waist As Single = e.Cell.Row.Cells("Waist").Value
            Dim inseam As Single = e.Cell.Row.Cells("Inseam").Value
            Dim girth As Single = e.Cell.Row.Cells("Girth").Value
            oClass.updateStuMeasurements(stuid, bust, hips, waist, inseam, girth)
        End If
    End Sub

    ''' <summary>
    ''' Gives the active row caption colours. The same two lines appear in every InitializeLayout
    ''' handler in this file.
    ''' </summary>
    Private Sub MeasurementGrid_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles MeasurementGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = System.Drawing.SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
    End Sub

    ''' <summary>
    ''' Fills the display-only SStatus column from the numeric Status: 0 shows "Active" and any
    ''' other value shows "Inactive".
    ''' </summary>
    Private Sub MeasurementGrid_InitializeRow(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles MeasurementGrid.InitializeRow
        If e.Row.IsDataRow Then
            If e.Row.Cells("Status").Value = 0 Then
                e.Row.Cells("SStatus").Value = "Active"
                ' The colour is set on both the normal and the active appearance, so it is kept
                ' when the row becomes active and the caption text colour would otherwise take
                ' over.
                e.Row.Cells("SStatus").Appearance.ForeColor = oGlobal.ColorActive
                e.Row.Cells("SStatus").ActiveAppearance.ForeColor = oGlobal.ColorActive
            Else
                e.Row.Cells("SStatus").Value = "Inactive"
                e.Row.Cells("SStatus").Appearance.ForeColor = oGlobal.ColorInactive
                e.Row.Cells("SStatus").ActiveAppearance.ForeColor = oGlobal.ColorInactive
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reloads the class measurements for the newly activated class, filtered by its ClID.
    ''' </summary>
    Private Sub ClassGrid_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClassGrid.AfterRowActivate
        ClMeasurementsTableAdapter.Fill(DB_Class.ClMeasurements, ClassGrid.ActiveRow.Cells("ClID").Value)
    End Sub

    Private Sub ClassGrid_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ClassGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = System.Drawing.SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
    End Sub

    ''' <summary>
    ''' Reloads the ClassCostume table for the class just activated in ClassGrid1.
    ''' </summary>
    Private Sub ClassGrid1_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClassGrid1.AfterRowActivate
        ClassCostumeTableAdapter.Fill(DB_Costume.ClassCostume, ClassGrid1.ActiveRow.Cells("ClID").Value)
    End Sub

    ''' <summary>
    ''' The "Assign" button opens CostumeAssign as a modal dialog and disposes it once the dialog
    ''' closes. It then refills ClassCostume for the active class so that new assignments appear.
    ''' </summary>
    Private Sub ClassGrid1_ClickCellButton(sender As Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles ClassGrid1.ClickCellButton
        If e.Cell.Column.Key = "Assign" Then
            CostumeAssign.ShowDialog()
            ' Disposing the default form instance means the next click opens a freshly created
            ' dialog, not the closed one.
            CostumeAssign.Dispose()
            ClassCostumeTableAdapter.Fill(DB_Costume.ClassCostume, ClassGrid1.ActiveRow.Cells("ClID").Value)
        End If
    End Sub

    Private Sub ClassGrid1_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ClassGrid1.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = System.Drawing.SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
    End Sub

    ''' <summary>
    ''' The "Remove" button asks for confirmation, naming the costume and who it is assigned to.
    ''' Only after a Yes does it call removeCostumeFromClass with the row's CostID, ClID, StuID and
    ''' VID.
    ''' </summary>
    Private Sub CostumesAssignedGrid_ClickCellButton(sender As Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles CostumesAssignedGrid.ClickCellButton
        If e.Cell.Column.Key = "Remove" Then
            If MsgBox("Remove costume '" & e.Cell.Row.Cells("CostumeName").Value & "'" & vbCr & "from: " & e.Cell.Row.Cells("AssignedTo").Value & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Remove Costume") = MsgBoxResult.Yes Then
                Dim oCostume As New _costumeManager
                oCostume.removeCostumeFromClass(e.Cell.Row.Cells("CostID").Value, e.Cell.Row.Cells("ClID").Value, e.Cell.Row.Cells("StuID").Value, e.Cell.Row.Cells("VID").Value)

                ' The refill is keyed on the class active in ClassGrid1, not on the removed row's
                ' ClID.
                ClassCostumeTableAdapter.Fill(DB_Costume.ClassCostume, ClassGrid1.ActiveRow.Cells("ClID").Value)
            End If
        End If
    End Sub

    Private Sub CostumesAssignedGrid_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles CostumesAssignedGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = System.Drawing.SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = System.Drawing.SystemColors.ActiveCaptionText

    End Sub

    ''' <summary>
    ''' Fills the display-only AssignedTo column. StuID 0 marks an assignment to the whole class.
    ''' Any other StuID is looked up by name, which means one _studentManager call for each row
    ''' initialized.
    ''' </summary>
    Private Sub CostumesAssignedGrid_InitializeRow(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles CostumesAssignedGrid.InitializeRow
        If e.Row.IsDataRow Then
            If e.Row.Cells("StuID").Value = 0 Then
                e.Row.Cells("AssignedTo").Value = "Entire Class"

            Else
                Dim oStudent As New _studentManager
                e.Row.Cells("AssignedTo").Value = oStudent.getStuName(e.Row.Cells("StuID").Value)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Maps option values 0, 1, 2 and 3 to FillBy0, FillBy1, FillBy2 and FillBy4 respectively. Any
    ''' other value leaves Classes as it was.
    ''' </summary>
    Private Sub ClSortOpt0_ValueChanged(sender As Object, e As EventArgs) Handles ClSortOpt0.ValueChanged
        Select Case ClSortOpt0.Value
            Case 0
                ClassesTableAdapter.FillBy0(DB_MainMenu.Classes)

            Case 1
                ClassesTableAdapter.FillBy1(DB_MainMenu.Classes)

            Case 2
                ClassesTableAdapter.FillBy2(DB_MainMenu.Classes)

            Case 3
                ClassesTableAdapter.FillBy4(DB_MainMenu.Classes)

        End Select
    End Sub

    ''' <summary>
    ''' Reloads only when this control's index differs from ClSortOpt0's. It then copies its own
    ''' index to ClSortOpt0, so the two controls keep showing the same choice.
    ''' </summary>
    Private Sub ClSortOpt1_ValueChanged(sender As Object, e As EventArgs) Handles ClSortOpt1.ValueChanged
        If ClSortOpt1.CheckedIndex <> ClSortOpt0.CheckedIndex Then
            Select Case ClSortOpt1.Value
                Case 0
                    ClassesTableAdapter.FillBy0(DB_MainMenu.Classes)

                Case 1
                    ClassesTableAdapter.FillBy1(DB_MainMenu.Classes)

                Case 2
                    ClassesTableAdapter.FillBy2(DB_MainMenu.Classes)

                Case 3
                    ClassesTableAdapter.FillBy4(DB_MainMenu.Classes)

            End Select
            ClSortOpt0.CheckedIndex = ClSortOpt1.CheckedIndex
        End If
    End Sub

    ''' <summary>
    ''' Follows the same pattern as ClSortOpt1: reload on a differing index, then copy the index to
    ''' ClSortOpt0.
    ''' </summary>
    Private Sub ClSortOpt2_ValueChanged(sender As Object, e As EventArgs) Handles ClSortOpt2.ValueChanged
        If ClSortOpt2.CheckedIndex <> ClSortOpt0.CheckedIndex Then
            Select Case ClSortOpt2.Value
                Case 0
                    ClassesTableAdapter.FillBy0(DB_MainMenu.Classes)

                Case 1
                    ClassesTableAdapter.FillBy1(DB_MainMenu.Classes)

                Case 2
                    ClassesTableAdapter.FillBy2(DB_MainMenu.Classes)

                Case 3
                    ClassesTableAdapter.FillBy4(DB_MainMenu.Classes)

            End Select
            ClSortOpt0.CheckedIndex = ClSortOpt2.CheckedIndex
        End If
    End Sub

    ''' <summary>
    ''' Adds a fifth option, value 4, which maps to FillBy6. Any choice made here also resets the
    ''' btnSelectClasses caption to "Select All".
    ''' </summary>
    Private Sub ClSortOptR_ValueChanged(sender As Object, e As EventArgs) Handles ClSortOptR.ValueChanged
        If ClSortOptR.CheckedIndex <> ClSortOpt0.CheckedIndex Then
            Select Case ClSortOptR.Value
                Case 0
                    ClassesTableAdapter.FillBy0(DB_MainMenu.Classes)

                Case 1
                    ClassesTableAdapter.FillBy1(DB_MainMenu.Classes)

                Case 2
                    ClassesTableAdapter.FillBy2(DB_MainMenu.Classes)

                Case 3
                    ClassesTableAdapter.FillBy4(DB_MainMenu.Classes)

                Case 4
                    ClassesTableAdapter.FillBy6(DB_MainMenu.Classes)

            End Select
            btnSelectClasses.Text = "Select All"
            ' ClSortOpt0 has only indices 0 to 3, so index 4 is not copied to it. For example,
            ' after choosing 4 here, ClSortOpt0 keeps its previous index.
            If ClSortOptR.CheckedIndex < 4 Then
                ClSortOpt0.CheckedIndex = ClSortOptR.CheckedIndex
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the purchase-order students for the activated costume's CostID. It then shows exactly
    ''' one of the three size columns.
    ''' </summary>
    Private Sub POCostumeGrid_AfterRowActivate(sender As Object, e As EventArgs) Handles POCostumeGrid.AfterRowActivate
        POStudentsTableAdapter.Fill(DB_Costume.POStudents, POCostumeGrid.ActiveRow.Cells("CostID").Value)
        '' Set the display of the students grid according to whether this costume uses num sizes, char sizes, or acc sizes
        POStudentGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.None
        ' SizeTblNo -1 shows Size0, 0 shows Size1, and 1 or 2 shows Size2. Any other value leaves
        ' the column visibility from the previously activated costume unchanged.
        If POCostumeGrid.ActiveRow.Cells("SizeTblNo").Value = -1 Then
            POStudentGrid.DisplayLayout.Bands(0).Columns("Size0").Hidden = False
            POStudentGrid.DisplayLayout.Bands(0).Columns("Size1").Hidden = True
            POStudentGrid.DisplayLayout.Bands(0).Columns("Size2").Hidden = True


        ElseIf POCostumeGrid.ActiveRow.Cells("SizeTblNo").Value = 0 Then
            POStudentGrid.DisplayLayout.Bands(0).Columns("Size0").Hidden = True
            POStudentGrid.DisplayLayout.Bands(0).Columns("Size1").Hidden = False
            POStudentGrid.DisplayLayout.Bands(0).Columns("Size2").Hidden = True


        ElseIf POCostumeGrid.ActiveRow.Cells("SizeTblNo").Value = 1 Or POCostumeGrid.ActiveRow.Cells("SizeTblNo").Value = 2 Then
            POStudentGrid.DisplayLayout.Bands(0).Columns("Size0").Hidden = True
            POStudentGrid.DisplayLayout.Bands(0).Columns("Size1").Hidden = True
            POStudentGrid.DisplayLayout.Bands(0).Columns("Size2").Hidden = False


        End If
        POStudentGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        ' Activates the first student and scrolls it into view. This is skipped when the costume
        ' has no students.
        If POStudentGrid.Rows.Count > 0 Then
            POStudentGrid.ActiveRow = POStudentGrid.Rows(0)
            POStudentGrid.ActiveRowScrollRegion.ScrollRowIntoView(POStudentGrid.ActiveRow)
        End If
    End Sub

    Private Sub POCostumeGrid_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles POCostumeGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = System.Drawing.SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
    End Sub

    ''' <summary>
    ''' Turns the Post field into a "Yes"/"No" display value.
    ''' </summary>
    Private Sub POCostumeGrid_InitializeRow(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles POCostumeGrid.InitializeRow
        If e.Row.IsDataRow Then
            If e.Row.Cells("Post").Value Then
                e.Row.Cells("Posted").Value = "Yes"

            Else
                e.Row.Cells("Posted").Value = "No"
            End If
        End If
    End Sub


    ''' <summary>
    ''' Closing a dropdown sets CostumeEditOK, so the value picked from the list is allowed through
    ''' AfterCellUpdate. The handler then performs grid action code 3 on the student grid.
    ''' </summary>
    Private Sub POStudentGrid_AfterCellListCloseUp(sender As Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles POStudentGrid.AfterCellListCloseUp
        CostumeEditOK = True
        POStudentGrid.PerformAction(CType(3, Infragistics.Win.UltraWinGrid.UltraGridAction))
    End Sub

    ''' <summary>
    ''' Writes the edited row back to the database. CostID comes from the active costume row,
    ''' because this grid holds only that costume's students.
    ''' </summary>
    Private Sub POStudentGrid_AfterCellUpdate(sender As Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles POStudentGrid.AfterCellUpdate
        ' this is used to update the students that have orders in the purchase order report. It takes the costID and the stuID from the row
        ' then passes the size column and price to _costume manager to change the database in the POStds table and the invoice table
        If CostumeEditOK Then
            Dim oCostume As New _costumeManager
            Dim CostID As Integer = POCostumeGrid.ActiveRow.Cells("CostID").Value
            Dim StuID As Integer = e.Cell.Row.Cells("StuID").Value
            Dim ColName As String = ""
            Dim SizeIdx As Integer
            Dim uPrice As Decimal
            Dim Cost As Decimal
            ' For a size column, ColName is the display text of the chosen list item and SizeIdx
            ' is its underlying index. For example, choosing item 2 in Size1 gives SizeIdx 2 and
            ' the text oGlobal.NumSize(2). Cost and uPrice are passed to getCostumePrices to
            ' obtain that size's prices.
            If e.Cell.Column.Key = "Size0" Or e.Cell.Column.Key = "Size1" Or e.Cell.Column.Key = "Size2" Then
                ColName = e.Cell.Text
                SizeIdx = e.Cell.Value
                oCostume.getCostumePrices(CostID, e.Cell.Value, Cost, uPrice)
            ElseIf e.Cell.Column.Key = "Cost" Then
                ColName = e.Cell.Row.Cells("Size").Value
                SizeIdx = e.Cell.Row.Cells("SizeIdx").Value
                Cost = e.Cell.Row.Cells("Cost").Value
                uPrice = e.Cell.Row.Cells("Price").Value
            ElseIf e.Cell.Column.Key = "Price" Then
                ColName = e.Cell.Row.Cells("Size").Value
                SizeIdx = e.Cell.Row.Cells("SizeIdx").Value
                Cost = e.Cell.Row.Cells("Cost").Value
                uPrice = e.Cell.Row.Cells("Price").Value
            End If
            oCostume.updatePOReport(CostID, StuID, ColName, SizeIdx, Cost, uPrice)
            ' The flag is cleared before the refill. Any cell update raised while the rows are
            ' re-initialized therefore finds it False and is not sent to updatePOReport.
            CostumeEditOK = False
            POStudentsTableAdapter.Fill(DB_Costume.POStudents, CostID)
        End If
    End Sub


    ''' <summary>
    ''' Clears the flag once editing ends, so that later programmatic cell changes are not written
    ''' back.
    ''' </summary>
    Private Sub POStudentGrid_AfterExitEditMode(sender As Object, e As EventArgs) Handles POStudentGrid.AfterExitEditMode
        CostumeEditOK = False
    End Sub

    ''' <summary>
    ''' The "Clear" button calls clearCostume for the active costume and the row's student and
    ''' class, then reloads the student list.
    ''' </summary>
    Private Sub POStudentGrid_ClickCellButton(sender As Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles POStudentGrid.ClickCellButton
        If e.Cell.Column.Key = "Clear" Then
            Dim oCostume As New _costumeManager
            oCostume.clearCostume(POCostumeGrid.ActiveRow.Cells("CostID").Value, e.Cell.Row.Cells("StuID").Value, e.Cell.Row.Cells("ClID").Value)
            POStudentsTableAdapter.Fill(DB_Costume.POStudents, POCostumeGrid.ActiveRow.Cells("CostID").Value)
        End If
    End Sub

    ''' <summary>
    ''' Cancels non-numeric input in the Cost and Price columns only. The size columns are not
    ''' checked here.
    ''' </summary>
    Private Sub POStudentGrid_BeforeCellUpdate(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeCellUpdateEventArgs) Handles POStudentGrid.BeforeCellUpdate
        If e.Cell.Column.Key = "Cost" Or e.Cell.Column.Key = "Price" Then
            If Not IsNumeric(e.NewValue) Then
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the flag as the cell leaves edit mode, so the commit that follows is passed on by
    ''' AfterCellUpdate.
    ''' </summary>
    Private Sub POStudentGrid_BeforeExitEditMode(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles POStudentGrid.BeforeExitEditMode
        CostumeEditOK = True
    End Sub

    ''' <summary>
    ''' When a value cannot be stored in a cell, the original value is restored and the grid's error
    ''' event is suppressed, so no error dialog appears.
    ''' </summary>
    Private Sub POStudentGrid_CellDataError(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.CellDataErrorEventArgs) Handles POStudentGrid.CellDataError
        e.RestoreOriginalValue = True
        e.RaiseErrorEvent = False
    End Sub

    ''' <summary>
    ''' Builds the three size value lists once for each layout. The Exists checks stop a repeated
    ''' InitializeLayout from adding a list key a second time.
    ''' </summary>
    Private Sub POStudentGrid_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles POStudentGrid.InitializeLayout
        If Not e.Layout.ValueLists.Exists("AccSizeList") Then
            Dim vAccS As Infragistics.Win.ValueList = e.Layout.ValueLists.Add("AccSizeList")
            vAccS.ValueListItems.Add(0, "NoSiz")
            vAccS.ValueListItems.Add(1, "Acc")
        End If
        If Not e.Layout.ValueLists.Exists("NumSizeList") Then
            Dim vNumS As Infragistics.Win.ValueList = e.Layout.ValueLists.Add("NumSizeList")
            ' Each item's data value is its array index, matching the SizeIdx stored on each row.
            ' For example, a NumSize array of five entries gives values 0 to 4.
            For iSize As Integer = 0 To oGlobal.NumSize.GetUpperBound(0)
                vNumS.ValueListItems.Add(iSize, oGlobal.NumSize(iSize))
            Next
        End If
        If Not e.Layout.ValueLists.Exists("ChrSizeList") Then
            Dim vChrS As Infragistics.Win.ValueList = e.Layout.ValueLists.Add("ChrSizeList")
            For iSize As Integer = 0 To oGlobal.ChrSize.GetUpperBound(0)
                vChrS.ValueListItems.Add(iSize, oGlobal.ChrSize(iSize))
            Next
        End If
        ' Binds Size0 to the accessory list, Size1 to the numeric list and Size2 to the character
        ' list. The SizeTblNo check in POCostumeGrid_AfterRowActivate chooses among these columns.
        e.Layout.Bands(0).Columns("Size0").ValueList = e.Layout.ValueLists("AccSizeList")
        e.Layout.Bands(0).Columns("Size1").ValueList = e.Layout.ValueLists("NumSizeList")
        e.Layout.Bands(0).Columns("Size2").ValueList = e.Layout.ValueLists("ChrSizeList")
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = System.Drawing.SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
    End Sub

    ''' <summary>
    ''' Computes the display-only columns. Female gives "F" or "M", Post gives "Yes" or "No", and
    ''' Ordered greater than 0 gives "Yes" (0 or less gives "No").
    ''' </summary>
    Private Sub POStudentGrid_InitializeRow(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles POStudentGrid.InitializeRow
        If e.Row.IsDataRow Then
            If e.Row.Cells("Female").Value Then
                e.Row.Cells("Sex").Value = "F"
            Else
                e.Row.Cells("Sex").Value = "M"
            End If
            If e.Row.Cells("Post").Value Then
                e.Row.Cells("Posted").Value = "Yes"
            Else
                e.Row.Cells("Posted").Value = "No"
            End If
            If e.Row.Cells("Ordered").Value > 0 Then
                e.Row.Cells("Order").Value = "Yes"
            Else
                e.Row.Cells("Order").Value = "No"
            End If
            ' EditClear 1 colours the student name orange and 2 colours it red. Other values leave
            ' the colour unchanged.
            If e.Row.Cells("EditClear").Value = 1 Then
                e.Row.Cells("StudentName").Appearance.BackColor = Color.Orange
                e.Row.Cells("StudentName").ActiveAppearance.BackColor = Color.Orange
            ElseIf e.Row.Cells("EditClear").Value = 2 Then
                e.Row.Cells("StudentName").Appearance.BackColor = Color.Red
                e.Row.Cells("StudentName").ActiveAppearance.BackColor = Color.Red
            End If

            ' The same SizeIdx is written into all three size columns. Whichever column is visible
            ' then shows the row's size through its own value list.
            e.Row.Cells("Size0").SetValue(e.Row.Cells("SizeIdx").Value, False)
            e.Row.Cells("Size1").SetValue(e.Row.Cells("SizeIdx").Value, False)
            e.Row.Cells("Size2").SetValue(e.Row.Cells("SizeIdx").Value, False)

        End If
    End Sub

    ''' <summary>
    ''' Shows the costume entry frame and resets every field for a new costume. Quantity is set to
    ''' 1, and all seven cost and price pairs are set to 0.00.
    ''' </summary>
    Private Sub btnCostumeNew_Click(sender As Object, e As EventArgs) Handles btnCostumeNew.Click
        CostumeFrame.Visible = True
        CostumeName.Text = ""
        PageNo.Text = ""
        CatalogNo.Text = ""
        CColor.Text = ""
        AllowDuplicate.Checked = False
        SizeTbl.SelectedIndex = 0
        ' The handler is called directly so that its work for index 0 runs whether or not the
        ' assignment above raised a change event.
        SizeTbl_SelectedIndexChanged(sender, e)
        CostumeFor.SelectedIndex = 0
        Quantity.Text = "1"
        Cost1.Text = "0.00"
        Cost2.Text = "0.00"
        Cost3.Text = "0.00"
        Cost4.Text = "0.00"
        Cost5.Text = "0.00"
        Cost6.Text = "0.00"
        Cost7.Text = "0.00"
        Price1.Text = "0.00"
        Price2.Text = "0.00"
        Price3.Text = "0.00"
        Price4.Text = "0.00"
        Price5.Text = "0.00"
        Price6.Text = "0.00"
        Price7.Text = "0.00"
        btnCostumeSave.Text = "Save"

    End Sub
End Class
