''' <summary>
''' Collects a new vendor's details in a dialog and saves them as a Vendorrecord through
''' _vendorManager. On load, the form scales its fonts and size from the oGlobal settings and clears
''' every field. The Add button checks the name and asks for confirmation when chkVendor already
''' reports that name for oGlobal.SchID. It then builds the record and closes the form. The
''' sales-tax rate is held in STaxAmt as a fraction, and only the LostFocus handler updates it from
''' the text box.
''' </summary>
Public Class AddVendor

    ''' <summary>
    ''' Holds the rate as a fraction, where 0.075 means 7.5%. btnAdd_Click saves this field, not the
    ''' box's text.
    ''' </summary>
    Private STaxAmt As Single = 0.0


    Private Sub AddVendor_Load( sender As System.Object,  e As System.EventArgs) Handles MyBase.Load
        Dim mgr As New _vendorManager

        ' Fonts are only shrunk. A FontScale of 1 or more leaves every control's font unchanged.
        If oGlobal.FontScale < 1.0 Then
            For Each Control As Object In Me.Controls
                Control.font = New Font(CStr(Control.font.name), Control.font.size * oGlobal.FontScale)
            Next
        End If
        If oGlobal.ScreenSize = 1.0 Then
        Else
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If

        Me.CenterToParent()
        Me.BackColor = oGlobal.BackColor

        Me.VName.Text = ""
        Me.Contact.Text = ""
        Me.Address.Text = ""
        Me.City.Text = ""
        Me.State.Text = ""
        Me.ZipCode.Text = ""
        Me.Phone.Text = ""
        Me.Fax.Text = ""
        ' This shows the starting STaxAmt of 0 in the same format that SalesTax_LostFocus compares
        ' against.
        Me.SalesTax.Text = FormatPercent(0, 3)
        Me.EMail.Text = ""
        Me.CustNo.Text = ""
        Me.CostumeVendor.Checked = False
        Me.VName.Focus()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim mgr As New _vendorManager
        Dim Vrec As New Vendorrecord

        If Me.VName.TextLength = 0 Then
            MsgBox("Vendor name is required.", MsgBoxStyle.Information, "Add Vendor")
            Me.VName.Focus()
            Exit Sub
        End If

        If Me.Contact.TextLength = 0 Then
            ' A blank contact is saved as "-" instead of an empty string.
            Me.Contact.Text = "-"
        End If

        If mgr.chkVendor(oGlobal.SchID, Me.VName.Text) > 0 Then
            If MsgBox("Vendor '" + Me.VName.Text + "' is already added." + vbCrLf + "Do you want to add this Vendor anyway?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Add Vendor") = MsgBoxResult.No Then
                Exit Sub
            End If
        End If
        Vrec.SchID = oGlobal.SchID
        ' A VID of 0 is passed for a new record.
        Vrec.VID = 0
        Vrec.CostumeVendor = Me.CostumeVendor.Checked
        Vrec.CustNo = Me.CustNo.Text
        Vrec.Name = Me.VName.Text
        Vrec.Contact = Me.Contact.Text
        Vrec.Address = Me.Address.Text
        Vrec.City = Me.City.Text
        Vrec.State = Me.State.Text
        Vrec.ZipCode = Me.ZipCode.Text
        Vrec.Phone = Me.Phone.Text
        Vrec.Fax = Me.Fax.Text
        Vrec.SalesTax = STaxAmt
        ' 1/1/1900 is the placeholder value for dates that have not been set yet.
        Vrec.OrderDate = #1/1/1900#
        Vrec.PictureDate = #1/1/1900#
        Vrec.ReqDate = #1/1/1900#
        Vrec.Notes = ""
        Vrec.EMail = Me.EMail.Text
        mgr.addVendor(Vrec)
        Me.Close()
    End Sub

    Private Sub SalesTax_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SalesTax.KeyPress
        ' Only digits, the period and backspace pass through unchanged.
        If Not (Char.IsNumber(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = ""
        End If
    End Sub

    Private Sub SalesTax_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SalesTax.LostFocus
        If SalesTax.Text = FormatPercent(STaxAmt, 3) Then
            ' Text still shows the current rate as formatted, so the rate is kept.
        ElseIf IsNumeric(SalesTax.Text) Then
            STaxAmt = SalesTax.Text
            ' A value of 1 or more is read as a percent, so typing 7.5 gives 0.075, shown as
            ' "7.500%". A value below 1, such as 0.08, is kept as a fraction and shown as
            ' "8.000%".
            If STaxAmt >= 1 Then STaxAmt = STaxAmt / 100
            SalesTax.Text = FormatPercent(STaxAmt, 3)
        Else
            ' Text that is not numeric resets the rate to zero.
            STaxAmt = 0
            SalesTax.Text = "0.000%"
        End If
    End Sub

    Private Sub SalesTax_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SalesTax.TextChanged

    End Sub
End Class
