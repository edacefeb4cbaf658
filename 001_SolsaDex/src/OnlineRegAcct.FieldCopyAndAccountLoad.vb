' Handles the account side of an online registration: choosing an existing account, loading its
' fields and students, and copying registration values onto it. btnAcctSelect_Click fills
' DB_Account.Account for the chosen account and calls LoadAccount. LoadAccount fills the A fields
' from the grid's active row, may try to authorize and store the registration's card through
' GetCCardConsent, and builds six student slots in AStuName and AStuID. The student links and
' register buttons then pass a slot's ID or number on to CopyStudent2 or CopyStudent. The copy
' buttons move R field groups into A fields through cmdCopy and enable btnAcctUpdate so the change
' can be saved.
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports EasyPayDevices


Partial Public Class OnlineRegAcct
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' StuNo is zero-based here, so the fifth button stores 4. The Student tab opens only when
    ''' CopyStudent returns True, so a failed copy leaves the user on the current tab.
    ''' </summary>
    Private Sub btnReg5_Click(sender As Object, e As EventArgs) Handles btnReg5.Click
        StuNo.Text = 4
        If CopyStudent(4) Then RegistrationTab.SelectTab("Student")
    End Sub

    Private Sub btnReg6_Click(sender As Object, e As EventArgs) Handles btnReg6.Click
        StuNo.Text = 5
        If CopyStudent(5) Then RegistrationTab.SelectTab("Student")
    End Sub

    ''' <summary>
    ''' Each link takes its ID from the slot LoadAccount filled at the same position. The "Add
    ''' Student to Account" slot and blank slots carry ID 0, and that 0 is what reaches CopyStudent2
    ''' through StuID. The selection frame is hidden after the copy.
    ''' </summary>
    Private Sub StudentLink1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles StudentLink1.LinkClicked
        StuID.Text = AStuID(0)
        CopyStudent2(StuNo.Text)
        SelectStudentFrame.Visible = False
    End Sub

    Private Sub StudentLink2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles StudentLink2.LinkClicked
        StuID.Text = AStuID(1)
        CopyStudent2(StuNo.Text)
        SelectStudentFrame.Visible = False
    End Sub

    Private Sub StudentLink3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles StudentLink3.LinkClicked
        StuID.Text = AStuID(2)
        CopyStudent2(StuNo.Text)
        SelectStudentFrame.Visible = False
    End Sub

    Private Sub StudentLink4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles StudentLink4.LinkClicked
        StuID.Text = AStuID(3)
        CopyStudent2(StuNo.Text)
        SelectStudentFrame.Visible = False
    End Sub

    Private Sub StudentLink5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles StudentLink5.LinkClicked
        StuID.Text = AStuID(4)
        CopyStudent2(StuNo.Text)
        SelectStudentFrame.Visible = False
    End Sub

    Private Sub StudentLink6_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles StudentLink6.LinkClicked
        StuID.Text = AStuID(5)
        CopyStudent2(StuNo.Text)
        SelectStudentFrame.Visible = False
    End Sub

    Private Sub btnReturntoAccount_Click(sender As Object, e As EventArgs) Handles btnReturntoAccount.Click
        RegistrationTab.SelectTab("Account")
    End Sub

    ''' <summary>
    ''' Colours the active row in band 0 with the system caption colours, so it reads like a
    ''' selected title bar.
    ''' </summary>
    Private Sub ClassGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ClassGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

    ''' <summary>
    ''' Only data rows get the combined text, since group-by and other non-data rows have no age
    ''' cells. For example, ClLAge 5 and ClUAge 8 give "5 - 8".
    ''' </summary>
    Private Sub ClassGrid_InitializeRow(sender As Object, e As InitializeRowEventArgs) Handles ClassGrid.InitializeRow
        If e.Row.IsDataRow Then
            e.Row.Cells("Age").Value = e.Row.Cells("ClLAge").Value & " - " & e.Row.Cells("ClUAge").Value
        End If
    End Sub

    ''' <summary>
    ''' Index picks which group of registration (R) fields overwrites the matching account (A)
    ''' fields. Following LoadAccount's column mapping, -1 is the first and last name and 0 is the
    ''' address. Group 1 is city, state and zip; 2 is phone; 3 is email; 4 to 7 are the P1 and P2
    ''' name, phone and cell. Groups 8 to 11 are the E1 to E4 names and phones. Any other Index does
    ''' nothing.
    ''' </summary>
    Private Sub cmdCopy(ByVal Index As Integer)
        Select Case Index
            Case -1
                ' The upper-case option applies only to name and address text. Phone and email
                ' values are always copied as typed.
                If chkUpperCase.Checked Then
                    AField0.Text = RField0.Text.ToUpper
                    AField1.Text = RField1.Text.ToUpper
                Else
                    AField0.Text = RField0.Text
                    AField1.Text = RField1.Text
                End If
            Case 0
                If chkUpperCase.Checked Then
                    AField2.Text = RField2.Text.ToUpper
                Else
                    AField2.Text = RField2.Text
                End If
            Case 1
                If chkUpperCase.Checked Then
                    AField3.Text = RField3.Text.ToUpper
                    AField4.Text = RField4.Text.ToUpper
                    AField5.Text = RField5.Text.ToUpper
                Else
                    AField3.Text = RField3.Text
                    AField4.Text = RField4.Text
                    AField5.Text = RField5.Text
                End If
            Case 2
                ' A phone is copied only if something remains after stripping spaces, dashes and
                ' parentheses. For example, "( ) -" strips to length 0, so the account's existing
                ' phone is kept rather than overwritten by an empty mask.
                If RField6.Text.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "").Length > 0 Then
                    AField6.Text = RField6.Text
                End If
            Case 3
                ' Email has no emptiness check, so a blank registration email clears the account
                ' email.
                AField7.Text = RField7.Text
            Case 4
                If chkUpperCase.Checked Then
                    AField8.Text = RField8.Text.ToUpper
                Else
                    AField8.Text = RField8.Text
                End If
            Case 5
                If RField9.Text.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "").Length > 0 Then
                    AField9.Text = RField9.Text
                End If
                If RField10.Text.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "").Length > 0 Then
                    AField10.Text = RField10.Text
                End If
            Case 6
                If chkUpperCase.Checked Then
                    AField11.Text = RField11.Text.ToUpper
                Else
                    AField11.Text = RField11.Text
                End If
            Case 7
                If RField12.Text.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "").Length > 0 Then
                    AField12.Text = RField12.Text
                End If
                If RField13.Text.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "").Length > 0 Then
                    AField13.Text = RField13.Text
                End If
            Case 8
                If chkUpperCase.Checked Then
                    AField14.Text = RField14.Text.ToUpper
                Else
                    AField14.Text = RField14.Text
                End If
                If RField15.Text.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "").Length > 0 Then
                    AField15.Text = RField15.Text
                End If
            Case 9
                If chkUpperCase.Checked Then
                    AField16.Text = RField16.Text.ToUpper
                Else
                    AField16.Text = RField16.Text
                End If
                If RField17.Text.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "").Length > 0 Then
                    AField17.Text = RField17.Text
                End If
            Case 10
                If chkUpperCase.Checked Then
                    AField18.Text = RField18.Text.ToUpper
                Else
                    AField18.Text = RField18.Text
                End If
                If RField19.Text.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "").Length > 0 Then
                    AField19.Text = RField19.Text
                End If
            Case 11
                If chkUpperCase.Checked Then
                    AField20.Text = RField20.Text.ToUpper
                Else
                    AField20.Text = RField20.Text
                End If
                If RField21.Text.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "").Length > 0 Then
                    AField21.Text = RField21.Text
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Runs every group from -1 to 11, which is all 13 groups cmdCopy knows. The update button is
    ''' then enabled because the on-screen account now differs from what was loaded.
    ''' </summary>
    Private Sub btnCopyAll_Click(sender As Object, e As EventArgs) Handles btnCopyAll.Click
        Dim Index As Integer
        For Index = -1 To 11
            cmdCopy(Index)
        Next
        btnAcctUpdate.Enabled = True
    End Sub

    ''' <summary>
    ''' Each single-copy button runs one group and, like Copy All, enables btnAcctUpdate even when
    ''' the copied value equals the old one.
    ''' </summary>
    Private Sub btnCopy00_Click(sender As Object, e As EventArgs) Handles btnCopy00.Click
        Dim Index As Integer = -1
        cmdCopy(Index)
        btnAcctUpdate.Enabled = True
    End Sub

    Private Sub btnCopy0_Click(sender As Object, e As EventArgs) Handles btnCopy0.Click
        Dim Index As Integer = 0
        cmdCopy(Index)
        btnAcctUpdate.Enabled = True
    End Sub

    Private Sub btnCopy1_Click(sender As Object, e As EventArgs) Handles btnCopy1.Click
        Dim Index As Integer = 1
        cmdCopy(Index)
        btnAcctUpdate.Enabled = True
    End Sub

    Private Sub btnCopy2_Click(sender As Object, e As EventArgs) Handles btnCopy2.Click
        Dim Index As Integer = 2
        cmdCopy(Index)
        btnAcctUpdate.Enabled = True
    End Sub

    Private Sub btnCopy3_Click(sender As Object, e As EventArgs) Handles btnCopy3.Click
        Dim Index As Integer = 3
        cmdCopy(Index)
        btnAcctUpdate.Enabled = True
    End Sub

    Private Sub btnCopy4_Click(sender As Object, e As EventArgs) Handles btnCopy4.Click
        Dim Index As Integer = 4
        cmdCopy(Index)
        btnAcctUpdate.Enabled = True
    End Sub

    Private Sub btnCopy5_Click(sender As Object, e As EventArgs) Handles btnCopy5.Click
        Dim Index As Integer = 5
        cmdCopy(Index)
        btnAcctUpdate.Enabled = True
    End Sub

    Private Sub btnCopy6_Click(sender As Object, e As EventArgs) Handles btnCopy6.Click
        Dim Index As Integer = 6
        cmdCopy(Index)
        btnAcctUpdate.Enabled = True
    End Sub

    Private Sub btnCopy7_Click(sender As Object, e As EventArgs) Handles btnCopy7.Click
        Dim Index As Integer = 7
        cmdCopy(Index)
        btnAcctUpdate.Enabled = True
    End Sub

    Private Sub btnCopy8_Click(sender As Object, e As EventArgs) Handles btnCopy8.Click
        Dim Index As Integer = 8
        cmdCopy(Index)
        btnAcctUpdate.Enabled = True
    End Sub

    Private Sub btnCopy9_Click(sender As Object, e As EventArgs) Handles btnCopy9.Click
        Dim Index As Integer = 9
        cmdCopy(Index)
        btnAcctUpdate.Enabled = True
    End Sub

    Private Sub btnCopy10_Click(sender As Object, e As EventArgs) Handles btnCopy10.Click
        Dim Index As Integer = 10
        cmdCopy(Index)
        btnAcctUpdate.Enabled = True
    End Sub

    Private Sub btnCopy11_Click(sender As Object, e As EventArgs) Handles btnCopy11.Click
        Dim Index As Integer = 11
        cmdCopy(Index)
        btnAcctUpdate.Enabled = True
    End Sub

    ''' <summary>
    ''' Shows the notes of the first row in DB_Account.Account, which is the account
    ''' btnAcctSelect_Click loaded. The dialog is disposed as soon as it closes, and this handler
    ''' reads nothing back from it.
    ''' </summary>
    Private Sub btnAcctNote_Click(sender As Object, e As EventArgs) Handles btnAcctNote.Click

        AccountNote.AcctNote.Text = DB_Account.Account(0).Notes
        AccountNote.ShowDialog()
        AccountNote.Dispose()
    End Sub

    ''' <summary>
    ''' Field values come from AccountList.ActiveRow, not from AcctID, so a caller must make the
    ''' intended account's row active first. AcctID is used only to fetch the student names. NewAcct
    ''' True skips the card step.
    ''' </summary>
    Private Sub LoadAccount(AcctID As Integer, NewAcct As Boolean)
        Dim AcctMgr As New _accountManager
        Dim Index As Integer
        Dim StuMgr As _studentManager

        AField0.Text = AccountList.ActiveRow.Cells("FName").Value
        AField1.Text = AccountList.ActiveRow.Cells("LName").Value
        AField2.Text = AccountList.ActiveRow.Cells("Address").Value
        AField3.Text = AccountList.ActiveRow.Cells("City").Value
        AField4.Text = AccountList.ActiveRow.Cells("State").Value
        AField5.Text = AccountList.ActiveRow.Cells("ZipCode").Value
        AField6.Text = AccountList.ActiveRow.Cells("Phone").Value
        AField7.Text = AccountList.ActiveRow.Cells("EMail").Value
        AField8.Text = AccountList.ActiveRow.Cells("P1Name").Value
        AField9.Text = AccountList.ActiveRow.Cells("P1Phone").Value
        AField10.Text = AccountList.ActiveRow.Cells("P1Cell").Value
        AField11.Text = AccountList.ActiveRow.Cells("P2Name").Value
        AField12.Text = AccountList.ActiveRow.Cells("P2Phone").Value
        AField13.Text = AccountList.ActiveRow.Cells("P2Cell").Value
        AField14.Text = AccountList.ActiveRow.Cells("E1Name").Value
        AField15.Text = AccountList.ActiveRow.Cells("E1Phone").Value
        AField16.Text = AccountList.ActiveRow.Cells("E2Name").Value
        AField17.Text = AccountList.ActiveRow.Cells("E2Phone").Value
        AField18.Text = AccountList.ActiveRow.Cells("E3Name").Value
        AField19.Text = AccountList.ActiveRow.Cells("E3Phone").Value
        AField20.Text = AccountList.ActiveRow.Cells("E4Name").Value
        AField21.Text = AccountList.ActiveRow.Cells("E4Phone").Value

        ' Demo mode only shows a message and never contacts the card service. Otherwise, for an
        ' existing account with a card number in the registration, GetCCardConsent runs. The
        ' length check comes first because GetCCardConsent's Select Case reads the first
        ' character.
        If oGlobal.demo_OLReg Then
            MsgBox("Customer's credit card would be stored" & Chr(13) & "in Power Pay's PCI Compliant secure server.", vbInformation, "Credit Card Saved")
        ElseIf NewAcct = False Then
            If OnlineRegistration.CCardNo.Length > 0 AndAlso oGlobal.isEVO Then
                If Not GetCCardConsent() Then
                    ' On failure only the last four digits and the expiry date are shown.
                    MsgBox("Customer's credit card could not be saved." & Chr(13) & "Card: ****" & Strings.Right(OnlineRegistration.CCardNo, 4) & " Exp. Date: " & OnlineRegistration.CCExpDate,
                           vbInformation, "Unable to save credit card")
                End If
            End If
        End If

        ' The return value is the student count. The names and IDs themselves are read back from
        ' the manager's m_Stu arrays in the loop below.
        ANoStudents = AcctMgr.getAcctStuNames(AcctID)

        With AcctMgr
            For Index = 0 To (ANoStudents - 1)
                ' A student whose last name matches the account's last name is shown by first name
                ' only. For example, account "Smith" with student "Ann Smith" shows "Ann", but
                ' "Ann Jones" shows "Ann Jones".
                If AccountList.ActiveRow.Cells("LName").Value = .m_StuLName(Index) Then
                    AStuName(Index) = .m_StuFName(Index)
                Else
                    AStuName(Index) = .m_StuFName(Index) + " " + .m_StuLName(Index)
                End If
                AStuID(Index) = .m_StuID(Index)
            Next
            ' After the loop, Index equals ANoStudents, and it is also 0 when there are no
            ' students. That next free slot becomes the "Add Student to Account" entry with ID 0.
            ' With 6 students, Index is 6, so no add entry is made.
            If Index <= 5 Then
                AStuName(Index) = "Add Student to Account"
                AStuID(Index) = 0
                Index = Index + 1
            End If
            ' Blanks whatever slots remain up to 5. For example, 3 students fill slots 0 to 2,
            ' slot 3 becomes the add entry, and slots 4 and 5 are cleared.
            For Index = Index To 5
                AStuName(Index) = ""
                AStuID(Index) = 0
            Next
        End With


        StudentLink1.Text = AStuName(0)
        StudentLink2.Text = AStuName(1)
        StudentLink3.Text = AStuName(2)
        StudentLink4.Text = AStuName(3)
        StudentLink5.Text = AStuName(4)
        StudentLink6.Text = AStuName(5)

        ' These checks read the StuName text boxes, not AStuName. They only ever enable, so a slot
        ' enabled earlier stays enabled even when its name is now blank.
        If Not String.IsNullOrWhiteSpace(StuName1.Text) Then
            StuName1.Enabled = True
            btnView1.Enabled = True
            btnReg1.Enabled = True
        End If
        If Not String.IsNullOrWhiteSpace(StuName2.Text) Then
            StuName2.Enabled = True
            btnView2.Enabled = True
            btnReg2.Enabled = True
        End If
        If Not String.IsNullOrWhiteSpace(StuName3.Text) Then
            StuName3.Enabled = True
            btnView3.Enabled = True
            btnReg3.Enabled = True
        End If
        If Not String.IsNullOrWhiteSpace(StuName4.Text) Then
            StuName4.Enabled = True
            btnView4.Enabled = True
            btnReg4.Enabled = True
        End If
        If Not String.IsNullOrWhiteSpace(StuName5.Text) Then
            StuName5.Enabled = True
            btnView5.Enabled = True
            btnReg5.Enabled = True
        End If
        If Not String.IsNullOrWhiteSpace(StuName6.Text) Then
            StuName6.Enabled = True
            btnView6.Enabled = True
            btnReg6.Enabled = True
        End If

        ' BillingFreq is stored 1-based while the combo index is 0-based, hence the minus 1. A
        ' PTerm of 0 means the registration chose no term, so the account's own frequency is
        ' shown.
        TuitionCalc.SelectedIndex = AccountList.ActiveRow.Cells("TuitionSel").Value
        If OnlineRegistration.PTerm = 0 Then
            AcctBilling.SelectedIndex = AccountList.ActiveRow.Cells("BillingFreq").Value - 1
        Else
            AcctBilling.SelectedIndex = OnlineRegistration.PTerm - 1
            ' When the registration's term differs from the account's, the update button is
            ' enabled so the new term can be saved. For example, PTerm 2 with BillingFreq 1
            ' selects index 1 and enables update.
            If OnlineRegistration.PTerm = AccountList.ActiveRow.Cells("BillingFreq").Value Then
                btnAcctUpdate.Enabled = False
            Else
                btnAcctUpdate.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Tries to authorize the registration's card with the card service and, on success, writes the
    ''' card details onto DB_Account.Account(0) and saves them. It returns False when the first
    ''' digit is unmapped, the length is not 15 or 16, isEVO is off, or authorization fails. The
    ''' caller makes sure CCardNo is not empty before calling.
    ''' </summary>
    Private Function GetCCardConsent() As Boolean
        Dim KardMgr As _transManager
        Dim RestDate As Date, CCType As Integer
        Dim DateMsg As String = "Card Added: "
        Dim AccountMgr As New _accountManager
        Dim strToken As String = ""
        Dim strTrail As String = ""
        Dim MissingData As String = ""
        Dim StuNames As String = ""
        Dim Answer As Integer
        Dim CCardSaved As Boolean = False

        ' The first digit picks a numeric card type and a one-letter PmtKind in oGlobal. Any other
        ' digit gives type 0 and an empty PmtKind, which stops the authorization below. For
        ' example, "4111..." gives CCType 4 and "V".
        Select Case Strings.Left(OnlineRegistration.CCardNo, 1)
            Case 3
                CCType = 1
                oGlobal.PmtKind = "A"
            Case 4
                CCType = 4
                oGlobal.PmtKind = "V"
            Case 5
                CCType = 3
                oGlobal.PmtKind = "M"
            Case 6
                CCType = 2
                oGlobal.PmtKind = "D"
            Case Else
                CCType = 0
                oGlobal.PmtKind = ""
        End Select
        KardMgr = New _transManager

        ' Both the mapped type and a 15 or 16 digit length are required before anything is sent.
        If CCType > 0 And (OnlineRegistration.CCardNo.Length = 15 Or OnlineRegistration.CCardNo.Length = 16) Then
            If Not IsDBNull(DB_Account.Account(0).CCTrail) Then
                If OnlineRegistration.CCTrail <> Strings.Right(DB_Account.Account(0).CCTrail, 4) Then
                    DateMsg = "Card changed: "
                End If
            End If
            If Not IsDBNull(DB_Account.Account(0).CCExpire) Then
                If OnlineRegistration.CCExpDate <> DB_Account.Account(0).CCExpire Then
                    DateMsg = "Expiration Date changed: "
                End If
            End If
            If oGlobal.isEVO Then
                Dim strAuthCode As String = ""
                Dim strRefNo As String = ""
                With OnlineRegistration
                    ' The swipe and present flags in oGlobal are cleared before the call, so
                    ' values left by an earlier transaction do not carry over.
                    oGlobal.isSwipe = False
                    oGlobal.isPresent = False
                    ' strToken and strTrail are passed to the call and are the values stored below
                    ' once it reports success. The remaining fields in the call come from the
                    ' registration's account name and address.
                    If KardMgr.EVOAuthorizeCard(.CCardNo, .CCExpDate, "", 1, "", "", .AFName, .ALName, .AAddress, .ACity, .AState, .AZip, strToken, strTrail, strAuthCode, strRefNo) Then
                        CCardSaved = True
                    End If
                End With
            End If
        End If

        'save complete credit card data set if not saved in Account Registration Confirm existing
        If CCardSaved Then
            With OnlineRegistration
                ' The stored card holder name and address are the registration's values, not the A
                ' fields on screen. CCConsentID is reset to 0 alongside the new token.
                DB_Account.Account(0).CCToken = strToken
                DB_Account.Account(0).CCConsentID = 0
                DB_Account.Account(0).CCType = CCType
                DB_Account.Account(0).CCTrail = strTrail
                DB_Account.Account(0).CCExpire = .CCExpDate
                DB_Account.Account(0).CCFName = .AFName
                DB_Account.Account(0).CCLName = .ALName
                DB_Account.Account(0).CCAddress = .AAddress
                DB_Account.Account(0).CCCity = .ACity
                DB_Account.Account(0).CCState = .AState
                DB_Account.Account(0).CCZip = .AZip
                ' Saved under OLRegAcctID, which btnAcctSelect_Click sets before LoadAccount calls
                ' this function.
                AccountMgr.SaveAcctCCard(OLRegAcctID, DB_Account.Account(0))
            End With
        End If
        Return CCardSaved
    End Function

    Private Sub btnAcctSelect_Click(sender As Object, e As EventArgs) Handles btnAcctSelect.Click

        ' With no row selected there is no account to process, so nothing happens.
        If IsNothing(AccountList.ActiveRow) Then Exit Sub

        If MsgBox("Process registration for Account '" & AccountList.ActiveRow.Cells("AcctName").Value & "' ?", vbQuestion + vbYesNo, "Process Online Registration") = vbYes Then
            ' The selection buttons are hidden so the account cannot change while this
            ' registration is being processed.
            btnAcctSelect.Visible = False
            btnAcctNew.Visible = False
            btnAcctSkip.Visible = False
            OLRegAcctID = AccountList.ActiveRow.Cells("AcctID").Value
            NewAccountFlag = False

            ' Refills DB_Account.Account with the chosen account only. Later code treats that as
            ' row 0 for notes and card data.
            Me.AccountTableAdapter.Fill(Me.DB_Account.Account, OLRegAcctID)

            ' The first grid row is made active, and DoEvents lets pending UI messages run before
            ' LoadAccount reads the active row's cells.
            AccountList.ActiveRow = AccountList.Rows(0)
            System.Windows.Forms.Application.DoEvents()

            LoadAccount(OLRegAcctID, False)
            AcctFrame.Visible = False
            ' In demo mode every copy, register, update and charge button is disabled, so nothing
            ' can be written to the account.
            If oGlobal.demo_OLReg = False Then
                btnCopyAll.Enabled = True
                btnCopy0.Enabled = True
                btnCopy1.Enabled = True
                btnCopy2.Enabled = True
                btnCopy3.Enabled = True
                btnCopy4.Enabled = True
                btnCopy5.Enabled = True
                btnCopy6.Enabled = True
                btnCopy7.Enabled = True
                btnCopy8.Enabled = True
                btnCopy9.Enabled = True
                btnCopy10.Enabled = True
                btnCopy11.Enabled = True
            Else
                btnCopyAll.Enabled = False
                btnCopy0.Enabled = False
                btnCopy1.Enabled = False
                btnCopy2.Enabled = False
                btnCopy3.Enabled = False
                btnCopy4.Enabled = False
                btnCopy5.Enabled = False
                btnCopy6.Enabled = False
                btnCopy7.Enabled = False
                btnCopy8.Enabled = False
                btnCopy9.Enabled = False
                btnCopy10.Enabled = False
                btnCopy11.Enabled = False
                btnReg1.Enabled = False
                btnReg2.Enabled = False
                btnReg3.Enabled = False
                btnReg4.Enabled = False
                btnReg5.Enabled = False
                btnReg6.Enabled = False
                btnAcctUpdate.Enabled = False
                btnTuitCharge.Enabled = False
                btnRegCharge.Enabled = False
            End If
            If OnlineRegistration.AcctNote.Length > 0 Then
                If oGlobal.demo_OLReg Then
                    MsgBox("Note Received with Registration Form" & Chr(13) & Chr(13) & OnlineRegistration.AcctNote & Chr(13) & Chr(13) & "Note can be added to Account Record.",
                            vbInformation, "Add Account Note")
                Else
                    If MsgBox("Note Received with Registration Form" & Chr(13) & Chr(13) & OnlineRegistration.AcctNote & Chr(13) & Chr(13) & "Add Note to Account Record?",
                              vbQuestion + vbYesNo, "Add Account Note") = vbYes Then
                        ' The note is prefixed with today's short date and a dash, then put above
                        ' the old notes with a line break, so the newest note comes first. The
                        ' update handler then saves it at once.
                        DB_Account.Account(0).Notes = Now.Date.ToShortDateString & "- " & OnlineRegistration.AcctNote & vbCrLf & DB_Account.Account(0).Notes
                        Call btnAcctUpdate_Click(sender, e)
                    End If
                End If
            End If
            ' Runs after LoadAccount and after any note save. It overrides the enabled state
            ' LoadAccount set from the billing term, so the user must copy a field before
            ' updating.
            btnAcctUpdate.Enabled = False
        Else
            ' Answering No to the confirmation goes straight to creating a new account instead.
            btnAcctNew_Click(sender, e)
        End If

    End Sub

End Class
