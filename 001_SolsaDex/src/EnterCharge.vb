' Lets the user enter a charge for one account or, when ClID is set, for every account linked to
' that class. On load it fills the charge-code list and, in single-account mode, a grid of that
' account's charges. Picking a code calls LoadChgCode, which fills in the GL number, description
' and amount; tuition is calculated from billing-cycle data. Enter posts each charge through the
' transaction manager and then recalculates that account's balance. Callers set ClID,
' AcctBillCycleNo and AcctMTuition before the form loads, because Load and LoadChgCode read them.
Imports System.Data.OleDb

Public Class EnterCharge
    ''' <summary>
    ''' Zero means single-account mode on oGlobal.AcctID; any other value switches to class mode and
    ''' hides the grid.
    ''' </summary>
    Public ClID As Integer = 0
    ''' <summary>
    ''' AcctBillCycleNo and AcctMTuition are read only by the tuition branch of LoadChgCode.
    ''' </summary>
    Public AcctBillCycleNo As Integer = 1
    Public AcctMTuition As Single
    Private Sub EnterCharge_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fonts are only ever scaled down; a scale of 1 or more leaves them unchanged.
        If oGlobal.FontScale < 1 Then
            For Each ctl In Me.Controls
                ctl.font = New Font(CStr(ctl.font.name), ctl.font.size * oGlobal.FontScale)
            Next
        End If
        If oGlobal.ScreenSize <> 1 Then
            Me.Width *= oGlobal.ScreenSize
            Me.Height *= oGlobal.ScreenSize
        End If
        Me.CenterToParent()
        Me.BackColor = oGlobal.ColorDialog
        TDate.Value = Now().Date
        ChgCodeTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        AcctTransTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        ChgCodeTableAdapter.Fill(Me.DB_ChgCode.ChgCode)
        ' Clearing the selection makes the user pick a code, and the 0.00 amount keeps Enter
        ' disabled through TAmt_TextChanged.
        ChgCodeList.SelectedIndex = -1
        TDesc.Text = "Select Charge Code from List"
        TAmt.Text = "0.00"
        If ClID = 0 Then
            ChkRecital.Visible = False
            AcctTransTableAdapter.FillCharges(Me.DB_Account.AcctTrans, oGlobal.AcctID)
            If TransGrid.Rows.Count > 0 Then
                TransGrid.ActiveRow = TransGrid.Rows(TransGrid.Rows.Count - 1)
                TransGrid.ActiveRowScrollRegion.ScrollRowIntoView(TransGrid.ActiveRow)
            End If
        Else  'assume pre-pay for Recital (class)
            TransGrid.Visible = False
            ChkRecital.Visible = True
            ' Finds the row whose ChgID is 3 by list position, so list order must match table
            ' order. If no row matches, nothing is preselected.
            For I = 0 To ChgCodeList.Items.Count - 1
                If Me.DB_ChgCode.ChgCode(I).ChgID = 3 Then
                    ChgCodeList.SelectedIndex = I
                    LoadChgCode(ChgCodeList.SelectedIndex)
                    Exit For
                End If
            Next
        End If
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnEnter_Click(sender As Object, e As EventArgs) Handles btnEnter.Click
        Dim oAcct As New _accountManager
        Dim oTrans As New _transManager
        ' Kind and Tax come from the table row at the selected index; Enter is only enabled while
        ' an index is selected.
        Dim Kind As String = Me.DB_ChgCode.ChgCode.Item(ChgCodeList.SelectedIndex).Kind
        Dim Tax As Integer = Me.DB_ChgCode.ChgCode.Item(ChgCodeList.SelectedIndex).Tax
        If ClID = 0 Then
            oTrans.addCharge(oGlobal.SchID, oGlobal.AcctID, TDate.Value, TDesc.Text, GLNo.Text, CDec(TAmt.Text), Kind, Tax, False, 0, oGlobal.School.ST1Rate, oGlobal.School.ST2Rate, 0)
            oAcct.setAcctBalance(oGlobal.AcctID)
            AcctTransTableAdapter.FillCharges(Me.DB_Account.AcctTrans, oGlobal.AcctID)
            ' The grid is refilled and the last row is shown so the user can see the posted
            ' charge.
            TransGrid.ActiveRow = TransGrid.Rows(TransGrid.Rows.Count - 1)
            TransGrid.ActiveRowScrollRegion.ScrollRowIntoView(TransGrid.ActiveRow)
            btnCancel.Text = "Exit"
            ' The form stays open for another charge, so every field is reset and Cancel now reads
            ' Exit.
            ChgCodeList.SelectedIndex = -1
            GLNo.Text = ""
            TDesc.Text = "Select Charge Code from List"
            TAmt.Text = "0.00"
            btnEnter.Enabled = False
        Else
            Dim dr = oAcct.getAcctIDByClass(ClID)
            Try
            While dr.Read()
                ' When Recital is checked, only rows flagged Recital are charged; when unchecked,
                ' every returned account is charged.
                If (ChkRecital.Checked And dr!Recital) Or Not ChkRecital.Checked Then
                    ' The first name is appended and the result is cut to 25 characters. For
                    ' example, a 20-character description plus a space and a 6-character name
                    ' gives 27 characters, trimmed to 25.
                    oTrans.addCharge(oGlobal.SchID, CInt(dr!AcctID), TDate.Value, Strings.Left(TDesc.Text & " " & dr!FName, 25), GLNo.Text, CDec(TAmt.Text), Kind, Tax, False, 0, oGlobal.School.ST1Rate, oGlobal.School.ST2Rate, 0)
                    oAcct.setAcctBalance(CInt(dr!AcctID))
                End If
            End While
            Finally
                ' Closes the reader even if a charge or balance update throws partway through the
                ' loop.
                dr.Close()
            End Try
            Me.Close()
        End If
    End Sub

    Private Sub TDesc_GotFocus(sender As Object, e As EventArgs) Handles TDesc.GotFocus
        TDesc.SelectAll()
    End Sub

    Private Sub TDesc_TextChanged(sender As Object, e As EventArgs) Handles TDesc.TextChanged
    End Sub

    Private Sub TAmt_GotFocus(sender As Object, e As EventArgs) Handles TAmt.GotFocus
        TAmt.SelectAll()
    End Sub

    Private Sub TAmt_KeyDown(sender As Object, e As KeyEventArgs) Handles TAmt.KeyDown
        If e.KeyCode = Keys.Enter And btnEnter.Enabled Then
            btnEnter_Click(sender, e)
        End If
    End Sub

    Private Sub TAmt_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TAmt.KeyPress
        ' Several periods can still be typed; text that is not numeric is reset to 0.00 on
        ' LostFocus.
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = ControlChars.Back) Then
            e.KeyChar = ""
        End If
    End Sub

    Private Sub TAmt_LostFocus(sender As Object, e As EventArgs) Handles TAmt.LostFocus
        If IsNumeric(TAmt.Text) Then
            ' The Standard format gives two decimals with grouping, so 1234.5 becomes 1,234.50.
            TAmt.Text = Format(TAmt.Text, "Standard")
        Else
            TAmt.Text = "0.00"
        End If
    End Sub

    Private Sub TAmt_TextChanged(sender As Object, e As EventArgs) Handles TAmt.TextChanged
        ' Enter needs a positive numeric amount and a selected charge code.
        If TAmt.TextLength = 0 Or Not IsNumeric(TAmt.Text) Then
            btnEnter.Enabled = False
        Else
            If CDec(TAmt.Text) > 0 And ChgCodeList.SelectedIndex > -1 Then
                btnEnter.Enabled = True
            Else
                btnEnter.Enabled = False
            End If
        End If
    End Sub

    Private Sub ChgCodeList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ChgCodeList.SelectedIndexChanged
        If ChgCodeList.SelectedIndex > -1 Then
            LoadChgCode(ChgCodeList.SelectedIndex)
        End If
    End Sub

    Private Sub LoadChgCode(ByVal I As Integer)
        If Me.DB_ChgCode.ChgCode.Item(I).ChgID = 1 Then  'Tuition code
            Dim oAcct As New _accountManager
            Dim BillCount As Single
            Dim BillFixed As Boolean
            Dim BillDisc As Single
            ' BillCount, BillFixed and BillDisc are filled by reference for the school and billing
            ' cycle.
            oAcct.getAcctBillingData(oGlobal.SchID, AcctBillCycleNo, BillCount, BillFixed, BillDisc)
            Dim Tuition As Single = AcctMTuition
            ' A fixed discount is subtracted as an amount, otherwise it is taken as a fraction.
            ' For a monthly tuition of 100 and a count of 3, a fixed discount of 10 gives 290, and
            ' a discount of 0.05 gives 285.
            If BillFixed Then
                Tuition = Tuition * BillCount - BillDisc
            Else
                Tuition = Tuition * BillCount * (1 - BillDisc)
            End If
            GLNo.Text = Me.DB_ChgCode.ChgCode.Item(I).GLNo
            ' Uses the month of the date picker at the moment the code is chosen.
            TDesc.Text = MonthName(TDate.Value.Month) & " Tuition"
            TAmt.Text = Format(Tuition, "Standard")
        Else
            GLNo.Text = Me.DB_ChgCode.ChgCode.Item(I).GLNo
            TDesc.Text = Me.DB_ChgCode.ChgCode.Item(I).ChgDesc
            TAmt.Text = Format(Me.DB_ChgCode.ChgCode.Item(I).Amount, "Standard")
        End If
        TDesc.Focus()
    End Sub
    Private Sub TransGrid_ClickCellButton(sender As Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles TransGrid.ClickCellButton
        If e.Cell.Column.Key = "Delete" Then
            ' Only charges with nothing applied yet, where balance still equals amount, can be
            ' voided here.
            If e.Cell.Row.Cells("Amount").Value = e.Cell.Row.Cells("Balance").Value Then
                Dim oTrans As New _transManager
                Dim I As Integer = e.Cell.Row.Index
                oTrans.voidTransByID(e.Cell.Row.Cells("TID").Value, oGlobal.AcctID)
                AcctTransTableAdapter.FillCharges(Me.DB_Account.AcctTrans, oGlobal.AcctID)
                ' Keeps the selection at the same position, or steps back one row if the last row
                ' was voided; an empty grid selects nothing.
                If I >= TransGrid.Rows.Count Then I -= 1
                If I >= 0 Then
                    TransGrid.ActiveRow = TransGrid.Rows(I)
                    TransGrid.ActiveRowScrollRegion.ScrollRowIntoView(TransGrid.ActiveRow)
                End If
            Else
                MsgBox("Please use the 'Account - View Transactions' screen" & Chr(13) & "to delete this charge.", MsgBoxStyle.Information, "Delete Charge")
            End If
        End If
    End Sub

    Private Sub TransGrid_InitializeRow(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles TransGrid.InitializeRow
        If e.Row.IsDataRow Then
            ' Rows with status P lose their Delete button, so they cannot be voided from this
            ' grid.
            If e.Row.Cells("Status").Value = "P" Then
                e.Row.Cells("Delete").Hidden = True
            End If
        End If
    End Sub
End Class
