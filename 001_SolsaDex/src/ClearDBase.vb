''' <summary>
''' Lets the user pick which kinds of school data to wipe from the current session database, then
''' runs the matching Access SQL statements filtered by oGlobal.SchID. Load scales fonts and form
''' size and sets the date pickers. The first Activated event asks for confirmation, and LoadFields
''' then fills the record counts and the billing and tuition lists. btnClearDB_Click copies the
''' database file as a backup, runs one block per checked box and can delete whole accounts with
''' their students and child rows; it then compacts the file, resets connections and calls
''' LoadFields again. The CheckedChanged handlers keep dependent boxes consistent, so checking a
''' broad item also checks the narrower items it implies.
''' </summary>
Public Class ClearDBase
    ''' <summary>
    ''' Set on the first Activated event so the prompt and LoadFields run only once; Activated fires
    ''' again every time the form regains focus.
    ''' </summary>
    Dim Act As Boolean = False

    ''' <summary>
    ''' Fills the count labels and the two choice lists from the database. Both buttons are disabled
    ''' meanwhile, so a clear or a close cannot start mid-load. It is called on first activation and
    ''' again at the end of btnClearDB_Click to show the counts after clearing.
    ''' </summary>
    Private Sub LoadFields()
        Dim schoolManager As New _schoolManager

        ' With Step 10, the four PerformStep calls take the bar to 40 of 100; at the end the bar
        ' is set to Maximum and hidden.
        ProgressBar1.Visible = True
        ProgressBar1.Maximum = 100
        ProgressBar1.Step = 10
        ProgressBar1.Value = 0
        btnClearDB.Enabled = False
        btnMainMenu.Enabled = False
        ' Refresh repaints now because all this work runs on the UI thread, and no messages are
        ' pumped until the method returns.
        Me.Refresh()

        ' The adapter is given oGlobal's connection string so it works against the same database
        ' as the other queries here.
        TransPairTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString

        ' The second argument selects the status group: 0 fills the active labels, 1 the inactive
        ' ones and 2 the prospect ones, matching the Status values the delete passes query.
        AcctAct.Text = schoolManager.getCountofAccounts(oGlobal.SchID, 0).ToString
        ' The inactive account figure shown is one less than the count returned for status 1.
        AcctInact.Text = (schoolManager.getCountofAccounts(oGlobal.SchID, 1) - 1).ToString
        AcctPro.Text = schoolManager.getCountofAccounts(oGlobal.SchID, 2).ToString

        StuAct.Text = schoolManager.getCountofStudents(oGlobal.SchID, 0).ToString
        StuInact.Text = schoolManager.getCountofStudents(oGlobal.SchID, 1).ToString
        StuPro.Text = schoolManager.getCountofStudents(oGlobal.SchID, 2).ToString

        ProgressBar1.PerformStep()
        Me.Refresh()

        Me.Classes.Text = schoolManager.getCountofClasses(oGlobal.SchID).ToString
        Me.Costumes.Text = schoolManager.getCountofCostumes(oGlobal.SchID).ToString
        Me.CostumePO.Text = schoolManager.getCountofPOs(oGlobal.SchID).ToString

        ProgressBar1.PerformStep()
        Me.Refresh()

        ' Transaction counts are requested by a one-letter type code: "C" fills Chg and "P" fills
        ' Pmt.
        Dim ActiveTransCount As String = schoolManager.getCountofTrans(oGlobal.SchID, "C")
        Me.Chg.Text = ActiveTransCount.ToString
        ActiveTransCount = schoolManager.getCountofTrans(oGlobal.SchID, "P")
        Me.Pmt.Text = ActiveTransCount.ToString
        Dim ReturnactiveTransCount As String = schoolManager.getCountofTrans(oGlobal.SchID, "R")
        Dim ManualactiveTransCount As String = schoolManager.getCountofTrans(oGlobal.SchID, "M")

        ProgressBar1.PerformStep()
        Me.Refresh()

        Dim accountManager As New _accountManager
        ' Billing cycle names are listed in reader order, so a cycle's position in the list
        ' decides the BillingFreq value written later (position plus one). Setting SelectedIndex
        ' to 0 needs the reader to return at least one row; with no rows it throws.
        Dim rdr As OleDb.OleDbDataReader = accountManager.getAcctBillingTbl(oGlobal.SchID)
        AcctBilling.Items.Clear()
        Do While rdr.Read
            AcctBilling.Items.Add(rdr.Item("CycleName"))
        Loop
        AcctBilling.SelectedIndex = 0
        ' TuitionCalc starts at the school's saved choice; its index is the value chkCalcTuition
        ' later writes into TuitionSel.
        TuitionCalc.SelectedIndex = oGlobal.School.TuitionSelect

        ProgressBar1.PerformStep()
        Me.Refresh()

        ProgressBar1.Value = ProgressBar1.Maximum
        ProgressBar1.Visible = False
        btnClearDB.Enabled = True
        btnMainMenu.Enabled = True
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' The prompt shows the session name set in Load. Answering No closes the form before anything
    ''' is loaded.
    ''' </summary>
    Private Sub ClearDBase_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If Not Act Then
            Act = True
            If (MsgBox("This form allows you to select data" & Chr(13) & _
                       "to be cleared from this session." & Chr(13) & Chr(13) & _
                       CurrentSession.Text() & Chr(13) & Chr(13) & _
                       "Is that what you would like to do?", vbYesNo + vbQuestion, "Clear Session Data") = vbYes) Then
                LoadFields()
            Else
                Me.Close()
            End If
        End If
    End Sub

    Private Sub ClearDBase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fonts are only ever shrunk: a FontScale of 1.0 or above leaves them unchanged. Controls
        ' are typed Object, so .font is resolved at run time. Children of the three group boxes
        ' are not in Me.Controls, so each group box gets its own loop.
        If (oGlobal.FontScale < 1.0) Then
            For Each ctrl As Object In Me.Controls
                ctrl.font = New Font(CStr(ctrl.font.name), ctrl.font.size * oGlobal.FontScale)
            Next ctrl
            For Each ctrl As Object In Me.GroupBox1.Controls
                ctrl.font = New Font(CStr(ctrl.font.name), ctrl.font.size * oGlobal.FontScale)
            Next ctrl
            For Each ctrl As Object In Me.GroupBox2.Controls
                ctrl.font = New Font(CStr(ctrl.font.name), ctrl.font.size * oGlobal.FontScale)
            Next ctrl
            For Each ctrl As Object In Me.GroupBox3.Controls
                ctrl.font = New Font(CStr(ctrl.font.name), ctrl.font.size * oGlobal.FontScale)
            Next ctrl
        End If

        ' Width and height are multiplied by ScreenSize; for example 800 x 600 at 1.25 becomes
        ' 1000 x 750. The form is then centred on its parent.
        If (oGlobal.ScreenSize <> 1.0) Then
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If
        Me.CenterToParent()

        Me.Text = Application.ProductName & " -Clear Session Data V" & Application.ProductVersion()
        Me.CurrentSession.Text = oGlobal.School.SessionName

        ' IADate and PADate are the cutoffs for the inactive and prospect delete passes. CEDate
        ' becomes the Stop value written into StuHistory when enrollment is cleared. All of them
        ' default to today.
        Me.CADate.Value = Now.Date
        Me.CEDate.Value = Now.Date
        Me.IADate.Value = Now.Date
        Me.PADate.Value = Now.Date
    End Sub

    Private Sub btnMainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainMenu.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Everything runs in one pass on the UI thread after one confirmation: backup, per-checkbox
    ''' clears, optional transaction purge, setting updates, optional account deletion, then compact
    ''' and reload. Each checked box's statements run even if another box has already removed the
    ''' same rows, so overlaps (chkClasses and chkRecitals both delete RecHdr) simply repeat.
    ''' </summary>
    Private Sub btnClearDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearDB.Click
        If (MsgBox("Do you want to clear the selected items" & Chr(13) & _
                   "from Session: " & CurrentSession.Text() & " ?", vbYesNo + vbQuestion, "Clear Session Data") = vbYes) Then
            Me.UseWaitCursor = True
            ProgressBar1.Visible = True
            ' The main section has 20 PerformStep calls at Step 5, which exactly fills Maximum
            ' 100. Each call is followed by a 100 ms sleep on the UI thread, about two seconds in
            ' total whichever boxes are checked.
            ProgressBar1.Maximum = 100
            ProgressBar1.Step = 5
            ProgressBar1.Value = 0
            Me.Refresh()
            ' Copies the database file next to itself before any statement runs, overwriting any
            ' earlier copy. The new name keeps the text before the first dot, so DBName must
            ' contain a dot: "Studio.accdb" becomes "Studio-SCB.accdb" and "my.school.accdb"
            ' becomes "my-SCB.accdb".
            My.Computer.FileSystem.CopyFile(oGlobal.DBPath & oGlobal.DBName, oGlobal.DBPath & Microsoft.VisualBasic.Left(oGlobal.DBName, oGlobal.DBName.IndexOf(".")) & "-SCB" & ".accdb", True)

            If (chkAcctNotes.Checked) Then
                ExecQuery("UPDATE Account SET Notes='' WHERE SchID=" & oGlobal.SchID)
            End If
            ProgressBar1.PerformStep()
            System.Threading.Thread.Sleep(100)
            Me.Refresh()

            If (chkAcctGroups.Checked) Then
                ExecQuery("DELETE FROM AcctMail WHERE SchID=" & oGlobal.SchID)
            End If
            ProgressBar1.PerformStep()
            System.Threading.Thread.Sleep(100)
            Me.Refresh()

            If (chkAcctCCards.Checked) Then
                ' Resets the card fields and also CCMonthly and CCDate, the same two fields the
                ' recurring option sets. Checking this box also checks chkAcctRecurring, so both
                ' updates run.
                ExecQuery("UPDATE Account SET CCType=0, CCTrail='', CCExpire='', CCFName='', CCLName='', CCAddress='', CCCity='', CCState='', CCZip='', CCConsentID=0, CCMonthly=False, CCDate=1, CCToken='.' WHERE SchID=" & oGlobal.SchID)
            End If
            If (chkAcctRecurring.Checked) Then
                ExecQuery("UPDATE Account SET CCMonthly=False, CCDate=1 WHERE SchID=" & oGlobal.SchID)
            End If
            ProgressBar1.PerformStep()
            System.Threading.Thread.Sleep(100)
            Me.Refresh()

            If (chkAcctCustom.Checked) Then
                ExecQuery("UPDATE Account SET CT01=0, CT02=0, CT03=0, CT04=0, CT05=0, CT06=0, CT07=0, CT08=0, CT09=0, CT10=0, CT11=0, CT12=0" & " WHERE SchID=" & oGlobal.SchID)
            End If
            ProgressBar1.PerformStep()
            System.Threading.Thread.Sleep(100)
            Me.Refresh()

            If (chkStuNotes.Checked) Then
                ExecQuery("UPDATE Student SET Notes='' WHERE SchID=" & oGlobal.SchID)
            End If
            ProgressBar1.PerformStep()
            System.Threading.Thread.Sleep(100)
            Me.Refresh()

            If (chkStuGroups.Checked) Then
                ExecQuery("DELETE FROM StuMail WHERE SchID=" & oGlobal.SchID)
            End If
            ProgressBar1.PerformStep()
            System.Threading.Thread.Sleep(100)
            Me.Refresh()

            If (chkStuMeasurements.Checked) Then
                ExecQuery("UPDATE Student SET Bust=0, Hips=0, Waist=0, Inseam=0, Girth=0" & " WHERE SchID=" & oGlobal.SchID)
            End If
            ProgressBar1.PerformStep()
            System.Threading.Thread.Sleep(100)
            Me.Refresh()

            If (chkStuScanKey.Checked) Then
                ExecQuery("UPDATE Student SET ScanKey=''" & " WHERE SchID=" & oGlobal.SchID)
            End If
            ProgressBar1.PerformStep()
            System.Threading.Thread.Sleep(100)
            Me.Refresh()

            If (chkStuSkills.Checked) Then
                ExecQuery("DELETE FROM StuSkill WHERE SchID=" & oGlobal.SchID)
            End If
            ProgressBar1.PerformStep()
            System.Threading.Thread.Sleep(100)
            Me.Refresh()

            If (chkStuHist.Checked) Then
                ExecQuery("DELETE FROM StuHistory WHERE SchID=" & oGlobal.SchID)
            End If
            ProgressBar1.PerformStep()
            System.Threading.Thread.Sleep(100)
            Me.Refresh()

            If (chkStuRecital.Checked) Then
                ExecQuery("UPDATE ClRoster SET Recital=False WHERE SchID=" & oGlobal.SchID)
            End If
            ProgressBar1.PerformStep()
            System.Threading.Thread.Sleep(100)
            Me.Refresh()

            If (chkMarkInactive.Checked) Then
                ' Access reads #...# date literals as month/day/year, so the date is formatted
                ' with the invariant culture; a local format could otherwise swap day and month.
                ' Only rows still at Status 0 get today's InactiveDate, so existing inactive dates
                ' are kept.
                ExecQuery("UPDATE Account SET Status=1, InactiveDate=#" & Now.Date.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# WHERE Status=0 and SchID=" & oGlobal.SchID)
                ExecQuery("UPDATE Student SET Status=1, InactiveDate=#" & Now.Date.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# WHERE Status=0 and SchID=" & oGlobal.SchID)
                ' ClCur is zeroed here, and again when enrollment is cleared.
                ExecQuery("UPDATE Class SET ClCur=0 WHERE SchID=" & oGlobal.SchID)
            End If
            ProgressBar1.PerformStep()
            System.Threading.Thread.Sleep(100)
            Me.Refresh()

            ' Removes classes together with their costume links, staff assignments, staff
            ' Teach/Assist values, and recital headers and lines. Checking chkClasses also checks
            ' the enrollment, attendance and related boxes, so those blocks run too.
            If (chkClasses.Checked) Then
                ExecQuery("DELETE FROM Class WHERE SchID=" & oGlobal.SchID)
                ExecQuery("DELETE FROM ClCostume WHERE SchID=" & oGlobal.SchID)
                ExecQuery("DELETE FROM StaffClass WHERE SchID=" & oGlobal.SchID)
                ExecQuery("UPDATE Staff SET Teach=0, Assist=0 WHERE SchID=" & oGlobal.SchID)

                ExecQuery("DELETE FROM RecHdr WHERE SchID=" & oGlobal.SchID)
                ExecQuery("DELETE FROM RecLines WHERE SchID=" & oGlobal.SchID)
            End If
            ProgressBar1.PerformStep()
            System.Threading.Thread.Sleep(100)
            Me.Refresh()

            If (chkAttendance.Checked) Then
                ExecQuery("DELETE FROM ClAttend WHERE SchID=" & oGlobal.SchID)
            End If
            ProgressBar1.PerformStep()
            System.Threading.Thread.Sleep(100)
            Me.Refresh()

            If (chkEnrollment.Checked) Then
                ExecQuery("DELETE FROM ClRoster WHERE SchID=" & oGlobal.SchID)
                ExecQuery("UPDATE Class SET ClCur=0 WHERE SchID=" & oGlobal.SchID)
                ' Closes every StuHistory row still linked to a class. ClID becomes 0, Stop takes
                ' CEDate, and Comment takes the StuHistoryComment text with single quotes doubled
                ' for the SQL literal and cut to 255 characters.
                ExecQuery("UPDATE StuHistory SET ClID=0, Stop='" & Me.CEDate.Value & "', Comment='" & Microsoft.VisualBasic.Left(StuHistoryComment.Text.Replace("'", "''"), 255) & "' WHERE ClID>0")
                ExecQuery("UPDATE Student SET MTuition=0, ClassTime=0, NoClasses=0 WHERE SchID=" & oGlobal.SchID)
                ExecQuery("UPDATE Account SET MTuition=0, ClassTime=0 WHERE SchID=" & oGlobal.SchID)
            End If
            ProgressBar1.PerformStep()
            System.Threading.Thread.Sleep(100)
            Me.Refresh()

            If (chkClassNotes.Checked) Then
                ExecQuery("UPDATE Class SET Notes='' WHERE SchID=" & oGlobal.SchID)
            End If
            ProgressBar1.PerformStep()
            System.Threading.Thread.Sleep(100)
            Me.Refresh()

            If (chkWaitList.Checked) Then
                ExecQuery("DELETE FROM CLWaitList WHERE SchID=" & oGlobal.SchID)
                ExecQuery("UPDATE Class SET ClWait=0 WHERE SchID=" & oGlobal.SchID)
            End If
            If (chkRecitalSongs.Checked) Then
                ' Classes not in a recital get all four songs blanked with 00:00 lengths. Recital
                ' classes keep one placeholder song "S1" of 01:00 in the first slot.
                ExecQuery("UPDATE Class SET ClSong1='', ClSong2='', ClSong3='', ClSong4='', ClSLen1='00:00', ClSLen2='00:00',  ClSLen3='00:00', ClSLen4='00:00' WHERE SchID=" & oGlobal.SchID & " AND Recital=False")
                ExecQuery("UPDATE Class SET ClSong1='S1', ClSong2='', ClSong3='', ClSong4='', ClSLen1='01:00', ClSLen2='00:00',  ClSLen3='00:00', ClSLen4='00:00' WHERE SchID=" & oGlobal.SchID & " AND Recital=True")
            End If
            If (chkRecitals.Checked) Then
                ExecQuery("DELETE FROM RecHdr WHERE SchID=" & oGlobal.SchID)
                ExecQuery("DELETE FROM RecLines WHERE SchID=" & oGlobal.SchID)
            End If
            ProgressBar1.PerformStep()
            System.Threading.Thread.Sleep(100)
            Me.Refresh()

            If (chkCostumes.Checked) Then
                ExecQuery("DELETE FROM Costume WHERE SchID=" & oGlobal.SchID)
            End If
            ProgressBar1.PerformStep()
            System.Threading.Thread.Sleep(100)
            Me.Refresh()

            If (chkCostumePOs.Checked) Then
                ExecQuery("DELETE FROM ClCostume WHERE SchID=" & oGlobal.SchID)
                ExecQuery("DELETE FROM POReport WHERE SchID=" & oGlobal.SchID)
            End If
            ProgressBar1.PerformStep()
            System.Threading.Thread.Sleep(100)
            Me.Refresh()

            If (chkStaffHours.Checked) Then
                ExecQuery("DELETE FROM StaffHours WHERE SchID=" & oGlobal.SchID)
            End If
            ProgressBar1.PerformStep()
            System.Threading.Thread.Sleep(100)
            Me.Refresh()

            If (chkTrans.Checked) Then
                Dim tranManager As New SolsaDex._transManager
                ' The transaction phase reuses the bar: it restarts at 0 with Step 10, so the
                ' all-transactions branch ends at 60 (six steps) and the closed-only branch at 80
                ' (eight steps).
                ProgressBar1.Value = 0
                ProgressBar1.Step = 10
                Me.Refresh()

                ' Checking chkTrans also checks rbAllTrans through chkTrans_CheckedChanged, so one
                ' of the two options is normally selected here.
                If (rbAllTrans.Checked) Then
                    ExecQuery("DELETE FROM Trans WHERE SchID=" & oGlobal.SchID)
                    ProgressBar1.PerformStep()
                    System.Threading.Thread.Sleep(100)
                    Me.Refresh()

                    ExecQuery("DELETE FROM TransPair WHERE SchID=" & oGlobal.SchID)
                    ProgressBar1.PerformStep()
                    System.Threading.Thread.Sleep(100)
                    Me.Refresh()

                    ExecQuery("DELETE FROM PInvHdr WHERE SchID=" & oGlobal.SchID)
                    ProgressBar1.PerformStep()
                    System.Threading.Thread.Sleep(100)
                    Me.Refresh()

                    ExecQuery("DELETE FROM PInvLines WHERE SchID=" & oGlobal.SchID)
                    ProgressBar1.PerformStep()
                    System.Threading.Thread.Sleep(100)
                    Me.Refresh()

                    ExecQuery("DELETE FROM ChgHist WHERE SchID=" & oGlobal.SchID)
                    ProgressBar1.PerformStep()
                    System.Threading.Thread.Sleep(100)
                    Me.Refresh()

                    ExecQuery("DELETE FROM GLHist WHERE SchID=" & oGlobal.SchID)
                    ProgressBar1.PerformStep()
                    System.Threading.Thread.Sleep(100)
                    Me.Refresh()
                ElseIf (rbClosedTrans.Checked) Then
                    ' The closed-only branch removes fully paid (Balance 0) and voided ('V')
                    ' transactions. It still empties TransPair, the invoice tables, charge history
                    ' and GL history for the school.
                    ExecQuery("DELETE FROM Trans WHERE Balance=0 and SchID=" & oGlobal.SchID)
                    ProgressBar1.PerformStep()
                    System.Threading.Thread.Sleep(100)
                    Me.Refresh()

                    ExecQuery("DELETE FROM Trans WHERE Status='V' and SchID=" & oGlobal.SchID)
                    ProgressBar1.PerformStep()
                    System.Threading.Thread.Sleep(100)
                    Me.Refresh()

                    ExecQuery("DELETE FROM TransPair WHERE SchID=" & oGlobal.SchID)
                    ProgressBar1.PerformStep()
                    System.Threading.Thread.Sleep(100)
                    Me.Refresh()

                    ExecQuery("DELETE FROM PInvHdr WHERE SchID=" & oGlobal.SchID)
                    ProgressBar1.PerformStep()
                    System.Threading.Thread.Sleep(100)
                    Me.Refresh()

                    ExecQuery("DELETE FROM PInvLines" & " WHERE SchID=" & oGlobal.SchID)
                    ProgressBar1.PerformStep()
                    System.Threading.Thread.Sleep(100)
                    Me.Refresh()

                    ExecQuery("DELETE FROM ChgHist" & " WHERE SchID=" & oGlobal.SchID)
                    ProgressBar1.PerformStep()
                    System.Threading.Thread.Sleep(100)
                    Me.Refresh()

                    ExecQuery("DELETE FROM GLHist" & " WHERE SchID=" & oGlobal.SchID)
                    ProgressBar1.PerformStep()
                    System.Threading.Thread.Sleep(100)
                    Me.Refresh()

                    ' Remaining transactions are restated so that their amount equals the
                    ' outstanding balance. For example, Amount 100 with Balance 40 becomes Amount
                    ' 40 labelled 'Balance Foward'. Rows where Amount already equals Balance are
                    ' not touched.
                    ExecQuery("UPDATE Trans SET Amount=Balance, TDesc='Balance Foward' WHERE Amount<>Balance")
                    ProgressBar1.PerformStep()
                    System.Threading.Thread.Sleep(100)
                    Me.Refresh()
                End If
            End If
            ' The bar is reset so the account-deletion passes can advance it by one for each
            ' deleted account.
            ProgressBar1.Value = 0
            ProgressBar1.Maximum = 100
            Me.Refresh()

            If (chkCalcTuition.Checked) Then
                ' TuitionSel takes the list index as it is (0-based), for both accounts and
                ' students.
                ExecQuery("UPDATE Account SET TuitionSel=" & Me.TuitionCalc.SelectedIndex & " WHERE SchID=" & oGlobal.SchID)
                ExecQuery("UPDATE Student SET TuitionSel=" & Me.TuitionCalc.SelectedIndex & " WHERE SchID=" & oGlobal.SchID)
            End If
            If (chkAcctBilling.Checked) Then
                ' BillingFreq is stored 1-based: the first cycle in the list (index 0) writes 1,
                ' and the third writes 3.
                ExecQuery("UPDATE Account SET BillingFreq=" & Me.AcctBilling.SelectedIndex + 1 & " WHERE SchID=" & oGlobal.SchID)
            End If

            Dim rdr As OleDb.OleDbDataReader
            Dim rdr2 As OleDb.OleDbDataReader = ExecQueryReturnDR("SELECT StuID FROM Student WHERE AcctID=0")
            Dim AcctID As Integer
            Dim StuID As Integer
            ' Whole-account deletion needs a second, separate confirmation. Answering No skips
            ' only the deletion; the compact and reload below still run.
            If (chkDelActive.Checked = True Or chkDelInactive.Checked = True Or chkDelProspect.Checked = True) Then
                If (MsgBox("This will permanently delete Accounts and Students." & Chr(13) & _
                           "Are you sure you want to continue?", vbYesNo + vbQuestion, "Delete Accounts and Students") = vbYes) Then
                    'delete active 
                    If (chkDelActive.Checked = True) Then
                        ' Deletes every active account of the school, with no date test. For each
                        ' account, its transactions, pairs, mail groups and PO rows go first.
                        ' Then, for each of its students, the attendance, costume, roster, wait
                        ' list, history, mail and skill rows go, followed by the student itself.
                        ' The account row is deleted last.
                        rdr = ExecQueryReturnDR("SELECT AcctID FROM Account WHERE SchID=" & oGlobal.SchID & " AND Status=0")
                        Do While rdr.Read
                            AcctID = rdr.Item("AcctID")
                            ExecQuery("DELETE FROM Trans WHERE AcctID=" & AcctID)
                            ExecQuery("DELETE FROM TransPair WHERE AcctID=" & AcctID)
                            ExecQuery("DELETE FROM AcctMail WHERE AcctID=" & AcctID)
                            ExecQuery("DELETE FROM POReport WHERE AcctID=" & AcctID)
                            ' The student reader comes from ExecQueryReturnDR2 while the account
                            ' reader from ExecQueryReturnDR is still open. It is closed before the
                            ' next account is read.
                            rdr2 = ExecQueryReturnDR2("SELECT StuID FROM Student WHERE AcctID=" & AcctID)
                            Do While rdr2.Read
                                StuID = rdr2.Item("StuID")
                                ExecQuery("DELETE FROM ClAttend WHERE StuID=" & StuID)
                                ExecQuery("DELETE FROM ClCostume WHERE StuID=" & StuID)
                                ExecQuery("DELETE FROM ClRoster WHERE StuID=" & StuID)
                                ExecQuery("DELETE FROM ClWaitList WHERE StuID=" & StuID)
                                ExecQuery("DELETE FROM StuHistory WHERE StuID=" & StuID)
                                ExecQuery("DELETE FROM StuMail WHERE StuID=" & StuID)
                                ExecQuery("DELETE FROM StuSkill WHERE StuID=" & StuID)
                                ExecQuery("DELETE FROM Student WHERE StuID=" & StuID)
                                ' The labels count down live as rows are deleted. After this pass
                                ' both active labels are set to 0, and LoadFields later replaces
                                ' them with fresh counts.
                                StuAct.Text = (Val(StuAct.Text) - 1).ToString
                            Loop
                            rdr2.Close()
                            ExecQuery("DELETE FROM Account WHERE AcctID=" & AcctID)
                            AcctAct.Text = (Val(AcctAct.Text()) - 1).ToString
                            ' Adds one per deleted account and wraps with Mod, so the 100th
                            ' deletion shows 0 and the bar cycles instead of going past Maximum.
                            ProgressBar1.Value = (ProgressBar1.Value + 1) Mod ProgressBar1.Maximum
                            Me.Refresh()
                        Loop
                        rdr.Close()
                        AcctAct.Text = 0
                        StuAct.Text = 0
                    End If 'Del active
                    Dim DelAcct As Boolean
                    If (chkDelInactive.Checked = True) Then
                        DelAcct = False
                        ' Rows are processed in InactiveDate order. AcctID 10000 is never
                        ' selected, so this pass leaves it in place.
                        rdr = ExecQueryReturnDR("SELECT AcctID, InactiveDate FROM Account WHERE SchID=" & oGlobal.SchID & " and Status=1 and AcctID<>10000 ORDER BY InactiveDate") 'inactive
                        Do While rdr.Read
                            DelAcct = False
                            ' An inactive account is deleted when its InactiveDate is null, equals
                            ' 1/1/1900, or is at least one day before IADate. With IADate March
                            ' 10, an InactiveDate of March 1 gives DateDiff 9 and is deleted;
                            ' March 10 gives 0 and is kept.
                            If (IsDBNull(rdr.Item("InactiveDate"))) Then
                                DelAcct = True
                            ElseIf (rdr.Item("InactiveDate") = #1/1/1900#) Then
                                DelAcct = True
                            ElseIf (DateDiff(DateInterval.Day, rdr.Item("InactiveDate"), IADate.Value) > 0) Then
                                DelAcct = True
                            End If
                            If (DelAcct) Then
                                AcctID = rdr.Item("AcctID")
                                ExecQuery("DELETE FROM Trans WHERE AcctID=" & AcctID)
                                ExecQuery("DELETE FROM TransPair WHERE AcctID=" & AcctID)
                                ExecQuery("DELETE FROM AcctMail WHERE AcctID=" & AcctID)
                                ExecQuery("DELETE FROM POReport WHERE AcctID=" & AcctID)
                                rdr2 = ExecQueryReturnDR2("SELECT StuID FROM Student WHERE AcctID=" & AcctID)
                                Do While rdr2.Read
                                    StuID = rdr2.Item("StuID")
                                    ExecQuery("DELETE FROM ClAttend WHERE StuID=" & StuID)
                                    ExecQuery("DELETE FROM ClCostume WHERE StuID=" & StuID)
                                    ExecQuery("DELETE FROM ClRoster WHERE StuID=" & StuID)
                                    ExecQuery("DELETE FROM ClWaitList WHERE StuID=" & StuID)
                                    ExecQuery("DELETE FROM StuMail WHERE StuID=" & StuID)
                                    ExecQuery("DELETE FROM StuHistory WHERE StuID=" & StuID)
                                    ExecQuery("DELETE FROM StuSkill WHERE StuID=" & StuID)
                                    ExecQuery("DELETE FROM Student WHERE StuID=" & StuID)
                                    StuInact.Text = (Val(StuInact.Text) - 1).ToString
                                Loop
                                rdr2.Close()
                                ExecQuery("DELETE FROM Account WHERE AcctID=" & AcctID)
                                AcctInact.Text = (Val(AcctInact.Text()) - 1).ToString
                                ProgressBar1.Value = (ProgressBar1.Value + 1) Mod ProgressBar1.Maximum
                                Me.Refresh()
                            End If
                        Loop 'inactive
                        rdr.Close()
                    End If
                    Dim DelPros As Boolean
                    If (chkDelProspect.Checked = True) Then
                        DelPros = False
                        ' Prospects apply the same rule to DateReg against PADate: a null date,
                        ' 1/1/1900, or any date at least one day earlier means the account is
                        ' deleted.
                        rdr = ExecQueryReturnDR("SELECT AcctID, DateReg FROM Account WHERE SchID=" & oGlobal.SchID & " and Status=2") 'prospect
                        Do While rdr.Read
                            DelPros = False
                            If (IsDBNull(rdr.Item("DateReg"))) Then
                                DelPros = True
                            ElseIf (rdr.Item("DateReg") = #1/1/1900#) Then
                                DelPros = True
                            ElseIf (DateDiff(DateInterval.Day, rdr.Item("DateReg"), PADate.Value) > 0) Then
                                DelPros = True
                            End If
                            If (DelPros) Then
                                AcctID = rdr.Item("AcctID")
                                ExecQuery("DELETE FROM Trans WHERE AcctID=" & AcctID)
                                ExecQuery("DELETE FROM TransPair WHERE AcctID=" & AcctID)
                                ExecQuery("DELETE FROM AcctMail WHERE AcctID=" & AcctID)
                                ExecQuery("DELETE FROM POReport WHERE AcctID=" & AcctID)
                                rdr2 = ExecQueryReturnDR2("SELECT StuID FROM Student WHERE AcctID=" & AcctID)
                                Do While rdr2.Read
                                    StuID = rdr2.Item("StuID")
                                    ExecQuery("DELETE FROM ClAttend WHERE StuID=" & StuID)
                                    ExecQuery("DELETE FROM ClCostume WHERE StuID=" & StuID)
                                    ExecQuery("DELETE FROM ClRoster WHERE StuID=" & StuID)
                                    ExecQuery("DELETE FROM ClWaitList WHERE StuID=" & StuID)
                                    ExecQuery("DELETE FROM StuMail WHERE StuID=" & StuID)
                                    ExecQuery("DELETE FROM StuHistory WHERE StuID=" & StuID)
                                    ExecQuery("DELETE FROM StuSkill WHERE StuID=" & StuID)
                                    ExecQuery("DELETE FROM Student WHERE StuID=" & StuID)
                                    StuPro.Text = (Val(StuPro.Text) - 1).ToString
                                Loop
                                rdr2.Close()
                                ExecQuery("DELETE FROM Account WHERE AcctID=" & AcctID)
                                AcctPro.Text = (Val(AcctPro.Text()) - 1).ToString
                                ProgressBar1.Value = (ProgressBar1.Value + 1) Mod ProgressBar1.Maximum
                                Me.Refresh()
                            End If
                        Loop
                        rdr.Close()
                    End If
                End If
            End If
            Dim schManager As New _schoolManager
            ' Compacting runs on every confirmed clear, even when no box was checked.
            ' resetConnections follows, before LoadFields queries the compacted file again.
            schManager.CompactDB(oGlobal.DBPath & oGlobal.DBName)
            resetConnections()
            LoadFields()

            ' The success message and the wait-cursor reset come only after the reload has
            ' finished.
            MsgBox("Requested fields have been cleared" & Chr(13) & "Session: " & CurrentSession.Text(), vbInformation, "Clear Session Data")
            Me.UseWaitCursor = False
        End If
    End Sub

    ''' <summary>
    ''' Toggles by the button's caption, so the caption must be exactly "Select All Items" for the
    ''' select branch to run. Only the clearing boxes change; the three delete-account boxes keep
    ''' their state. Each assignment that changes a box raises CheckedChanged, so the cascade
    ''' handlers below also run.
    ''' </summary>
    Private Sub btnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click
        If (btnSelectAll.Text() = "Select All Items") Then
            btnSelectAll.Text = "Clear All Items"
            chkAcctNotes.Checked = True
            chkAcctGroups.Checked = True
            chkAcctCCards.Checked = True
            chkAcctRecurring.Checked = True
            chkAcctCustom.Checked = True
            chkStuNotes.Checked = True
            chkStuGroups.Checked = True
            chkStuMeasurements.Checked = True
            chkStuScanKey.Checked = True
            chkStuSkills.Checked = True
            chkStuHist.Checked = True
            chkStuRecital.Checked = True
            chkMarkInactive.Checked = True
            chkClasses.Checked = True
            chkAttendance.Checked = True
            chkEnrollment.Checked = True
            chkClassNotes.Checked = True
            chkWaitList.Checked = True
            chkRecitalSongs.Checked = True
            chkRecitals.Checked = True
            chkCostumes.Checked = True
            chkCostumePOs.Checked = True
            chkStaffHours.Checked = True
            chkTrans.Checked = True
            chkAcctBilling.Checked = True
            chkCalcTuition.Checked = True
        Else
            btnSelectAll.Text = "Select All Items"
            chkAcctNotes.Checked = False
            chkAcctGroups.Checked = False
            chkAcctCCards.Checked = False
            chkAcctRecurring.Checked = False
            chkAcctCustom.Checked = False
            chkStuNotes.Checked = False
            chkStuGroups.Checked = False
            chkStuMeasurements.Checked = False
            chkStuScanKey.Checked = False
            chkStuSkills.Checked = False
            chkStuHist.Checked = False
            chkStuRecital.Checked = False
            chkMarkInactive.Checked = False
            chkClasses.Checked = False
            chkAttendance.Checked = False
            chkEnrollment.Checked = False
            chkClassNotes.Checked = False
            chkWaitList.Checked = False
            chkRecitalSongs.Checked = False
            chkRecitals.Checked = False
            chkCostumes.Checked = False
            chkCostumePOs.Checked = False
            chkStaffHours.Checked = False
            chkTrans.Checked = False
            chkAcctBilling.Checked = False
            chkCalcTuition.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Only enables GroupBox3. Deletion itself still waits for btnClearDB_Click and its second
    ''' prompt.
    ''' </summary>
    Private Sub btnDelAccts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelAccts.Click
        GroupBox3.Enabled = True
    End Sub

    ''' <summary>
    ''' Checking selects all transactions by default. Unchecking clears and disables both options,
    ''' so neither transaction branch can run.
    ''' </summary>
    Private Sub chkTrans_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTrans.CheckedChanged
        If (chkTrans.Checked) Then
            rbAllTrans.Enabled = True
            rbClosedTrans.Enabled = True
            rbAllTrans.Checked = True
        Else
            rbAllTrans.Checked = False
            rbClosedTrans.Checked = False
            rbAllTrans.Enabled = False
            rbClosedTrans.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Clearing cards also resets the recurring fields, so the recurring box is forced on with it.
    ''' The next handler applies the reverse: turning recurring off turns cards off.
    ''' </summary>
    Private Sub chkAcctCCards_CheckedChanged(sender As Object, e As EventArgs) Handles chkAcctCCards.CheckedChanged
        If (chkAcctCCards.Checked) Then
            chkAcctRecurring.Checked = True
        End If
    End Sub
    Private Sub chkAcctRecurring_CheckedChanged(sender As Object, e As EventArgs) Handles chkAcctRecurring.CheckedChanged
        If Not (chkAcctRecurring.Checked) Then chkAcctCCards.Checked = False
    End Sub
    ''' <summary>
    ''' chkClasses implies seven narrower boxes. Unchecking attendance, class notes, enrollment,
    ''' wait list or recital songs unchecks chkClasses in turn. CheckedChanged fires only on a real
    ''' change, so these chains always stop.
    ''' </summary>
    Private Sub chkClasses_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkClasses.CheckedChanged
        If (chkClasses.Checked) Then
            chkStuRecital.Checked = True
            chkAttendance.Checked = True
            chkEnrollment.Checked = True
            chkClassNotes.Checked = True
            chkWaitList.Checked = True
            chkRecitalSongs.Checked = True
            chkCostumePOs.Checked = True
        End If
    End Sub
    Private Sub chkAttendance_CheckedChanged(sender As Object, e As EventArgs) Handles chkAttendance.CheckedChanged
        If Not (chkAttendance.Checked) Then chkClasses.Checked = False
    End Sub
    Private Sub chkClassNotes_CheckedChanged(sender As Object, e As EventArgs) Handles chkClassNotes.CheckedChanged
        If Not (chkClassNotes.Checked) Then chkClasses.Checked = False
    End Sub
    ''' <summary>
    ''' Checking enrollment shows the comment box whose text is written into StuHistory.Comment when
    ''' enrollment is cleared.
    ''' </summary>
    Private Sub chkEnrollment_CheckedChanged(sender As Object, e As EventArgs) Handles chkEnrollment.CheckedChanged
        If (chkEnrollment.Checked) Then
            Me.StuHistoryComment.Visible = True
            Me.StuHistoryLabel.Visible = True
        Else
            chkClasses.Checked = False
            Me.StuHistoryComment.Visible = False
            Me.StuHistoryLabel.Visible = False
        End If
    End Sub
    Private Sub chkWaitList_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkWaitList.CheckedChanged
        If Not (chkWaitList.Checked) Then chkClasses.Checked = False
    End Sub
    ''' <summary>
    ''' Songs imply recitals, and unchecking songs also unchecks chkClasses. Unchecking recitals
    ''' unchecks songs, which then unchecks chkClasses: recitals off, then songs off, then classes
    ''' off.
    ''' </summary>
    Private Sub chkRecitalSongs_CheckedChanged(sender As Object, e As EventArgs) Handles chkRecitalSongs.CheckedChanged
        If (chkRecitalSongs.Checked = True) Then
            chkRecitals.Checked = True
        Else : chkClasses.Checked = False
        End If
    End Sub
    Private Sub chkRecitals_CheckedChanged(sender As Object, e As EventArgs) Handles chkRecitals.CheckedChanged
        If Not (chkRecitals.Checked) Then chkRecitalSongs.Checked = False
    End Sub
    ''' <summary>
    ''' Costumes imply costume POs. Unchecking POs, or unchecking the student recital box, unchecks
    ''' costumes.
    ''' </summary>
    Private Sub chkCostumes_CheckedChanged(sender As Object, e As EventArgs) Handles chkCostumes.CheckedChanged
        If (chkCostumes.Checked) Then
            chkCostumePOs.Checked = True
        End If
    End Sub
    Private Sub chkCostumePOs_CheckedChanged(sender As Object, e As EventArgs) Handles chkCostumePOs.CheckedChanged
        If Not (chkCostumePOs.Checked) Then chkCostumes.Checked = False
    End Sub
    Private Sub chkStuRecital_CheckedChanged(sender As Object, e As EventArgs) Handles chkStuRecital.CheckedChanged
        If Not (chkStuRecital.Checked) Then chkCostumes.Checked = False
    End Sub
    ''' <summary>
    ''' The list can be edited only while its box is checked. The selected index is written only if
    ''' the box is checked when clearing runs.
    ''' </summary>
    Private Sub chkCalcTuition_CheckedChanged(sender As Object, e As EventArgs) Handles chkCalcTuition.CheckedChanged
        If (chkCalcTuition.Checked) Then
            TuitionCalc.Enabled = True
        Else
            TuitionCalc.Enabled = False
        End If
    End Sub
    Private Sub chkAcctBilling_CheckedChanged(sender As Object, e As EventArgs) Handles chkAcctBilling.CheckedChanged
        If (chkAcctBilling.Checked) Then
            AcctBilling.Enabled = True
        Else
            AcctBilling.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The date picker is shown only while its delete option is checked, and its value is read only
    ''' in that case.
    ''' </summary>
    Private Sub chkDelInactive_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelInactive.CheckedChanged
        If (chkDelInactive.Checked) Then
            IADate.Visible = True
        Else
            IADate.Visible = False
        End If
    End Sub

    Private Sub chkDelProspect_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDelProspect.CheckedChanged
        If (chkDelProspect.Checked) Then
            PADate.Visible = True
        Else
            PADate.Visible = False
        End If
    End Sub
End Class
