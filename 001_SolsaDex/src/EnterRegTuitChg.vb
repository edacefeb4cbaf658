''' <summary>
''' Builds and posts one registration or tuition charge for a single account. The caller sets
''' ChgType, AcctID, AcctBillCycleNo, AcctMTuition and OLReg before showing the form. Load then
''' picks the charge code, fills in a description and works out a default amount, which the user may
''' edit before pressing Enter. Enter posts the charge through _transManager. For tuition on an
''' account with per-month custom amounts (TuitionSel 5), Enter also marks that month in the Account
''' form by storing its amount as a negative number. Changing the date rebuilds the tuition
''' description and, for custom tuition, the amount.
''' </summary>
Public Class EnterRegTuitChg
    ''' <summary>
    ''' Load treats any value other than "R" as tuition, but Enter and the date handler only act on
    ''' an exact "T".
    ''' </summary>
    Public ChgType As String = ""                                   '' "R"egistration" or "T"uition
    Public AcctBillCycleNo As Integer = 0
    Public AcctMTuition As Single = 0
    Public AcctID As Integer = 0
    Public OLReg As Boolean = False

    ''' <summary>
    ''' Charge kind passed to addCharge; Load sets it to "R" or "T".
    ''' </summary>
    Private Kind As String = ""
    ''' <summary>
    ''' Tax value read from the selected charge code and passed unchanged to addCharge.
    ''' </summary>
    Private STax As Integer = 0
    Private Amt As Single = 0
    ''' <summary>
    ''' Multiply, DiscType and DiscAmt are passed to getAcctBillingData in Load and then scale and
    ''' discount tuition. DiscType True means DiscAmt is a flat amount that is subtracted; False
    ''' means DiscAmt is a fraction taken off.
    ''' </summary>
    Private Multiply As Single
    Private DiscType As Boolean
    Private DiscAmt As Single


    ''' <summary>
    ''' Activated can fire every time the form regains focus, so focus and selection are reset each
    ''' time.
    ''' </summary>
    Private Sub EnterRegTuitChg_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If ChgType = "R" Then
            TAmt.Focus()
        Else
            TDesc.Focus()
            ' Focus() first triggers TDesc_GotFocus, which selects all the text; this call then
            ' narrows the selection to the leading month name, e.g. the first 5 characters of
            ' "March Tuition", so typing replaces only the month.
            TDesc.Select(0, MonthName(TDate.Value.Month).Length)
        End If
    End Sub

    Private Sub EnterRegTuitChg_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ChgCodeMgr As New ChgCodeManager
        Dim ChgCodeId As New ChgCode
        Dim ctl

        ' Per Mantis 0004481           '' change font size of controls depending on size of screen
        If oGlobal.FontScale < 1 Then
            ' Only the form's direct child controls are rescaled; ctl is late-bound, so each
            ' control must expose a font property.
            For Each ctl In Me.Controls
                ctl.font = New Font(CStr(ctl.font.name), ctl.font.size * oGlobal.FontScale)
            Next
        End If
        If oGlobal.ScreenSize <> 1 Then
            ' The size is adjusted before CenterToParent so that centering uses the final
            ' dimensions.
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If

        CenterToParent()
        Me.BackColor = oGlobal.ColorDialog

        ' The date defaults to today; for tuition its month drives the description and custom
        ' amount.
        TDate.Value = Now.Date

        If ChgType = "R" Then           '' Registration Charge
            Me.Text = "Enter Registration Charge"
            ' Charge code 0 is used for registration and charge code 1 for tuition.
            ChgCodeMgr.getChgCodeFromId(0, ChgCodeId)
            Kind = "R"
            STax = ChgCodeId.Tax
            GLNo.Text = ChgCodeId.GLNo

            Dim AcctMgr As New _accountManager
            ' The registration fee is cumulative per student: 3 active students gives
            ' RegStu01+RegStu02+RegStu03. Students beyond the sixth add nothing, and 0 students
            ' leaves Amt at 0.
            Dim StuNum As Integer = AcctMgr.getAcctActiveStudents(AcctID)

            If StuNum >= 1 Then
                Amt = oGlobal.School.RegStu01
            End If
            If StuNum >= 2 Then
                Amt = Amt + oGlobal.School.RegStu02
            End If
            If StuNum >= 3 Then
                Amt = Amt + oGlobal.School.RegStu03
            End If
            If StuNum >= 4 Then
                Amt = Amt + oGlobal.School.RegStu04
            End If
            If StuNum >= 5 Then
                Amt = Amt + oGlobal.School.RegStu05
            End If
            If StuNum >= 6 Then
                Amt = Amt + oGlobal.School.RegStu06
            End If

            ' Chooses singular or plural wording, e.g. "Registration -3 Students".
            If StuNum = 1 Then
                TDesc.Text = "Registration -1 Student"
            Else
                TDesc.Text = "Registration -" & StuNum.ToString & " Students"
            End If
            ' Setting the text raises TAmt_TextChanged, so Enter starts enabled only when this
            ' amount is positive.
            TAmt.Text = Format(Amt, "Standard")

        Else                            ''''''''''''''''''''''''''''''''''''''''''''''''''' Tuition Charge

            Dim AcctMgr As New _accountManager

            Me.Text = "Enter Tuition Charge"
            ChgCodeMgr.getChgCodeFromId(1, ChgCodeId)
            Kind = "T"
            STax = ChgCodeId.Tax
            GLNo.Text = ChgCodeId.GLNo

            ' The returned text is the billing cycle name, which only tuition charges display.
            BillCycleName.Text = AcctMgr.getAcctBillingData(oGlobal.SchID, AcctBillCycleNo, Multiply, DiscType, DiscAmt)
            BillCycleName.Visible = True

            TDesc.Text = MonthName(TDate.Value.Month) & " Tuition"

            ' With OLReg the passed monthly tuition is used as is. Otherwise TuitionSel 5 selects
            ' the account's per-month custom amount for the chosen date.
            If OLReg Then
                Amt = AcctMTuition
            Else
                If Account.DB_Account.Account(0).TuitionSel = 5 Then
                    Amt = getCustomTuition()
                Else
                    Amt = AcctMTuition
                End If
            End If

            ' Example: Amt 100 and Multiply 2 give 190 when DiscType is True and DiscAmt is 10.
            ' They give 180 when DiscType is False and DiscAmt is 0.1.
            If DiscType Then
                Amt = (Amt * Multiply) - DiscAmt

            Else
                Amt = (Amt * Multiply) * (1 - DiscAmt)
            End If

            TAmt.Text = FormatNumber(Amt, 2)
        End If

    End Sub

    ''' <summary>
    ''' Returns the CTnn field that matches the selected month. A negative value is the marker that
    ''' btnEnter_Click writes for an already-charged month, so that month returns 0.
    ''' </summary>
    Private Function getCustomTuition() As Single           ''' return custom tuition amount for month

        Dim RetAmount As Single
        With Account.DB_Account.Account(0)
            Select Case TDate.Value.Month
                Case 1
                    RetAmount = .CT01
                Case 2
                    RetAmount = .CT02
                Case 3
                    RetAmount = .CT03
                Case 4
                    RetAmount = .CT04
                Case 5
                    RetAmount = .CT05
                Case 6
                    RetAmount = .CT06
                Case 7
                    RetAmount = .CT07
                Case 8
                    RetAmount = .CT08
                Case 9
                    RetAmount = .CT09
                Case 10
                    RetAmount = .CT10
                Case 11
                    RetAmount = .CT11
                ' Case Else covers December, since Month is always 1 to 12.
                Case Else
                    RetAmount = .CT12
            End Select
        End With
        If RetAmount < 0 Then
            RetAmount = 0
        End If
        Return RetAmount
    End Function

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnEnter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEnter.Click
        Dim TransMgr As New _transManager

        ' CDec on TAmt.Text relies on Enter being enabled only while the text is a positive
        ' number. The school's two sales tax rates are passed with every charge.
        TransMgr.addCharge(oGlobal.SchID, AcctID, TDate.Value, TDesc.Text, GLNo.Text, CDec(TAmt.Text), Kind, STax, False, 0, oGlobal.School.ST1Rate, oGlobal.School.ST2Rate, 0)

        ' Only tuition charges for accounts that are not newly enrolled, and that use custom
        ' monthly amounts, update the Account form's month fields.
        If ChgType = "T" Then
            If OLReg = False Then ' If new account is enrolled, we do not need to update the account balances that are displayed.
                If Account.DB_Account.Account(0).TuitionSel = 5 Then
                    With Account.DB_Account.Account(0)
                        Select Case TDate.Value.Month
                            Case 1          '' January
                                ' A negative value means the month was already charged, so the new
                                ' amount is added to the running negative total. Otherwise the
                                ' stored amount is replaced by the negated charge. Example: 150
                                ' charged gives -150, and a further 50 gives -200. Each month
                                ' below follows the same pattern.
                                If .CT01 < 0 Then
                                    .CT01 = .CT01 - CDec(TAmt.Text)
                                Else
                                    .CT01 = -(CDec(TAmt.Text))
                                End If
                                ' The field shows the total charged as a positive number and is
                                ' disabled so it cannot be edited again.
                                Account.CT01.Text = FormatNumber(Math.Abs(.CT01))
                                Account.CT01.Enabled = False
                            Case 2          '' February
                                If .CT02 < 0 Then
                                    .CT02 = .CT02 - CDec(TAmt.Text)
                                Else
                                    .CT02 = -(CDec(TAmt.Text))
                                End If
                                Account.CT02.Text = FormatNumber(Math.Abs(.CT02))
                                Account.CT02.Enabled = False
                            Case 3          '' March
                                If .CT03 < 0 Then
                                    .CT03 = .CT03 - CDec(TAmt.Text)
                                Else
                                    .CT03 = -(CDec(TAmt.Text))
                                End If
                                Account.CT03.Text = FormatNumber(Math.Abs(.CT03))
                                Account.CT03.Enabled = False
                            Case 4          '' April
                                If .CT04 < 0 Then
                                    .CT04 = .CT04 - CDec(TAmt.Text)
                                Else
                                    .CT04 = -(CDec(TAmt.Text))
                                End If
                                Account.CT04.Text = FormatNumber(Math.Abs(.CT04))
                                Account.CT04.Enabled = False
                            Case 5          '' May
                                If .CT05 < 0 Then
                                    .CT05 = .CT05 - CDec(TAmt.Text)
                                Else
                                    .CT05 = -(CDec(TAmt.Text))
                                End If
                                Account.CT05.Text = FormatNumber(Math.Abs(.CT05))
                                Account.CT05.Enabled = False
                            Case 6          '' June
                                If .CT06 < 0 Then
                                    .CT06 = .CT06 - CDec(TAmt.Text)
                                Else
                                    .CT06 = -(CDec(TAmt.Text))
                                End If
                                Account.CT06.Text = FormatNumber(Math.Abs(.CT06))
                                Account.CT06.Enabled = False
                            Case 7          '' July
                                If .CT07 < 0 Then
                                    .CT07 = .CT07 - CDec(TAmt.Text)
                                Else
                                    .CT07 = -(CDec(TAmt.Text))
                                End If
                                Account.CT07.Text = FormatNumber(Math.Abs(.CT07))
                                Account.CT07.Enabled = False
                            Case 8          '' August
                                If .CT08 < 0 Then
                                    .CT08 = .CT08 - CDec(TAmt.Text)
                                Else
                                    .CT08 = -(CDec(TAmt.Text))
                                End If
                                Account.CT08.Text = FormatNumber(Math.Abs(.CT08))
                                Account.CT08.Enabled = False
                            Case 9          '' September
                                If .CT09 < 0 Then
                                    .CT09 = .CT09 - CDec(TAmt.Text)
                                Else
                                    .CT09 = -(CDec(TAmt.Text))
                                End If
                                Account.CT09.Text = FormatNumber(Math.Abs(.CT09))
                                Account.CT09.Enabled = False
                            Case 10         '' October
                                If .CT10 < 0 Then
                                    .CT10 = .CT10 - CDec(TAmt.Text)
                                Else
                                    .CT10 = -(CDec(TAmt.Text))
                                End If
                                Account.CT10.Text = FormatNumber(Math.Abs(.CT10))
                                Account.CT10.Enabled = False
                            Case 11         '' November
                                If .CT11 < 0 Then
                                    .CT11 = .CT11 - CDec(TAmt.Text)
                                Else
                                    .CT11 = -(CDec(TAmt.Text))
                                End If
                                Account.CT11.Text = FormatNumber(Math.Abs(.CT11))
                                Account.CT11.Enabled = False
                            Case 12         '' December
                                If .CT12 < 0 Then
                                    .CT12 = .CT12 - CDec(TAmt.Text)
                                Else
                                    .CT12 = -(CDec(TAmt.Text))
                                End If
                                Account.CT12.Text = FormatNumber(Math.Abs(.CT12))
                                Account.CT12.Enabled = False
                        End Select
                    End With
                End If
            End If
        End If
        ' The form closes after posting whether or not any month field was updated.
        Me.Close()
    End Sub

    Private Sub TDesc_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDesc.GotFocus
        TDesc.SelectAll()
    End Sub

    Private Sub TAmt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TAmt.GotFocus
        TAmt.SelectAll()
    End Sub

    Private Sub TAmt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TAmt.KeyPress
        ' Only digits, "." and Backspace are accepted; any other key is replaced with ChrW(0) and
        ' discarded.
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = ChrW(0)
        End If

    End Sub

    ''' <summary>
    ''' Leaving the box rewrites the amount with two decimals; non-numeric text becomes "0.00",
    ''' which keeps Enter disabled.
    ''' </summary>
    Private Sub TAmt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TAmt.LostFocus
        If IsNumeric(TAmt.Text) Then
            TAmt.Text = Format(CDec(TAmt.Text), "Standard")
        Else
            TAmt.Text = "0.00"
        End If
    End Sub


    Private Sub TAmt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TAmt.TextChanged
        ' Enter is enabled only when the text is non-empty, numeric and greater than zero.
        If Not (TAmt.TextLength = 0 Or Not IsNumeric(TAmt.Text)) Then
            If CDec(TAmt.Text) > 0 Then
                btnEnter.Enabled = True
            Else
                btnEnter.Enabled = False
            End If
        Else
            btnEnter.Enabled = False
        End If
    End Sub

    Private Sub TDate_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDate.CloseUp
        ' Once a date is picked from the dropdown, focus moves on to the amount.
        TAmt.Focus()
    End Sub

    '''' assume that TDate.Value is a month start date so change TDesc text
    Private Sub TDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDate.ValueChanged
        ' Only tuition reacts to date changes; registration keeps its description and amount.
        If ChgType = "T" Then
            TDesc.Text = MonthName(TDate.Value.Month) & " Tuition"
            If OLReg = False Then ' If new account is enrolled, we do not need to update the account balances that are displayed.
                If Account.DB_Account.Account(0).TuitionSel = 5 Then
                    ' The amount is recomputed with the same multiply and discount rule used in
                    ' Load, so an already-charged month yields 0 and disables Enter. For other
                    ' tuition types the current amount is kept.
                    Amt = getCustomTuition()
                    If DiscType Then
                        Amt = (Amt * Multiply) - DiscAmt

                    Else
                        Amt = (Amt * Multiply) * (1 - DiscAmt)
                    End If

                    TAmt.Text = FormatNumber(Amt, 2)

                End If
            End If
        End If
    End Sub
End Class
