' Handles the vendor form's events. The fax number is checked when the field loses focus. Deleting
' a vendor moves the form to the next or previous vendor. Sales tax input is kept as a fraction
' and shown as a percentage. Three parallel size tables (0, 1 and 2) each have a grid, an edit
' frame with a girth box and a size combo, and Save/Cancel/New buttons. Shared state is
' oGlobal.VendorID, which picks the vendor for every call to _vendorManager and every grid refill.
' Each btnSave caption is a mode flag that the grid and New handlers set and the Save handler
' reads.
Imports Infragistics.Win.UltraWinGrid
Partial Public Class Vendor
    Inherits System.Windows.Forms.Form

#Region "Declarations"

#End Region
#Region "Handlers"

    Private Sub Fax_LostFocus(sender As Object, e As EventArgs) Handles Fax.LostFocus
        ' The mask punctuation is stripped first. If all that remains equals
        ' oGlobal.School.DefaultAreaCode, the box is cleared, so a fax holding only the default
        ' area code counts as empty.
        If Fax.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "") = oGlobal.School.DefaultAreaCode Then Fax.Text = ""
        ' x is the number of characters left after removing "(", ")", "-" and spaces. An empty
        ' field (x = 0) skips all checks.
        Dim x As Integer = Fax.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length
        If x > 0 Then
            ' A mask that starts with a seven-character local pattern accepts seven or more
            ' characters and exits before the ten-character rule below. For example, 6 digits give
            ' the message, while 7 are accepted.
            If (Strings.Left(Fax.Mask, 8) = "###-####") Or (Strings.Left(Fax.Mask, 8) = "&&&&&&&&") Then
                If x < 7 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    Fax.Focus()
                    Exit Sub
                Else
                    Exit Sub
                End If
            End If
            ' Other masks need at least ten characters. For example, 9 digits bring the message
            ' and return focus, so the user stays in the field.
            If x < 10 Then
                MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                Fax.Focus()
            End If
        End If
    End Sub

    Private Sub btnMainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainMenu.Click
        Me.Close()
    End Sub

    Private Sub btnDeleteVendor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteVendor.Click
        If MsgBox("Do you want to delete" & vbCr & "vendor: " & _
                                  VName.Text & "?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Delete Vendor") = MsgBoxResult.Yes Then
            Dim VMgr As New _vendorManager
            ' The vendor is deleted first. The name still shown in VName is then used to find a
            ' neighbour: the next vendor, or if that returns 0, the previous one.
            VMgr.deleteVendorByID(oGlobal.VendorID)
            Dim id As Integer = VMgr.getNextVendor(0, VName.Text)
            If id = 0 Then id = VMgr.getPrevVendor(0, VName.Text)
            oGlobal.VendorID = id
            FormClose = True
            UpdateOK = False
            ' An ID of 0 means no neighbour was found, so the form closes. Otherwise Vendor_Load
            ' reruns with the neighbour's ID.
            If oGlobal.VendorID > 0 Then
                Vendor_Load(sender, e)
            Else
                Me.Close()
            End If
        End If

    End Sub

    Private Sub SalesTax_KeyPress(sender As Object, e As KeyPressEventArgs) Handles SalesTax.KeyPress
        ' Only digits, "." and backspace (Chr(8)) are let through. Any other key's character is
        ' replaced, so it does not reach the box.
        If Char.IsNumber(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = Chr(8) Then
        Else
            e.KeyChar = ""
        End If
    End Sub

    Private Sub SalesTax_LostFocus(sender As Object, e As EventArgs) Handles SalesTax.LostFocus
        ' If the text still matches the formatted current rate, nothing was edited. STaxAmt is
        ' kept, and the percent-formatted string is not reparsed.
        If SalesTax.Text = FormatPercent(STaxAmt, 3) Then
            ' Text still shows the current rate as formatted, so the rate is kept.
        ElseIf IsNumeric(SalesTax.Text) Then
            STaxAmt = SalesTax.Text
            ' Input of 1 or more is read as a whole percent, and smaller input as a fraction. For
            ' example, 7.25 becomes 0.0725 and shows as 7.250%, while 0.0725 is kept as is. An
            ' entry of 1 becomes 0.01, or 1%.
            If STaxAmt >= 1 Then STaxAmt = STaxAmt / 100
            SalesTax.Text = FormatPercent(STaxAmt, 3)
        Else
            ' Text that is not numeric resets the rate to zero.
            STaxAmt = 0
            SalesTax.Text = "0.000%"
        End If
    End Sub

#Region "Size Tables"
#Region "Table 0"

    ''' <summary>
    ''' Acts on the grid's cell buttons by column key: Edit and Insert open the edit frame, and
    ''' Delete removes the row at once.
    ''' </summary>
    Private Sub SizeTbl0_ClickCellButton(sender As Object, e As CellEventArgs) Handles SizeTbl0.ClickCellButton
        Dim VMgr As New _vendorManager

        If e.Cell.Column.Key = "Edit" Then
            VSize0Frame.Visible = True
            Girth0.Text = FormatNumber(e.Cell.Row.Cells("Girth").Value, 2)
            ' A SizIdx above -1 is used directly as the combo index. Otherwise the stored size
            ' text is looked up. If it is not found, FindStringExact gives -1, the combo has no
            ' selection, and btnSave0 will refuse to save.
            If e.Cell.Row.Cells("SizIdx").Value > -1 Then
                Size0.SelectedIndex = e.Cell.Row.Cells("SizIdx").Value
            Else
                Size0.SelectedIndex = Size0.FindStringExact(e.Cell.Row.Cells("Size").Value)
            End If
            ' The "Update" caption tells btnSave0_Click to replace the existing row instead of
            ' adding one.
            btnSave0.Text = "Update"
            Girth0.Focus()
        ElseIf e.Cell.Column.Key = "Insert" Then
            VSize0Frame.Visible = True
            Girth0.Text = FormatNumber(e.Cell.Row.Cells("Girth").Value, 2)
            ' Insert copies the clicked row's values but saves in "Save" mode, so a new row is
            ' added next to the existing one.
            Size0.SelectedIndex = e.Cell.Row.Cells("SizIdx").Value
            btnSave0.Text = "Save"
            Girth0.Focus()
        ElseIf e.Cell.Column.Key = "Delete" Then
            ' The row to delete is identified by vendor, table number 0, size index and girth. The
            ' refill then reloads the grid from the database.
            VMgr.deleteVSize(oGlobal.VendorID, 0, e.Cell.Row.Cells("SizIdx").Value, e.Cell.Row.Cells("Girth").Value)
            VSize0TableAdapter.Fill(DB_Vendor.VSize0, oGlobal.VendorID)
        End If
    End Sub

    Private Sub SizeTbl0_InitializeLayout(sender As Object, e As InitializeLayoutEventArgs) Handles SizeTbl0.InitializeLayout
    End Sub

    Private Sub btnCancel0_Click(sender As Object, e As EventArgs) Handles btnCancel0.Click
        VSize0Frame.Visible = False
    End Sub

    Private Sub btnSave0_Click(sender As Object, e As EventArgs) Handles btnSave0.Click
        ' A size typed into the combo that is not a list item leaves SelectedIndex at -1, which
        ' fails this check.
        If (Size0.SelectedIndex >= 0) And (Size0.SelectedIndex < Size0.Items.Count) Then
            Dim VMgr As New _vendorManager
            Dim VS As New VSize
            VS.VID = oGlobal.VendorID
            VS.TblNo = 0
            ' The girth text is assigned to VS.Girth with VB's implicit conversion.
            VS.Girth = Girth0.Text
            VS.Size = Size0.Text
            VS.SizIdx = Size0.SelectedIndex
            If btnSave0.Text = "Save" Then
                VMgr.addVSize(VS)
                VSize0Frame.Visible = False
            ElseIf btnSave0.Text = "Update" Then
                ' The active row's girth is passed separately as the key of the stored record,
                ' because VS carries the new girth, which may have been edited.
                VMgr.updateVSize(SizeTbl0.ActiveRow.Cells("Girth").Value, VS)
                VSize0Frame.Visible = False
            End If
            ' The grid is refilled after either branch, so it shows what was saved.
            VSize0TableAdapter.Fill(DB_Vendor.VSize0, oGlobal.VendorID)
        Else
            MsgBox("""" & Size0.Text & """" & " is not a vaild size.", MsgBoxStyle.Information, "Saving Costume Size")
            Size0.Focus()
        End If
    End Sub

    Private Sub btnNew0_Click(sender As Object, e As EventArgs) Handles btnNew0.Click
        VSize0Frame.Visible = True
        ' Values are prefilled from the last row: the same girth and the next size. For example,
        ' with 6 sizes, a last SizIdx of 3 gives 4, and a last SizIdx of 5 stays 5. The last row
        ' is also made active.
        If SizeTbl0.Rows.Count > 0 Then
            SizeTbl0.ActiveRow = SizeTbl0.Rows(SizeTbl0.Rows.Count - 1)
            Girth0.Text = FormatNumber(SizeTbl0.ActiveRow.Cells("Girth").Value, 2)
            If SizeTbl0.ActiveRow.Cells("SizIdx").Value < (Size0.Items.Count - 1) Then
                Size0.SelectedIndex = SizeTbl0.ActiveRow.Cells("SizIdx").Value + 1
            Else
                Size0.SelectedIndex = SizeTbl0.ActiveRow.Cells("SizIdx").Value
            End If
        Else
            ' An empty table starts at girth 0.00 with the first size.
            Girth0.Text = "0.00"
            Size0.SelectedIndex = 0
        End If
        btnSave0.Text = "Save"
        Girth0.Focus()
    End Sub

    Private Sub Girth0_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Girth0.KeyPress
        If Char.IsNumber(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = Chr(8) Then
        Else
            e.KeyChar = ""
        End If
    End Sub

    Private Sub Girth0_LostFocus(sender As Object, e As EventArgs) Handles Girth0.LostFocus
        ' Numeric text is reformatted to two decimals, so "12.5" becomes "12.50". Other text is
        ' left as typed.
        If IsNumeric(Girth0.Text) Then Girth0.Text = FormatNumber(CSng(Girth0.Text), 2)
    End Sub

    Private Sub Girth0_TextChanged(sender As Object, e As EventArgs) Handles Girth0.TextChanged
    End Sub
#End Region
#Region "Table 1"
    ''' <summary>
    ''' Table 1 works the same way as table 0, with TblNo 1, DB_Vendor.VSize1, VSize1TableAdapter
    ''' and controls ending in 1.
    ''' </summary>
    Private Sub SizeTbl1_ClickCellButton(sender As Object, e As CellEventArgs) Handles SizeTbl1.ClickCellButton
        Dim VMgr As New _vendorManager

        If e.Cell.Column.Key = "Edit" Then
            VSize1Frame.Visible = True
            Girth1.Text = FormatNumber(e.Cell.Row.Cells("Girth").Value, 2)
            If e.Cell.Row.Cells("SizIdx").Value > -1 Then
                Size1.SelectedIndex = e.Cell.Row.Cells("SizIdx").Value
            Else
                Size1.SelectedIndex = Size1.FindStringExact(e.Cell.Row.Cells("Size").Value)
            End If
            btnSave1.Text = "Update"
            Girth1.Focus()
        ElseIf e.Cell.Column.Key = "Insert" Then
            VSize1Frame.Visible = True
            Girth1.Text = FormatNumber(e.Cell.Row.Cells("Girth").Value, 2)
            Size1.SelectedIndex = e.Cell.Row.Cells("SizIdx").Value
            btnSave1.Text = "Save"
            Girth1.Focus()
        ElseIf e.Cell.Column.Key = "Delete" Then
            VMgr.deleteVSize(oGlobal.VendorID, 1, e.Cell.Row.Cells("SizIdx").Value, e.Cell.Row.Cells("Girth").Value)
            VSize1TableAdapter.Fill(DB_Vendor.VSize1, oGlobal.VendorID)
        End If
    End Sub

    ''' <summary>
    ''' Empty layout handler for grid 1.
    ''' </summary>
    Private Sub SizeTbl1_InitializeLayout(sender As Object, e As InitializeLayoutEventArgs) Handles SizeTbl1.InitializeLayout
    End Sub

    Private Sub btnCancel1_Click(sender As Object, e As EventArgs) Handles btnCancel1.Click
        VSize1Frame.Visible = False
    End Sub

    ''' <summary>
    ''' Same save flow as btnSave0_Click, but for table 1. btnSave1's caption chooses between adding
    ''' and updating.
    ''' </summary>
    Private Sub btnSave1_Click(sender As Object, e As EventArgs) Handles btnSave1.Click
        If (Size1.SelectedIndex >= 0) And (Size1.SelectedIndex < Size1.Items.Count) Then
            Dim VMgr As New _vendorManager
            Dim VS As New VSize
            VS.VID = oGlobal.VendorID
            VS.TblNo = 1
            VS.Girth = Girth1.Text
            VS.Size = Size1.Text
            VS.SizIdx = Size1.SelectedIndex
            If btnSave1.Text = "Save" Then
                VMgr.addVSize(VS)
                VSize1Frame.Visible = False
            ElseIf btnSave1.Text = "Update" Then
                VMgr.updateVSize(SizeTbl1.ActiveRow.Cells("Girth").Value, VS)
                VSize1Frame.Visible = False
            End If
            VSize1TableAdapter.Fill(DB_Vendor.VSize1, oGlobal.VendorID)
        Else
            MsgBox("""" & Size1.Text & """" & " is not a vaild size.", MsgBoxStyle.Information, "Saving Costume Size")
            Size1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Prefills from the last row of grid 1 in the same way as btnNew0_Click.
    ''' </summary>
    Private Sub btnNew1_Click(sender As Object, e As EventArgs) Handles btnNew1.Click
        VSize1Frame.Visible = True
        If SizeTbl1.Rows.Count > 0 Then
            SizeTbl1.ActiveRow = SizeTbl1.Rows(SizeTbl1.Rows.Count - 1)
            Girth1.Text = FormatNumber(SizeTbl1.ActiveRow.Cells("Girth").Value, 2)
            If SizeTbl1.ActiveRow.Cells("SizIdx").Value < (Size1.Items.Count - 1) Then
                Size1.SelectedIndex = SizeTbl1.ActiveRow.Cells("SizIdx").Value + 1
            Else
                Size1.SelectedIndex = SizeTbl1.ActiveRow.Cells("SizIdx").Value
            End If
        Else
            Girth1.Text = "0.00"
            Size1.SelectedIndex = 0
        End If
        btnSave1.Text = "Save"
        Girth1.Focus()
    End Sub

    Private Sub Girth1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Girth1.KeyPress
        If Char.IsNumber(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = Chr(8) Then
        Else
            e.KeyChar = ""
        End If
    End Sub

    Private Sub Girth1_LostFocus(sender As Object, e As EventArgs) Handles Girth1.LostFocus
        ' Reformats numeric girth text to two decimals, as for table 0.
        If IsNumeric(Girth1.Text) Then Girth1.Text = FormatNumber(CSng(Girth1.Text), 2)
    End Sub

    Private Sub Girth1_TextChanged(sender As Object, e As EventArgs) Handles Girth1.TextChanged
    End Sub
#End Region
#Region "Table 2"
    ''' <summary>
    ''' Table 2 follows the same pattern with TblNo 2. In Edit, the first SelectedIndex assignment
    ''' is replaced by whichever branch of the check below runs.
    ''' </summary>
    Private Sub SizeTbl2_ClickCellButton(sender As Object, e As CellEventArgs) Handles SizeTbl2.ClickCellButton
        Dim VMgr As New _vendorManager

        If e.Cell.Column.Key = "Edit" Then
            VSize2Frame.Visible = True
            Girth2.Text = FormatNumber(e.Cell.Row.Cells("Girth").Value, 2)
            Size2.SelectedIndex = e.Cell.Row.Cells("SizIdx").Value
            If e.Cell.Row.Cells("SizIdx").Value > -1 Then
                Size2.SelectedIndex = e.Cell.Row.Cells("SizIdx").Value
            Else
                Size2.SelectedIndex = Size2.FindStringExact(e.Cell.Row.Cells("Size").Value)
            End If
            btnSave2.Text = "Update"
            Girth2.Focus()
        ElseIf e.Cell.Column.Key = "Insert" Then
            VSize2Frame.Visible = True
            Girth2.Text = FormatNumber(e.Cell.Row.Cells("Girth").Value, 2)
            Size2.SelectedIndex = e.Cell.Row.Cells("SizIdx").Value
            btnSave2.Text = "Save"
            Girth2.Focus()
        ElseIf e.Cell.Column.Key = "Delete" Then
            VMgr.deleteVSize(oGlobal.VendorID, 2, e.Cell.Row.Cells("SizIdx").Value, e.Cell.Row.Cells("Girth").Value)
            VSize2TableAdapter.Fill(DB_Vendor.VSize2, oGlobal.VendorID)
        End If
    End Sub

    Private Sub SizeTbl2_InitializeLayout(sender As Object, e As InitializeLayoutEventArgs) Handles SizeTbl2.InitializeLayout
    End Sub

    Private Sub btnCancel2_Click(sender As Object, e As EventArgs) Handles btnCancel2.Click
        VSize2Frame.Visible = False
    End Sub

    Private Sub btnSave2_Click(sender As Object, e As EventArgs) Handles btnSave2.Click
        ' The same guard as the other tables: the combo must hold a real list item.
        If (Size2.SelectedIndex >= 0) And (Size2.SelectedIndex < Size2.Items.Count) Then
            Dim VMgr As New _vendorManager
            Dim VS As New VSize
            VS.VID = oGlobal.VendorID
            VS.TblNo = 2
            VS.Girth = Girth2.Text
            VS.Size = Size2.Text
            VS.SizIdx = Size2.SelectedIndex
            If btnSave2.Text = "Save" Then
                VMgr.addVSize(VS)
                VSize2Frame.Visible = False
            ElseIf btnSave2.Text = "Update" Then
                ' The old girth comes from grid 2's active row, and the new values come from VS.
                VMgr.updateVSize(SizeTbl2.ActiveRow.Cells("Girth").Value, VS)
                VSize2Frame.Visible = False
            End If
            VSize2TableAdapter.Fill(DB_Vendor.VSize2, oGlobal.VendorID)
        Else
            MsgBox("""" & Size2.Text & """" & " is not a vaild size.", MsgBoxStyle.Information, "Saving Costume Size")
            Size2.Focus()
        End If
    End Sub

    Private Sub btnNew2_Click(sender As Object, e As EventArgs) Handles btnNew2.Click
        VSize2Frame.Visible = True
        ' The next size after the last row in grid 2 is proposed, or the same size if the last
        ' item is already reached.
        If SizeTbl2.Rows.Count > 0 Then
            SizeTbl2.ActiveRow = SizeTbl2.Rows(SizeTbl2.Rows.Count - 1)
            Girth2.Text = FormatNumber(SizeTbl2.ActiveRow.Cells("Girth").Value, 2)
            If SizeTbl2.ActiveRow.Cells("SizIdx").Value < (Size2.Items.Count - 1) Then
                Size2.SelectedIndex = SizeTbl2.ActiveRow.Cells("SizIdx").Value + 1
            Else
                Size2.SelectedIndex = SizeTbl2.ActiveRow.Cells("SizIdx").Value
            End If
        Else
            Girth2.Text = "0.00"
            Size2.SelectedIndex = 0
        End If
        btnSave2.Text = "Save"
        Girth2.Focus()
    End Sub

    Private Sub Girth2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Girth2.KeyPress
        If Char.IsNumber(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = Chr(8) Then
        Else
            e.KeyChar = ""
        End If
    End Sub

    Private Sub Girth2_LostFocus(sender As Object, e As EventArgs) Handles Girth2.LostFocus
        ' Girth 2 is reformatted to two decimals when it holds a number.
        If IsNumeric(Girth2.Text) Then Girth2.Text = FormatNumber(CSng(Girth2.Text), 2)
    End Sub

    Private Sub Girth2_TextChanged(sender As Object, e As EventArgs) Handles Girth2.TextChanged
    End Sub
#End Region
#End Region

    Private Sub btnInsertDate_Click(sender As System.Object, e As System.EventArgs) Handles btnInsertDate.Click
        ' Puts today's short date followed by "- " and a line break at the top of Notes, above the
        ' existing text.
        Me.Notes.Text = Now.Date.ToShortDateString() & "- " & vbCrLf & Me.Notes.Text
        ' InStr returns a 1-based position p for the first "- ". The 0-based index p + 1 therefore
        ' puts the caret right after the dash and space, ready for typing.
        Me.Notes.SelectionStart = InStr(Me.Notes.Text, "- ", CompareMethod.Binary) + 1
        Me.Notes.SelectionLength = 0
        Me.Notes.Focus()
    End Sub

    Private Sub VName_Enter(sender As Object, e As EventArgs) Handles VName.Enter
        ' The caret goes to the end of the name on entry, without selecting the existing text.
        VName.SelectionStart = VName.TextLength
    End Sub

    Private Sub Address_Enter(sender As Object, e As EventArgs) Handles Address.Enter
        ' Calls Select on the Address control whenever it is entered.
        Address.Select()
    End Sub
#End Region

End Class
