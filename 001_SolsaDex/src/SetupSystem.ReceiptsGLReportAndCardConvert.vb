Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports ADODB
Imports System.IO

Partial Public Class SetupSystem
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps the four list positions to scale factors 0.8, 1.0, 1.28 and 1.6. Any other index, such
    ''' as -1 when the selection is cleared, leaves the global value unchanged, but the line after
    ''' the Select still copies whatever value it holds into the per-computer settings.
    ''' </summary>
    Private Sub ScreenSizeList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ScreenSizeList.SelectedIndexChanged
        Select Case ScreenSizeList.SelectedIndex
            Case 0 : oGlobal.ScreenSize = 0.8
            Case 1 : oGlobal.ScreenSize = 1.0
            Case 2 : oGlobal.ScreenSize = 1.28
            Case 3 : oGlobal.ScreenSize = 1.6
        End Select
        oGlobal.Computer.ScreenSize = oGlobal.ScreenSize
    End Sub

    ''' <summary>
    ''' Index 0 is the 80 mm receipt type. Choosing it forces the tear-bar box off and locks it. Any
    ''' other index only re-enables the box and keeps its current checked state.
    ''' </summary>
    Private Sub PmtReceiptType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PmtReceiptType.SelectedIndexChanged
        If PmtReceiptType.SelectedIndex = 0 Then    '--- 80 mm receipt printers
            oGlobal.Computer.Receipt80 = True
            ' Unchecking a checked box raises chkTearBar_CheckedChanged, and that handler is what
            ' writes False into the computer's TearBar setting.
            chkTearBar.Checked = False
            chkTearBar.Enabled = False
        Else
            oGlobal.Computer.Receipt80 = False
            chkTearBar.Enabled = True
        End If
    End Sub

    Private Sub PmtReceiptPrinter_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PmtReceiptPrinter.SelectedIndexChanged
        ' Mid$ from position 1 with length 255 keeps at most the first 255 characters of the
        ' printer name. A longer name is stored truncated.
        oGlobal.Computer.ReceiptPtr = Mid$(PmtReceiptPrinter.Text, 1, 255)
    End Sub

    Private Sub ReceiptCopies_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReceiptCopies.ValueChanged
        ' The isLoaded guard stops the value assigned while the form is still loading from being
        ' written back over the stored copy count.
        If isLoaded Then
            oGlobal.Computer.ReceiptCopies = Convert.ToInt32(ReceiptCopies.Value)
        End If
    End Sub

    Private Sub chkTearBar_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTearBar.CheckedChanged
        oGlobal.Computer.TearBar = chkTearBar.Checked
    End Sub

    ''' <summary>
    ''' Recalculates tuition for every row of the Student table already held in DB_Setup, one at a
    ''' time. Each call passes the current school ID with the row's account, student and
    ''' tuition-selection values.
    ''' </summary>
    Private Sub btnRecalculateTuition_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRecalculateTuition.Click
        Dim cClass As New _classManager
        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 1
        For Each s As DB_Setup.StudentRow In DB_Setup.Student
            cClass.ReCalcTuition(oGlobal.SchID, s.AcctID, s.StuID, s.TuitionSel)
            ' The bar is not sized to the number of students. It steps by one and wraps through
            ' Mod, so with Maximum 100 it runs 1, 2 … 99, 0, 1 and shows activity rather than a
            ' percentage.
            ProgressBar1.Value = (ProgressBar1.Value + 1) Mod ProgressBar1.Maximum
            ' IndexOf is zero-based, so with 40 students the caption reads "0 of 40" for the first
            ' and "39 of 40" for the last.
            GroupBox14.Text = "Recalculate Tuition " & Me.DB_Setup.Student.Rows.IndexOf(s) & " of " & Me.DB_Setup.Student.Rows.Count
            ' DoEvents lets the bar and caption repaint between students. It also lets other
            ' queued UI events run while the loop is still going.
            System.Windows.Forms.Application.DoEvents()
        Next
        ' Once the loop finishes, the bar is pinned full and the group caption goes back to its
        ' plain title.
        ProgressBar1.Value = ProgressBar1.Maximum
        GroupBox14.Text = "Recalculate Tuition"
        MsgBox("Tuition Recalculation is complete.", MsgBoxStyle.Information, "Setup System")
    End Sub

    ''' <summary>
    ''' Prints the school's GL number report on a printer chosen in the standard print dialog.
    ''' </summary>
    Private Sub btnPrintGLAccts_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrintGLAccts.Click
        Dim oReport As New ReportDocument
        Dim oPS As System.Drawing.Printing.PrinterSettings = New System.Drawing.Printing.PrinterSettings
        Dim osPS As System.Drawing.Printing.PageSettings = New System.Drawing.Printing.PageSettings
        Dim dlgPrint As PrintDialog = New PrintDialog
        ' The wait cursor is set and DoEvents is called so the cursor appears before the report
        ' file is loaded.
        Me.UseWaitCursor = True
        System.Windows.Forms.Application.DoEvents()


        Try
        oReport.FileName = oGlobal.ReportPath & "\SchGLNos.rpt"
        ' The selection formula limits the report to rows whose School.SchID equals the current
        ' school ID, inserted as a bare number.
        oReport.RecordSelectionFormula = "{School.SchID}=" & oGlobal.SchID
        ' Database logon details are applied to the report before any print or display so that it
        ' can reach its data source.
        oGlobal.SetDBLogonForReport(oReport)
            dlgPrint.AllowSelection = True
            dlgPrint.AllowSomePages = True
            If dlgPrint.ShowDialog = Windows.Forms.DialogResult.OK Then
                oPS = dlgPrint.PrinterSettings
                osPS = dlgPrint.PrinterSettings.DefaultPageSettings
                ' Prints with collation off, using the printer and default page settings taken
                ' from the dialog. Cancelling the dialog prints nothing.
                oReport.PrintToPrinter(oPS, osPS, False)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The report is disposed on every path: after printing, after a cancel and after an
            ' error.
            oReport.Dispose()
        End Try
        Me.UseWaitCursor = False
    End Sub

    ''' <summary>
    ''' Loads the same report with the same school filter and logon, then shows it in ReportDisplay
    ''' instead of printing it.
    ''' </summary>
    Private Sub btnDisplayGLAccts_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDisplayGLAccts.Click
        Dim oReport As New ReportDocument
        Me.UseWaitCursor = True
        System.Windows.Forms.Application.DoEvents()

        Try
        oReport.FileName = oGlobal.ReportPath & "\SchGLNos.rpt"
        oReport.RecordSelectionFormula = "{School.SchID}=" & oGlobal.SchID
        oGlobal.SetDBLogonForReport(oReport)

        ' On success the report object is handed to ReportDisplay and is not disposed here. Only
        ' the error path below disposes it.
        ReportDisplay.ShowReport(oReport)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Display Report Error")
            oReport.Dispose()
        End Try
        Me.UseWaitCursor = False
    End Sub


    ''' <summary>
    ''' A right-button press on Label83 makes btnCCSnapConvert the visible conversion button, and
    ''' the Label84 handler below does the reverse. Left or middle presses change nothing.
    ''' </summary>
    Private Sub Label83_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label83.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            btnCConvert.Visible = False
            btnCCSnapConvert.Visible = True
        End If
    End Sub

    Private Sub Label84_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label84.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            btnCConvert.Visible = True
            btnCCSnapConvert.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Unlocks the processor list and both merchant ID boxes. A successful test in btnCCTest_Click
    ''' locks them again.
    ''' </summary>
    Private Sub btnCCEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCCEdit.Click
        CCProcessorList.Enabled = True
        CCUserName.Enabled = True
        CCPassword.Enabled = True
    End Sub

    Private Sub btnCCTest_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCCTest.Click
        ' Only the third processor entry (index 2) is acted on. With any other selection the click
        ' does nothing at all.
        If CCProcessorList.SelectedIndex = 2 Then
            Dim xTrans As New _transManager
            ' Both IDs must be at least two characters long and identical apart from their last
            ' two characters. For example, "ABC123CP" and "ABC123NP" pass because both reduce to
            ' "ABC123". A shorter or mismatched pair gets the invalid-ID message instead.
            If CCUserName.TextLength >= 2 AndAlso CCPassword.TextLength >= 2 AndAlso Microsoft.VisualBasic.Left(CCUserName.Text, CCUserName.TextLength - 2) = Microsoft.VisualBasic.Left(CCPassword.Text, CCPassword.TextLength - 2) Then
                CCUserName.Focus()
                Me.UseWaitCursor = True
                Me.Refresh()
                ' The test button and both conversion buttons are disabled or hidden during the
                ' attempt. A conversion button is shown again only after a successful
                ' initialisation.
                btnCCTest.Enabled = False
                btnCConvert.Visible = False
                btnCCSnapConvert.Visible = False
                ' If checkTokenExpire does not return True, no profile is initialised and no
                ' message is shown. The cursor and test button are still restored after the If.
                If xTrans.checkTokenExpire = True Then
                    If xTrans.EVOInitializeMerchantProfile(CCUserName.Text, CCPassword.Text) Then
                        ' The user-name box carries the card-present merchant ID and the password
                        ' box the card-not-present ID. Both are kept globally, then written to
                        ' EVOSnap with single quotes doubled.
                        oGlobal.EVOMerchantIDCardPresent = CCUserName.Text
                        oGlobal.EVOMerchantIDCardNotPresent = CCPassword.Text
                        ' Neither UPDATE has a WHERE clause, so every row of EVOSnap and of School
                        ' receives these values.
                        ExecQuery("UPDATE EVOSnap SET ServiceID='" & Replace(oGlobal.EVOServiceID, "'", "''") & "', MerchantIDCardPresent='" & Replace(oGlobal.EVOMerchantIDCardPresent, "'", "''") & "', MerchantIDCardNotPresent='" & Replace(oGlobal.EVOMerchantIDCardNotPresent, "'", "''") & "'")
                        ExecQuery("UPDATE School SET CCProcessor = 'EVO'")
                        oGlobal.School.CCProcessor = "EVO"
                        oGlobal.isEVO = True
                        CCProcessorList.Enabled = False
                        CCUserName.Enabled = False
                        CCPassword.Enabled = False
                        MsgBox("Snap* setup is successful." & vbCr & _
                               "School and Snap* tables updated.", MsgBoxStyle.Information, "Test Credit Card Settings")
                        ' Chooses which conversion button to reveal from the school's stored
                        ' CCUserName. A DBNull value, "V5.7" or an empty string shows btnCConvert,
                        ' and any other value shows btnCCSnapConvert.
                        If IsDBNull(oGlobal.School.CCUserName) = False Then
                            If Not (oGlobal.School.CCProcessor = "NONE" And oGlobal.School.CCUserName = "") Then
                                If oGlobal.School.CCUserName = "V5.7" Or oGlobal.School.CCUserName = "" Then
                                    btnCConvert.Visible = True
                                Else
                                    btnCCSnapConvert.Visible = True
                                End If
                            End If
                        Else
                            btnCConvert.Visible = True
                        End If
                    Else
                        ' On a failed profile initialisation the fields stay editable and no table
                        ' is changed, so the user can correct the IDs and test again.
                        MsgBox("Snap* setup failed." & vbCr & _
                                "Merchant Profile Initialization Failed.", _
                                MsgBoxStyle.Critical, "Initialize Merchant Profile")
                    End If
                End If
                Me.UseWaitCursor = False
                btnCCTest.Enabled = True
            Else
                MsgBox("Invalid Merchant IDs Provided", MsgBoxStyle.Critical, "Initialize Merchant Profile")
            End If
        End If
    End Sub

    ''' <summary>
    ''' After confirmation, authorises each stored card number of active accounts through
    ''' _transManager. On success it replaces the stored number with the returned token and trailing
    ''' digits. Failures are collected for a report file and an optional printout.
    ''' </summary>
    Private Sub btnCConvert_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCConvert.Click
        If MsgBox("In order to continue to process credit cards in DanceWorks 6," & vbCr & _
                  "the credit card numbers on file for active accounts must be" & vbCr & _
                  "converted to the new DanceWorks 6 format." & vbCr & vbCr & _
                    "Credit cards for inactive accounts will not be converted" & vbCr & _
                    "and will be deleted." & vbCr & vbCr & _
                  "Do you want to continue?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Convert Credit Cards") = MsgBoxResult.Yes Then
            ' Both global card flags are cleared before any authorisation in this run.
            oGlobal.isSwipe = False
            oGlobal.isPresent = False
            btnCConvert.Enabled = False
            Dim xCrypt As New Chilkat.Crypt2
            Dim xTrans As New _transManager
            Dim iAcctID, iCCType, iResp As Integer
            Dim sCCNumber, sCCExpire, sCCCardNo, sCCCVV As String
            Dim sCCExpMonth, sCCExpYear, sFailed As String
            Dim sFName, sLName, sAdr, sCity, sState, sZip As String
            sFailed = ""
            Dim sEVOToken As String = ""
            Dim sEVOCCTrail As String = ""
            Dim sEVORespCode As String = ""
            Dim sEVOTransID As String = ""

            ' Sets up Chilkat Crypt2 for 3DES in CBC mode with a 128-bit key length and base64
            ' text encoding. These settings and the derived key have to match the ones used when
            ' the numbers were stored, or DecryptStringENC cannot recover them.
            xCrypt.UnlockComponent("YOUR_CHILKAT_UNLOCK_CODE")
            xCrypt.CryptAlgorithm = "3des"
            xCrypt.CipherMode = "cbc"
            xCrypt.KeyLength = 128

            Dim sKey As String
            ' The secret key is generated from a passphrase in hex form, then loaded back from
            ' that same hex string.
            sKey = xCrypt.GenEncodedSecretKey("YOUR_KEY_PASSPHRASE", "hex")
            xCrypt.SetEncodedKey(sKey, "hex")
            xCrypt.EncodingMode = "base64"

            Dim N As Integer = 0
            ConvertProgress.Visible = True
            ConvertProgress.Value = N
            ' Header row for the failure list. The failure rows built below use a 6-character
            ' expiry column, a 50-character name column and a 14-character phone column.
            ListBox1.Items.Add("ccexp Active Account Name".PadRight(51) & "   Phone       EMail address")
            Me.Refresh()

            ' First selects active accounts (Status=0) that have a card type and no consent ID,
            ' sorted by last and then first name. Only when that returns nothing does it reopen
            ' with accounts holding a non-empty CCNumber, which picks up cards whose type was
            ' never set.
            Dim oRDR As OleDb.OleDbDataReader = ExecQueryReturnDR("SELECT * FROM Account WHERE Status=0 and CCType>0 and CCConsentID=0 ORDER BY LName,FName")
            If oRDR.HasRows = False Then
                oRDR.Close()
                oRDR = ExecQueryReturnDR("SELECT * FROM Account WHERE Status=0 and CCNumber<>'' and CCConsentID=0 ORDER BY LName,FName")
            End If
            Do While oRDR.Read
                iAcctID = oRDR.Item("AcctID")
                ' FName, LName, State, CCType and CCNumber are read without ToString, so a DBNull
                ' in any of them raises an exception out of this handler. Address, City, ZipCode
                ' and CCExpire go through ToString, so a null in those becomes an empty string.
                sFName = oRDR.Item("FName")
                sLName = oRDR.Item("LName")
                sAdr = oRDR.Item("Address").ToString
                sCity = oRDR.Item("City").ToString
                sState = oRDR.Item("State")
                sZip = oRDR.Item("ZipCode").ToString
                iCCType = oRDR.Item("CCType")
                sCCNumber = oRDR.Item("CCNumber")
                sCCExpire = oRDR.Item("CCExpire").ToString
                If Not IsDBNull(oRDR.Item("CCCVV")) Then
                    sCCCVV = oRDR.Item("CCCVV")
                Else
                    sCCCVV = ""
                End If
                ' A stored value longer than 16 characters is treated as base64 ciphertext and
                ' decrypted. A value of 16 characters or fewer, such as a plain 16-digit number,
                ' is used as it is.
                If sCCNumber.Length > 16 Then
                    sCCCardNo = xCrypt.DecryptStringENC(sCCNumber)
                Else
                    sCCCardNo = sCCNumber
                End If
                ' When no type is stored, the type is inferred from the first digit: 3→1, 6→2,
                ' 5→3, 4→4. Any other leading digit leaves the type at 0.
                If iCCType = 0 Then
                    Select Case Microsoft.VisualBasic.Left(sCCCardNo, 1)
                        Case "3" : iCCType = 1
                        Case "6" : iCCType = 2
                        Case "5" : iCCType = 3
                        Case "4" : iCCType = 4
                    End Select
                End If
                ' Rows whose card number comes out empty are skipped entirely, including the
                ' progress step.
                If sCCCardNo.Length <> 0 Then
                    ' An expiry shorter than 4 characters becomes month 12 of the current year,
                    ' written as the year's last two digits.
                    If sCCExpire.Length < 4 Then
                        sCCExpYear = Microsoft.VisualBasic.Right(Now.Year.ToString(), 2)
                        sCCExpMonth = 12
                    Else
                        ' Otherwise the last two characters are the year and the first two the
                        ' month. A year whose 2000-based value is before the current year is
                        ' replaced by the current year. A month of 0 or above 12 becomes 12, so
                        ' "1399" turns into "1299". Non-numeric text makes CInt throw.
                        sCCExpYear = Microsoft.VisualBasic.Right(sCCExpire, 2)
                        If (CInt(sCCExpYear) + 2000) < Now.Year Then      '--- Ignore the year entry if it is less than current year
                            sCCExpYear = Microsoft.VisualBasic.Right(Now.Year.ToString(), 2)
                        End If
                        sCCExpMonth = Microsoft.VisualBasic.Left(sCCExpire, 2)
                        If CInt(sCCExpMonth) > 12 Or CInt(sCCExpMonth) = 0 Then
                            sCCExpMonth = "12"
                        End If
                    End If
                    ' The rebuilt expiry is always four characters in MMYY form. This value is the
                    ' one sent for authorisation and saved on success.
                    sCCExpire = sCCExpMonth & sCCExpYear
                    ' Authorisation only happens when isEVO is set. Otherwise cards are only
                    ' counted on the progress bar and nothing in the table changes.
                    If oGlobal.isEVO Then
                        iResp = 0
                        sEVOToken = ""
                        ' Sets PmtKind from the first digit: 3→A, 4→V, 5→M, 6→D. Any other digit
                        ' leaves the value from the previous card.
                        Select Case Microsoft.VisualBasic.Left(sCCCardNo, 1)
                            Case "3" : oGlobal.PmtKind = "A"
                            Case "4" : oGlobal.PmtKind = "V"
                            Case "5" : oGlobal.PmtKind = "M"
                            Case "6" : oGlobal.PmtKind = "D"
                        End Select
                        ' Only sEVOToken is cleared before each call. After a True result, the
                        ' token and sEVOCCTrail values are read back and saved to the account.
                        If xTrans.EVOAuthorizeCard(sCCCardNo, sCCExpire, sCCCVV, 1, "", "", sFName, sLName, sAdr, sCity, sState, sZip, _
                        sEVOToken, sEVOCCTrail, sEVORespCode, sEVOTransID) Then
                            N = N + 1
                            ' On success the normalised expiry, billing name and address, CVV,
                            ' inferred type, trail and token are saved. CCConsentID is set to 0
                            ' and CCNumber is blanked, so the full number is no longer kept in the
                            ' row.
                            ExecQuery("UPDATE Account SET CCType=" & iCCType & _
                                                  ", CCTrail='" & Replace(sEVOCCTrail, "'", "''") & _
                                                 "', CCExpire='" & Replace(sCCExpire, "'", "''") & _
                                                  "', CCFName='" & sFName.Replace("'", "''") & _
                                                  "', CCLName='" & sLName.Replace("'", "''") & _
                                                  "', CCAddress='" & sAdr.Replace("'", "''") & _
                                                   "', CCCity='" & sCity.Replace("'", "''") & _
                                                  "', CCState='" & sState.Replace("'", "''") & _
                                                    "', CCZip='" & sZip.Replace("'", "''") & _
                                                    "', CCCVV='" & Replace(sCCCVV, "'", "''") & _
                                               "', CCConsentID=" & iResp & _
                                                    ", CCToken='" & Replace(sEVOToken, "'", "''") & _
                                                 "', CCNumber='' WHERE AcctID=" & iAcctID)
                        Else
                            ' On failure the account's stored number is left untouched. Its
                            ' expiry, name, phone and email are added both to the text for
                            ' BadCards.txt and to ListBox1 in fixed-width columns.
                            sFailed = sFailed & _
                                       sCCExpire.PadRight(6) & _
                                       (sFName & " " & sLName).PadRight(50) & " " & _
                                       oRDR.Item("Phone").ToString.PadRight(14) & " " & _
                                       oRDR.Item("EMail") & vbCrLf
                            ListBox1.Items.Add(sCCExpire.PadRight(6) & _
                           (sFName & " " & sLName).PadRight(50) & " " & _
                           oRDR.Item("Phone").ToString.PadRight(14) & " " & _
                           oRDR.Item("EMail"))
                        End If
                    End If
                    ' Same wrap-around stepping as in the tuition loop, so the bar only signals
                    ' activity.
                    ConvertProgress.Value = (ConvertProgress.Value + 1) Mod ConvertProgress.Maximum
                    Me.Refresh()
                End If
            Loop
            oRDR.Close()
            ConvertProgress.Value = 0
            ConvertProgress.Visible = False
            ' The count covers only successful authorisations, not every row that was read.
            MsgBox("Credit card conversion complete." & vbCr & N.ToString & " card numbers were converted.", MsgBoxStyle.Information, "Credit Card Conversion")
            If sFailed.Length > 0 Then
                Dim A As StreamWriter
                ' Passing False overwrites any earlier BadCards.txt in the Documents folder under
                ' INIPath instead of appending to it.
                A = My.Computer.FileSystem.OpenTextFileWriter(oGlobal.INIPath & "\Documents\BadCards.txt", False)
                A.WriteLine("Credit cards for the following accounts were unable to be converted:")
                A.WriteLine(" ")
                A.WriteLine("ccexp Active Account Name".PadRight(51) & "   Phone       EMail address")
                A.WriteLine(sFailed)
                A.Close()
                lblConvertComplete.Text = "The list of active account credit cards that were not converted is saved at the following location:" & vbCr & oGlobal.INIPath & "\Documents\BadCards.txt"
                lblConvertComplete.Visible = True
                ListBox1.Visible = True
                MsgBox("The credit cards listed below were unable to be converted." & vbCr & _
                       "You should contact the customers on this list for a" & vbCr & _
                       "valid credit card number and expiration date.", MsgBoxStyle.Information, "Failed Credit Card Conversions")
                If MsgBox("Please click 'OK' to print this page now.", MsgBoxStyle.OkCancel, "Print BadCards.txt") = MsgBoxResult.Ok Then
                    Dim oPS As System.Drawing.Printing.PrinterSettings = New System.Drawing.Printing.PrinterSettings
                    Dim dlgPrint As PrintDialog = New PrintDialog
                    PrintDocument1.DocumentName = "BadCards.txt"
                    ' The failure text is placed in stringToPrint before PrintDocument1.Print is
                    ' called.
                    stringToPrint = sFailed
                    Try
                        dlgPrint.AllowSelection = True
                        dlgPrint.AllowSomePages = True
                        If dlgPrint.ShowDialog = Windows.Forms.DialogResult.OK Then
                            PrintDocument1.PrinterSettings = dlgPrint.PrinterSettings
                            PrintDocument1.DefaultPageSettings = dlgPrint.PrinterSettings.DefaultPageSettings
                            PrintDocument1.Print()
                        End If
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                End If
            End If
        End If
        ' Whatever the answer to the first prompt, the button ends up re-enabled but hidden.
        btnCConvert.Enabled = True
        btnCConvert.Visible = False
    End Sub

    ''' <summary>
    ''' Fetches converted card data for the merchant ID prefix through _snapconvertManager. Then,
    ''' for each database file DBase01 to DBase10 that exists, it upgrades the schema, refreshes the
    ''' EVOSnap settings and writes tokens onto accounts matched by consent ID. The original
    ''' connection string is restored afterwards.
    ''' </summary>
    Private Sub btnCCSnapConvert_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCCSnapConvert.Click
        Dim xSnapConvert As New _snapconvertManager
        Dim xAccount As New _accountManager
        Dim xCards As List(Of SnapConvert)
        Dim xSnap As SnapConvert


        Dim iDBNumber As Integer
        Dim sCCType As String
        Dim sConnect As String


        sConnect = oGlobal.ConnectionString

        ' Refuses to run when the floating user count is above 1. The message subtracts one to
        ' leave out this copy.
        If Login.LFile1.FloatingUsersCount > 1 Then
            MsgBox("There are " & Login.LFile1.FloatingUsersCount - 1 & _
                   " other users of " & Application.ProductName & " running, please" & vbCr & _
                   "exit from all other copies of " & Application.ProductName & " and try this operation again." & vbCr & vbCr & _
                   "If you continue to receive this message, try re-booting your computer or Connect to Technician from www.support.example", _
                          MsgBoxStyle.Critical)
            Exit Sub
        End If
        Me.UseWaitCursor = True
        ' Same prefix rule as btnCCTest_Click. The shared prefix of the two IDs is what is passed
        ' to getSnapConvertData and resetSnapData.
        If CCUserName.TextLength >= 2 AndAlso CCPassword.TextLength >= 2 AndAlso Microsoft.VisualBasic.Left(CCUserName.Text, CCUserName.TextLength - 2) = Microsoft.VisualBasic.Left(CCPassword.Text, CCPassword.TextLength - 2) Then
            sCCType = Microsoft.VisualBasic.Left(CCUserName.Text, CCUserName.TextLength - 2)
            xCards = xSnapConvert.getSnapConvertData(sCCType)
            ' When no cards come back, a correct passkey triggers resetSnapData and then a second
            ' fetch if the reset reports more than zero. A blank entry, including a cancelled
            ' InputBox, or a wrong key exits instead.
            If xCards.Count = 0 Then
                Dim xSchool As New _schoolManager
                Dim sKey As String = InputBox("Service returned no new credit cards to convert." & vbCr & vbCr & _
                                              "To reset and convert again Input PassKey.", "Snap* Convert", "")
                If sKey.Length = 0 Then
                    btnCCSnapConvert.Visible = False
                    Me.UseWaitCursor = False
                    Exit Sub
                Else
                    If xSchool.chkPassKey(sKey) Then
                        If xSnapConvert.resetSnapData(Microsoft.VisualBasic.Left(CCUserName.Text, CCUserName.Text.Length - 2)) > 0 Then
                            xCards = xSnapConvert.getSnapConvertData(Microsoft.VisualBasic.Left(CCUserName.Text, CCUserName.TextLength - 2))
                        Else
                            MsgBox("No new credit card records retrieved.", MsgBoxStyle.OkOnly, "Snap* Convert")
                            btnCCSnapConvert.Visible = False
                            Me.UseWaitCursor = False
                            Exit Sub
                        End If
                    Else
                        MsgBox("PassKey is incorrect.", MsgBoxStyle.OkOnly, "Snap* Convert")
                        btnCCSnapConvert.Visible = False
                        Me.UseWaitCursor = False
                        Exit Sub
                    End If
                End If
            End If
            ConvertProgress.Minimum = 0
            ' The bar maximum equals the card count. The bar is reset to 0 for each database, so
            ' every database counts through the full list.
            ConvertProgress.Maximum = xCards.Count
            ConvertProgress.Visible = True
            LblMax.Text = xCards.Count.ToString
            LblCount.Visible = True
            Lblof.Visible = True
            LblMax.Visible = True
            LblDBase.Visible = True
            ' Format "00" gives file names DBase01 through DBase10. Numbers whose file does not
            ' exist are skipped.
            For iDBNumber = 1 To 10
                ConvertProgress.Value = 0
                LblCount.Text = "0"
                If My.Computer.FileSystem.FileExists(oGlobal.DBPath & "\DBase" & iDBNumber.ToString("00") & ".accdb") Then
                    LblDBase.Text = "DBase" & iDBNumber.ToString("00")
                    ' ExecQuery follows the global connection string, so the string is switched to
                    ' this file and connections are reset. The original string is restored at the
                    ' end and on the EVOSnap failure exit.
                    oGlobal.ConnectionString = oGlobal.Provider & "Data Source=" & oGlobal.DBPath & "\DBase" & iDBNumber.ToString("00") & ".accdb"
                    resetConnections()
                    Try
                        ' Each schema change sits in its own Try with an empty Catch. If an ALTER
                        ' fails, for example because the column already exists, the backfill
                        ' UPDATEs after it in that block are skipped without notice.
                        ExecQuery("ALTER TABLE Trans ADD COLUMN EVOTransID Text(50)")
                        ExecQuery("UPDATE Trans SET EVOTransID='.' WHERE SchID=1 AND EVOTransID IS NULL")
                        ExecQuery("UPDATE Trans SET EVOTransID='.' WHERE SchID=1 AND EVOTransID=''")
                    Catch ex As Exception
                    End Try
                    Try
                        ExecQuery("ALTER TABLE Account ADD COLUMN CCToken Text(100)")
                        ExecQuery("UPDATE Account SET CCToken='.' WHERE SchID=1 AND CCToken IS NULL")
                        ExecQuery("UPDATE Account SET CCToken='.' WHERE SchID=1 AND CCToken=''")
                    Catch ex As Exception
                    End Try
                    Try
                        ExecQuery("ALTER TABLE Account ALTER COLUMN CCTrail Text(20)")
                        ExecQuery("ALTER TABLE Trans ALTER COLUMN CCard Text(20)")
                    Catch ex As Exception
                    End Try
                    Try
                        ' If updating EVOSnap fails, the table is dropped (errors ignored),
                        ' recreated and given one parameterised row using oGlobal.SchID. Failure
                        ' at that point restores the original connection and leaves the handler,
                        ' so later databases are not processed.
                        ExecQuery("UPDATE EVOSnap SET SchID=1, ServiceID='" & Replace(oGlobal.EVOServiceID, "'", "''") & "', MerchantIDCardPresent='" & Replace(oGlobal.EVOMerchantIDCardPresent, "'", "''") & "', MerchantIDCardNotPresent='" & Replace(oGlobal.EVOMerchantIDCardNotPresent, "'", "''") & "'")
                    Catch ex As Exception
                        Try
                            ExecQuery("DROP TABLE EVOSnap")
                        Catch ex0 As Exception
                        End Try
                        Try
                            ExecQuery("CREATE TABLE EVOSnap (SchID Integer, ServiceID Text(20), MerchantIDCardPresent Text(20), MerchantIDCardNotPresent Text(20))")
                            ExecQuery("INSERT INTO EVOSnap (SchID, ServiceID, MerchantIDCardPresent, MerchantIDCardNotPresent) VALUES (?, ?, ?, ?)", oGlobal.SchID, oGlobal.EVOServiceID, oGlobal.EVOMerchantIDCardPresent, oGlobal.EVOMerchantIDCardNotPresent)
                        Catch ex2 As Exception
                            MsgBox("Error updating DBase" & iDBNumber.ToString("00") & vbCr & _
                            "Unable to add table 'EVOSnap'" & vbCr & _
                            ex2.Message)
                            oGlobal.ConnectionString = sConnect
                            resetConnections()
                            Me.UseWaitCursor = False
                            Exit Sub
                        End Try
                    End Try
                    ExecQuery("UPDATE School SET CCProcessor = 'EVO'")
                    ' Tokens are applied only in databases that have at least one account with a
                    ' positive CCConsentID.
                    If ExecScalarI("SELECT COUNT(CCConsentID) FROM Account WHERE CCConsentID>0") > 0 Then
                        Dim iRet As Integer = 0
                        Dim iAcctID As Integer = 0
                        '--- LOOP THROUGH xSnap and update Account table
                        For Each xSnap In xCards
                            Try
                                ConvertProgress.Value += 1
                                LblCount.Text = ConvertProgress.Value.ToString
                                Me.Refresh()
                                ' Each fetched card is matched to an account through its
                                ' ConsentID. A result of 0 or less skips the card without counting
                                ' it.
                                iAcctID = ExecScalarI("SELECT AcctID FROM Account WHERE CCConsentID=" & xSnap.ConsentID)
                                If iAcctID > 0 Then
                                    ' Writes the masked PAN into CCTrail along with the expiry and
                                    ' token. CCNumber is not changed here.
                                    ExecQuery("UPDATE Account SET CCTrail='" & Replace(xSnap.MaskedPAN, "'", "''") & _
                                             "', CCExpire='" & Replace(xSnap.Exp, "'", "''") & _
                                            "', CCToken='" & xSnap.Token.Replace("'", "''") & _
                                              "' WHERE AcctID=" & iAcctID)
                                    iRet = iRet + 1
                                End If
                            Catch ex As Exception
                                ' The first error stops the loop for this database only. The
                                ' partial count is still reported, and the outer loop moves on to
                                ' the next database.
                                ConvertProgress.Value = 0
                                MsgBox("Error updating DBase" & iDBNumber.ToString("00") & vbCr & ex.Message, MsgBoxStyle.Critical, "Snap* Convert")
                                Exit For
                            End Try
                        Next
                        MsgBox(iRet.ToString & " credit cards converted." & vbCr & _
                               "School and Snap* tables have been updated for DBase" & iDBNumber.ToString("00"), MsgBoxStyle.Information, "Snap* Convert")
                    Else
                        MsgBox("There were no stored credit cards found in DBase" & iDBNumber.ToString("00") & ".", MsgBoxStyle.Information, "Snap* Convert")
                    End If
                End If
            Next
            ' Restores the connection string saved at the start, then resets connections so later
            ' queries target the original database again.
            oGlobal.ConnectionString = sConnect
            resetConnections()
            ConvertProgress.Visible = False
            LblCount.Visible = False
            Lblof.Visible = False
            LblMax.Visible = False
            LblDBase.Visible = False
            MsgBox("Snap* Credit Card conversion is complete.", MsgBoxStyle.Information, "Snap* Convert")
        Else
            MsgBox("Merchant ID numbers do not match.", MsgBoxStyle.Critical, "Snap* Convert")
        End If

        ' The Snap button is hidden after every path that reaches here, including a merchant ID
        ' mismatch.
        btnCCSnapConvert.Visible = False
        Me.UseWaitCursor = False

    End Sub

End Class
