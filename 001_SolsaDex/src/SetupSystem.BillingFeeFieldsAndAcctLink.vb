' Edits billing and fee fields on the setup form. KeyPress handlers swallow any key other than a
' digit, a point or backspace. LostFocus handlers reformat numeric text, or restore the value held
' in the DB_Setup dataset when the text is not numeric. Discount and late-charge boxes switch
' between fixed-amount and percent display by combo index. The account billing frame keeps the raw
' discount in BFDiscountValue and shows the formatted form in BFDiscAmount, then saves through
' _setupManager and refills AcctBilling. Charge code grid buttons either open an edit frame or
' delete a code after an in-use check, and the accounting-link handlers choose a folder for the
' .iif file.
Partial Public Class SetupSystem
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the display columns DType and DAmount from the stored DiscType and DiscAmount without
    ''' changing the stored values. True means a fixed amount shown with 2 decimals. Otherwise it is
    ''' a percent, and a stored value above 1 is read as a whole percent: 15 becomes 0.15 and shows
    ''' as "15.000%", while 0.15 shows the same way.
    ''' </summary>
    Private Sub AcctBillingGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles AcctBillingGrid.InitializeRow


        ' Only data rows carry these cells, so group-by and other non-data rows are left alone.
        If e.Row.IsDataRow Then
            If CBool(e.Row.Cells("DiscType").Value) Then
                e.Row.Cells("DType").Value = "Amount"
                e.Row.Cells("DAmount").Value = FormatNumber(e.Row.Cells("DiscAmount").Value, 2)
            Else
                Dim DAmt As Single = e.Row.Cells("DiscAmount").Value
                If DAmt > 1 Then DAmt = DAmt / 100
                e.Row.Cells("DType").Value = "Percent"
                e.Row.Cells("DAmount").Value = FormatPercent(DAmt, 3)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Index 0 is amount and index 1 is percent. Both branches reformat from BFDiscountValue, so
    ''' changing the type changes only how the number is shown, not the number itself: 0.1 shows as
    ''' "0.10" or as "10.000%".
    ''' </summary>
    Private Sub BFDiscType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BFDiscType.SelectedIndexChanged

        If BFDiscType.SelectedIndex = 0 Then
            BFDiscAmount.Text = FormatNumber(CSng(BFDiscountValue.Text), 2)
            lblDiscAmount.Text = "Discount Amount"
        Else
            BFDiscAmount.Text = FormatPercent(CSng(BFDiscountValue.Text), 3)
            lblDiscAmount.Text = "Discount Percent"
        End If

    End Sub

    ''' <summary>
    ''' Setting KeyChar to ChrW(0) discards the key. The filter still lets through text like
    ''' "1.2.3", so LostFocus has to check the value again with IsNumeric.
    ''' </summary>
    Private Sub BFDiscAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles BFDiscAmount.KeyPress

        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = ChrW(0)
        End If

    End Sub

    ''' <summary>
    ''' Copies the typed number into BFDiscountValue. In percent mode a value above 1 is treated as
    ''' a whole percent: typing 15 stores 0.15, while typing 0.5 stores 0.5 and later shows
    ''' "50.000%". When the text is not numeric, the stored value is kept and only redisplayed.
    ''' </summary>
    Private Sub BFDiscAmount_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles BFDiscAmount.LostFocus

        If IsNumeric(BFDiscAmount.Text) Then
            If (BFDiscType.SelectedIndex = 1) And (CSng(BFDiscAmount.Text) > 1) Then
                BFDiscountValue.Text = CSng(BFDiscAmount.Text) / 100
            Else
                BFDiscountValue.Text = CSng(BFDiscAmount.Text)
            End If
        End If
        ' Redisplays from BFDiscountValue, so the box always ends up in the format of the selected
        ' type.
        If BFDiscType.SelectedIndex = 0 Then
            BFDiscAmount.Text = FormatNumber(CSng(BFDiscountValue.Text), 2)
        Else
            BFDiscAmount.Text = FormatPercent(CSng(BFDiscountValue.Text), 3)
        End If

    End Sub

    Private Sub Multiply_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Multiply.KeyPress

        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = ChrW(0)
        End If

    End Sub

    ''' <summary>
    ''' Keeps four decimals. Text that is not numeric falls back to row CycleNo - 1 of AcctBilling,
    ''' so cycle 1 maps to row 0. This relies on the table's rows being in cycle order.
    ''' </summary>
    Private Sub Multiply_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Multiply.LostFocus

        If IsNumeric(Multiply.Text) Then
            Multiply.Text = FormatNumber(CDec(Multiply.Text), 4)
        Else
            Multiply.Text = FormatNumber(DB_Setup.AcctBilling(CInt(CycleNo.Text) - 1).Multiply, 4)
        End If

    End Sub

    Private Sub Multiply_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Multiply.TextChanged

    End Sub

    ''' <summary>
    ''' Only hides the frame. Nothing here writes to the database or the dataset, so the edit is
    ''' dropped.
    ''' </summary>
    Private Sub btnBFCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBFCancel.Click

        AcctBillFrame.Visible = False

    End Sub

    ''' <summary>
    ''' The name must not be blank. DType is True for index 0 (amount), which matches InitializeRow
    ''' showing "Amount" when DiscType is true. The raw BFDiscountValue is sent rather than the
    ''' formatted text. AcctBilling is refilled afterwards so the grid shows what was stored, and
    ''' the frame closes only on this path.
    ''' </summary>
    Private Sub btnBFSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBFSave.Click

        Dim cSet As New _setupManager

        If CycleName.Text.Length > 0 Then
            Dim DType As Boolean
            If BFDiscType.SelectedIndex = 0 Then DType = True Else DType = False
            cSet.updateAcctBilling(oGlobal.SchID, CInt(CycleNo.Text), CSng(Multiply.Text), DType, CSng(BFDiscountValue.Text), CycleName.Text)
            AcctBillingTableAdapter.Fill(DB_Setup.AcctBilling)
            AcctBillFrame.Visible = False
        Else
            MsgBox("Account Billing Frequency Entry description may not be blank.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Edit Account Billing Frequency Table")
        End If

    End Sub

    Private Sub RegStu01_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RegStu01.KeyPress

        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = ChrW(0)
        End If

    End Sub

    ''' <summary>
    ''' The six RegStu boxes share one pattern: numeric text is shown with 2 decimals, and anything
    ''' else is restored from the matching column of School(0), the first School row.
    ''' </summary>
    Private Sub RegStu01_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RegStu01.LostFocus

        If IsNumeric(RegStu01.Text) Then
            RegStu01.Text = FormatNumber(CDec(RegStu01.Text), 2)
        Else
            RegStu01.Text = FormatNumber(DB_Setup.School(0).RegStu01, 2)
        End If

    End Sub

    Private Sub RegStu01_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RegStu01.TextChanged

    End Sub

    Private Sub RegStu02_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RegStu02.KeyPress

        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = ChrW(0)
        End If

    End Sub

    Private Sub RegStu02_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RegStu02.LostFocus

        If IsNumeric(RegStu02.Text) Then
            RegStu02.Text = FormatNumber(CDec(RegStu02.Text), 2)
        Else
            RegStu02.Text = FormatNumber(DB_Setup.School(0).RegStu02, 2)
        End If

    End Sub

    Private Sub RegStu03_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RegStu03.KeyPress

        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = ChrW(0)
        End If

    End Sub

    Private Sub RegStu03_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RegStu03.LostFocus

        If IsNumeric(RegStu03.Text) Then
            RegStu03.Text = FormatNumber(CDec(RegStu03.Text), 2)
        Else
            RegStu03.Text = FormatNumber(DB_Setup.School(0).RegStu03, 2)
        End If

    End Sub

    Private Sub RegStu04_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RegStu04.KeyPress

        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = ChrW(0)
        End If

    End Sub

    Private Sub RegStu04_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RegStu04.LostFocus

        If IsNumeric(RegStu04.Text) Then
            RegStu04.Text = FormatNumber(CDec(RegStu04.Text), 2)
        Else
            RegStu04.Text = FormatNumber(DB_Setup.School(0).RegStu04, 2)
        End If

    End Sub

    Private Sub RegStu05_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RegStu05.KeyPress

        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = ChrW(0)
        End If

    End Sub

    Private Sub RegStu05_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RegStu05.LostFocus

        If IsNumeric(RegStu05.Text) Then
            RegStu05.Text = FormatNumber(CDec(RegStu05.Text), 2)
        Else
            RegStu05.Text = FormatNumber(DB_Setup.School(0).RegStu05, 2)
        End If

    End Sub

    Private Sub RegStu06_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RegStu06.KeyPress

        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = ChrW(0)
        End If

    End Sub

    Private Sub RegStu06_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RegStu06.LostFocus

        If IsNumeric(RegStu06.Text) Then
            RegStu06.Text = FormatNumber(CDec(RegStu06.Text), 2)
        Else
            RegStu06.Text = FormatNumber(DB_Setup.School(0).RegStu06, 2)
        End If

    End Sub

    ''' <summary>
    ''' Unlike the billing frame, this reads from School(0) in the dataset. The type change alters
    ''' only how the number is displayed.
    ''' </summary>
    Private Sub DiscType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiscType.SelectedIndexChanged

        If DiscType.SelectedIndex = 0 Then
            DiscAmount.Text = FormatNumber(DB_Setup.School(0).DiscAmount, 2)
        Else
            DiscAmount.Text = FormatPercent(DB_Setup.School(0).DiscAmount, 3)
        End If

    End Sub

    Private Sub DiscAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DiscAmount.KeyPress

        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = ChrW(0)
        End If

    End Sub

    ''' <summary>
    ''' Applies the same whole-percent rule as the billing frame, but writes straight into
    ''' School(0).DiscAmount, so the dataset row changes as soon as the box loses focus.
    ''' </summary>
    Private Sub DiscAmount_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DiscAmount.LostFocus

        If IsNumeric(DiscAmount.Text) Then
            If (DiscType.SelectedIndex = 1) And (CSng(DiscAmount.Text) > 1) Then
                DB_Setup.School(0).DiscAmount = CSng(DiscAmount.Text) / 100
            Else
                DB_Setup.School(0).DiscAmount = CSng(DiscAmount.Text)
            End If
        End If
        If DiscType.SelectedIndex = 0 Then
            DiscAmount.Text = FormatNumber(DB_Setup.School(0).DiscAmount, 2)
        Else
            DiscAmount.Text = FormatPercent(DB_Setup.School(0).DiscAmount, 3)
        End If

    End Sub

    Private Sub LateChgType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LateChgType.SelectedIndexChanged

        If LateChgType.SelectedIndex = 0 Then
            LateChgAmt.Text = FormatNumber(DB_Setup.School(0).LateChgAmt, 2)
        Else
            LateChgAmt.Text = FormatPercent(DB_Setup.School(0).LateChgAmt, 3)
        End If

    End Sub

    Private Sub LateChgAmt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LateChgAmt.KeyPress

        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = ChrW(0)
        End If

    End Sub

    ''' <summary>
    ''' The number is stored as typed, without the above-1 rule, so in percent mode a fraction is
    ''' expected: 0.05 is stored as 0.05 and shows as "5.000%".
    ''' </summary>
    Private Sub LateChgAmt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LateChgAmt.LostFocus

        If IsNumeric(LateChgAmt.Text) Then
            DB_Setup.School(0).LateChgAmt = CSng(LateChgAmt.Text)
        End If
        If LateChgType.SelectedIndex = 0 Then
            LateChgAmt.Text = FormatNumber(DB_Setup.School(0).LateChgAmt, 2)
        Else
            LateChgAmt.Text = FormatPercent(DB_Setup.School(0).LateChgAmt, 3)
        End If

    End Sub

    Private Sub ClassTuition_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ClassTuition.KeyPress

        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = ChrW(0)
        End If

    End Sub

    ''' <summary>
    ''' Shows tuition with 2 decimals. Text that is not numeric is replaced by the School(0) value.
    ''' </summary>
    Private Sub ClassTuition_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClassTuition.LostFocus

        If IsNumeric(ClassTuition.Text) Then
            ClassTuition.Text = FormatNumber(CDec(ClassTuition.Text), 2)
        Else
            ClassTuition.Text = FormatNumber(DB_Setup.School(0).ClassTuition, 2)
        End If

    End Sub

    ''' <summary>
    ''' The point is not allowed here, so only whole numbers can be typed.
    ''' </summary>
    Private Sub ClassLength_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ClassLength.KeyPress

        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = vbBack) Then
            e.KeyChar = ChrW(0)
        End If

    End Sub

    ''' <summary>
    ''' Formats with no decimals. Text that is not numeric restores the School(0) value.
    ''' </summary>
    Private Sub ClassLength_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClassLength.LostFocus

        If IsNumeric(ClassLength.Text) Then
            ClassLength.Text = FormatNumber(CInt(ClassLength.Text), 0)
        Else
            ClassLength.Text = FormatNumber(DB_Setup.School(0).ClassLength, 0)
        End If

    End Sub

    ''' <summary>
    ''' Only the folder of the chosen file is kept: "C:\Acct\DancWrks.iif" becomes "C:\Acct\".
    ''' CheckFileExists is False so the user can choose a file that does not exist yet in any
    ''' existing folder. If the current path has no backslash, InStrRev returns 0 and
    ''' InitialDirectory becomes empty. The global copy is cut to 255 characters.
    ''' </summary>
    Private Sub btnAcctLinkPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAcctLinkPath.Click

        Dim ofg As New OpenFileDialog
        ofg.Title = "Select QuickBooks Interchange File Location"
        ofg.Filter = "QuickBooks IIF Files|*.iif"
        ofg.InitialDirectory = Mid(AcctLinkPath.Text, 1, InStrRev(AcctLinkPath.Text, "\"))
        ofg.FileName = "DancWrks.iif"
        ofg.AddExtension = True
        ofg.DefaultExt = "iif"
        ofg.CheckFileExists = False
        ofg.CheckPathExists = True
        If ofg.ShowDialog() = System.Windows.Forms.DialogResult.OK AndAlso ofg.FileName.Length > 0 Then
            AcctLinkPath.Text = Mid(ofg.FileName, 1, InStrRev(ofg.FileName, "\"))
            oGlobal.Computer.AcctLinkPath = Mid(AcctLinkPath.Text, 1, 255)
        End If

    End Sub

    ''' <summary>
    ''' Index 0 means no accounting link, so browsing is disabled and the path is cleared. Any other
    ''' choice enables browsing and, if the box is empty, restores the path remembered in
    ''' oGlobal.Computer.
    ''' </summary>
    Private Sub AcctProg_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcctProg.SelectedIndexChanged

        If AcctProg.SelectedIndex = 0 Then
            btnAcctLinkPath.Enabled = False
            AcctLinkPath.Text = ""
        Else
            btnAcctLinkPath.Enabled = True
            If AcctLinkPath.Text.Length = 0 Then
                AcctLinkPath.Text = oGlobal.Computer.AcctLinkPath
            End If
        End If

    End Sub

    ''' <summary>
    ''' Fires for button cells. The GL number, the ID and the row index are read before the column
    ''' is checked, because the edit and delete actions both use them. ChgCodeLine is kept so the
    ''' grid can be repositioned after a delete.
    ''' </summary>
    Private Sub ChgCodeGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles ChgCodeGrid.ClickCellButton

        Dim cSet As New _setupManager

        GLNo.Text = e.Cell.Row.Cells("GlNo").Value
        ChgCodeID.Text = e.Cell.Row.Cells("ChgID").Value
        ChgCodeLine = e.Cell.Row.Index

        If e.Cell.Column.Key = "Edit" Then
            ChgCodeFrame.Visible = True
            ChgCodeFrame.Text = "Edit Charge Code"
            btnChgCodeSave.Text = "Update"
            ' Keeps the GL number as it was loaded, separate from any edit made to GLNo.
            OldGLNo.Text = GLNo.Text
            ChgDesc.Text = e.Cell.Row.Cells("ChgDesc").Value
            ChgAmount.Text = FormatNumber(e.Cell.Row.Cells("Amount").Value, 2)
            ' FindString matches by prefix, so the Kind text selects the first list item that
            ' starts with it. The Tax cell value is used directly as the list index.
            ChgKind.SelectedIndex = ChgKind.FindString(e.Cell.Row.Cells("Kind").Value)
            ChgSalesTax.SelectedIndex = CInt(e.Cell.Row.Cells("Tax").Value)
            ' Codes with an ID of 4 or less keep their description and kind locked. Only the
            ' amount, GL number and tax setting can be changed for them.
            If e.Cell.Row.Cells("ChgID").Value <= 4 Then
                ChgDesc.Enabled = False
                ChgKind.Enabled = False
            Else
                ChgDesc.Enabled = True
                ChgKind.Enabled = True
            End If
        ElseIf e.Cell.Column.Key = "Delete" Then
            ' A count above zero from chkChgCode means the code is in use, and deletion is
            ' refused.
            If cSet.chkChgCode(oGlobal.SchID, CInt(ChgCodeID.Text), GLNo.Text) > 0 Then
                MsgBox("Charge Code '" & e.Cell.Row.Cells("ChgDesc").Value & "' is in use" & vbCr & "and cannot be deleted.", vbInformation, "Delete Charge Code")
            Else
                If MsgBox("Delete Charge Code '" & e.Cell.Row.Cells("ChgDesc").Value & "' ?", vbQuestion + vbYesNo, "Delete Charge Code") = vbYes Then
                    cSet.deleteChgCode(oGlobal.SchID, CInt(ChgCodeID.Text))
                    ' Refills the table and then selects the row just before the deleted one:
                    ' deleting the row at index 3 leaves index 2 active and scrolled into view.
                    ChgCodeTableAdapter.Fill(DB_Setup.ChgCode)
                    ChgCodeGrid.ActiveRow = ChgCodeGrid.Rows(ChgCodeLine - 1)
                    ChgCodeGrid.ActiveRowScrollRegion.ScrollRowIntoView(ChgCodeGrid.ActiveRow)
                End If
            End If
        End If

    End Sub

    Private Sub ChgCodeGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ChgCodeGrid.InitializeLayout

    End Sub

End Class
