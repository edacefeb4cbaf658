' Sets up and drives a costume window with tabs for vendors, costumes by vendor, classes,
' measurements, purchase orders, posting and reports. On load it scales fonts and window size from
' oGlobal settings, points every table adapter at oGlobal.ConnectionString, copies the main menu's
' class sort choice into the form's four sort option sets, and hides the main menu. Each tab, and
' each report sub-tab, reloads its own data when selected, so the grids show fresh rows without a
' manual refresh. Vendor rows open the Vendor or AddVendor dialog, costume rows fill an edit frame
' or delete a record, and edited measurement cells are written straight back to the student.
Partial Public Class Costume
    Inherits System.Windows.Forms.Form

    Private Sub Costume_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fonts are only ever shrunk: a scale of 1 or more leaves every font as designed. With a
        ' scale of 0.8, a 10-point font becomes 8 points.
        If oGlobal.FontScale < 1 Then
            '_________________________________Goes through Each Control and Resizes the font
            For Each objControl In Controls
                objControl.font = New Font(CStr(objControl.font.name), objControl.font.size * oGlobal.FontScale)
            Next
            VendorGrid.Font = New Font(VendorGrid.Font.Name, VendorGrid.Font.Size * oGlobal.FontScale)
            CostumeVendorGrid.Font = New Font(CostumeVendorGrid.Font.Name, CostumeVendorGrid.Font.Size * oGlobal.FontScale)
            CostumeGrid.Font = New Font(CostumeGrid.Font.Name, CostumeGrid.Font.Size * oGlobal.FontScale)
            ClassGrid.Font = New Font(ClassGrid.Font.Name, ClassGrid.Font.Size * oGlobal.FontScale)
            MeasurementGrid.Font = New Font(MeasurementGrid.Font.Name, MeasurementGrid.Font.Size * oGlobal.FontScale)
            ClassGrid1.Font = New Font(ClassGrid1.Font.Name, ClassGrid1.Font.Size * oGlobal.FontScale)
            CostumesAssignedGrid.Font = New Font(CostumesAssignedGrid.Font.Name, CostumesAssignedGrid.Font.Size * oGlobal.FontScale)
            POCostumeGrid.Font = New Font(POCostumeGrid.Font.Name, POCostumeGrid.Font.Size * oGlobal.FontScale)
            POStudentGrid.Font = New Font(POStudentGrid.Font.Name, POStudentGrid.Font.Size * oGlobal.FontScale)
            PostCostumeGrid.Font = New Font(PostCostumeGrid.Font.Name, PostCostumeGrid.Font.Size * oGlobal.FontScale)
            PostVendorGrid.Font = New Font(PostVendorGrid.Font.Name, PostVendorGrid.Font.Size * oGlobal.FontScale)
            PostClassGrid.Font = New Font(PostClassGrid.Font.Name, PostClassGrid.Font.Size * oGlobal.FontScale)
            RepClassList.Font = New Font(RepClassList.Font.Name, RepClassList.Font.Size * oGlobal.FontScale)
            RepCostumeList.Font = New Font(RepCostumeList.Font.Name, RepCostumeList.Font.Size * oGlobal.FontScale)
            RepVendorGrid.Font = New Font(RepVendorGrid.Font.Name, RepVendorGrid.Font.Size * oGlobal.FontScale)
            '_______________________________________________End of Resize Font
        End If
        ' A factor of 1.25 turns an 800 by 600 window into 1000 by 750; centering runs after this,
        ' so it uses the final size.
        If oGlobal.ScreenSize <> 1 Then
            Width = Width * oGlobal.ScreenSize
            Height = Height * oGlobal.ScreenSize
        End If
        Me.CenterToParent()
        Text = Application.ProductName & " -Costumes V" & Application.ProductVersion

        ' Every adapter is pointed at the same connection string before any Fill, since the first
        ' fill happens right below for the vendor tab that shows first.
        AccountTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        ClCostumeTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        ClassCostumeTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        ClassesTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        ClMeasurementsTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        CostumeTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        POReportTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        POStudentsTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        POVendorsTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        VendorListTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        VendorListTableAdapter.Fill(Me.DB_Vendor.VendorList)

        ' Maps the main menu's sort value to a checked index: 0 to 0, 1 to 1, 4 to 3, and any
        ' other value, such as 2 or 3, to 2.
        Select Case MainMenu.ClSortOpt.Value
            Case 0
                ClSortOpt0.CheckedIndex = 0
            Case 1
                ClSortOpt0.CheckedIndex = 1
            Case 4
                ClSortOpt0.CheckedIndex = 3
            Case Else
                ClSortOpt0.CheckedIndex = 2
        End Select

        ' The three other sort option sets start on the same choice, so each class tab opens
        ' sorted the same way.
        ClSortOpt1.CheckedIndex = ClSortOpt0.CheckedIndex
        ClSortOpt2.CheckedIndex = ClSortOpt0.CheckedIndex
        ClSortOptR.CheckedIndex = ClSortOpt0.CheckedIndex

        BackColor = SystemColors.Control
        CostumeTab.TabPages("TabPage1").BackColor = SystemColors.Control
        CostumeTab.TabPages("TabPage2").BackColor = SystemColors.Control
        CostumeTab.TabPages("TabPage3").BackColor = SystemColors.Control
        CostumeTab.TabPages("TabPage4").BackColor = SystemColors.Control
        CostumeTab.TabPages("TabPage5").BackColor = SystemColors.Control
        CostumeTab.TabPages("TabPage6").BackColor = SystemColors.Control
        CostumeTab.TabPages("TabPage7").BackColor = SystemColors.Control

        PostTab.TabPages("PostCostume").BackColor = SystemColors.Control
        PostTab.TabPages("PostVendor").BackColor = SystemColors.Control
        PostTab.TabPages("PostClass").BackColor = SystemColors.Control

        ReportTab.TabPages("CostumeLists").BackColor = SystemColors.Control
        ReportTab.TabPages("Measurements").BackColor = SystemColors.Control
        ReportTab.TabPages("Labels").BackColor = SystemColors.Control
        ReportTab.TabPages("PurchaseOrders").BackColor = SystemColors.Control

        MainMenu.Hide()
    End Sub

    ''' <summary>
    ''' Each tab reloads its data on selection. Tabs 0 and 1 fill the same VendorList table with
    ''' different queries, so switching between them replaces its rows.
    ''' </summary>
    Private Sub CostumeTab_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CostumeTab.SelectedIndexChanged
        Select Case CostumeTab.SelectedIndex
            Case 0
                VendorListTableAdapter.Fill(Me.DB_Vendor.VendorList)
            Case 1
                VendorListTableAdapter.FillCostumeVendor(Me.DB_Vendor.VendorList)
                CostumeVendorGrid.DisplayLayout.Bands(0).SortedColumns("Name").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
                ' Hides the edit frame so no fields left over from an earlier costume stay on
                ' screen.
                CostumeFrame.Visible = False
            Case 2
                ' Tabs 2 and 3 reuse their sort option handlers, which do the loading with the
                ' current sort choice.
                ClSortOpt0_ValueChanged(sender, e)
            Case 3
                ClSortOpt1_ValueChanged(sender, e)
            Case 4
                POReportTableAdapter.Fill(Me.DB_Costume.POReport)
            Case 5
                POReportTableAdapter.Fill(Me.DB_Costume.POReport)
                ' The posting tab is reset each time: first sub-tab, today's date, and the first
                ' description option.
                PostTab.SelectedIndex = 0
                ChgDate.Value = Now.Date
                optPostCostumeDesc.SelectedIndex = 0
            Case 6
                ReportTab.SelectedIndex = 0
                CostumeListType.CheckedIndex = 0
                CostumeListType_ValueChanged(sender, e)
        End Select
    End Sub

    ''' <summary>
    ''' Each report sub-tab resets its type option to the first entry and calls that option's
    ''' handler directly, so the report reloads even when the index was already 0 and no change
    ''' event would fire.
    ''' </summary>
    Private Sub ReportTab_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportTab.SelectedIndexChanged
        Select Case ReportTab.SelectedIndex
            Case 0
                CostumeListType.CheckedIndex = 0
                CostumeListType_ValueChanged(sender, e)
            Case 1
                MeasurementListType.CheckedIndex = 0
                MeasurementListType_ValueChanged(sender, e)
            Case 2
                CostumeLabelType.CheckedIndex = 0
                CostumeLabelType_ValueChanged(sender, e)
            Case 3
                PurchaseOrderType.CheckedIndex = 0
                PurchaseOrderType_ValueChanged(sender, e)
        End Select
    End Sub

    Private Sub btnMainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainMenu.Click
        Me.Close()
    End Sub

    Private Sub btnVendorNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVendorNew.Click
        ' ShowDialog blocks until the dialog closes; disposing the default instance makes the next
        ' use build a fresh form. The refill afterwards shows any vendor just added.
        AddVendor.ShowDialog()
        AddVendor.Dispose()
        VendorListTableAdapter.Fill(Me.DB_Vendor.VendorList)
    End Sub

    Private Sub VendorGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles VendorGrid.ClickCellButton
        ' Only the GoToVendor button column acts; clicks on other button columns are ignored.
        If e.Cell.Column.Key = "GoToVendor" Then
            ' The vendor ID is stored in oGlobal before the dialog opens, so it is set by the time
            ' the Vendor form loads.
            oGlobal.VendorID = e.Cell.Row.Cells("VID").Value
            Vendor.ShowDialog()
            Vendor.Dispose()
        End If
    End Sub

    Private Sub VendorGrid_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles VendorGrid.DoubleClickRow
        ' Unlike the button path, a double-click on a row whose VID is Nothing opens nothing.
        If Not IsNothing(e.Row.Cells("VID").Value) Then
            oGlobal.VendorID = e.Row.Cells("VID").Value
            Vendor.ShowDialog()
            Vendor.Dispose()
        End If
    End Sub

    Private Sub VendorGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles VendorGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

    Private Sub VendorGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles VendorGrid.InitializeRow
        ' VType is filled from the CostumeVendor flag as each data row is set up; rows that are
        ' not data rows are skipped.
        If e.Row.IsDataRow Then
            If e.Row.Cells("CostumeVendor").Value Then
                e.Row.Cells("VType").Value = "Costume"
            Else
                e.Row.Cells("VTYpe").Value = "Product"
            End If
        End If
    End Sub

    Private Sub CostumeVendorGrid_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles CostumeVendorGrid.AfterRowActivate
        ' Activating a vendor loads only that vendor's costumes by VID and hides the edit frame,
        ' so fields from the previous vendor's costume are not left showing.
        CostumeTableAdapter.FillByVID(Me.DB_Costume.Costume, CostumeVendorGrid.ActiveRow.Cells("VID").Value)
        CostumeFrame.Visible = False
    End Sub

    Private Sub CostumeVendorGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles CostumeVendorGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

    Private Sub CostumeGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles CostumeGrid.ClickCellButton
        ' The Edit button copies the row into the edit frame; the Delete button removes the
        ' costume only when it is not in use and the user confirms.
        Dim costMngr As New _costumeManager
        Dim row As Infragistics.Win.UltraWinGrid.UltraGridRow = e.Cell.Row
        If e.Cell.Column.Key = "Edit" Then
            CostumeFrame.Visible = True
            CostumeName.Text = row.Cells("CostumeName").Value
            PageNo.Text = row.Cells("PageNo").Value
            CatalogNo.Text = row.Cells("CatalogNo").Value
            CColor.Text = row.Cells("Color").Value
            AllowDuplicate.Checked = row.Cells("AllowDuplicate").Value
            ' The size table list is offset by one from the stored number: SizeTblNo 0 selects
            ' index 1.
            SizeTbl.SelectedIndex = row.Cells("SizeTblNo").Value + 1
            ' The size table handler runs before any MaxSize list is set, so the clamping below
            ' checks each list's item count as it stands after that handler.
            SizeTbl_SelectedIndexChanged(sender, e)
            CostumeFor.SelectedIndex = row.Cells("CostumeFor").Value
            Quantity.Text = row.Cells("Quantity").Value
            ' Clamps the stored size to the last list item: a stored 9 with 6 items selects index
            ' 5.
            MaxSize1.SelectedIndex = Math.Min(row.Cells("MaxSize1").Value, MaxSize1.Items.Count - 1)
            MaxSize2.SelectedIndex = Math.Min(row.Cells("MaxSize2").Value, MaxSize2.Items.Count - 1)
            MaxSize3.SelectedIndex = Math.Min(row.Cells("MaxSize3").Value, MaxSize3.Items.Count - 1)
            MaxSize4.SelectedIndex = Math.Min(row.Cells("MaxSize4").Value, MaxSize4.Items.Count - 1)
            ' Costs and prices show two decimals: 12.5 appears as 12.50.
            Cost1.Text = FormatNumber(row.Cells("Cost1").Value, 2)
            Cost2.Text = FormatNumber(row.Cells("Cost2").Value, 2)
            Cost3.Text = FormatNumber(row.Cells("Cost3").Value, 2)
            Cost4.Text = FormatNumber(row.Cells("Cost4").Value, 2)
            Price1.Text = FormatNumber(row.Cells("Price1").Value, 2)
            Price2.Text = FormatNumber(row.Cells("Price2").Value, 2)
            Price3.Text = FormatNumber(row.Cells("Price3").Value, 2)
            Price4.Text = FormatNumber(row.Cells("Price4").Value, 2)
            MaxSize5.SelectedIndex = Math.Min(row.Cells("MaxSize5").Value, MaxSize5.Items.Count - 1)
            MaxSize6.SelectedIndex = Math.Min(row.Cells("MaxSize6").Value, MaxSize6.Items.Count - 1)
            MaxSize7.SelectedIndex = Math.Min(row.Cells("MaxSize7").Value, MaxSize7.Items.Count - 1)
            Cost5.Text = FormatNumber(row.Cells("Cost5").Value, 2)
            Cost6.Text = FormatNumber(row.Cells("Cost6").Value, 2)
            Cost7.Text = FormatNumber(row.Cells("Cost7").Value, 2)
            Price5.Text = FormatNumber(row.Cells("Price5").Value, 2)
            Price6.Text = FormatNumber(row.Cells("Price6").Value, 2)
            Price7.Text = FormatNumber(row.Cells("Price7").Value, 2)
            ' The save button reads Update while an existing costume is being edited.
            btnCostumeSave.Text = "Update"
        ElseIf e.Cell.Column.Key = "Delete" Then
            ' A positive count from chkCostume blocks the delete and tells the user the costume is
            ' in use.
            If costMngr.chkCostume(row.Cells("CostID").Value) > 0 Then
                MsgBox("Costume '" & row.Cells("CostumeName").Value & "' is in use" & vbCr _
                 & "and cannot be deleted.", vbInformation, "Delete Costume")
            ElseIf MsgBox("Delete Costume '" & row.Cells("CostumeName").Value & "' ?", vbQuestion + vbYesNo, "Delete Costume") = vbYes Then
                ' The vendor ID is read before the delete so the refill can reload the same vendor
                ' without reading the row after its record is gone.
                Dim vid As Integer = row.Cells("VID").Value
                costMngr.deleteCostumeByID(row.Cells("CostID").Value)
                CostumeTableAdapter.FillByVID(Me.DB_Costume.Costume, vid)
            End If
        End If
    End Sub

    Private Sub CostumeGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles CostumeGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

    ''' <summary>
    ''' Any edited cell sends the whole row back: StuID and all five measurements are read from the
    ''' row, so one call stores the current value of every measurement.
    ''' </summary>
    Private Sub MeasurementGrid_AfterCellUpdate(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles MeasurementGrid.AfterCellUpdate
        Dim classMngr As New _classManager

        Dim StuID As Integer = e.Cell.Row.Cells("StuID").Value
        Dim Bust As Single = e.Cell.Row.Cells("Bust").Value
        Dim Hips As Single = e.Cell.Row.Cells("Hips").Value
        Dim Waist As Single = e.Cell.Row.Cells("Waist").Value
        Dim Inseam As Single = e.Cell.Row.Cells("Inseam").Value
        Dim Girth As Single = e.Cell.Row.Cells("Girth").Value

        classMngr.updateStuMeasurements(StuID, Bust, Hips, Waist, Inseam, Girth)

    End Sub

End Class
