''' <summary>
''' Loads the point-of-sale configuration row for oGlobal.SchID into the form's controls, lets the
''' user edit the receipt, payment and discount settings, and saves them through
''' _posManager.addPConfig. The Amt field carries the discount value from loading, through the
''' DiscAmt focus handlers, to saving. A discount is either a fixed amount or a percentage kept as a
''' fraction.
''' </summary>
Public Class POSSetup
    ''' <summary>
    ''' Discount value that btnSave_Click writes; in percentage mode it is a fraction, e.g. 0.05 for
    ''' 5%.
    ''' </summary>
    Private Amt As Single
    Private Sub POSSetup_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim ctl As Object

        ' Fonts are scaled only when the scale is below 1, e.g. 0.8 turns size 10 into size 8.
        If oGlobal.FontScale < 1 Then
            For Each ctl In Me.Controls
                ctl.font = New Font(CStr(ctl.font.name), (ctl.font.size * oGlobal.FontScale))
            Next
        End If
        If oGlobal.ScreenSize <> 1 Then
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If
        ' Aligns with the top of the POS form and centres horizontally over it: a POS width of 800
        ' and a form width of 400 give Left = POS.Left + 200.
        Me.Top = POS.Top
        Me.Left = POS.Left + ((POS.Width - Me.Width) / 2)
        Me.BackColor = oGlobal.ColorDialog

        Me.PConfigTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.PConfigTableAdapter.Fill(Me.DB_POS.PConfig, oGlobal.SchID)
        ' Rows(0) requires Fill to return a row for this SchID; a true Rec40Col selects index 1.
        If Me.DB_POS.PConfig.Rows(0).Item("Rec40Col") Then
            Me.ReceiptType.SelectedIndex = 1
        Else
            Me.ReceiptType.SelectedIndex = 0
        End If
        Me.ReceiptPrinter.Text = oGlobal.Computer.ReceiptPtr
        Me.PayType.SelectedIndex = Me.DB_POS.PConfig.Rows(0).Item("PayType")
        Me.ApplyChange.SelectedIndex = Me.DB_POS.PConfig.Rows(0).Item("ApplyChange")
        Amt = Me.DB_POS.PConfig.Rows(0).Item("DiscAmt")
        ' A true DiscType means a fixed amount (index 0, two decimals); false means a percentage,
        ' e.g. 0.125 shows as 12.500%.
        If Me.DB_POS.PConfig.Rows(0).Item("DiscType") Then
            Me.DiscType.SelectedIndex = 0
            Me.DiscAmt.Text = FormatNumber(Amt, 2)
        Else
            Me.DiscType.SelectedIndex = 1
            Me.DiscAmt.Text = FormatPercent(Amt, 3)
        End If

    End Sub

    Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click
        Dim oPOS As New SolsaDex._posManager()
        Dim oPConfig As New SolsaDex.PConfig

        oPConfig.SchID = oGlobal.SchID
        If Me.ReceiptType.SelectedIndex = 1 Then
            oPConfig.Rec40Col = True
        Else
            oPConfig.Rec40Col = False
        End If
        oPConfig.RecHeader = Me.RecHeader.Text
        oPConfig.RecFooter = Me.RecFooter.Text
        oPConfig.PayType = Me.PayType.SelectedIndex
        oPConfig.ApplyChange = Me.ApplyChange.SelectedIndex
        If Me.DiscType.SelectedIndex = 0 Then
            oPConfig.DiscType = True
            oPConfig.DiscAmt = Amt
        Else
            oPConfig.DiscType = False
            oPConfig.DiscAmt = Amt
        End If
        oPOS.addPConfig(oGlobal.SchID, oPConfig, True)
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub DiscType_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles DiscType.SelectedIndexChanged
        If Me.DiscType.SelectedIndex = 0 Then
            ' Redisplays the value loaded from the database, not Amt, in the newly chosen format.
            Me.DiscAmt.Text = FormatNumber(Me.DB_POS.PConfig.Rows(0).Item("DiscAmt"), 2)
        Else
            Me.DiscAmt.Text = FormatPercent(Me.DB_POS.PConfig.Rows(0).Item("DiscAmt"), 3)
        End If
        Me.DiscAmt.Focus()

    End Sub

    Private Sub DiscAmt_GotFocus(sender As Object, e As System.EventArgs) Handles DiscAmt.GotFocus
        Me.DiscAmt.SelectAll()
    End Sub

    Private Sub DiscAmt_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles DiscAmt.KeyPress
        ' Only digits, the decimal point and backspace pass; setting KeyChar to Chr(0) discards
        ' any other key.
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack Then
        Else
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub DiscAmt_LostFocus(sender As Object, e As System.EventArgs) Handles DiscAmt.LostFocus
        ' Non-numeric text leaves Amt unchanged, so the field shows the previous value again.
        If IsNumeric(Me.DiscAmt.Text) Then
            Amt = Me.DiscAmt.Text
        End If
        If Me.DiscType.SelectedIndex = 0 Then
            Me.DiscAmt.Text = FormatNumber(Amt, 2)
        ElseIf Amt < 1 Then
            Me.DiscAmt.Text = FormatPercent(Amt, 3)
        Else
            Amt = Amt / 100
            Me.DiscAmt.Text = FormatPercent(Amt, 3)
        End If

    End Sub

    Private Sub ReceiptPrinter_Click(sender As Object, e As System.EventArgs) Handles ReceiptPrinter.Click
        ' The printer is only displayed here; it cannot be changed on this form.
        MsgBox("The default receipt printer may be changed" & vbCr & _
               "on the 'Credit Card/Printer' tab in Setup System", MsgBoxStyle.Information, "Setup Receipt Printer")

    End Sub
End Class
