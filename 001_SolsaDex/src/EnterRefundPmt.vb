' Lists an account's payments in a grid so the user can pick one to refund, then copies the chosen
' payment's details into the EnterRefund form and closes. The caller must set AcctID and OpenPmt
' before the form loads. OpenPmt switches both the fill query and the displayed column:
' open-balance payments show Balance, otherwise Amount. Cancelling sets EnterRefund.PmtTID to 0,
' while a grid button click sets it to the chosen row's TID.
Option Explicit On
Imports Infragistics.Win.UltraWinGrid

Public Class EnterRefundPmt

    Public AcctID As Integer
    Public OpenPmt As Boolean = False
    Dim PTotal As Single = 0
    Dim Pair As Integer = 1

    Private Sub EnterRefundPmt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Dim ctl As Object
        ' Fonts are only rescaled when the scale is below 1; larger scales leave fonts unchanged.
        If oGlobal.FontScale < 1 Then
            For Each ctl In Me.Controls
                ctl.font = New Font(CStr(ctl.font.name), ctl.font.size * oGlobal.FontScale)
            Next
        End If
        If oGlobal.ScreenSize <> 1 Then
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If
        Me.CenterToParent()
        ' Centering sets the horizontal position, then the top edge is aligned with EnterRefund.
        Me.Top = EnterRefund.Top
        Me.BackColor = oGlobal.ColorDialog
        If OpenPmt Then Me.Text = "Refund Payment Balance"

        Me.AcctTransTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        If OpenPmt Then
            Me.AcctTransTableAdapter.FillOpenPmts(Me.DB_Account.AcctTrans, AcctID)
            Me.PaymentGrid.DisplayLayout.Bands(0).Columns("Amount").Hidden = True
            Me.PaymentGrid.DisplayLayout.Bands(0).Columns("Balance").Hidden = False
        Else
            Me.AcctTransTableAdapter.FillRefundPmts(Me.DB_Account.AcctTrans, AcctID)
        End If
        Show()

        ' With no rows the form closes straight after the message, leaving every EnterRefund
        ' field, including PmtTID, as it was.
        If Me.PaymentGrid.Rows.Count = 0 Then
            If OpenPmt Then
                MsgBox("There are no payments with an open balance to refund.", MsgBoxStyle.Information, "Refund Payment Balance")
            Else
                MsgBox("There are no credit card payments to refund.", MsgBoxStyle.Information, "Refund Specific Payment")
            End If
            Me.Close()
            Exit Sub
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        EnterRefund.PmtTID = 0
        Me.Close()
    End Sub

    Private Sub PaymentGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles PaymentGrid.ClickCellButton
        Dim cTrans As New _transManager
        Dim ThisRow As Infragistics.Win.UltraWinGrid.UltraGridRow

        ' In EVO mode a "." transaction ID marks a row with no card transaction, so card fields
        ' are cleared. The type is then picked from the second character of TType: "$" selects
        ' "Cash", "C" selects "Check", any other character is searched for directly.
        If oGlobal.isEVO Then
            ThisRow = e.Cell.Row
            If ThisRow.Cells("EVOTransID").Value <> "." Then
                EnterRefund.EVOTransID = ThisRow.Cells("EVOTransID").Value
                ' Mid from position 5 drops the first four characters of the card text.
                EnterRefund.PmtCCNo = Mid(ThisRow.Cells("CCard").Text, 5)
                EnterRefund.PmtCCExp = ThisRow.Cells("CCDate").Text
                EnterRefund.PmtTypeList.SelectedIndex = EnterRefund.PmtTypeList.FindString(Mid(ThisRow.Cells("TType").Text, 2, 1))
                ' Card-backed rows lock the payment type to the original one.
                EnterRefund.PmtTypeList.Enabled = False
            Else
                EnterRefund.EVOTransID = "."
                EnterRefund.PmtCCNo = ""
                EnterRefund.PmtCCExp = ""
                If Mid(ThisRow.Cells("TType").Text, 2, 1) = "$" Then
                    EnterRefund.PmtTypeList.SelectedIndex = EnterRefund.PmtTypeList.FindString("Cash")
                ElseIf Mid(ThisRow.Cells("TType").Text, 2, 1) = "C" Then
                    EnterRefund.PmtTypeList.SelectedIndex = EnterRefund.PmtTypeList.FindString("Check")
                Else
                    EnterRefund.PmtTypeList.SelectedIndex = EnterRefund.PmtTypeList.FindString(Mid(ThisRow.Cells("TType").Text, 2, 1))
                End If
            End If
            ThisRow = Nothing
        End If
        ThisRow = e.Cell.Row
        EnterRefund.PmtTID = ThisRow.Cells("TID").Value
        If OpenPmt Then
            ' Math.Abs turns a negative balance into a positive refund amount, e.g. -25.5 becomes
            ' 25.50 in TAmt.
            EnterRefund.PmtAmt = Math.Abs(ThisRow.Cells("Balance").Value)
            ' Open-balance refunds post to the school's customer deposit account and need no
            ' charge code.
            EnterRefund.GLNo.Text = oGlobal.School.CustDepAcct
            EnterRefund.ChgCodeList.SelectedIndex = -1
            EnterRefund.ChgCodeList.Enabled = False
            ' The 8-character "Refund- " prefix leaves 17 characters of the original description
            ' within the 25 limit.
            EnterRefund.TDesc.Text = Microsoft.VisualBasic.Left("Refund- " & ThisRow.Cells("TDesc").Text, 25)
        Else
            EnterRefund.PmtAmt = Math.Abs(ThisRow.Cells("Amount").Value)
        End If
        EnterRefund.SelectedPayment.Text = ThisRow.Cells("TDate").Text & " - " & ThisRow.Cells("TDesc").Text & " - " & FormatNumber(EnterRefund.PmtAmt, 2)
        EnterRefund.TAmt.Text = FormatNumber(EnterRefund.PmtAmt, 2)
        ThisRow = Nothing

        Me.Close()
    End Sub
End Class
