' Handles the costume edit frame of the Costume form: it checks the required fields, copies every
' control into a Costumes object and hands it to _costumeManager.addupdateCostume. The caption of
' btnCostumeSave sets the mode throughout. "Save" means a new record, and any other caption means
' editing the row active in CostumeGrid. Choosing a size table fills the seven MaxSize lists and
' shows or hides the cost and price columns for sizes 2 to 7. The KeyPress and LostFocus handlers
' keep each cost, price and quantity box numeric and formatted before the save reads them.
Imports System.Data.SqlClient
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Partial Public Class Costume
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the frame's contents as one costume for the active vendor row and the current
    ''' oGlobal.SchID, then hides the frame.
    ''' </summary>
    Private Sub btnCostumeSave_Click(sender As System.Object, e As System.EventArgs) Handles btnCostumeSave.Click
        ' Whitespace-only text counts as missing here, so a name of "   " is rejected the same as
        ' an empty one.
        If String.IsNullOrWhiteSpace(CostumeName.Text) Or String.IsNullOrWhiteSpace(CatalogNo.Text) or String.IsNullOrWhiteSpace(PageNo.text) or String.IsNullOrWhiteSpace(CColor.Text) then
            MsgBox("Costume Name, Page No., Catalog No. and Costume Color" & vbCr & "are required fields.", MsgBoxStyle.Information, "Save Costume")
            exit sub
        End If
        ' Only the first cost is required. A zero here, including the "0.00" that Cost1_LostFocus
        ' writes for a new costume with non-numeric input, stops the save and returns focus to the
        ' box.
        If CDec(Cost1.Text) = 0 Then
            MsgBox("Costume Cost is" & vbCr & "a required field.", MsgBoxStyle.Information, "Save Costume")
            Cost1.Focus()
            Exit Sub
        End If

        Dim mC As New _costumeManager
        Dim v As New Costumes
        With v
            ' The button caption is the only mode switch. CostID 0 marks a new costume, and an
            ' edit takes the key from the active CostumeGrid row, so that grid must have an active
            ' row whenever the caption is not "Save".
            If btnCostumeSave.Text = "Save" Then
                .CostID = 0
            Else
                .CostID = CInt(CostumeGrid.ActiveRow.Cells("CostID").Value)
            End If
            .SchID = oGlobal.SchID
            .CostumeName = CostumeName.Text
            .CatalogNo = CatalogNo.Text
            .Color = CColor.Text
            .PageNo = PageNo.Text
            ' SizeTbl index 0 ("NoSiz"/"Accessory") is stored as -1, index 1 (the oGlobal.NumSize
            ' list) as 0, and indexes 2 and 3 (oGlobal.ChrSize) as 1 and 2.
            .SizeTblNo = SizeTbl.SelectedIndex - 1
            .Quantity = Quantity.Text

            ' CostumeFor and the seven MaxSize values are stored as list positions, not text.
            ' Reordering the combo items, or the oGlobal.NumSize and oGlobal.ChrSize arrays,
            ' therefore changes what already saved values refer to.
            .CostumeFor = CostumeFor.SelectedIndex
            .AllowDuplicate = AllowDuplicate.Checked
            ' The costume is attached to whichever vendor row is active in CostumeVendorGrid,
            ' taking both its VID and its Name. That grid must have an active row before Save is
            ' pressed.
            .VID = CInt(CostumeVendorGrid.ActiveRow.Cells("VID").Value)
            .VName = CStr(CostumeVendorGrid.ActiveRow.Cells("Name").Value)

            ' With SizeTbl at index 0, MaxSize1 holds 1 ("Accessory") and the hidden MaxSize2-7
            ' keep whatever index SizeTbl_SelectedIndexChanged left them, which for their cleared
            ' two-item lists is -1.
            .MaxSize1 = MaxSize1.SelectedIndex
            .MaxSize2 = MaxSize2.SelectedIndex
            .MaxSize3 = MaxSize3.SelectedIndex
            .MaxSize4 = MaxSize4.SelectedIndex
            .MaxSize5 = MaxSize5.SelectedIndex
            .MaxSize6 = MaxSize6.SelectedIndex
            .MaxSize7 = MaxSize7.SelectedIndex

            ' By this point each cost and price box has passed through its LostFocus handler, so
            ' the text is a two-decimal number such as "12.50".
            .Cost1 = Cost1.Text
            .Cost2 = Cost2.Text
            .Cost3 = Cost3.Text
            .Cost4 = Cost4.Text
            .Cost5 = Cost5.Text
            .Cost6 = Cost6.Text
            .Cost7 = Cost7.Text

            .Price1 = Price1.Text
            .Price2 = Price2.Text
            .Price3 = Price3.Text
            .Price4 = Price4.Text
            .Price5 = Price5.Text
            .Price6 = Price6.Text
            .Price7 = Price7.Text


            ' A single call covers both insert and update. The manager is expected to tell them
            ' apart by CostID, 0 for new and the grid key otherwise.
            mC.addupdateCostume(v)
        End With
        ' The frame is hidden before the vendor handler reruns, with the same vendor row still
        ' active.
        CostumeFrame.Visible = False
        CostumeVendorGrid_AfterRowActivate(sender, e)
    End Sub

    ''' <summary>
    ''' Cancel only hides the frame. Values typed into the boxes stay until the frame is next
    ''' filled.
    ''' </summary>
    Private Sub btnCostumeCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCostumeCancel.Click
        CostumeFrame.Visible = False
    End Sub

    ''' <summary>
    ''' Rebuilds the seven MaxSize lists for the chosen size table. Clearing first prevents items
    ''' from the previous table from piling up on each change.
    ''' </summary>
    Private Sub SizeTbl_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles SizeTbl.SelectedIndexChanged
        MaxSize1.Items.Clear()
        MaxSize2.Items.Clear()
        MaxSize3.Items.Clear()
        MaxSize4.Items.Clear()
        MaxSize5.Items.Clear()
        MaxSize6.Items.Clear()
        MaxSize7.Items.Clear()
        Select Case SizeTbl.SelectedIndex
            ' Table 0 is for unsized items. Each list gets just "NoSiz" at 0 and "Accessory" at 1.
            Case 0
                MaxSize1.Items.Add("NoSiz")
                MaxSize1.Items.Add("Accessory")
                MaxSize2.Items.Add("NoSiz")
                MaxSize2.Items.Add("Accessory")
                MaxSize3.Items.Add("NoSiz")
                MaxSize3.Items.Add("Accessory")
                MaxSize4.Items.Add("NoSiz")
                MaxSize4.Items.Add("Accessory")
                MaxSize5.Items.Add("NoSiz")
                MaxSize5.Items.Add("Accessory")
                MaxSize6.Items.Add("NoSiz")
                MaxSize6.Items.Add("Accessory")
                MaxSize7.Items.Add("NoSiz")
                MaxSize7.Items.Add("Accessory")
            ' Table 1 fills every list with the same oGlobal.NumSize entries, from index 0 up to
            ' its upper bound.
            Case 1
                For i As Integer = 0 To oGlobal.NumSize.GetUpperBound(0)
                    MaxSize1.Items.Add(oGlobal.NumSize(i))
                    MaxSize2.Items.Add(oGlobal.NumSize(i))
                    MaxSize3.Items.Add(oGlobal.NumSize(i))
                    MaxSize4.Items.Add(oGlobal.NumSize(i))
                    MaxSize5.Items.Add(oGlobal.NumSize(i))
                    MaxSize6.Items.Add(oGlobal.NumSize(i))
                    MaxSize7.Items.Add(oGlobal.NumSize(i))
                Next
            ' Tables 2 and 3 share the oGlobal.ChrSize entries. Only SizeTbl.SelectedIndex, saved
            ' as SizeTblNo 1 or 2, tells them apart.
            Case 2, 3
                For i As Integer = 0 To oGlobal.ChrSize.GetUpperBound(0)
                    MaxSize1.Items.Add(oGlobal.ChrSize(i))
                    MaxSize2.Items.Add(oGlobal.ChrSize(i))
                    MaxSize3.Items.Add(oGlobal.ChrSize(i))
                    MaxSize4.Items.Add(oGlobal.ChrSize(i))
                    MaxSize5.Items.Add(oGlobal.ChrSize(i))
                    MaxSize6.Items.Add(oGlobal.ChrSize(i))
                    MaxSize7.Items.Add(oGlobal.ChrSize(i))
                Next
        End Select
        ' An unsized costume has one cost and price, so the columns for sizes 2 to 7 are hidden
        ' and MaxSize1 is preset to "Accessory". Their text boxes keep their contents and are
        ' still read by the save.
        If SizeTbl.SelectedIndex = 0 Then
            MaxSize2.Visible = False
            MaxSize3.Visible = False
            MaxSize4.Visible = False
            MaxSize5.Visible = False
            MaxSize6.Visible = False
            MaxSize7.Visible = False
            Cost2.Visible = False
            Cost3.Visible = False
            Cost4.Visible = False
            Cost5.Visible = False
            Cost6.Visible = False
            Cost7.Visible = False
            Price2.Visible = False
            Price3.Visible = False
            Price4.Visible = False
            Price5.Visible = False
            Price6.Visible = False
            Price7.Visible = False
            ' Index 1 is "Accessory" because of the order the items were added in case 0.
            MaxSize1.SelectedIndex = 1
        Else
            MaxSize2.Visible = True
            MaxSize3.Visible = True
            MaxSize4.Visible = True
            MaxSize5.Visible = True
            MaxSize6.Visible = True
            MaxSize7.Visible = True
            Cost2.Visible = True
            Cost3.Visible = True
            Cost4.Visible = True
            Cost5.Visible = True
            Cost6.Visible = True
            Cost7.Visible = True
            Price2.Visible = True
            Price3.Visible = True
            Price4.Visible = True
            Price5.Visible = True
            Price6.Visible = True
            Price7.Visible = True
            ' The default is the last, largest-position entry of each list. For example, a
            ' 10-entry NumSize array selects index 9. An index outside 0 to 3 leaves the lists
            ' empty, and Count - 1 = -1 clears the selection.
            MaxSize1.SelectedIndex = MaxSize1.Items.Count - 1
            MaxSize2.SelectedIndex = MaxSize2.Items.Count - 1
            MaxSize3.SelectedIndex = MaxSize3.Items.Count - 1
            MaxSize4.SelectedIndex = MaxSize4.Items.Count - 1
            MaxSize5.SelectedIndex = MaxSize2.Items.Count - 1
            MaxSize6.SelectedIndex = MaxSize3.Items.Count - 1
            MaxSize7.SelectedIndex = MaxSize4.Items.Count - 1
        End If
    End Sub

    ''' <summary>
    ''' Setting KeyChar to ChrW(0) discards the keystroke. Only digits, "." and Backspace reach the
    ''' box, so minus signs, commas and letters cannot be typed, though pasted text can still
    ''' arrive.
    ''' </summary>
    Private Sub Cost1_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Cost1.KeyPress
        If Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' Any text that is still not numeric on leaving the box is replaced. For example, "1.2.3"
    ''' passes the key filter but fails IsNumeric. A new costume gets "0.00", and an edit reverts to
    ''' the Cost1 value stored in the active CostumeGrid row.
    ''' </summary>
    Private Sub Cost1_LostFocus(sender As System.Object, e As System.EventArgs) Handles Cost1.LostFocus
        If Not IsNumeric(Cost1.Text) Then
            If btnCostumeSave.Text = "Save" Then
                Cost1.Text = "0.00"
            Else
                Cost1.Text = CStr(CostumeGrid.ActiveRow.Cells("Cost1").Value)
            End If

        End If
        ' Always rounds to two decimals, so "12.5" becomes "12.50" and "3" becomes "3.00".
        ' Grouping separators follow the regional settings.
        Cost1.Text = FormatNumber(Cost1.Text, 2)
    End Sub

    ''' <summary>
    ''' The same keystroke filter as Cost1, applied to the size 2 cost.
    ''' </summary>
    Private Sub Cost2_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Cost2.KeyPress
        If Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' Non-numeric text falls back to "0.00" for a new costume or to the grid's Cost2 cell when
    ''' editing, then is formatted to two decimals.
    ''' </summary>
    Private Sub Cost2_LostFocus(sender As System.Object, e As System.EventArgs) Handles Cost2.LostFocus
        If Not IsNumeric(Cost2.Text) Then
            If btnCostumeSave.Text = "Save" Then
                Cost2.Text = "0.00"
            Else
                Cost2.Text = CStr(CostumeGrid.ActiveRow.Cells("Cost2").Value)
            End If
        End If
        Cost2.Text = FormatNumber(Cost2.Text, 2)
    End Sub

    ''' <summary>
    ''' The same digit, "." and Backspace filter for the size 3 cost.
    ''' </summary>
    Private Sub Cost3_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Cost3.KeyPress
        If Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' The same fallback for the size 3 cost, with edits reverting to the Cost3 grid cell.
    ''' </summary>
    Private Sub Cost3_LostFocus(sender As System.Object, e As System.EventArgs) Handles Cost3.LostFocus
        If Not IsNumeric(Cost3.Text) Then
            If btnCostumeSave.Text = "Save" Then
                Cost3.Text = "0.00"
            Else
                Cost3.Text = CStr(CostumeGrid.ActiveRow.Cells("Cost3").Value)
            End If
        End If
        Cost3.Text = FormatNumber(Cost3.Text, 2)
    End Sub

    ''' <summary>
    ''' The same keystroke filter for the size 4 cost.
    ''' </summary>
    Private Sub Cost4_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Cost4.KeyPress
        If Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' The same fallback for the size 4 cost, with edits reverting to the Cost4 grid cell.
    ''' </summary>
    Private Sub Cost4_LostFocus(sender As System.Object, e As System.EventArgs) Handles Cost4.LostFocus
        If Not IsNumeric(Cost4.Text) Then
            If btnCostumeSave.Text = "Save" Then
                Cost4.Text = "0.00"
            Else
                Cost4.Text = CStr(CostumeGrid.ActiveRow.Cells("Cost4").Value)
            End If
        End If
        Cost4.Text = FormatNumber(Cost4.Text, 2)
    End Sub

    ''' <summary>
    ''' The same keystroke filter for the size 5 cost.
    ''' </summary>
    Private Sub Cost5_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Cost5.KeyPress
        If Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' The same fallback for the size 5 cost, with edits reverting to the Cost5 grid cell.
    ''' </summary>
    Private Sub Cost5_LostFocus(sender As System.Object, e As System.EventArgs) Handles Cost5.LostFocus
        If Not IsNumeric(Cost5.Text) Then
            If btnCostumeSave.Text = "Save" Then
                Cost5.Text = "0.00"
            Else
                Cost5.Text = CStr(CostumeGrid.ActiveRow.Cells("Cost5").Value)
            End If
        End If
        Cost5.Text = FormatNumber(Cost5.Text, 2)
    End Sub

    ''' <summary>
    ''' The same keystroke filter for the size 6 cost.
    ''' </summary>
    Private Sub Cost6_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Cost6.KeyPress
        If Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' The same fallback for the size 6 cost, with edits reverting to the Cost6 grid cell.
    ''' </summary>
    Private Sub Cost6_LostFocus(sender As System.Object, e As System.EventArgs) Handles Cost6.LostFocus
        If Not IsNumeric(Cost6.Text) Then
            If btnCostumeSave.Text = "Save" Then
                Cost6.Text = "0.00"
            Else
                Cost6.Text = CStr(CostumeGrid.ActiveRow.Cells("Cost6").Value)
            End If
        End If
        Cost6.Text = FormatNumber(Cost6.Text, 2)
    End Sub

    ''' <summary>
    ''' The same keystroke filter for the size 7 cost.
    ''' </summary>
    Private Sub Cost7_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Cost7.KeyPress
        If Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' The same fallback for the size 7 cost, with edits reverting to the Cost7 grid cell.
    ''' </summary>
    Private Sub Cost7_LostFocus(sender As System.Object, e As System.EventArgs) Handles Cost7.LostFocus
        If Not IsNumeric(Cost7.Text) Then
            If btnCostumeSave.Text = "Save" Then
                Cost7.Text = "0.00"
            Else
                Cost7.Text = CStr(CostumeGrid.ActiveRow.Cells("Cost7").Value)
            End If
        End If
        Cost7.Text = FormatNumber(Cost7.Text, 2)
    End Sub

    ''' <summary>
    ''' Prices use the same filter as costs: digits, "." and Backspace only.
    ''' </summary>
    Private Sub Price1_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Price1.KeyPress
        If Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' Non-numeric price text becomes "0.00" for a new costume or the grid's Price1 cell when
    ''' editing. Either way it ends at two decimals, so "7" shows as "7.00".
    ''' </summary>
    Private Sub Price1_LostFocus(sender As System.Object, e As System.EventArgs) Handles Price1.LostFocus
        If Not IsNumeric(Price1.Text) Then
            If btnCostumeSave.Text = "Save" Then
                Price1.Text = "0.00"
            Else
                Price1.Text = CStr(CostumeGrid.ActiveRow.Cells("Price1").Value)
            End If
        End If
        Price1.Text = FormatNumber(Price1.Text, 2)
    End Sub

    ''' <summary>
    ''' The same keystroke filter for the size 2 price.
    ''' </summary>
    Private Sub Price2_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Price2.KeyPress
        If Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' The same fallback for the size 2 price, with edits reverting to the Price2 grid cell.
    ''' </summary>
    Private Sub Price2_LostFocus(sender As System.Object, e As System.EventArgs) Handles Price2.LostFocus
        If Not IsNumeric(Price2.Text) Then
            If btnCostumeSave.Text = "Save" Then
                Price2.Text = "0.00"
            Else
                Price2.Text = CStr(CostumeGrid.ActiveRow.Cells("Price2").Value)
            End If
        End If
        Price2.Text = FormatNumber(Price2.Text, 2)
    End Sub

    ''' <summary>
    ''' The same keystroke filter for the size 3 price.
    ''' </summary>
    Private Sub Price3_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Price3.KeyPress
        If Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' The same fallback for the size 3 price, with edits reverting to the Price3 grid cell.
    ''' </summary>
    Private Sub Price3_LostFocus(sender As System.Object, e As System.EventArgs) Handles Price3.LostFocus
        If Not IsNumeric(Price3.Text) Then
            If btnCostumeSave.Text = "Save" Then
                Price3.Text = "0.00"
            Else
                Price3.Text = CStr(CostumeGrid.ActiveRow.Cells("Price3").Value)
            End If
        End If
        Price3.Text = FormatNumber(Price3.Text, 2)
    End Sub

    ''' <summary>
    ''' The same keystroke filter for the size 4 price.
    ''' </summary>
    Private Sub Price4_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Price4.KeyPress
        If Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' The same fallback for the size 4 price, with edits reverting to the Price4 grid cell.
    ''' </summary>
    Private Sub Price4_LostFocus(sender As System.Object, e As System.EventArgs) Handles Price4.LostFocus
        If Not IsNumeric(Price4.Text) Then
            If btnCostumeSave.Text = "Save" Then
                Price4.Text = "0.00"
            Else
                Price4.Text = CStr(CostumeGrid.ActiveRow.Cells("Price4").Value)
            End If
        End If
        Price4.Text = FormatNumber(Price4.Text, 2)
    End Sub

    ''' <summary>
    ''' The same keystroke filter for the size 5 price.
    ''' </summary>
    Private Sub Price5_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Price5.KeyPress
        If Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' The same fallback for the size 5 price, with edits reverting to the Price5 grid cell.
    ''' </summary>
    Private Sub Price5_LostFocus(sender As System.Object, e As System.EventArgs) Handles Price5.LostFocus
        If Not IsNumeric(Price5.Text) Then
            If btnCostumeSave.Text = "Save" Then
                Price5.Text = "0.00"
            Else
                Price5.Text = CStr(CostumeGrid.ActiveRow.Cells("Price5").Value)
            End If
        End If
        Price5.Text = FormatNumber(Price5.Text, 2)
    End Sub

    ''' <summary>
    ''' The same keystroke filter for the size 6 price.
    ''' </summary>
    Private Sub Price6_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Price6.KeyPress
        If Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' The same fallback for the size 6 price, with edits reverting to the Price6 grid cell.
    ''' </summary>
    Private Sub Price6_LostFocus(sender As System.Object, e As System.EventArgs) Handles Price6.LostFocus
        If Not IsNumeric(Price6.Text) Then
            If btnCostumeSave.Text = "Save" Then
                Price6.Text = "0.00"
            Else
                Price6.Text = CStr(CostumeGrid.ActiveRow.Cells("Price6").Value)
            End If
        End If
        Price6.Text = FormatNumber(Price6.Text, 2)
    End Sub

    ''' <summary>
    ''' The same keystroke filter for the size 7 price.
    ''' </summary>
    Private Sub Price7_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Price7.KeyPress
        If Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' The same fallback for the size 7 price, with edits reverting to the Price7 grid cell.
    ''' </summary>
    Private Sub Price7_LostFocus(sender As System.Object, e As System.EventArgs) Handles Price7.LostFocus
        If Not IsNumeric(Price7.Text) Then
            If btnCostumeSave.Text = "Save" Then
                Price7.Text = "0.00"
            Else
                Price7.Text = CStr(CostumeGrid.ActiveRow.Cells("Price7").Value)
            End If
        End If
        Price7.Text = FormatNumber(Price7.Text, 2)
    End Sub

    ''' <summary>
    ''' Quantity is a whole number, so "." is rejected here, unlike in the cost and price boxes.
    ''' </summary>
    Private Sub Quantity_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Quantity.KeyPress
        If Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = vbBack) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' A new costume falls back to a quantity of 1 rather than 0. An edit reverts to the grid's
    ''' Quantity cell, passed through CInt so a stored fractional value is rounded to a whole
    ''' number.
    ''' </summary>
    Private Sub Quantity_LostFocus(sender As System.Object, e As System.EventArgs) Handles Quantity.LostFocus
        If Not IsNumeric(Quantity.Text) Then
            If btnCostumeSave.Text = "Save" Then
                Quantity.Text = "1"
            Else
                Quantity.Text = CStr(CInt(CostumeGrid.ActiveRow.Cells("Quantity").Value))
            End If
        End If
        ' Zero decimals keeps the box a whole number. Grouping separators follow the regional
        ' settings, so "1234" can show as "1,234".
        Quantity.Text = FormatNumber(Quantity.Text, 0)
    End Sub

    Private Sub Quantity_TextChanged(sender As System.Object, e As System.EventArgs) Handles Quantity.TextChanged

    End Sub


End Class
