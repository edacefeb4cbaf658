' Part of the Account form: it totals the transaction grid into the shown balance and last payment
' and stores them, and on close it copies edited fields into the first Account row and sends only
' the changed sections to the account manager. Closing raises FormClosing first, which saves
' unless FormSaved is set, and then FormClosed, which returns to the main menu and disposes the
' adapters and dataset only when FormClose is true. SaveAccount does nothing unless UpdateOK is
' true, and student records are touched only when the account has students.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports Infragistics.Win.UltraWinGrid
Imports System.ServiceModel
Imports System.Math
Imports Newtonsoft.Json
Imports Chilkat
Imports ChilkatDotNet4
Imports System.String
Imports Infragistics.Win


Partial Public Class Account
    Inherits System.Windows.Forms.Form

#Region "Account & Transaction routines"

    ''' <summary>
    ''' Sums the Balance cell of every grid row for the balance, then writes that formatted total to
    ''' the three balance labels and stores it with the last payment.
    ''' </summary>
    Private Sub GetTransBalance()
        Dim acctMgr As New _accountManager
        Dim tBalance As Decimal = 0
        For Each row As UltraGridRow In TransGrid.Rows
            tBalance += row.Cells("Balance").Value
            ' A payment is a TType starting with "P" and not ending with "V", so "PV" is skipped.
            ' Later matches overwrite earlier ones, so the last matching row in grid order wins.
            ' If nothing matches, the labels keep their previous text.
            If Strings.Left(CStr(row.Cells("TType").Value), 1) = "P" And Strings.Right(CStr(row.Cells("TType").Value), 1) <> "V" Then
                LastPmtAmt.Text = FormatNumber(Math.Abs(row.Cells("Amount").Value), 2)
                LastPmtDate.Text = row.Cells("TDate").Value.ToShortDateString
            End If
        Next
        AcctBalance.Text = FormatNumber(tBalance, 2)
        TAcctBalance.Text = AcctBalance.Text
        TransBalance.Text = AcctBalance.Text
        ' This test ignores case, while the matching test in SaveAccount is exact-case. When there
        ' is no payment, 1/1/1900 is passed as the date, the same value SaveAccount stores.
        If LastPmtDate.Text.ToLower = "none" Then
            acctMgr.SaveAcctBalance(oGlobal.AcctID, AcctBalance.Text, "1/1/1900", LastPmtAmt.Text)
        Else
            acctMgr.SaveAcctBalance(oGlobal.AcctID, AcctBalance.Text, LastPmtDate.Text, LastPmtAmt.Text)
        End If
    End Sub
    ''' <summary>
    ''' The guard keeps an empty grid from indexing Rows(-1). The last row becomes active and is
    ''' scrolled into view.
    ''' </summary>
    Private Sub HighlightLastTransaction()
        If TransGrid.Rows.Count > 0 Then
            Me.TransGrid.Selected.Rows.Clear()
            Me.TransGrid.ActiveRow = Me.TransGrid.Rows(Me.TransGrid.Rows.Count - 1)
            Me.TransGrid.ActiveRowScrollRegion.ScrollRowIntoView(Me.TransGrid.ActiveRow)
        End If
    End Sub

    Private Sub Account_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' FormClosing has already saved by this point, so disposing the adapters and dataset here
        ' comes after the save.
        If FormClose = True Then
            MainMenu.MainMenuTabs.SelectTab(1)
            MainMenu.Show()

            AccountTableAdapter.Dispose()
            AcctAlertTableAdapter.Dispose()
            AcctBillingTableAdapter.Dispose()
            AcctMailTableAdapter.Dispose()
            AcctSourceTableAdapter.Dispose()
            AcctStuFeeTableAdapter.Dispose()
            AcctTransTableAdapter.Dispose()
            MailCodeTableAdapter.Dispose()
            StudentTableAdapter.Dispose()

            DB_Account.Dispose()
            Me.Dispose()
            GC.Collect()
        End If
    End Sub

    ''' <summary>
    ''' The save runs before FormClosed, while DB_Account and the adapters still exist.
    ''' </summary>
    Private Sub Account_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If FormSaved = False Then
            SaveAccount(oGlobal.AcctID)
        End If

    End Sub
    Private Sub SaveAccount(ByVal AcctID As Integer)
        Dim acctMgr As New _accountManager

        If UpdateOK = True Then

#Region "Save Main account phone numbers"
            ' A field that holds only mask punctuation and spaces counts as empty, so "(   )   -"
            ' is stored as "". Any other text is stored as typed, punctuation included. The same
            ' rule applies to each phone below.
            If Phone.Text.Replace("-", "").Replace("(", "").Replace(")", "").Trim.Length = 0 Then
                DB_Account.Account(0).Phone = ""
            Else
                DB_Account.Account(0).Phone = Phone.Text
            End If
            If P1Phone.Text.Replace("-", "").Replace("(", "").Replace(")", "").Trim.Length = 0 Then
                DB_Account.Account(0).P1Phone = ""
            Else
                DB_Account.Account(0).P1Phone = P1Phone.Text
            End If
            If P1Cell.Text.Replace("-", "").Replace("(", "").Replace(")", "").Trim.Length = 0 Then
                DB_Account.Account(0).P1Cell = ""
            Else
                DB_Account.Account(0).P1Cell = P1Cell.Text
            End If
            If P1Work.Text.Replace("-", "").Replace("(", "").Replace(")", "").Trim.Length = 0 Then
                DB_Account.Account(0).P1Work = ""
            Else
                DB_Account.Account(0).P1Work = P1Work.Text
            End If
            If P2Phone.Text.Replace("-", "").Replace("(", "").Replace(")", "").Trim.Length = 0 Then
                DB_Account.Account(0).P2Phone = ""
            Else
                DB_Account.Account(0).P2Phone = P2Phone.Text
            End If
            If P2Cell.Text.Replace("-", "").Replace("(", "").Replace(")", "").Trim.Length = 0 Then
                DB_Account.Account(0).P2Cell = ""
            Else
                DB_Account.Account(0).P2Cell = P2Cell.Text
            End If
            If P2Work.Text.Replace("-", "").Replace("(", "").Replace(")", "").Trim.Length = 0 Then
                DB_Account.Account(0).P2Work = ""
            Else
                DB_Account.Account(0).P2Work = P2Work.Text
            End If
            If E1Phone.Text.Replace("-", "").Replace("(", "").Replace(")", "").Trim.Length = 0 Then
                DB_Account.Account(0).E1Phone = ""
            Else
                DB_Account.Account(0).E1Phone = E1Phone.Text
            End If
            If E2Phone.Text.Replace("-", "").Replace("(", "").Replace(")", "").Trim.Length = 0 Then
                DB_Account.Account(0).E2Phone = ""
            Else
                DB_Account.Account(0).E2Phone = E2Phone.Text
            End If
            If E3Phone.Text.Replace("-", "").Replace("(", "").Replace(")", "").Trim.Length = 0 Then
                DB_Account.Account(0).E3Phone = ""
            Else
                DB_Account.Account(0).E3Phone = E3Phone.Text
            End If
            If E4Phone.Text.Replace("-", "").Replace("(", "").Replace(")", "").Trim.Length = 0 Then
                DB_Account.Account(0).E4Phone = ""
            Else
                DB_Account.Account(0).E4Phone = E4Phone.Text
            End If
#End Region
            ' The formatted label text from GetTransBalance is converted when it is assigned to
            ' the row's fields.
            DB_Account.Account(0).Balance = AcctBalance.Text
            DB_Account.Account(0).LastPmtAmt = LastPmtAmt.Text

            If LastPmtDate.Text = "none" Then
                DB_Account.Account(0).LastPmtDate = #1/1/1900#
            Else
                DB_Account.Account(0).LastPmtDate = LastPmtDate.Text
            End If

            ' InactiveDate keeps its picker value only for AcctStat index 1. Every other index
            ' stores the 1/1/1900 date.
            If AcctStat.SelectedIndex = 1 Then
                DB_Account.Account(0).InactiveDate = InactiveDate.Value
            Else
                DB_Account.Account(0).InactiveDate = #1/1/1900#
            End If
            ' CDec throws if the tuition label text is not numeric.
            DB_Account.Account(0).MTuition = CDec(StuTuitionTotal.Text)

            ' Index 0 clears CCMonthly, and any other index sets it.
            If CCRecurr.SelectedIndex = 0 Then
                DB_Account.Account(0).CCMonthly = False
            Else
                DB_Account.Account(0).CCMonthly = True
            End If
            ' The stored day is index plus one, so index 14 gives 15. With no selection the index
            ' is -1, which stores 0.
            DB_Account.Account(0).CCDate = CShort(CCRDate.SelectedIndex + 1)

            ' The row fields above are always set, but only the sections whose change flag is set
            ' are sent to the account manager.
            If AcctChanged Then
                acctMgr.SaveAccount(AcctID, DB_Account.Account(0))
            End If
            If CTChanged Then
                acctMgr.SaveAcctCT(AcctID, DB_Account.Account(0))
            End If
            If NoteChanged Then
                acctMgr.SaveAcctNotes(AcctID, Notes.Text)
            End If

            If DB_Account.Account(0).NoStudents > 0 Then
                UpdateStudents(DB_Account.Account(0).AcctID)
            End If
        End If

    End Sub
    ''' <summary>
    ''' A name change is matched on OriginalLName and also sends the full name built as "First
    ''' Last". Address changes, including Phone, are copied only after the user answers Yes, and
    ''' this prompt appears while the form is closing.
    ''' </summary>
    Private Sub UpdateStudents(ByVal AcctID As Integer)
        Dim acctMgr As New _accountManager

        If NameChanged Then
            acctMgr.updateAcctStuName(AcctID, OriginalLName, LName.Text, FName.Text + " " + LName.Text)
        End If

        If AddrChanged Then
            If MsgBox("Account information has been changed." + vbCr + "Do you want to copy those changes to the students?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                acctMgr.updateAcctStuAddr(AcctID, Address.Text, City.Text, State.Text, Zip.Text, Phone.Text)
            End If

        End If

    End Sub

#End Region

End Class
