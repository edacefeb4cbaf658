' Loads the school and per-computer settings into the setup form, lets the user edit them, and
' writes them back when the form closes. SetupSystem_Load points every table adapter at the shared
' connection string and fills the DB_Setup tables. It then copies School row 0 and
' oGlobal.Computer into the controls. The tab handlers reset sub-tabs and hide edit frames as the
' user moves around. The e-mail panel edits the same School row, and btnMainMenu_Click copies the
' controls back into that row before saving it and the computer data.
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors





Imports System.Data.SqlClient

Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine

Imports System.Net.Mail

Partial Public Class SetupSystem
    Inherits System.Windows.Forms.Form

    Private Sub SetupSystem_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Fonts are only ever scaled down. The loop touches only the form's direct children, and
        ' each grid is then rescaled separately by name.
        If oGlobal.FontScale < 1.0! Then
            Dim o
            For Each o In Controls
                o.font = New Font(CStr(o.font.name), o.font.size * oGlobal.FontScale)
            Next
            AcctBillingGrid.Font = New Font(AcctBillingGrid.Font.Name, AcctBillingGrid.Font.Size * oGlobal.FontScale)

            AcctSourceGrid.Font = New Font(AcctSourceGrid.Font.Name, AcctSourceGrid.Font.Size * oGlobal.FontScale)
            AcctAlertGrid.Font = New Font(AcctAlertGrid.Font.Name, AcctAlertGrid.Font.Size * oGlobal.FontScale)
            ClRoomGrid.Font = New Font(ClRoomGrid.Font.Name, ClRoomGrid.Font.Size * oGlobal.FontScale)
            StuSchoolGrid.Font = New Font(StuSchoolGrid.Font.Name, StuSchoolGrid.Font.Size * oGlobal.FontScale)
            SkillsGrid.Font = New Font(SkillsGrid.Font.Name, SkillsGrid.Font.Size * oGlobal.FontScale)
            StuDoctorGrid.Font = New Font(StuDoctorGrid.Font.Name, StuDoctorGrid.Font.Size * oGlobal.FontScale)
            AcctStuFeeGrid.Font = New Font(AcctStuFeeGrid.Font.Name, AcctStuFeeGrid.Font.Size * oGlobal.FontScale)
            TuitionClassGrid.Font = New Font(TuitionClassGrid.Font.Name, TuitionClassGrid.Font.Size * oGlobal.FontScale)
            TuitionTimeGrid.Font = New Font(TuitionTimeGrid.Font.Name, TuitionTimeGrid.Font.Size * oGlobal.FontScale)
            GroupGrid.Font = New Font(GroupGrid.Font.Name, GroupGrid.Font.Size * oGlobal.FontScale)
            ChgCodeGrid.Font = New Font(ChgCodeGrid.Font.Name, ChgCodeGrid.Font.Size * oGlobal.FontScale)
        End If

        ' Any ScreenSize other than 1 resizes the form before it is centered, so centering uses
        ' the final size.
        If oGlobal.ScreenSize <> 1.0! Then
            Me.Width *= oGlobal.ScreenSize
            Me.Height *= oGlobal.ScreenSize
        End If

        'This Centers the Screen to the Parent Screen
        CenterToParent()

        Me.Text = Application.ProductName + " -Setup System V" + Application.ProductVersion

        ' isLoaded stays False while every control below is filled and is set True only as the
        ' last setup step.
        isLoaded = False


        ' Give your table adapters the connection string which includes
        ' The server, database, username, and password.

        Me.AcctAlertTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.AcctBillingTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.AcctSourceTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.AcctStuFeeTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.ChgCodeTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.ClRoomTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.MailCodeTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.SchoolTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.SkillsTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.StuDoctorTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.StuSchoolTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.TuitionClassTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.TuitionTimeTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.UsersTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.StudentTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        ' Now pass the data table to the table adapter.
        Me.AcctBillingTableAdapter.Fill(Me.DB_Setup.AcctBilling)
        Me.AcctSourceTableAdapter.Fill(Me.DB_Setup.AcctSource)
        Me.AcctAlertTableAdapter.Fill(Me.DB_Setup.AcctAlert)
        Me.AcctStuFeeTableAdapter.Fill(Me.DB_Setup.AcctStuFee)
        Me.ChgCodeTableAdapter.Fill(Me.DB_Setup.ChgCode)
        Me.ClRoomTableAdapter.Fill(Me.DB_Setup.ClRoom)
        Me.MailCodeTableAdapter.Fill(Me.DB_Setup.MailCode)
        Me.SchoolTableAdapter.Fill(Me.DB_Setup.School)
        Me.SkillsTableAdapter.Fill(Me.DB_Setup.Skills)
        Me.StuDoctorTableAdapter.Fill(Me.DB_Setup.StuDoctor)
        Me.StuSchoolTableAdapter.Fill(Me.DB_Setup.StuSchool)
        Me.TuitionClassTableAdapter.Fill(Me.DB_Setup.TuitionClass)
        Me.TuitionTimeTableAdapter.Fill(Me.DB_Setup.TuitionTime)

        Me.UsersTableAdapter.Fill(Me.DB_Setup.Users)
        Me.StudentTableAdapter.Fill(Me.DB_Setup.Student)

        ' BackColor is stored as a Win32 color integer, matching ColorTranslator.ToWin32 in
        ' btnSetColor_Click.
        BackGroundColor.BackColor = ColorTranslator.FromWin32(Me.DB_Setup.School.Item(0).BackColor)

        SPhone.Mask = oGlobal.School.PhoneMask
        SFax.Mask = oGlobal.School.PhoneMask
        ShipPhone.Mask = oGlobal.School.PhoneMask

        ' When the mask has no "&", stored numbers are stripped of spaces, dashes and parentheses
        ' before being placed in the masked box, e.g. "(555) 123-4567" becomes "5551234567".
        If oGlobal.School.PhoneMask.Contains("&") Then
            SPhone.Text = Me.DB_Setup.School.Item(0).SPhone
            SFax.Text = Me.DB_Setup.School.Item(0).SFax
            ShipPhone.Text = Me.DB_Setup.School.Item(0).ShipPhone
        Else
            SPhone.Text = Me.DB_Setup.School.Item(0).SPhone.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "")
            SFax.Text = Me.DB_Setup.School.Item(0).SFax.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "")
            ShipPhone.Text = Me.DB_Setup.School.Item(0).ShipPhone.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "")
        End If

        With Me.DB_Setup.School.Item(0)

            ' FindStringExact returns -1 when the stored mask is not in the list, so the first
            ' mask is selected instead.
            PhoneMaskList.SelectedIndex = PhoneMaskList.FindStringExact(.PhoneMask)
            If PhoneMaskList.SelectedIndex < 0 Then PhoneMaskList.SelectedIndex = 0
            RegStu01.Text = FormatNumber(.RegStu01, 2)
            RegStu02.Text = FormatNumber(.RegStu02, 2)
            RegStu03.Text = FormatNumber(.RegStu03, 2)
            RegStu04.Text = FormatNumber(.RegStu04, 2)
            RegStu05.Text = FormatNumber(.RegStu05, 2)
            RegStu06.Text = FormatNumber(.RegStu06, 2)

            ' A True DiscType means a fixed amount shown with 2 decimals; False means a rate shown
            ' as a percent with 3 decimals, e.g. 0.05 shows as "5.000%".
            If .DiscType Then
                DiscType.SelectedIndex = 0
                DiscAmount.Text = FormatNumber(.DiscAmount, 2)
            Else
                DiscType.SelectedIndex = 1
                DiscAmount.Text = FormatPercent(.DiscAmount, 3)
            End If

            ' LateChgType follows the same rule as DiscType: True is a fixed amount, False is a
            ' percent rate.
            If .LateChgType Then
                LateChgType.SelectedIndex = 0
                LateChgAmt.Text = FormatNumber(.LateChgAmt, 2)
            Else
                LateChgType.SelectedIndex = 1
                LateChgAmt.Text = FormatPercent(.LateChgAmt, 3)
            End If

            chkBalFwd.Checked = .BalFwd

            chkHideAcct.Checked = .HideAcct
            ' The stored StmtFmt and StmtType values are used directly as list indexes, so they
            ' must stay in range of those lists.
            StmtFmtList.SelectedIndex = .StmtFmt
            StmtTypeList.SelectedIndex = .StmtType
            StmtSNames.Checked = .StmtSNames

            ClassTuition.Text = FormatNumber(.ClassTuition, 2)
            chkClassConflicts.Checked = .ClassConflictChk
            ClSortOpt.CheckedIndex = .ClassSortOrder
            ' The date 1/1/1900 marks an update that has never run and is shown as "Never" rather
            ' than as a date.
            If .StudentGradeUpdate = #1/1/1900# Then
                StudentGradeUpdate.Text = "Never"
            Else
                StudentGradeUpdate.Text = Format(.StudentGradeUpdate, "Short Date")
            End If

            If .YearUpdate = #1/1/1900# Then
                YearUpdate.Text = "Never"
            Else
                YearUpdate.Text = Format(.YearUpdate, "Short Date")
            End If

            'Tuition
            TuitionSelect.SelectedIndex = .TuitionSelect
            ' Both tax rates are stored as fractions and shown as percents with 3 decimals.
            ST1Rate.Text = FormatPercent(.ST1Rate, 3)
            ST2Rate.Text = FormatPercent(.ST2Rate, 3)

            'Accounting
            AcctProg.SelectedIndex = .AcctProg

            'Security
            SystemPassword.Text = oGlobal.School.SPassword
            PaymentPassword.Text = oGlobal.School.OPassword

            'Credit Card Processor
            If .CCProcessor = "PPAY" Then
                CCProcessorList.SelectedIndex = 1
                CCUserName.Text = .CCUserName
                CCPassword.Text = .CCPassword
            ElseIf .CCProcessor = "EVO" Then
                CCProcessorList.SelectedIndex = 2
            Else
                CCProcessorList.SelectedIndex = 0
                CCUserName.Text = ""
                CCUserName.Text = ""
                CCPassword.Text = ""
            End If
        End With


        Dim gRect As System.Drawing.Rectangle

        gRect = Screen.GetBounds(Me)

        ' Sizes are removed from the highest index down, so each removal leaves the indexes still
        ' to be checked unchanged. For example, a 700-pixel-high screen removes indexes 3 and 2,
        ' leaving 0 and 1.
        If gRect.Height < 960 Then ScreenSizeList.Items.RemoveAt(3)
        If gRect.Height < 768 Then ScreenSizeList.Items.RemoveAt(2)
        If gRect.Height < 600 Then ScreenSizeList.Items.RemoveAt(1)

        ' Selecting an index that was just removed throws. For example, a stored 1.6 on a short
        ' screen asks for index 3 and falls back to 0 in the Catch.
        Try
            Select Case oGlobal.Computer.ScreenSize
                Case 1.0!
                    ScreenSizeList.SelectedIndex = 1
                Case 1.25!, 1.28!
                    ScreenSizeList.SelectedIndex = 2
                Case 1.6!
                    ScreenSizeList.SelectedIndex = 3
                Case Else
                    ScreenSizeList.SelectedIndex = 0
            End Select
        Catch ex As Exception
            ScreenSizeList.SelectedIndex = 0
        End Try

        AcctLinkPath.Text = oGlobal.Computer.AcctLinkPath

        ComputerName1.Text = oGlobal.Computer.CName
        If oGlobal.Computer.Receipt80 Then
            PmtReceiptType.SelectedIndex = 0
        Else
            PmtReceiptType.SelectedIndex = 1
        End If

        Dim p
        ' "None" is always index 0, so a stored receipt printer that is no longer installed falls
        ' back to it.
        PmtReceiptPrinter.Items.Clear()
        PmtReceiptPrinter.Items.Add("None")
        For Each p In Printing.PrinterSettings.InstalledPrinters
            PmtReceiptPrinter.Items.Add(p)
        Next
        PmtReceiptPrinter.SelectedIndex = PmtReceiptPrinter.FindStringExact(oGlobal.Computer.ReceiptPtr)
        If PmtReceiptPrinter.SelectedIndex < 0 Then PmtReceiptPrinter.SelectedIndex = 0

        ' A stored copy count below 1, including 0, is shown as 1.
        If oGlobal.Computer.ReceiptCopies < 1 Then
            ReceiptCopies.Value = 1
        Else
            ReceiptCopies.Value = oGlobal.Computer.ReceiptCopies
        End If

        If oGlobal.Computer.TearBar Then
            chkTearBar.Checked = True
        Else
            chkTearBar.Checked = False
        End If

        isLoaded = True

        ' The main menu is hidden while setup is open.
        MainMenu.Hide()
    End Sub

    ''' <summary>
    ''' Each time a top-level tab is chosen, its sub-tab returns to the first page and its edit
    ''' frames are hidden, so no half-finished edit shows on re-entry.
    ''' </summary>
    Private Sub SetupTab_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetupTab.SelectedIndexChanged

        If SetupTab.SelectedIndex = 0 Then
            EMailPanel.Visible = False
            AddressTab.SelectTab(0)
        ElseIf SetupTab.SelectedIndex = 1 Then
            NoteTab.SelectTab(0)
            EMailTab.SelectTab(0)
        ElseIf SetupTab.SelectedIndex = 2 Then
            DefaultTab.SelectTab(0)
            AcctBillFrame.Visible = False
            AcctAlertFrame.Visible = False
        ElseIf SetupTab.SelectedIndex = 3 Then
            TCFrame.Visible = False
            TTFrame.Visible = False
        ElseIf SetupTab.SelectedIndex = 4 Then
            MCFrame.Visible = False
        ElseIf SetupTab.SelectedIndex = 5 Then
            With ChgCodeGrid
                .ActiveRowScrollRegion.ScrollRowIntoView(.Rows(0))
                .ActiveRow = Nothing
            End With
            ChgCodeFrame.Visible = False
        ElseIf SetupTab.SelectedIndex = 6 Then
        ElseIf SetupTab.SelectedIndex = 7 Then
            ' The user-name check is case-insensitive, so only an ADMIN user keeps the password
            ' frame visible on this tab.
            If oGlobal.UserName.ToUpper <> "ADMIN" Then
                PassWordFrame.Visible = False
            End If
            UserFrame.Visible = False
            UserOptionsFrame.Visible = False
        ElseIf SetupTab.SelectedIndex = 8 Then
            ' Only an ADMIN user sees the credit card frame on this tab.
            If oGlobal.UserName.ToUpper <> "ADMIN" Then
                CCardFrame.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Switching sub-tabs on the defaults page hides the edit frames that belong to that page.
    ''' </summary>
    Private Sub DefaultTab_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DefaultTab.SelectedIndexChanged
        Select Case DefaultTab.SelectedIndex
            Case 2
                ClRoomFrame.Visible = False
            Case 3
                SchoolFrame.Visible = False
                SkillFrame.Visible = False
                FeeFrame.Visible = False
                DoctorFrame.Visible = False
            Case 1
            Case 0
                AcctBillFrame.Visible = False

        End Select
    End Sub

    ''' <summary>
    ''' Copies every setting control back into School row 0, saves that row and oGlobal.Computer
    ''' through _schoolManager, then closes the form.
    ''' </summary>
    Private Sub btnMainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainMenu.Click
        Dim sm As _schoolManager

        sm = New _schoolManager

        With Me.DB_Setup.School.Item(0)
            .SPhone = SPhone.Text
            .SFax = SFax.Text
            .ShipPhone = ShipPhone.Text
            .PhoneMask = PhoneMaskList.SelectedItem
            ' CSng parses the text formatted at load under the current culture, e.g. "1,250.00"
            ' becomes 1250; text that is not numeric throws here before anything is saved.
            .RegStu01 = CSng(RegStu01.Text)
            .RegStu02 = CSng(RegStu02.Text)
            .RegStu03 = CSng(RegStu03.Text)
            .RegStu04 = CSng(RegStu04.Text)
            .RegStu05 = CSng(RegStu05.Text)
            .RegStu06 = CSng(RegStu06.Text)
            If DiscType.SelectedIndex = 0 Then
                .DiscType = True
            Else
                .DiscType = False
            End If

            If LateChgType.SelectedIndex = 0 Then
                .LateChgType = True
            Else
                .LateChgType = False
            End If

            .BalFwd = chkBalFwd.Checked
            .HideAcct = chkHideAcct.Checked
            .StmtFmt = StmtFmtList.SelectedIndex
            .StmtType = StmtTypeList.SelectedIndex
            .StmtSNames = StmtSNames.Checked

            .ClassTuition = CSng(ClassTuition.Text)
            .ClassConflictChk = chkClassConflicts.Checked
            .ClassSortOrder = ClSortOpt.CheckedIndex

            'Tuition
            .TuitionSelect = TuitionSelect.SelectedIndex

            'Accounting
            .AcctProg = AcctProg.SelectedIndex

            'Security
            .SPassWord = SystemPassword.Text
            .OPassWord = PaymentPassword.Text
            ' The passwords are also copied into oGlobal.School so it matches the row being saved.
            oGlobal.School.SPassword = SystemPassword.Text
            oGlobal.School.OPassword = PaymentPassword.Text

            'Credit Card Processor
            If CCProcessorList.SelectedIndex = 0 Then
                .CCProcessor = "NONE"
                .CCUserName = ""
                .CCPassword = ""
                .CCMerchantNo = 1
                .CCMaxAmt = 50000
            ElseIf CCProcessorList.SelectedIndex = 1 Then
                .CCProcessor = "PPAY"
                .CCUserName = CCUserName.Text
                .CCPassword = CCPassword.Text
                .CCMerchantNo = 1
                .CCMaxAmt = 50000
            ElseIf CCProcessorList.SelectedIndex = 2 Then
                .CCProcessor = "EVO"
                .CCMaxAmt = 50000
            End If

        End With

        ' The School row is saved before the computer data, and the form closes only after both
        ' calls return.
        sm.saveSchool(Me.DB_Setup.School.Item(0))
        sm.saveCData(oGlobal.Computer)
        Me.Close()
    End Sub

    Private Sub btnRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestore.Click

        MsgBox("Restore settings to their previous state.")


    End Sub

    ''' <summary>
    ''' The dialog opens on the current color, so cancelling leaves cd.Color unchanged and the
    ''' background stays the same.
    ''' </summary>
    Private Sub btnSetColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetColor.Click
        Dim cd As ColorDialog
        cd = New ColorDialog
        cd.AllowFullOpen = True
        cd.AnyColor = True
        cd.Color = BackGroundColor.BackColor
        cd.ShowDialog()

        BackGroundColor.BackColor = cd.Color
        ' The new color is written only into the in-memory School row; it is stored when
        ' btnMainMenu_Click saves that row.
        Me.DB_Setup.School.Item(0).BackColor = ColorTranslator.ToWin32(cd.Color)

        cd.Dispose()

    End Sub

    ''' <summary>
    ''' Fills the e-mail panel from School row 0 and shows it over the first tab. SetupTab stays
    ''' disabled until btnEMailSave_Click or btnEMailOff_Click re-enables it.
    ''' </summary>
    Private Sub btnSetupEMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetupEMail.Click

        With Me.DB_Setup.School.Item(0)
            EMailSrvr.Text = .EMailSrvr

            ' A server of "none" in any letter case means e-mail is off, so the other fields show
            ' defaults: port 25 and size 5.
            If EMailSrvr.Text.ToLower = "none" Then
                EMailAcct.Text = ""
                EMailPwrd.Text = ""
                EMailPort.Text = 25
                EMailSize.Text = 5

                EMailNotify.SelectedIndex = 0
                EMailAuthentication.SelectedIndex = 0
            Else
                EMailAcct.Text = .EMailAcct
                EMailPwrd.Text = .EMailPwrd
                EMailPort.Text = .EMailPort
                EMailSize.Text = .EMailSize
                ' EMailAuth packs two choices: the ones digit is the notify option and the tens
                ' digit is the authentication option, e.g. 21 gives notify index 1. The
                ' authentication list here is set from oGlobal.EMailAuth.
                If .EMailAuth Mod 10 = 0 Then
                    EMailNotify.SelectedIndex = 0
                Else
                    EMailNotify.SelectedIndex = 1
                End If

                EMailAuthentication.SelectedIndex = oGlobal.EMailAuth
            End If

            EMailChr.SelectedIndex = EMailChr.FindStringExact(.EMailChr)
        End With

        ' LogFile is passed to sendEMail when a test message is sent.
        LogFile = 1

        EMailPanel.Visible = True
        EMailPanel.Top = 8
        ' Centers the panel horizontally over TabPage0, e.g. Left 4, width 800 and a panel 400
        ' wide gives 4 + 200 = 204.
        EMailPanel.Left = TabPage0.Left + (TabPage0.Width - EMailPanel.Width) / 2
        EMailPanel.BringToFront()
        SetupTab.Enabled = False

    End Sub

    ''' <summary>
    ''' Keeps oGlobal.EMailAuth equal to the selected authentication index, including changes made
    ''' in code by btnSetupEMail_Click.
    ''' </summary>
    Private Sub EMailAuthentication_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EMailAuthentication.SelectedIndexChanged
        oGlobal.EMailAuth = EMailAuthentication.SelectedIndex
    End Sub

    ''' <summary>
    ''' Sends a test message using the values currently typed in the panel, not the saved row, so
    ''' settings can be tried before saving.
    ''' </summary>
    Private Sub btnEMailTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEMailTest.Click
        Dim lmessage As String
        Dim lBoxText As String

        lBoxText = "" _
                & "SMTP:     " + EMailSrvr.Text + vbCr _
                & "Account:  " + EMailAcct.Text + vbCr _
                & "Password: " + EMailPwrd.Text + vbCr _
                & "Port No.: " + EMailPort.Text + vbCr

        ' Every "&" is doubled so it shows as written in the prompt. Cancel or an empty answer
        ' returns an empty string, and then nothing is sent.
        lBoxText = InputBox((lBoxText & "Sending test Email to:").Replace("&", "&&"), "Testing Email Settings Listed Below", SEMail.Text, , )

        If lBoxText.Length > 0 Then

            Dim mm As _mailManager
            mm = New _mailManager

            ' The sender is the school address in SEMail and the recipient is whatever was entered
            ' in the prompt. The returned text is shown to the user as the test result.
            lmessage = mm.sendEMail(SEMail.Text, lBoxText, "DanceWorks Email Test", "Test Email message", EMailSrvr.Text, EMailAcct.Text, EMailPwrd.Text, EMailPort.Text, LogFile, False, True, "", Nothing, "1", "1")

            MsgBox(lmessage, MsgBoxStyle.Information, "Test Email Response")

        End If
    End Sub

    Private Sub btnEMailOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEMailOff.Click
        ' Setting the server to "none" is the off marker that btnSetupEMail_Click checks; the
        ' other e-mail fields are left as they were.
        Me.DB_Setup.School.Item(0).EMailSrvr = "none"
        SetupTab.Enabled = True
        EMailPanel.Visible = False
    End Sub

    Private Sub btnEMailSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEMailSave.Click
        With Me.DB_Setup.School.Item(0)
            .EMailSrvr = EMailSrvr.Text
            .EMailAcct = EMailAcct.Text
            .EMailPwrd = EMailPwrd.Text
            ' CInt throws if the port text is not numeric, which leaves the panel open and
            ' SetupTab disabled.
            .EMailPort = CInt(EMailPort.Text)
            .EMailSize = EMailSize.Text
            ' Packs the two list choices into one number that btnSetupEMail_Click unpacks, e.g.
            ' notify 1 and authentication 2 give 1 + 2 * 10 = 21.
            .EMailAuth = EMailNotify.SelectedIndex + EMailAuthentication.SelectedIndex * 10
            .EMailChr = EMailChr.Text
        End With
        SetupTab.Enabled = True
        EMailPanel.Visible = False
    End Sub

    ''' <summary>
    ''' Opens the billing-cycle edit frame and fills it from the row whose cell button was clicked.
    ''' </summary>
    Private Sub AcctBillingGrid_ClickCellButton(sender As Object, e As CellEventArgs) Handles AcctBillingGrid.ClickCellButton
        AcctBillFrame.Visible = True
        CycleNo.Text = e.Cell.Row.Cells("CycleNo").Value
        CycleName.Text = e.Cell.Row.Cells("CycleName").Value
        Multiply.Text = e.Cell.Row.Cells("Multiply").Value
        BFDiscountValue.Text = e.Cell.Row.Cells("DiscAmount").Value
        ' A True DiscType means a fixed amount shown with 2 decimals; otherwise the value is
        ' treated as a percent.
        If e.Cell.Row.Cells("DiscType").Value Then
            BFDiscType.SelectedIndex = 0
            BFDiscAmount.Text = FormatNumber(CSng(BFDiscountValue.Text), 2)
        Else
            BFDiscType.SelectedIndex = 1
            ' Percent values above 1 are read as whole percents and scaled to a fraction, e.g. 15
            ' becomes 0.15 and shows as "15.000%", while 0.15 stays as it is.
            If CSng(BFDiscountValue.Text) > 1 Then BFDiscountValue.Text = CSng(BFDiscountValue.Text) / 100
            BFDiscAmount.Text = FormatPercent(CSng(BFDiscountValue.Text), 3)
        End If
    End Sub

    Private Sub AcctBillingGrid_InitializeLayout(sender As Object, e As InitializeLayoutEventArgs) Handles AcctBillingGrid.InitializeLayout
    End Sub

End Class
