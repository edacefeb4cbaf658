' Builds the Reports form's load, close and email behavior. Load scales fonts and size, points
' every table adapter at the shared connection string and fills the staff, mail code and charge
' code tables. It then sets default choices in the option groups, date pickers and list boxes, and
' hides the main menu last. The email button picks a send routine from the selected tab and option
' buttons. Closing disposes the adapters and datasets that load used.
Imports System.Data.OleDb

Partial Public Class Reports
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Releases every table adapter and both datasets when the form closes, then disposes the form
    ''' itself.
    ''' </summary>
    Private Sub Reports_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        AccountTableAdapter.Dispose()
        StudentTableAdapter.Dispose()
        ClassesTableAdapter.Dispose()
        StaffTableAdapter.Dispose()
        MailCodeTableAdapter.Dispose()
        AccountMCTableAdapter.Dispose()
        ChgCodeTableAdapter.Dispose()
        DB_ChgCode.Dispose()

        DB_MainMenu.Dispose()

        Me.Dispose()

    End Sub

    Private Sub Reports_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim reader As OleDbDataReader
        Dim oAccountMgr As New _schoolManager

        ' Fonts are only rescaled when FontScale is below 1, so they can shrink but never grow.
        ' Me.Controls holds only direct children, so the grids and Label1 are scaled by name as
        ' well.
        If oGlobal.FontScale < 1 Then
            For Each ctrl In Me.Controls
                ctrl.font = New System.Drawing.Font(CStr(ctrl.font.name), ctrl.font.size * oGlobal.FontScale)
            Next
            AccountGrid.Font = New System.Drawing.Font(AccountGrid.Font.Name, AccountGrid.Font.Size * oGlobal.FontScale)
            StudentGrid.Font = New System.Drawing.Font(StudentGrid.Font.Name, StudentGrid.Font.Size * oGlobal.FontScale)
            ClassGrid.Font = New System.Drawing.Font(ClassGrid.Font.Name, ClassGrid.Font.Size * oGlobal.FontScale)
            StaffGrid.Font = New System.Drawing.Font(StaffGrid.Font.Name, StaffGrid.Font.Size * oGlobal.FontScale)
            MailCodeGrid.Font = New System.Drawing.Font(MailCodeGrid.Font.Name, MailCodeGrid.Font.Size * oGlobal.FontScale)
            ChgCodeGrid.Font = New System.Drawing.Font(ChgCodeGrid.Font.Name, ChgCodeGrid.Font.Size * oGlobal.FontScale)
            Label1.Font = New System.Drawing.Font(Label1.Font.Name, Label1.Font.Size * oGlobal.FontScale)
        End If

        ' Any ScreenSize other than 1 resizes the form. For example, 1.25 turns a width of 800
        ' into 1000. Centering comes after this so it uses the new size.
        If oGlobal.ScreenSize <> 1 Then
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If

        Me.CenterToParent()

        Me.Text = System.Windows.Forms.Application.ProductName & " -Reports V" & System.Windows.Forms.Application.ProductVersion
        Me.BackColor = oGlobal.ColorDialog

        ' Each adapter must get the connection string before any Fill call below, or it would use
        ' whatever connection it was built with.
        AccountTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        StudentTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        ClassesTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        StaffTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        MailCodeTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        AccountMCTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        ChgCodeTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString

        StaffTableAdapter.Fill(DB_MainMenu.Staff)
        MailCodeTableAdapter.Fill(DB_MainMenu.MailCode)

        ' Maps the main menu's sort choice onto this form's option indexes. For example, 6 selects
        ' index 2, both 4 and 7 select index 3, and any value not listed selects index 1. The main
        ' menu is still readable here because it is hidden only at the end of load.
        Select Case MainMenu.ClSortOpt.Value
            Case 0
                ClSortOpt.CheckedIndex = 0
            Case 4
                ClSortOpt.CheckedIndex = 3
            Case 5
                ClSortOpt.CheckedIndex = 4
            Case 6
                ClSortOpt.CheckedIndex = 2
            Case 7
                ClSortOpt.CheckedIndex = 3
            Case Else
                ClSortOpt.CheckedIndex = 1
        End Select

        AcctSortOpt.CheckedIndex = 0
        StuSortOpt.CheckedIndex = 0

        FDate.Value = Now.Date
        TDate.Value = Now.Date
        ' Defaults to the first day of the current month. On the 15th it gives day 1 of that
        ' month.
        ADateTo.Value = DateSerial(Now.Year, Now.Month, 1)

        ClSchedStart.SelectedIndex = 0
        ' Selects the last schedule entry, so the range starts at the first item and ends at the
        ' last.
        ClSchedEnd.SelectedIndex = ClSchedEnd.Items.Count - 1
        ClassListType.CheckedIndex = 0

        Dim oAccount As New _accountManager
        ' Both billing lists get the same cycle names. ARBillingFreqList also has an "All" entry
        ' at index 0, so its indexes run one higher than AcctBillingListBox's.
        reader = oAccount.getAcctBillingTbl(oGlobal.SchID)
        ARBillingFreqList.Items.Add(("All Billing Frequencies"))
        Do Until reader.Read = False
            ARBillingFreqList.Items.Add(reader.Item("CycleName"))
            AcctBillingListBox.Items.Add(reader.Item("CycleName"))
        Loop
        reader.Close()
        reader = Nothing
        ARBillingFreqList.SelectedIndex = 0
        AcctBillingListBox.SelectedIndex = 0

        ' The month list is zero-based. March, month 3, selects index 2.
        MonthListBox.SelectedIndex = Now.Month - 1
        DayListBox.SelectedIndex = Now.DayOfWeek - 1

        ' These three lists share ChgCodeBindingSource. In WinForms, lists bound to one binding
        ' source share its current position. DisplayMember and ValueMember are set before
        ' DataSource so binding uses those columns from the start.
        StmtChargeList.DisplayMember = "ChgDesc"
        StmtChargeList.ValueMember = "GlNo"
        StmtChargeList.DataSource = ChgCodeBindingSource

        ChgCodes0.DisplayMember = "ChgDesc"
        ChgCodes0.ValueMember = "GlNo"
        ChgCodes0.DataSource = ChgCodeBindingSource

        ChgCodes1.DisplayMember = "ChgDesc"
        ChgCodes1.ValueMember = "GlNo"
        ChgCodes1.DataSource = ChgCodeBindingSource

        ChgCodeTableAdapter.Fill(DB_ChgCode.ChgCode)

        ' ChgCodes2 is filled item by item rather than bound, so its selection is independent of
        ' the three bound lists. It also gets two extra entries with codes "0001" and "0002".
        For Each cRow In (DB_ChgCode.ChgCode)
            ChgCodes2.Items.Add(New ComboItem(cRow.Item("ChgDesc"), cRow.Item("GlNo")))
        Next

        ChgCodes2.Items.Add(New ComboItem(oGlobal.School.ST1Desc, "0001"))
        ChgCodes2.Items.Add(New ComboItem(oGlobal.School.ST2Desc, "0002"))

        ' Index -1 leaves every charge list with no preselected entry.
        StmtChargeList.SelectedIndex = -1
        ChgCodes0.SelectedIndex = -1
        ChgCodes1.SelectedIndex = -1
        ChgCodes2.SelectedIndex = -1

        Loaded = True '@VERSION 5.707.02 - Added loaded for tab loading to activate events. Since form loaded, runs events before tabs are loaded.

        MainMenu.Hide()

    End Sub

    Private Sub btnMainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainMenu.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' A right-button press sets LogFile to 1. The click handler resets it to 0 only when it
    ''' reaches its last line, so its early exits leave it unchanged.
    ''' </summary>
    Private Sub btnEMail_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnEMail.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Right Then
            LogFile = 1
        End If

    End Sub

    Private Sub btnEMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEMail.Click

        ' Users without email access must pass the password dialog. The send continues only if
        ' AccessOK is true after the dialog closes.
        If oGlobal.AccF_EMail = False Then
            oGlobal.ModuleName = "Send EMail"
            ChkPassword.ShowDialog()
            If oGlobal.AccessOK = False Then
                Exit Sub
            End If
        End If

        ' The server name is compared in lower case, so "None" and "NOTSETUP" also stop the send.
        If oGlobal.School.EMailSrvr.ToLower = "notsetup" Or oGlobal.School.EMailSrvr.ToLower = "none" Then
            MsgBox("Your Email is not setup in DanceWorks." & Chr(13) & _
                "Go to Setup System and click on 'Setup Email'", MsgBoxStyle.Information, "Email Not Setup")
            Exit Sub
        End If

        ' The tab caption and option buttons choose the routine. AcctSelOpt2 or StmtSelOpt4
        ' selects the by-mail-code variant.
        If ReportTab.SelectedTab.Text = "Statements" Then
            If StmtSelOpt4.Checked = True Then
                EmailStmtsByMC()
            Else
                EmailStatements()
            End If
        ElseIf ReportTab.SelectedTab.Text = "Account Reports" And AcctRepOpt1.Checked = True Then
            If AcctSelOpt2.Checked = True Then
                EMailConfsByMC()
            Else
                EMailConfirmations()
            End If
        ElseIf ReportTab.SelectedTab.Text = "Account Reports" And AcctRepOpt14.Checked = True Then
            If AcctSelOpt2.Checked = True Then
                EmailTaxCByMC()
            Else
                EmailTaxC()
            End If
        ElseIf ReportTab.SelectedTab.Text = "Account Reports" And AcctRepOpt6.Checked = True Then
            ' Registration forms are emailed only when "No Classes" is selected; any other
            ' selection sends nothing.
            If RegFormList.SelectedItem = "No Classes" Then
                If AcctSelOpt2.Checked = True Then
                    EmailRegFormByMC()
                Else
                    EmailRegForm()
                End If
            End If
        End If

        LogFile = 0

    End Sub

End Class
