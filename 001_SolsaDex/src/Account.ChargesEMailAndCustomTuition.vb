' Event handlers for the account form: entering charges and refunds, returning to the main menu,
' watching the e-mail field, and editing the twelve monthly custom tuition amounts. The charge and
' refund handlers share one path. They check a permission flag in oGlobal, and if it is off they
' show ChkPassword and read AccessOK. Then they prime the dialog's properties, show it modally,
' and refresh transactions, balance and highlight. Monthly amounts live in the first Account row's
' CT01 to CT12 columns, where a negative value marks a disabled month; the text boxes show
' absolute values. The month boxes here filter keys, normalise and write back on leaving, record
' the value in CTLast and call CTSum.
Imports Infragistics.Win.UltraWinGrid

Imports Infragistics.Win.UltraWinEditors
Imports MailBee.SmtpMail
Imports Chilkat

Partial Public Class Account
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gives EnterCharge the billing cycle number and a monthly tuition. The tuition is MTuition
    ''' when TuitionCalc's index is below 5, otherwise the current month's custom amount. Example:
    ''' in March with CT03 = -150, iAcctTuition becomes -150, is clamped to 0, and the dialog
    ''' receives 0.
    ''' </summary>
    Private Sub btnEnterCharge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnterCharge.Click
        Dim iAcctTuition As Single
        ' The password prompt is skipped only when the user already holds the charge permission;
        ' otherwise ChkPassword must set AccessOK before it closes, because AccessOK is read after
        ' Dispose.
        If oGlobal.AccF_ECharge = False Then
            oGlobal.ModuleName = "Enter Charge"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If oGlobal.AccessOK = False Then Exit Sub
        End If

        ' The dropdown index is zero-based while the cycle number starts at 1, so the first
        ' billing entry becomes cycle 1.
        EnterCharge.AcctBillCycleNo = AcctBilling.SelectedIndex + 1
        ' Indexes 5 and above select custom tuition, which is taken per calendar month rather than
        ' from the single MTuition column.
        If TuitionCalc.SelectedIndex < 5 Then
            EnterCharge.AcctMTuition = Me.DB_Account.Account(0).MTuition
        Else
            With Me.DB_Account.Account(0)
                ' Now.Month is 1 to 12, so Case Else can only be December.
                Select Case Now.Month
                    Case 1 : iAcctTuition = .CT01
                    Case 2 : iAcctTuition = .CT02
                    Case 3 : iAcctTuition = .CT03
                    Case 4 : iAcctTuition = .CT04
                    Case 5 : iAcctTuition = .CT05
                    Case 6 : iAcctTuition = .CT06
                    Case 7 : iAcctTuition = .CT07
                    Case 8 : iAcctTuition = .CT08
                    Case 9 : iAcctTuition = .CT09
                    Case 10 : iAcctTuition = .CT10
                    Case 11 : iAcctTuition = .CT11
                    Case Else : iAcctTuition = .CT12
                End Select
            End With
            ' A negative monthly value is how LoadCustomTuition recognises a disabled month, so it
            ' is passed on as a zero charge instead of a negative one.
            If iAcctTuition < 0 Then iAcctTuition = 0
            EnterCharge.AcctMTuition = iAcctTuition
        End If

        ' EnterCharge must be fully primed before ShowDialog, since both properties are assigned
        ' beforehand and nothing is passed afterwards.
        EnterCharge.ShowDialog()
        EnterCharge.Dispose()

        ' Get Account POS Transactions
        Me.AcctTransTableAdapter.FillNotVoid(Me.DB_Account.AcctTrans, oGlobal.AcctID)

        ' Get Account Balance
        GetTransBalance()

        ' show the last transaction
        HighlightLastTransaction()

    End Sub

    ''' <summary>
    ''' Second charge button shares the same permission check and refresh sequence by delegating to
    ''' the main handler.
    ''' </summary>
    Private Sub BtnEnterCharge1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnterCharge1.Click
        btnEnterCharge_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Uses the payment permission flag, not a separate refund flag, so a user allowed to enter
    ''' payments can also refund without a password.
    ''' </summary>
    Private Sub btnEnterRefund_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnterRefund.Click
        If oGlobal.AccF_EPayment = False Then
            oGlobal.ModuleName = "Enter Refund"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If oGlobal.AccessOK = False Then Exit Sub
        End If

        ' POSInv is set to 0 and AcctID to the current account before the modal call, so the
        ' dialog opens with these values rather than whatever an earlier use left in them.
        EnterRefund.POSInv = 0
        EnterRefund.AcctID = oGlobal.AcctID
        EnterRefund.ShowDialog()
        EnterRefund.Dispose()

        ' Get Account POS Transactions
        Me.AcctTransTableAdapter.FillNotVoid(Me.DB_Account.AcctTrans, oGlobal.AcctID)

        ' Get Account Balance
        GetTransBalance()

        ' show the last transaction
        HighlightLastTransaction()
    End Sub

    ''' <summary>
    ''' Saves the current account before closing. FormSaved and FormClose are set first so they are
    ''' already true when the form's close events run.
    ''' </summary>
    Private Sub btnMainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainMenu.Click
        SaveAccount(oGlobal.AcctID)
        FormSaved = True
        FormClose = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Mirror button for returning to the main menu; it saves and closes exactly as the primary
    ''' button does.
    ''' </summary>
    Private Sub btnMainMenu1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainMenu1.Click
        btnMainMenu_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The e-mail button state is recalculated only when the field loses focus, so typing or
    ''' clearing an address does not change the button until focus moves away.
    ''' </summary>
    Private Sub EMail_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles EMail.LostFocus
        If EMail.TextLength = 0 Then
            btnEMail.Enabled = False
        Else
            btnEMail.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Any edit to the address marks the account as changed.
    ''' </summary>
    Private Sub EMail_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EMail.TextChanged
        AcctChanged = True
    End Sub

    ''' <summary>
    ''' Fills the month boxes and the total from the Account row, showing absolute values so a
    ''' disabled month still displays its amount. Every box is enabled, then any month stored as
    ''' negative is disabled and sets iTInactive. Example: CT05 = -200 shows "200.00" in a disabled
    ''' box, and the distribution controls are then blanked and locked.
    ''' </summary>
    Private Sub LoadCustomTuition()
        Dim iTInactive As Boolean = False

        With Me.DB_Account.Account(0)
            CT01.Text = FormatNumber(System.Math.Abs(.CT01), 2)
            CT02.Text = FormatNumber(System.Math.Abs(.CT02), 2)
            CT03.Text = FormatNumber(System.Math.Abs(.CT03), 2)
            CT04.Text = FormatNumber(System.Math.Abs(.CT04), 2)
            CT05.Text = FormatNumber(System.Math.Abs(.CT05), 2)
            CT06.Text = FormatNumber(System.Math.Abs(.CT06), 2)
            CT07.Text = FormatNumber(System.Math.Abs(.CT07), 2)
            CT08.Text = FormatNumber(System.Math.Abs(.CT08), 2)
            CT09.Text = FormatNumber(System.Math.Abs(.CT09), 2)
            CT10.Text = FormatNumber(System.Math.Abs(.CT10), 2)
            CT11.Text = FormatNumber(System.Math.Abs(.CT11), 2)
            CT12.Text = FormatNumber(System.Math.Abs(.CT12), 2)
            CTuition.Text = FormatNumber(System.Math.Abs(.CTuition), 2)
            ' All boxes are re-enabled first so a month disabled by an earlier load becomes
            ' editable again once its stored value is no longer negative.
            CT01.Enabled = True
            CT02.Enabled = True
            CT03.Enabled = True
            CT04.Enabled = True
            CT05.Enabled = True
            CT06.Enabled = True
            CT07.Enabled = True
            CT08.Enabled = True
            CT09.Enabled = True
            CT10.Enabled = True
            CT11.Enabled = True
            CT12.Enabled = True

            If .CT01 < 0 Then
                CT01.Enabled = False
                iTInactive = True
            End If
            If .CT02 < 0 Then
                CT02.Enabled = False
                iTInactive = True
            End If
            If .CT03 < 0 Then
                CT03.Enabled = False
                iTInactive = True
            End If
            If .CT04 < 0 Then
                CT04.Enabled = False
                iTInactive = True
            End If
            If .CT05 < 0 Then
                CT05.Enabled = False
                iTInactive = True
            End If
            If .CT06 < 0 Then
                CT06.Enabled = False
                iTInactive = True
            End If
            If .CT07 < 0 Then
                CT07.Enabled = False
                iTInactive = True
            End If
            If .CT08 < 0 Then
                CT08.Enabled = False
                iTInactive = True
            End If
            If .CT09 < 0 Then
                CT09.Enabled = False
                iTInactive = True
            End If
            If .CT10 < 0 Then
                CT10.Enabled = False
                iTInactive = True
            End If
            If .CT11 < 0 Then
                CT11.Enabled = False
                iTInactive = True
            End If
            If .CT12 < 0 Then
                CT12.Enabled = False
                iTInactive = True
            End If

            ' A single disabled month is enough to clear and lock the annual, discount, start,
            ' payment count and interval inputs and the distribute button.
            If iTInactive = True Then
                AnnualTuition.Text = ""
                NetTuition.Text = ""
                DiscountAmount.Text = ""
                DiscountType.SelectedIndex = -1
                StartingMonth.SelectedIndex = -1
                NoofPayments.SelectedIndex = -1
                PaymentInterval.SelectedIndex = -1
                AnnualTuition.Enabled = False
                NetTuition.Enabled = False
                DiscountAmount.Enabled = False
                DiscountType.Enabled = False
                StartingMonth.Enabled = False
                NoofPayments.Enabled = False
                PaymentInterval.Enabled = False
                btnCTDistribute.Enabled = False
            Else
                ' With no disabled month the distribution inputs are reset to zero amounts and
                ' their first choices, so each load starts from the same defaults.
                AnnualTuition.Text = "0.00"
                NetTuition.Text = "0.00"
                DiscountAmount.Text = "0.00%"
                ' StartingMonth is zero-based, so in July Now.Month 7 selects index 6.
                StartingMonth.SelectedIndex = Now.Month - 1
                NoofPayments.SelectedIndex = 0
                PaymentInterval.SelectedIndex = 0
                DiscountType.SelectedIndex = 0
                AnnualTuition.Enabled = True
                NetTuition.Enabled = True
                DiscountAmount.Enabled = True
                DiscountType.Enabled = True
                StartingMonth.Enabled = True
                NoofPayments.Enabled = True
                PaymentInterval.Enabled = True
                btnCTDistribute.Enabled = True
            End If

        End With
    End Sub

    ''' <summary>
    ''' Recomputes the annual custom total from the row, using absolute values so disabled months
    ''' still count. Example: CT01 = 100, CT02 = -50 and the rest 0 give 150, shown as "150.00" and
    ''' written to the CTuition column.
    ''' </summary>
    Private Sub CTSum()
        Dim iCTuition As Single = 0
        With Me.DB_Account.Account(0)
            iCTuition += System.Math.Abs(.CT01)
            iCTuition += System.Math.Abs(.CT02)
            iCTuition += System.Math.Abs(.CT03)
            iCTuition += System.Math.Abs(.CT04)
            iCTuition += System.Math.Abs(.CT05)
            iCTuition += System.Math.Abs(.CT06)
            iCTuition += System.Math.Abs(.CT07)
            iCTuition += System.Math.Abs(.CT08)
            iCTuition += System.Math.Abs(.CT09)
            iCTuition += System.Math.Abs(.CT10)
            iCTuition += System.Math.Abs(.CT11)
            iCTuition += System.Math.Abs(.CT12)
            CTuition.Text = FormatNumber(iCTuition, 2)
            .CTuition = iCTuition
        End With
    End Sub

    Private Sub CT01_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CT01.GotFocus
        ' Selecting the whole text on entry lets a typed amount replace the current value instead
        ' of being appended to it.
        CT01.SelectAll()
    End Sub

    ''' <summary>
    ''' Accepts only digits, the decimal point and backspace. Setting KeyChar to Char.MinValue makes
    ''' the text box drop any other key, so a minus sign cannot be typed and only the stored
    ''' negative marker can disable a month.
    ''' </summary>
    Private Sub CT01_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CT01.KeyPress
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = System.Char.MinValue
        End If
    End Sub

    ''' <summary>
    ''' Normalises the entry to two decimals, or to "0.00" when it is not numeric, such as an empty
    ''' box. It then stores the value in the row, in CTLast and in the total. FormatNumber may
    ''' insert group separators, for example 1234.5 becomes "1,234.50", which CDec reads back as
    ''' 1234.5.
    ''' </summary>
    Private Sub CT01_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT01.LostFocus
        If IsNumeric(CT01.Text) Then
            CT01.Text = FormatNumber(CDec(CT01.Text), 2)
        Else
            CT01.Text = "0.00"
        End If
        ' CTLast carries this month's amount forward so the next month box can prefill itself when
        ' it is entered at zero.
        CTLast = CDec(CT01.Text)
        Me.DB_Account.Account(0).CT01 = CTLast
        CTSum()
    End Sub

    Private Sub CT02_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CT02.GotFocus
        ' Copies the previous month's amount into an empty (zero) box. Example: enter 250 in CT01
        ' and tab into CT02 at 0.00; CT02 becomes "250.00" and selected, and leaving it unchanged
        ' stores 250. CDec relies on the text always being numeric, which the load and leave
        ' handlers ensure.
        If CDec(CT02.Text) = 0 Then CT02.Text = FormatNumber(CTLast, 2)
        CT02.SelectAll()
    End Sub

    Private Sub CT02_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CT02.KeyPress
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = System.Char.MinValue
        End If
    End Sub

    ''' <summary>
    ''' Same normalise, store and re-total sequence as the first month, so CT02 also becomes the new
    ''' CTLast for CT03.
    ''' </summary>
    Private Sub CT02_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT02.LostFocus
        If IsNumeric(CT02.Text) Then
            CT02.Text = FormatNumber(CDec(CT02.Text), 2)
        Else
            CT02.Text = "0.00"
        End If
        CTLast = CDec(CT02.Text)
        Me.DB_Account.Account(0).CT02 = CTLast
        CTSum()
    End Sub

    Private Sub CT03_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CT03.GotFocus
        ' A nonzero amount already in March is kept, and only a zero value is replaced by the
        ' carried-forward amount.
        If CDec(CT03.Text) = 0 Then CT03.Text = FormatNumber(CTLast, 2)
        CT03.SelectAll()
    End Sub

    Private Sub CT03_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CT03.KeyPress
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = System.Char.MinValue
        End If
    End Sub

    Private Sub CT03_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT03.LostFocus
        If IsNumeric(CT03.Text) Then
            CT03.Text = FormatNumber(CDec(CT03.Text), 2)
        Else
            CT03.Text = "0.00"
        End If
        ' Even an unchanged value is reassigned to CTLast, so the carried amount always comes from
        ' the box left most recently, not from the highest month edited.
        CTLast = CDec(CT03.Text)
        Me.DB_Account.Account(0).CT03 = CTLast
        CTSum()
    End Sub

    Private Sub CT04_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CT04.GotFocus
        If CDec(CT04.Text) = 0 Then CT04.Text = FormatNumber(CTLast, 2)
        CT04.SelectAll()
    End Sub

    Private Sub CT04_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CT04.KeyPress
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = System.Char.MinValue
        End If
    End Sub

    Private Sub CT04_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT04.LostFocus
        If IsNumeric(CT04.Text) Then
            CT04.Text = FormatNumber(CDec(CT04.Text), 2)
        Else
            CT04.Text = "0.00"
        End If
        CTLast = CDec(CT04.Text)
        ' Writing to the row before CTSum is required, because CTSum reads the row columns, not
        ' the text boxes.
        Me.DB_Account.Account(0).CT04 = CTLast
        CTSum()
    End Sub

    Private Sub CT05_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CT05.GotFocus
        If CDec(CT05.Text) = 0 Then CT05.Text = FormatNumber(CTLast, 2)
        CT05.SelectAll()
    End Sub

    Private Sub CT05_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CT05.KeyPress
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = System.Char.MinValue
        End If
    End Sub

    Private Sub CT05_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT05.LostFocus
        If IsNumeric(CT05.Text) Then
            CT05.Text = FormatNumber(CDec(CT05.Text), 2)
        Else
            CT05.Text = "0.00"
        End If
        CTLast = CDec(CT05.Text)
        ' Leaving a box holding a disabled month's displayed absolute value stores it back as
        ' positive. Because the box is disabled by LoadCustomTuition, this happens only for
        ' enabled months.
        Me.DB_Account.Account(0).CT05 = CTLast
        CTSum()
    End Sub

    Private Sub CT06_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CT06.GotFocus
        If CDec(CT06.Text) = 0 Then CT06.Text = FormatNumber(CTLast, 2)
        CT06.SelectAll()
    End Sub

    Private Sub CT06_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CT06.KeyPress
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = System.Char.MinValue
        End If
    End Sub

    Private Sub CT06_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT06.LostFocus
        If IsNumeric(CT06.Text) Then
            CT06.Text = FormatNumber(CDec(CT06.Text), 2)
        Else
            CT06.Text = "0.00"
        End If
        CTLast = CDec(CT06.Text)
        Me.DB_Account.Account(0).CT06 = CTLast
        CTSum()
    End Sub

    Private Sub CT07_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CT07.GotFocus
        ' The prefill follows focus order, not month order, so tabbing backwards can copy a later
        ' month's amount into an earlier one.
        If CDec(CT07.Text) = 0 Then CT07.Text = FormatNumber(CTLast, 2)
        CT07.SelectAll()
    End Sub

    Private Sub CT07_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CT07.KeyPress
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = System.Char.MinValue
        End If
    End Sub

    Private Sub CT07_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT07.LostFocus
        If IsNumeric(CT07.Text) Then
            CT07.Text = FormatNumber(CDec(CT07.Text), 2)
        Else
            CT07.Text = "0.00"
        End If
        CTLast = CDec(CT07.Text)
        Me.DB_Account.Account(0).CT07 = CTLast
        CTSum()
    End Sub

    Private Sub CT08_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CT08.GotFocus
        If CDec(CT08.Text) = 0 Then CT08.Text = FormatNumber(CTLast, 2)
        CT08.SelectAll()
    End Sub

    Private Sub CT08_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CT08.KeyPress
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = System.Char.MinValue
        End If
    End Sub

    Private Sub CT08_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT08.LostFocus
        If IsNumeric(CT08.Text) Then
            CT08.Text = FormatNumber(CDec(CT08.Text), 2)
        Else
            CT08.Text = "0.00"
        End If
        ' August's amount becomes the value offered to whichever zero-valued month box is focused
        ' next.
        CTLast = CDec(CT08.Text)
        Me.DB_Account.Account(0).CT08 = CTLast
        CTSum()
    End Sub

    Private Sub CT09_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CT09.GotFocus
        If CDec(CT09.Text) = 0 Then CT09.Text = FormatNumber(CTLast, 2)
        CT09.SelectAll()
    End Sub

    Private Sub CT09_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CT09.KeyPress
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = System.Char.MinValue
        End If
    End Sub

    Private Sub CT09_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT09.LostFocus
        If IsNumeric(CT09.Text) Then
            CT09.Text = FormatNumber(CDec(CT09.Text), 2)
        Else
            CT09.Text = "0.00"
        End If
        ' The running total updates on every leave, so CTuition always matches the row after any
        ' month box loses focus.
        CTLast = CDec(CT09.Text)
        Me.DB_Account.Account(0).CT09 = CTLast
        CTSum()
    End Sub

    Private Sub CT10_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CT10.GotFocus
        ' October prefills from CTLast like the other months after January, and only when its
        ' current value is exactly zero.
        If CDec(CT10.Text) = 0 Then CT10.Text = FormatNumber(CTLast, 2)
        CT10.SelectAll()
    End Sub

    ''' <summary>
    ''' Same keystroke filter as the other month boxes, which keeps October's text parseable by the
    ''' CDec call in its GotFocus handler.
    ''' </summary>
    Private Sub CT10_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CT10.KeyPress
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = System.Char.MinValue
        End If
    End Sub

End Class
