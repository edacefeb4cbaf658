' Loads one vendor record, its three size tables and its contact fields into the form, then writes
' the edited vendor row back on close or when paging to another vendor. Vendor_Load fills
' everything from oGlobal.VendorID and sets UpdateOK, and SaveVendor writes only while UpdateOK is
' True. Next and Previous save the current row, switch oGlobal.VendorID and rerun Vendor_Load on
' the same form. Dates pass through a 1/1/1900 sentinel so that empty pickers survive the round
' trip, and the phone and fax boxes prefill and strip the school's default area code.
Partial Public Class Vendor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only row 0 of DB_Vendor.Vendor is written, and only after Vendor_Load has finished filling
    ''' the form.
    ''' </summary>
    Private Sub SaveVendor()
        Dim vM As New _vendorManager

        If UpdateOK = True Then
            DB_Vendor.Vendor(0).CustNo = CustNo.Text
            DB_Vendor.Vendor(0).Phone = Phone.Text
            DB_Vendor.Vendor(0).Fax = Fax.Text
            DB_Vendor.Vendor(0).CustNo = CustNo.Text
            ' An empty picker, DBNull or Nothing, is stored as 1/1/1900, and Vendor_Load turns
            ' that date back into an empty picker, so blank dates survive a save and reload.
            If IsDBNull(OrderDate.Value) OrElse OrderDate.Value = Nothing Then
                DB_Vendor.Vendor(0).OrderDate = #1/1/1900#
            Else
                DB_Vendor.Vendor(0).OrderDate = OrderDate.Value
            End If
            If IsDBNull(ReqDate.Value) OrElse ReqDate.Value = Nothing Then
                DB_Vendor.Vendor(0).ReqDate = #1/1/1900#
            Else
                DB_Vendor.Vendor(0).ReqDate = ReqDate.Value
            End If
            If IsDBNull(PictureDate.Value) OrElse PictureDate.Value = Nothing Then
                DB_Vendor.Vendor(0).PictureDate = #1/1/1900#
            Else
                DB_Vendor.Vendor(0).PictureDate = PictureDate.Value
            End If
            ' The tax comes from STaxAmt, which Vendor_Load parsed, rather than from the box,
            ' which by then holds percent-formatted text.
            DB_Vendor.Vendor(0).SalesTax = STaxAmt
            vM.updateVendor(DB_Vendor.Vendor(0))
        End If
    End Sub

    Private Sub Vendor_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' FormClose is set True by the Next and Previous buttons, so the main menu is reselected
        ' on its first tab and shown only after paging has happened.
        If FormClose = True Then
            MainMenu.MainMenuTabs.SelectTab(0)
            MainMenu.Show()
        End If
    End Sub

    Private Sub Vendor_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Every close saves, subject to UpdateOK.
        Call SaveVendor()
        ' Mono validates a dialog's boxes on close, and SalesTax's percent text can't be read back by its binding.
        e.Cancel = False
    End Sub

    Private Sub Vendor_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        MainMenu.Show()
    End Sub

    Private Sub Vendor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ctl As Object

        Me.Text = Application.ProductName & " -Vendor V" & Application.ProductVersion

        ' Fonts are scaled only once, since FormActivated stays True, and only when scaling
        ' shrinks them, so reruns of this handler from Next and Previous don't shrink the fonts
        ' again.
        If FormActivated = False AndAlso oGlobal.FontScale < 1 Then      'set form control fonts to fontScale the 1st time
            FormActivated = True
            For Each ctl In Me.Controls
                ctl.font = New System.Drawing.Font(CStr(ctl.font.name), ctl.font.size * oGlobal.FontScale)
            Next ctl
            SizeTbl0.Font = New System.Drawing.Font(SizeTbl0.Font.Name, SizeTbl0.Font.Size * oGlobal.FontScale)
            SizeTbl1.Font = New System.Drawing.Font(SizeTbl1.Font.Name, SizeTbl1.Font.Size * oGlobal.FontScale)
            SizeTbl2.Font = New System.Drawing.Font(SizeTbl2.Font.Name, SizeTbl2.Font.Size * oGlobal.FontScale)
        End If
        If oGlobal.ScreenSize <> 1 Then
            ' Sizes scale from an 800x600 base, e.g. ScreenSize 1.25 gives 1000x750.
            Me.Width = CInt(800 * oGlobal.ScreenSize)
            Me.Height = CInt(600 * oGlobal.ScreenSize)
        End If
        CenterToParent()
        Me.BackColor = oGlobal.BackColor

        VendorTab.TabPages("VSize0").BackColor = oGlobal.BackColor
        VendorTab.TabPages("VSize1").BackColor = oGlobal.BackColor
        VendorTab.TabPages("VSize2").BackColor = oGlobal.BackColor
        VendorTab.TabPages("VNotes").BackColor = oGlobal.BackColor

        VendorTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        VSize0TableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        VSize1TableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        VSize2TableAdapter.Connection.ConnectionString = oGlobal.ConnectionString

        ' Each Fill is keyed by oGlobal.VendorID, which Next and Previous change before calling
        ' this handler again.
        VendorTableAdapter.Fill(DB_Vendor.Vendor, oGlobal.VendorID)
        VSize0TableAdapter.Fill(DB_Vendor.VSize0, oGlobal.VendorID)
        VSize1TableAdapter.Fill(DB_Vendor.VSize1, oGlobal.VendorID)
        VSize2TableAdapter.Fill(DB_Vendor.VSize2, oGlobal.VendorID)

        Phone.Mask = oGlobal.School.PhoneMask
        Fax.Mask = oGlobal.School.PhoneMask
        Try
            ' A mask containing "&" takes any character, so the stored text is used as is;
            ' otherwise spaces, dashes and parentheses are stripped so only digits meet the mask,
            ' e.g. "(555) 123-4567" becomes "5551234567".
            If oGlobal.School.PhoneMask.Contains("&") = True Then
                Phone.Text = DB_Vendor.Vendor(0).Phone
            Else
                Phone.Text = DB_Vendor.Vendor(0).Phone.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "")
            End If
        Catch ex As Exception
            ' Any exception while reading the row, such as a missing row 0 or an unreadable
            ' column, leaves the box empty instead of stopping the load.
            Phone.Text = ""
        End Try
        Try
            If oGlobal.School.PhoneMask.Contains("&") = True Then
                Fax.Text = DB_Vendor.Vendor(0).Fax
            Else
                Fax.Text = DB_Vendor.Vendor(0).Fax.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "")
            End If
        Catch ex As Exception
            Fax.Text = ""
        End Try
        Dim vrow As SolsaDex.DB_Vendor.VendorRow = DB_Vendor.Vendor(0)

        If SalesTax.Text.Length = 0 Then
            STaxAmt = 0.0
        Else
            ' The bound text is read as a fraction and shown with three decimals, e.g. 0.0825
            ' displays as 8.250%. An empty box counts as zero.
            STaxAmt = CSng(SalesTax.Text)
        End If
        SalesTax.Text = FormatPercent(STaxAmt, 3)

        ' Reverses SaveVendor's sentinel: a stored 1/1/1900 shows as an empty picker.
        If OrderDate.Value = #1/1/1900# Then
            OrderDate.Value = DBNull.Value
        End If
        If PictureDate.Value = #1/1/1900# Then
            PictureDate.Value = DBNull.Value
        End If
        If ReqDate.Value = #1/1/1900# Then
            ReqDate.Value = DBNull.Value
        End If

        If EMail.TextLength > 0 Then
            btnEMail.Enabled = True
        Else
            btnEMail.Enabled = False
        End If

        Size0.Items.Clear()
        Size1.Items.Clear()
        Size2.Items.Clear()

        ' Size0 lists the numeric sizes, while Size1 and Size2 both list the character sizes.
        For ndx As Integer = 0 To oGlobal.NumSize.GetUpperBound(0)
            Size0.Items.Add(oGlobal.NumSize(ndx))
        Next
        For ndx As Integer = 0 To oGlobal.ChrSize.GetUpperBound(0)
            Size1.Items.Add(oGlobal.ChrSize(ndx))
        Next
        For ndx As Integer = 0 To oGlobal.ChrSize.GetUpperBound(0)
            Size2.Items.Add(oGlobal.ChrSize(ndx))
        Next

        VSize0Frame.Visible = False
        VSize1Frame.Visible = False
        VSize2Frame.Visible = False

        ' Set last, so a save that fires while the record is still loading writes nothing.
        UpdateOK = True
    End Sub
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Dim vMngr As New _vendorManager
        Dim NextID As Integer

        ' getNextVendor returns 0 when no vendor follows, and in that case nothing is saved or
        ' reloaded.
        NextID = vMngr.getNextVendor(oGlobal.VendorID, VName.Text)
        If NextID = 0 Then
            MsgBox("End of Vendors.", MsgBoxStyle.Information, "Next Vendor")
            Exit Sub
        End If
        ' The current record is saved before the ID changes, because Vendor_Load refills DB_Vendor
        ' from the new ID.
        SaveVendor()
        oGlobal.VendorID = NextID
        FormClose = True
        ' Cleared until the reload finishes, and Vendor_Load sets it True again at its end.
        UpdateOK = False
        Vendor_Load(sender, e)
    End Sub
    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        Dim vMngr As New _vendorManager
        Dim NextID As Integer

        ' Mirrors btnNext_Click, with 0 meaning no earlier vendor.
        NextID = vMngr.getPrevVendor(oGlobal.VendorID, VName.Text)
        If NextID = 0 Then
            MsgBox("Beginning of Vendors.", MsgBoxStyle.Information, "Previous Vendor")
            Exit Sub
        End If
        SaveVendor()
        oGlobal.VendorID = NextID
        FormClose = True
        UpdateOK = False
        Vendor_Load(sender, e)
    End Sub
    Private Sub VendorTab_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles VendorTab.SelectedIndexChanged
        ' Selecting a size tab hides that tab's frame, and the notes tab puts the caret in Notes.
        If VendorTab.SelectedTab.Name = "VSize0" Then
            VSize0Frame.Visible = False
        ElseIf VendorTab.SelectedTab.Name = "VSize1" Then
            VSize1Frame.Visible = False
        ElseIf VendorTab.SelectedTab.Name = "VSize2" Then
            VSize2Frame.Visible = False
        ElseIf VendorTab.SelectedTab.Name = "VNotes" Then
            Notes.Focus()
        End If
    End Sub

    Private Sub btnEMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEMail.Click
        ' Users without e-mail access go through the password dialog, and sending stops unless
        ' oGlobal.AccessOK is True when the dialog closes.
        If oGlobal.AccF_EMail = False Then
            oGlobal.ModuleName = "Send EMail"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If oGlobal.AccessOK = False Then Exit Sub
        End If
        EMailScrn.ToList.Text = EMail.Text
        EMailScrn.ShowDialog()
        ' Disposing the dialog means the next use starts from a fresh EMailScrn.
        EMailScrn.Dispose()
    End Sub

    Private Sub EMail_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EMail.TextChanged
        ' Keeps the send button in step with whether an address exists, as Vendor_Load does at
        ' startup.
        If EMail.TextLength = 0 Then
            btnEMail.Enabled = False
        Else
            btnEMail.Enabled = True
        End If
    End Sub

    Private Sub Phone_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Phone.Click
        ' When the box holds only as many digits as the default area code, the caret moves past
        ' it, e.g. a three-digit code puts it at position 4, one beyond the code's length.
        If Phone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length = oGlobal.School.DefaultAreaCode.Length Then
            Phone.SelectionStart = oGlobal.School.DefaultAreaCode.Length + 1
        End If
    End Sub

    Private Sub Phone_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Phone.GotFocus
        ' An empty box is prefilled with the default area code so the user only types the local
        ' number.
        If Phone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length = 0 Then
            Phone.Text = oGlobal.School.DefaultAreaCode
            If oGlobal.School.DefaultAreaCode.Length > 0 Then
                Phone.SelectionStart = 1 + oGlobal.School.DefaultAreaCode.Length
            End If
        End If
    End Sub

    Private Sub Phone_LostFocus(sender As Object, e As System.EventArgs) Handles Phone.LostFocus
        Dim ndx As Integer

        ' A box left holding only the prefilled area code is cleared, so an untouched field saves
        ' as empty.
        If Phone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "") = oGlobal.School.DefaultAreaCode Then Phone.Text = ""
        ndx = Phone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length
        If ndx > 0 Then
            ' Masks starting with a seven-digit local pattern need at least 7 digits, and any
            ' other mask needs 10. For example, 6 digits under "###-####" show the message and
            ' return focus. An empty box skips the check.
            If Strings.Left(Phone.Mask, 8) = "###-####" Or Strings.Left(Phone.Mask, 8) = "&&&&&&&&" Then
                If ndx < 7 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    Phone.Focus()
                End If
            Else
                If ndx < 10 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    Phone.Focus()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same area-code caret placement and prefill as Phone_Click and Phone_GotFocus, applied to the
    ''' fax box.
    ''' </summary>
    Private Sub Fax_Click(sender As Object, e As System.EventArgs) Handles Fax.Click
        If Fax.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length = oGlobal.School.DefaultAreaCode.Length Then
            Fax.SelectionStart = oGlobal.School.DefaultAreaCode.Length + 1
        End If
    End Sub

    Private Sub Fax_GotFocus(sender As Object, e As System.EventArgs) Handles Fax.GotFocus
        If Fax.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length = 0 Then
            Fax.Text = oGlobal.School.DefaultAreaCode
            If oGlobal.School.DefaultAreaCode.Length > 0 Then
                Fax.SelectionStart = 1 + oGlobal.School.DefaultAreaCode.Length
            End If
        End If
    End Sub
End Class
