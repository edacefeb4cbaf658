' Lets the user set how many labels to print for each inventory product, then previews or prints
' those labels through a Crystal report. Load fills the Inventory and InvCategory tables, and the
' category and sort lists then refill and order the grid. While a cell leaves edit mode, a
' committed cell change writes that row's Labels count through _inventoryManager. Typing in the
' grid builds an upper-case prefix in InvKeys1, with KeyCnt, and jumps to the first matching row
' of the column sorted ascending. Display and print both call InventoryReportSetup, which rebuilds
' the InvLabels rows and sets the report parameters; a completed print then zeroes the labels.
Imports Infragistics.Win.UltraWinGrid
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing

Public Class InventoryLabels
    ''' <summary>
    ''' Counts characters typed into the grid search. It is reset together with InvKeys1 on a cell
    ''' click, navigation keys, a sort change and a category change.
    ''' </summary>
    Private KeyCnt As Integer = 0
    ''' <summary>
    ''' True only while SortBy1's handler sets the sort indicators, so AfterSortChange does not
    ''' write a choice back into SortBy1 during that time.
    ''' </summary>
    Private SortByClicked As Boolean
    ''' <summary>
    ''' Set in BeforeExitEditMode and cleared in AfterExitEditMode, so AfterCellUpdate writes to the
    ''' database only for updates committed between those two events.
    ''' </summary>
    Private UpdateOK As Boolean = False

    Private Sub InventoryLabels_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fonts are only ever shrunk: with FontScale 0.8, a 10 pt control font becomes 8 pt. A
        ' scale of 1 or more leaves fonts as designed.
        If oGlobal.FontScale < 1 Then
            For Each c As Object In Me.Controls
                c.font = New Font(CStr(c.font.name), c.font.size * oGlobal.FontScale)
            Next
        End If

        ' Both dimensions are multiplied, so with ScreenSize 1.25 an 800 by 600 form becomes 1000
        ' by 750 before it is centred.
        If oGlobal.ScreenSize <> 1 Then
            ' Adjust the size of the form to the screen resolution
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If
        Me.CenterToParent()

        Me.Text = Application.ProductName & " -Inventory Labels V" & Application.ProductVersion
        Me.BackColor = oGlobal.BackColor
        ' The connection strings must be set before the Fill calls below, because the adapters
        ' open these connections.
        InventoryTableAdapter.Connection.ConnectionString = oGlobal.InventoryConnectionString
        InvCategoryTableAdapter.Connection.ConnectionString = oGlobal.InventoryConnectionString

        InventoryTableAdapter.Fill(Me.DBaseINDataSet.Inventory)
        InvCategoryTableAdapter.Fill(Me.DBaseINDataSet.InvCategory)
        ' "All" sits at index 0, so the real categories start at 1. The clear-labels and category
        ' handlers treat index 0 as "fill without a filter".
        CategoryList1.Items.Clear()
        CategoryList1.Items.Add("All")
        For Each Row As DBaseINDataSet.InvCategoryRow In Me.DBaseINDataSet.InvCategory
            CategoryList1.Items.Add(Row.Category)
        Next
        CategoryList1.SelectedIndex = 0

        ' Index 0 makes SortBy1's handler sort the grid by ProdCode ascending, which lets the
        ' typed search work from the start.
        SortBy1.SelectedIndex = 0
    End Sub

    Private Sub btnMainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainMenu.Click
        Me.Close()
    End Sub

    Private Sub btnClearLabels_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearLabels.Click
        ' The update goes straight to the database, so the dataset is refilled to show it. The
        ' refill follows the category selected in CategoryList1.
        ExecQueryI("UPDATE Inventory SET Labels=0 WHERE SchID=" & oGlobal.SchID)
        If CategoryList1.SelectedIndex = 0 Then
            InventoryTableAdapter.Fill(DBaseINDataSet.Inventory)
        Else
            InventoryTableAdapter.FillBy(DBaseINDataSet.Inventory, CategoryList1.Text)
        End If
    End Sub

    ''' <summary>
    ''' Whichever column was edited, the row's InvID and its current Labels value are sent, so the
    ''' stored count always follows the grid.
    ''' </summary>
    Private Sub InventoryGrid_AfterCellUpdate(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles InventoryGrid.AfterCellUpdate
        If UpdateOK = True Then
            Dim iMgr As New _inventoryManager
            iMgr.updateProductLabels(CInt(e.Cell.Row.Cells("InvID").Value), CInt(e.Cell.Row.Cells("Labels").Value))
        End If
    End Sub

    Private Sub InventoryGrid_AfterExitEditMode(ByVal sender As Object, ByVal e As System.EventArgs) Handles InventoryGrid.AfterExitEditMode
        UpdateOK = False
    End Sub

    ''' <summary>
    ''' Keeps SortBy1 in step with a sort chosen by a header click. If several columns carry an
    ''' indicator, the first in the order ProdCode, Description, Department, Category wins. When the
    ''' index actually changes, SortBy1's handler re-sorts that column ascending.
    ''' </summary>
    Private Sub InventoryGrid_AfterSortChange(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BandEventArgs) Handles InventoryGrid.AfterSortChange
        InvKeys1.Text = ""
        KeyCnt = 0
        If SortByClicked = False Then
            If InventoryGrid.DisplayLayout.Bands(0).Columns("ProdCode").SortIndicator = SortIndicator.Ascending Or _
                InventoryGrid.DisplayLayout.Bands(0).Columns("ProdCode").SortIndicator = SortIndicator.Descending Then
                SortBy1.SelectedIndex = 0
            ElseIf InventoryGrid.DisplayLayout.Bands(0).Columns("Description").SortIndicator = SortIndicator.Ascending Or _
                InventoryGrid.DisplayLayout.Bands(0).Columns("Description").SortIndicator = SortIndicator.Descending Then
                SortBy1.SelectedIndex = 1
            ElseIf InventoryGrid.DisplayLayout.Bands(0).Columns("Department").SortIndicator = SortIndicator.Ascending Or _
                InventoryGrid.DisplayLayout.Bands(0).Columns("Department").SortIndicator = SortIndicator.Descending Then
                SortBy1.SelectedIndex = 2
            ElseIf InventoryGrid.DisplayLayout.Bands(0).Columns("Category").SortIndicator = SortIndicator.Ascending Or _
                InventoryGrid.DisplayLayout.Bands(0).Columns("Category").SortIndicator = SortIndicator.Descending Then
                SortBy1.SelectedIndex = 3
            End If
        End If
    End Sub

    Private Sub InventoryGrid_BeforeCellUpdate(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeCellUpdateEventArgs) Handles InventoryGrid.BeforeCellUpdate
        If e.Cell.Column.Key = "Tuition" Then
            If IsNumeric(e.Cell.Value) = False Then
                e.Cell.CancelUpdate()
            End If
        End If
    End Sub

    Private Sub InventoryGrid_BeforeExitEditMode(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles InventoryGrid.BeforeExitEditMode
        UpdateOK = True
    End Sub

    ''' <summary>
    ''' A value that cannot be converted to the column's type is reverted quietly, without the
    ''' grid's error message.
    ''' </summary>
    Private Sub InventoryGrid_CellDataError(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.CellDataErrorEventArgs) Handles InventoryGrid.CellDataError
        e.RestoreOriginalValue = True
        e.RaiseErrorEvent = False
    End Sub

    Private Sub InventoryGrid_ClickCell(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.ClickCellEventArgs) Handles InventoryGrid.ClickCell
        InvKeys1.Text = ""
        KeyCnt = 0
    End Sub

    Private Sub InventoryGrid_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles InventoryGrid.InitializeLayout
    End Sub

    ''' <summary>
    ''' Only data rows are checked, so group-by and summary rows are left alone. OnHand turns red
    ''' when it is below MinQty.
    ''' </summary>
    Private Sub InventoryGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles InventoryGrid.InitializeRow
        If e.Row.IsDataRow Then
            If e.Row.Cells("OnHand").Value < e.Row.Cells("MinQty").Value Then
                e.Row.Cells("OnHand").Appearance.ForeColor = Color.Red
            End If
        End If
    End Sub

    ''' <summary>
    ''' Moving with these keys ends the current search, so the next character typed starts a new
    ''' prefix.
    ''' </summary>
    Private Sub InventoryGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles InventoryGrid.KeyDown
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.PageUp Or e.KeyCode = Keys.PageDown Then
            InvKeys1.Text = ""
            KeyCnt = 0
        End If
    End Sub

    ''' <summary>
    ''' Works as a typed search. Typing "a" then "c" with Description sorted ascending makes
    ''' InvKeys1 "AC" and KeyCnt 2. The first row whose upper-cased description is greater than or
    ''' equal to "AC" is selected: "ACME" if it exists, otherwise perhaps "ADAPTER".
    ''' </summary>
    Private Sub InventoryGrid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InventoryGrid.KeyPress
        If IsNothing(InventoryGrid.ActiveCell) = False Then
            If InventoryGrid.ActiveCell.IsInEditMode Then
                ' One of the cells is in edit mode, so the user is just typing and not searching the grid
                Exit Sub
            End If
        End If
        ' Letters, digits, apostrophe, hyphen and space extend the prefix. They are upper-cased to
        ' match the upper-cased cell values they are compared with.
        If Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = "'" Or e.KeyChar = "-" Or e.KeyChar = " " Then
            KeyCnt = KeyCnt + 1
            If KeyCnt = 1 Then
                InvKeys1.Text = Char.ToUpper(e.KeyChar)
            Else
                InvKeys1.Text += Char.ToUpper(e.KeyChar)
            End If
        ElseIf e.KeyChar = vbBack Then
            ' A backspace on an empty prefix does nothing, so KeyCnt never goes below zero here.
            If InvKeys1.Text.Length > 0 Then
                InvKeys1.Text = Mid(InvKeys1.Text, 1, InvKeys1.Text.Length - 1)
                KeyCnt -= 1
            End If
        Else
            e.KeyChar = "" ' Ignore the keypress entirely
            Exit Sub
        End If

        ' Now, lets look for the key beginning alphabetically and select the row
        If InventoryGrid.DisplayLayout.Bands(0).SortedColumns.Count > 0 Then
            If InventoryGrid.DisplayLayout.Bands(0).Columns("ProdCode").SortIndicator = SortIndicator.Ascending Then
                For Each Row As UltraGridRow In InventoryGrid.Rows
                    If Row.Cells("ProdCode").Value.ToString.ToUpper >= InvKeys1.Text Then
                        ' The old selection is cleared first so that only the found row is
                        ' highlighted. It is scrolled into view before it becomes active.
                        InventoryGrid.Selected.Rows.Clear()
                        InventoryGrid.ActiveRowScrollRegion.ScrollRowIntoView(Row)
                        InventoryGrid.ActiveRow = Row
                        Row.Selected = True
                        Exit Sub
                    End If
                Next
            ElseIf InventoryGrid.DisplayLayout.Bands(0).Columns("Description").SortIndicator = SortIndicator.Ascending Then
                For Each Row As UltraGridRow In InventoryGrid.Rows
                    If Row.Cells("Description").Value.ToString.ToUpper >= InvKeys1.Text Then
                        InventoryGrid.Selected.Rows.Clear()
                        InventoryGrid.ActiveRowScrollRegion.ScrollRowIntoView(Row)
                        InventoryGrid.ActiveRow = Row
                        Row.Selected = True
                        Exit Sub
                    End If
                Next
            ElseIf InventoryGrid.DisplayLayout.Bands(0).Columns("Department").SortIndicator = SortIndicator.Ascending Then
                For Each Row As UltraGridRow In InventoryGrid.Rows
                    If Row.Cells("Department").Value.ToString.ToUpper >= InvKeys1.Text Then
                        InventoryGrid.Selected.Rows.Clear()
                        InventoryGrid.ActiveRowScrollRegion.ScrollRowIntoView(Row)
                        InventoryGrid.ActiveRow = Row
                        Row.Selected = True
                        Exit Sub
                    End If
                Next
            ElseIf InventoryGrid.DisplayLayout.Bands(0).Columns("Category").SortIndicator = SortIndicator.Ascending Then
                For Each Row As UltraGridRow In InventoryGrid.Rows
                    If Row.Cells("Category").Value.ToString.ToUpper >= InvKeys1.Text Then
                        InventoryGrid.Selected.Rows.Clear()
                        InventoryGrid.ActiveRowScrollRegion.ScrollRowIntoView(Row)
                        InventoryGrid.ActiveRow = Row
                        Row.Selected = True
                        Exit Sub
                    End If
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' All four indicators are cleared first, so exactly one column ends up sorted ascending.
    ''' SortByClicked stays True while they change, so AfterSortChange leaves SortBy1 alone.
    ''' </summary>
    Private Sub SortBy1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SortBy1.SelectedIndexChanged
        SortByClicked = True
        ' Turn off all sort indicators
        InventoryGrid.DisplayLayout.Bands(0).Columns("ProdCode").SortIndicator = SortIndicator.None
        InventoryGrid.DisplayLayout.Bands(0).Columns("Description").SortIndicator = SortIndicator.None
        InventoryGrid.DisplayLayout.Bands(0).Columns("Department").SortIndicator = SortIndicator.None
        InventoryGrid.DisplayLayout.Bands(0).Columns("Category").SortIndicator = SortIndicator.None
        ' An index outside 0 to 3, such as -1, leaves the grid with no sort column. The typed
        ' search then finds nothing.
        Select Case SortBy1.SelectedIndex()
            Case 0
                ' Sort by Item Code (ProdCode)
                InventoryGrid.DisplayLayout.Bands(0).Columns("ProdCode").SortIndicator = SortIndicator.Ascending
            Case 1
                ' Sort by Description
                InventoryGrid.DisplayLayout.Bands(0).Columns("Description").SortIndicator = SortIndicator.Ascending
            Case 2
                ' Sort by Department
                InventoryGrid.DisplayLayout.Bands(0).Columns("Department").SortIndicator = SortIndicator.Ascending
            Case 3
                ' Sort by Category
                InventoryGrid.DisplayLayout.Bands(0).Columns("Category").SortIndicator = SortIndicator.Ascending
        End Select
        SortByClicked = False
        InvKeys1.Text = ""
        KeyCnt = 0
        If DBaseINDataSet.Inventory.Rows.Count > 0 Then
            InventoryGrid.ActiveRow = InventoryGrid.Rows(0)
        End If
        InventoryGrid.Focus()
    End Sub

    Private Sub CategoryList1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CategoryList1.SelectedIndexChanged
        ' Index 0 is "All" and loads every product; any other index loads only the products of the
        ' category text shown.
        If CategoryList1.SelectedIndex = 0 Then
            InventoryTableAdapter.Fill(DBaseINDataSet.Inventory)
        Else
            InventoryTableAdapter.FillBy(DBaseINDataSet.Inventory, CategoryList1.Text)
        End If
        ' Refilling changes which rows are shown, so the typed prefix and its count start over.
        InvKeys1.Text = ""
        KeyCnt = 0

        If InventoryGrid.Rows.Count > 0 Then
            InventoryGrid.ActiveRow = InventoryGrid.Rows(0)
        End If
        InventoryGrid.Focus()
    End Sub

    ''' <summary>
    ''' Rebuilds the label rows and configures the report; it always returns True, and failures
    ''' reach the caller as exceptions. The loop reads every row loaded in the grid, whether hidden
    ''' or not. A product with Labels 3 adds three InvLabels rows for its InvID; a product with 0
    ''' adds none.
    ''' </summary>
    Private Function InventoryReportSetup(ByRef myReport As ReportDocument) As Boolean
        Dim iMGR As New _inventoryManager
        ' The InvLabels rows for this SchID are emptied and rebuilt on every preview or print. The report
        ' reads one row per label copy.
        ExecQueryI("DELETE FROM InvLabels WHERE SchID=" & oGlobal.SchID)
        For Each Row As UltraGridRow In InventoryGrid.Rows
            If Row.Cells("Labels").Value > 0 Then
                For i As Integer = 0 To CInt(Row.Cells("Labels").Value - 1)
                    ExecQueryI("INSERT INTO InvLabels (SchID, InvID) VALUES (" & oGlobal.SchID & ", " & Row.Cells("InvID").Value & ")")
                Next
            End If
        Next
        ' lstart is the base (30 for layout 0, 20 for layout 1) minus (column - 1) * 10 + (row -
        ' 1). Column 2, row 4 on layout 0 gives 30 - 13 = 17; column 1, row 1 on layout 1 gives
        ' 20.
        If MLType.CheckedIndex = 0 Then
            myReport.FileName = oGlobal.ReportPath & "invlabel3.rpt"
            myReport.SetParameterValue("lstart", 30D - ((LblCol.Value - 1) * 10D + (LblRow.Value - 1)))
        Else
            myReport.FileName = oGlobal.ReportPath & "invlabel2.rpt"
            myReport.SetParameterValue("lstart", 20D - ((LblCol.Value - 1) * 10D + (LblRow.Value - 1)))
        End If
        ' The check boxes mean "show this field", so each is inverted into the report's "no..."
        ' parameter. A checked department box sends nodepartment = False.
        myReport.SetParameterValue("nodepartment", Not chkDepartment.Checked)
        myReport.SetParameterValue("nodescription", Not chkDescription.Checked)
        myReport.SetParameterValue("nolistprice", Not chkListPrice.Checked)
        myReport.SetParameterValue("nosaleprice", Not chkSalePrice.Checked)
        Return True
    End Function

    Private Sub btnDisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisplay.Click
        ' DoEvents lets the wait cursor and loading label paint before the slow setup runs on the
        ' UI thread.
        Me.UseWaitCursor = True
        lblLoading.Visible = True
        Application.DoEvents()
        Dim myReport As New ReportDocument
        Dim result As Boolean = 0
        Try
        result = InventoryReportSetup(myReport)
        If result = True Then
            oGlobal.SetDBLogonForReport(myReport)
            ReportDisplay.ShowReport(myReport)
        End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Display Report Error")
            ' The report is disposed only on failure; on success, ReportDisplay receives it for
            ' showing.
            myReport.Dispose()
        End Try
        Me.UseWaitCursor = False
        lblLoading.Visible = False
    End Sub

    ''' <summary>
    ''' The InvLabels rows are rebuilt before the printer dialog opens, so they are refreshed even
    ''' if the user then cancels. The report is disposed in every case by the Finally block.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.UseWaitCursor = True
        lblLoading.Visible = True
        Application.DoEvents()
        Dim myReport As New ReportDocument
        Dim result As Boolean = 0
        Dim objPrinterSettings As New PrinterSettings
        Dim objPageSettings As New PageSettings
        Dim PrintDialog1 As New PrintDialog
        Dim printed As Boolean = False
        Try
        result = InventoryReportSetup(myReport)
        If result = True Then
            oGlobal.SetDBLogonForReport(myReport)
                ' Code in the following lines displays the printer dialog.
                PrintDialog1.AllowSelection = True
                PrintDialog1.AllowSomePages = True
                If PrintDialog1.ShowDialog = DialogResult.OK Then
                    objPrinterSettings = PrintDialog1.PrinterSettings
                    objPageSettings = PrintDialog1.PrinterSettings.DefaultPageSettings
                    myReport.PrintToPrinter(objPrinterSettings, objPageSettings, False)
                    printed = True
                End If
        End If
        Catch ex As Exception
                Console.WriteLine(ex.Message)
                MessageBox.Show(ex.Message)
        Finally
                myReport.Dispose()
        End Try
        ' Labels are zeroed for this SchID only after the report was sent to the printer. A cancelled
        ' dialog or a print error keeps them.
        If printed Then
            btnClearLabels_Click(sender, e)
        End If
        Me.UseWaitCursor = False
        lblLoading.Visible = False
    End Sub

    ''' <summary>
    ''' The button caption holds the toggle state. Hiding rows with Labels 0 does not change what is
    ''' printed, because InventoryReportSetup already skips those rows.
    ''' </summary>
    Private Sub btnShowLabels_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowLabels.Click
        If btnShowLabels.Text = "Show Only Labels to be Printed" Then
            btnShowLabels.Text = "Show All Products"
            For Each Row As UltraGridRow In InventoryGrid.Rows
                If Row.Cells("Labels").Value = 0 Then
                    Row.Hidden = True
                End If
            Next

        Else
            btnShowLabels.Text = "Show Only Labels to be Printed"
            For Each Row As UltraGridRow In InventoryGrid.Rows
                Row.Hidden = False
            Next

        End If
    End Sub

    ''' <summary>
    ''' Layout 0 allows up to 3 label columns and layout 1 up to 2, which matches the 10-per-column
    ''' steps in lstart. Both layouts reset the start to column 1, row 1, so lstart becomes 30 or
    ''' 20.
    ''' </summary>
    Private Sub MLType_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MLType.ValueChanged
        Select Case MLType.CheckedIndex
            Case 0
                LblCol.Maximum = 3
                LblRow.Value = 1
                LblCol.Value = 1
            Case 1
                LblCol.Maximum = 2
                LblRow.Value = 1
                LblCol.Value = 1
        End Select
    End Sub
End Class
