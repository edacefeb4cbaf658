' Handles the school setup form's report output, the phone and fax entry fields, bulk account
' balance recalculation and a group of dependent checkboxes. Printing and displaying both load the
' SchSetup.rpt report, filter it to the current school ID and apply database logon through oGlobal
' before handing it off. The three phone-style fields share one pattern: on focus an empty field
' is prefilled with the school's default area code, and on leaving, a lone area code is cleared
' and the remaining digit count is checked against the field's mask. The PrintPage handler
' consumes the shared stringToPrint field page by page, so that field must be filled before each
' print run.
Imports SolsaDex.DB_Setup
Imports Microsoft.VisualBasic.FileIO
Imports System.Net.Mail
Imports MailBee
Imports MailBee.Mime
Imports MailBee.SmtpMail
Imports MailBee.ImapMail
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing
Imports EasyPayDevices
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Chilkat
Partial Public Class SetupSystem
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Measures how many characters of stringToPrint fit inside the margins, draws the page, then
    ''' cuts those characters off. For example, 5000 characters with 1800 fitting leaves 3200 and
    ''' requests another page. Printing stops once the string is empty, leaving it consumed.
    ''' </summary>
    Private Sub printDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        Dim charsFitted As Integer = 0
        Dim linesFilled As Integer = 0

        e.Graphics.MeasureString(Me.stringToPrint, Me.Font, e.MarginBounds.Size, StringFormat.GenericTypographic, charsFitted, linesFilled)
        e.Graphics.DrawString(Me.stringToPrint, Me.Font, Brushes.Black, e.MarginBounds, StringFormat.GenericTypographic)

        Me.stringToPrint = Me.stringToPrint.Substring(charsFitted)
        e.HasMorePages = Me.stringToPrint.Length > 0

    End Sub
    Private Sub btnSetupPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetupPrint.Click
        Dim cryRpt As New ReportDocument
        Dim SD As New PrinterSettings
        Dim PD As New PageSettings
        Dim dlgSettings As New System.Windows.Forms.PrintDialog

        UseWaitCursor = True
        Application.DoEvents()

        Try
        cryRpt.FileName = oGlobal.ReportPath & "\" & "SchSetup.rpt"
        ' Builds a Crystal selection formula so that only the current school's record is reported.
        cryRpt.RecordSelectionFormula = "{School.SchID}=" & oGlobal.SchID
        ' Logon is applied after the report file is assigned and before any printing.
        oGlobal.SetDBLogonForReport(cryRpt)
            With dlgSettings
                .AllowSelection = True
                .AllowSomePages = True
                ' Cancelling the dialog prints nothing. The chosen printer, page range and page
                ' settings come from the dialog's settings.
                If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                    SD = dlgSettings.PrinterSettings
                    PD = dlgSettings.PrinterSettings.DefaultPageSettings
                    cryRpt.PrintToPrinter(SD, PD, False)
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The report is disposed whether printing succeeded, failed or was cancelled. Errors
            ' reach the user only as a message box.
            cryRpt.Dispose()
        End Try

        ' Sits after the Try block, so the wait cursor is also cleared after a caught error.
        UseWaitCursor = False
    End Sub
    ''' <summary>
    ''' Uses the same report file and school filter as printing, but shows the report on screen
    ''' instead.
    ''' </summary>
    Private Sub btnSetupDisplay_Click(sender As Object, e As EventArgs) Handles btnSetupDisplay.Click
        Dim cryRpt As New ReportDocument

        UseWaitCursor = True
        Application.DoEvents()
        cryRpt.FileName = oGlobal.ReportPath & "\" & "SchSetup.rpt"

        cryRpt.RecordSelectionFormula = "{School.SchID}=" & oGlobal.SchID
        oGlobal.SetDBLogonForReport(cryRpt)
        ReportDisplay.ShowReport(cryRpt)

        UseWaitCursor = False
    End Sub

    ''' <summary>
    ''' Counts digits by stripping the mask's literal characters. If none are entered, the default
    ''' area code is inserted and the caret is placed one position past its length. For example,
    ''' three digits put the caret at position 4.
    ''' </summary>
    Private Sub SPhone_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SPhone.GotFocus
        If SPhone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length = 0 Then
            SPhone.Text = oGlobal.School.DefaultAreaCode
            If oGlobal.School.DefaultAreaCode.Length > 0 Then
                SPhone.SelectionStart = 1 + oGlobal.School.DefaultAreaCode.Length
            End If
        End If
    End Sub

    Private Sub SPhone_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SPhone.LostFocus
        Dim i As Integer

        ' If only the prefilled area code remains, the field is cleared. This keeps an untouched
        ' field empty so it skips validation.
        If SPhone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "") = oGlobal.School.DefaultAreaCode Then
            SPhone.Text = ""
        End If

        i = SPhone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length
        If i > 0 Then
            ' A mask starting with a seven-digit local pattern needs at least 7 digits; any other
            ' mask needs 10. For example, "(555) 123-" strips to 6 digits, so it fails the
            ' 10-digit check and focus returns to the field.
            If Strings.Left(SPhone.Mask, 8) = "###-####" Or Strings.Left(SPhone.Mask, 8) = "&&&&&&&&" Then
                If i < 7 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    SPhone.Focus()
                    Exit Sub
                End If
            Else
                If i < 10 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    SPhone.Focus()
                    Exit Sub
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same prefill behaviour as the school phone field, applied to the fax field.
    ''' </summary>
    Private Sub SFax_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SFax.GotFocus
        If SFax.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length = 0 Then
            SFax.Text = oGlobal.School.DefaultAreaCode
            If oGlobal.School.DefaultAreaCode.Length > 0 Then
                SFax.SelectionStart = 1 + oGlobal.School.DefaultAreaCode.Length
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same clearing and digit-count rules as the school phone field.
    ''' </summary>
    Private Sub SFax_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SFax.LostFocus
        Dim i As Integer

        If SFax.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "") = oGlobal.School.DefaultAreaCode Then
            SFax.Text = ""
        End If

        i = SFax.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length
        If i > 0 Then
            If Strings.Left(SFax.Mask, 8) = "###-####" Or Strings.Left(SFax.Mask, 8) = "&&&&&&&&" Then
                If i < 7 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    SFax.Focus()
                    Exit Sub
                End If
            Else
                If i < 10 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    SFax.Focus()
                    Exit Sub
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same area-code prefill as the other phone fields.
    ''' </summary>
    Private Sub ShipPhone_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShipPhone.GotFocus
        If ShipPhone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length = 0 Then
            ShipPhone.Text = oGlobal.School.DefaultAreaCode
            If oGlobal.School.DefaultAreaCode.Length > 0 Then
                ShipPhone.SelectionStart = 1 + oGlobal.School.DefaultAreaCode.Length
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same validation as the other phone fields, with 7 or 10 digits required depending on the
    ''' mask.
    ''' </summary>
    Private Sub ShipPhone_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShipPhone.LostFocus
        Dim i As Integer

        If ShipPhone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "") = oGlobal.School.DefaultAreaCode Then
            ShipPhone.Text = ""
        End If

        i = ShipPhone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length
        If i > 0 Then
            If Strings.Left(ShipPhone.Mask, 8) = "###-####" Or Strings.Left(ShipPhone.Mask, 8) = "&&&&&&&&" Then
                If i < 7 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    ShipPhone.Focus()
                    Exit Sub
                End If
            Else
                If i < 10 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    ShipPhone.Focus()
                    Exit Sub
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Recalculates each account's balance once for every run of consecutive students sharing an
    ''' AcctID. It only avoids repeats when students are grouped by account. For example, AcctIDs 5,
    ''' 5, 7 produce two calls. Because from starts at 0, an AcctID of 0 is never processed.
    ''' </summary>
    Private Sub btnUpdateAccountBalance_Click(sender As Object, e As EventArgs) Handles btnUpdateAccountBalance.Click
        Dim accountManager As New _accountManager
        Dim from As Integer = 0

        ProgressBar3.Maximum = 100
        ProgressBar3.Value = 1
        ProgressBar3.Visible = True
        For Each student As StudentRow In DB_Setup.Student
            If from <> student.AcctID Then
                from = student.AcctID
                accountManager.setAcctBalance(from)
                ' The bar wraps back to 0 after reaching 99, so it shows activity rather than the
                ' share of work done.
                ProgressBar3.Value = ((ProgressBar3.Value + 1) Mod ProgressBar3.Maximum)
                Application.DoEvents()
            End If
        Next
        ' Forces the bar full before the completion message appears.
        ProgressBar3.Value = ProgressBar3.Maximum
        MsgBox("Account Balance Update is complete.", MsgBoxStyle.Information, "Setup System")
        ProgressBar3.Visible = False
    End Sub

    ''' <summary>
    ''' CheckBox16 acts as the parent of CheckBox17–20, and unchecking it clears them all. Those
    ''' clears trigger the child handlers, but the handlers act only on a check, so no loop results.
    ''' </summary>
    Private Sub CheckBox16_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox16.CheckedChanged
        If CheckBox16.Checked = False Then
            CheckBox17.Checked = False
            CheckBox18.Checked = False
            CheckBox19.Checked = False
            CheckBox20.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Checking a child box forces the parent on. The same rule applies to CheckBox18–20.
    ''' </summary>
    Private Sub CheckBox17_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox17.CheckedChanged
        If CheckBox17.Checked Then CheckBox16.Checked = True
    End Sub

    Private Sub CheckBox18_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox18.CheckedChanged
        If CheckBox18.Checked Then CheckBox16.Checked = True
    End Sub

    Private Sub CheckBox19_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox19.CheckedChanged
        If CheckBox19.Checked Then CheckBox16.Checked = True
    End Sub

    Private Sub CheckBox20_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox20.CheckedChanged
        If CheckBox20.Checked Then CheckBox16.Checked = True
    End Sub

    ''' <summary>
    ''' Selects the whole user name on focus so that typing replaces it.
    ''' </summary>
    Private Sub CCUserName_GotFocus(sender As Object, e As EventArgs) Handles CCUserName.GotFocus
        CCUserName.SelectAll()
    End Sub
End Class
