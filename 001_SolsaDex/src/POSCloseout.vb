Imports System.Data.OleDb
Imports System.Drawing.Printing

''' <summary>
''' The point-of-sale closeout of one day: the day's invoices, the payments taken and refunds
''' given at the point of sale by kind, and the cash the drawer should hold (the opening cash,
''' School.Drawer, plus the cash taken less the cash refunded) against the cash counted. Payments
''' are stored net of the change given back. Close Out keeps the day as the last closeout
''' (School.Closeout) and the opening cash for the next day; Print prints the closeout.
''' </summary>
Public Class POSCloseout
    ''' <summary>
    ''' Net cash of the selected day: cash received less cash refunded at the point of sale. LoadDay
    ''' sets it and ShowDrawer reads it. It stays 0 when the day has no cash rows.
    ''' </summary>
    Private CashNet As Decimal = 0
    ''' <summary>
    ''' Built once per print run. PrintCloseoutPage walks these lines across pages.
    ''' </summary>
    Private PrintLines As List(Of String)
    ''' <summary>
    ''' Index of the next line to draw. It carries over between PrintPage calls, so each page
    ''' resumes where the last one stopped. btnPrint_Click resets it to 0.
    ''' </summary>
    Private PrintLineNo As Integer

    Private Sub POSCloseout_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Application.ProductName & " -Point of Sale Closeout V" & Application.ProductVersion
        Me.BackColor = oGlobal.ColorDialog
        ' Setting Drawer.Text below raises Drawer_TextChanged, so the drawer figures are refreshed
        ' before LoadDay runs. CashNet is still 0 at that point, and LoadDay recomputes everything
        ' afterwards.
        ShowLastCloseout()
        Drawer.Text = FormatNumber(oGlobal.School.Drawer, 2)
        CashCount.Text = ""
        CloseDate.Value = Now.Date
        LoadDay()
    End Sub

    Private Sub ShowLastCloseout()
        ' A closeout date in 1900 or earlier counts as no closeout at all.
        If oGlobal.School.Closeout.Year > 1900 Then
            LastCloseout.Text = "Last closeout: " & Format(oGlobal.School.Closeout, "MMM d, yyyy")
        Else
            LastCloseout.Text = "No closeout yet"
        End If
    End Sub

    Private Sub CloseDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseDate.ValueChanged
        ' Reloads only while the form is shown. The Load handler sets the date and then calls
        ' LoadDay itself.
        If Me.Visible Then LoadDay()
    End Sub

    ''' <summary>
    ''' Reads the invoices of the day and the point-of-sale payments and refunds by kind.
    ''' </summary>
    Private Sub LoadDay()
        ' The day is the half-open range from its midnight to the next midnight. A value at 10:30
        ' therefore still picks up every record timed anywhere in that day.
        Dim DayStart As Date = CloseDate.Value.Date
        Dim DayEnd As Date = DayStart.AddDays(1)
        Dim Sales As Decimal = 0, Tax As Decimal = 0

        InvoiceGrid.Rows.Clear()
        ' The three ? placeholders take oGlobal.SchID, DayStart and DayEnd in that order. LEFT
        ' JOIN keeps invoices with no matching account. Their name reads empty, and Trim removes
        ' the lone space.
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT PInvHdr.InvoiceID, Account.FName, Account.LName, PInvHdr.InvTotal, PInvHdr.ST1, PInvHdr.ST2, PInvHdr.PmtTotal, PInvHdr.Change" & _
                                                                        " FROM PInvHdr LEFT JOIN Account ON PInvHdr.AcctID = Account.AcctID" & _
                                                                        " WHERE PInvHdr.SchID=? AND PInvHdr.InvDate>=? AND PInvHdr.InvDate<? ORDER BY PInvHdr.InvoiceID", oGlobal.SchID, DayStart, DayEnd)
            Do While dr.Read
                ' Tax is ST1 plus ST2. A null amount counts as 0 through Amount.
                Dim InvTax As Decimal = Amount(dr.Item("ST1")) + Amount(dr.Item("ST2"))
                ' The invoice number is shown with six digits, so 42 becomes "000042".
                InvoiceGrid.Rows.Add(Format(dr.Item("InvoiceID"), "000000"), (dr.Item("FName").ToString & " " & dr.Item("LName").ToString).Trim, _
                                     Amount(dr.Item("InvTotal")), InvTax, Amount(dr.Item("PmtTotal")), Amount(dr.Item("Change")))
                Sales += Amount(dr.Item("InvTotal"))
                Tax += InvTax
            Loop
        End Using
        InvoiceCount.Text = InvoiceGrid.Rows.Count.ToString
        SalesTotal.Text = FormatNumber(Sales, 2)
        TaxTotal.Text = FormatNumber(Tax, 2)

        ' One row per kind of payment: count and amount received, amount refunded.
        Dim Kinds As New List(Of String)
        Dim Counts As New Dictionary(Of String, Integer)
        Dim Received As New Dictionary(Of String, Decimal)
        Dim Refunded As New Dictionary(Of String, Decimal)
        ' Grouping by Kind and Type returns up to two rows per kind, one for payments (P) and one
        ' for refunds (R). Voided rows (Status 'V') and rows that are not point-of-sale
        ' transactions are excluded.
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT Kind, Type, COUNT(*) AS Cnt, SUM(Amount) AS Total FROM Trans" & _
                                                                        " WHERE SchID=? AND POSTrans<>0 AND Status<>'V' AND (Type='P' OR Type='R') AND TDate>=? AND TDate<?" & _
                                                                        " GROUP BY Kind, Type", oGlobal.SchID, DayStart, DayEnd)
            Do While dr.Read
                ' Every code that KindName does not know maps to "Other". Several database rows
                ' can therefore land on one kind, which is why the totals below accumulate with +=
                ' instead of assigning.
                Dim Kind As String = KindName(dr.Item("Kind").ToString)
                If Not Kinds.Contains(Kind) Then
                    ' Kinds keeps the order in which kinds first appear in the reader. That order
                    ' is the grid's row order.
                    Kinds.Add(Kind)
                    Counts(Kind) = 0
                    Received(Kind) = 0
                    Refunded(Kind) = 0
                End If
                If dr.Item("Type").ToString = "P" Then
                    Counts(Kind) += CInt(dr.Item("Cnt"))
                    ' Math.Abs makes the sign of the stored total irrelevant: a total of -25.00
                    ' adds 25.00. Refund rows add to no count.
                    Received(Kind) += Math.Abs(Amount(dr.Item("Total")))
                Else
                    Refunded(Kind) += Math.Abs(Amount(dr.Item("Total")))
                End If
            Loop
        End Using
        PaymentGrid.Rows.Clear()
        CashNet = 0
        For Each Kind As String In Kinds
            PaymentGrid.Rows.Add(Kind, Counts(Kind), Received(Kind), Refunded(Kind), Received(Kind) - Refunded(Kind))
            ' Only the "$" code, shown as "Cash", feeds the drawer. Card and check amounts never
            ' change the expected cash.
            If Kind = "Cash" Then CashNet = Received(Kind) - Refunded(Kind)
        Next
        ShowDrawer()
    End Sub

    Private Function Amount(ByVal Value As Object) As Decimal
        ' SUM over only null amounts returns DBNull, and this turns it into 0.
        If IsDBNull(Value) OrElse Value Is Nothing Then Return 0
        Return CDec(Value)
    End Function

    ''' <summary>
    ''' The payment kinds of the point of sale's payment screen.
    ''' </summary>
    Private Function KindName(ByVal Kind As String) As String
        Select Case Kind
            Case "$" : Return "Cash"
            Case "C" : Return "Check"
            Case "A" : Return "AMEX"
            Case "D" : Return "DISCOVER"
            Case "M" : Return "M/C"
            Case "V" : Return "VISA"
            Case Else : Return "Other"
        End Select
    End Function

    Private Sub ShowDrawer()
        ' A non-numeric opening amount is treated as 0 for display only. btnCloseout_Click refuses
        ' to save it.
        Dim Opening As Decimal = If(IsNumeric(Drawer.Text), CDec(Drawer.Text), 0D)
        CashTaken.Text = FormatNumber(CashNet, 2)
        ' With an opening of 100.00 and CashNet of 250.50, the drawer should hold 350.50.
        CashExpected.Text = FormatNumber(Opening + CashNet, 2)
        If IsNumeric(CashCount.Text) Then
            ' Counted minus expected. Counting 345.00 against 350.50 gives -5.50, so a negative
            ' value means the drawer is short.
            OverShort.Text = FormatNumber(CDec(CashCount.Text) - (Opening + CashNet), 2)
        Else
            OverShort.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' One handler serves both boxes, so editing either the opening cash or the count recomputes
    ''' expected and over/short.
    ''' </summary>
    Private Sub Drawer_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Drawer.TextChanged, CashCount.TextChanged
        ShowDrawer()
    End Sub

    Private Sub btnCloseout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseout.Click
        If Not IsNumeric(Drawer.Text) Then
            MsgBox("Please enter the opening cash of the drawer.", MsgBoxStyle.Information, "Point of Sale Closeout")
            Drawer.Select()
            Exit Sub
        End If
        ' Warns when the chosen day is on or before the last closeout. Answering No leaves the
        ' database and oGlobal unchanged.
        If oGlobal.School.Closeout.Year > 1900 AndAlso CloseDate.Value.Date <= oGlobal.School.Closeout.Date Then
            If MsgBox("The point of sale was closed out on " & Format(oGlobal.School.Closeout, "MMM d, yyyy") & "." & vbCr & _
                      "Close out " & Format(CloseDate.Value, "MMM d, yyyy") & " anyway?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Point of Sale Closeout") <> MsgBoxResult.Yes Then
                Exit Sub
            End If
        End If

        ' Parameters follow the ? order: closeout date, opening cash rounded to 2 places (100.456
        ' becomes 100.46), then school ID. oGlobal gets the same values, so reopening the form
        ' shows this opening cash.
        __DataBaseCore.ExecQuery("UPDATE School SET Closeout=?, Drawer=? WHERE SchID=?", CloseDate.Value.Date, Math.Round(CDec(Drawer.Text), 2), oGlobal.SchID)
        oGlobal.School.Closeout = CloseDate.Value.Date
        oGlobal.School.Drawer = Math.Round(CDec(Drawer.Text), 2)
        ShowLastCloseout()

        If MsgBox("The closeout of " & Format(CloseDate.Value, "MMM d, yyyy") & " is saved." & vbCr & vbCr & "Print the closeout?", _
                  MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Point of Sale Closeout") = MsgBoxResult.Yes Then
            ' Reuses the Print button's handler, so printing after a closeout goes through the
            ' same dialog.
            btnPrint_Click(sender, e)
        End If
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim PrintDialog1 As New PrintDialog
        Dim Doc As New PrintDocument
        Try
            ' The lines are taken from what the form currently shows, so the printout matches the
            ' grids and boxes on screen.
            PrintLines = CloseoutLines()
            PrintLineNo = 0
            Doc.DocumentName = "Point of Sale Closeout"
            ' A new document is made on each click, so it only ever carries this one handler.
            AddHandler Doc.PrintPage, AddressOf PrintCloseoutPage
            PrintDialog1.Document = Doc
            If PrintDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then Doc.Print()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Print Error")
        Finally
            ' Runs whether the dialog was cancelled, printing succeeded or an exception was shown.
            Doc.Dispose()
            PrintDialog1.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' The closeout as lines of text, in a fixed-width layout.
    ''' </summary>
    Private Function CloseoutLines() As List(Of String)
        Dim Lines As New List(Of String)
        Lines.Add(oGlobal.School.SName)
        Lines.Add("Point of Sale Closeout  " & Format(CloseDate.Value, "dddd, MMMM d, yyyy"))
        Lines.Add("")
        Lines.Add("Invoices: " & InvoiceCount.Text & "    Sales: " & SalesTotal.Text & "    Sales Tax: " & TaxTotal.Text)
        Lines.Add("")
        ' The header widths 12, 7, 14, 14 and 14 match the padding of each payment row below, so
        ' the columns line up.
        Lines.Add("Payment".PadRight(12) & "Count".PadLeft(7) & "Received".PadLeft(14) & "Refunded".PadLeft(14) & "Net".PadLeft(14))
        For Each row As DataGridViewRow In PaymentGrid.Rows
            Lines.Add(row.Cells(0).Value.ToString.PadRight(12) & row.Cells(1).Value.ToString.PadLeft(7) & FormatNumber(row.Cells(2).Value, 2).PadLeft(14) & _
                      FormatNumber(row.Cells(3).Value, 2).PadLeft(14) & FormatNumber(row.Cells(4).Value, 2).PadLeft(14))
        Next
        Lines.Add("")
        ' Uses the same 0 fallback as ShowDrawer, so the printed opening agrees with the expected
        ' cash shown.
        Lines.Add("Opening cash".PadRight(24) & FormatNumber(If(IsNumeric(Drawer.Text), CDec(Drawer.Text), 0D), 2).PadLeft(14))
        Lines.Add("Cash taken".PadRight(24) & CashTaken.Text.PadLeft(14))
        Lines.Add("Cash expected in drawer".PadRight(24) & CashExpected.Text.PadLeft(14))
        ' The counted and over/short lines appear only when a numeric count was entered.
        If IsNumeric(CashCount.Text) Then
            Lines.Add("Cash counted".PadRight(24) & FormatNumber(CDec(CashCount.Text), 2).PadLeft(14))
            Lines.Add("Over / Short".PadRight(24) & OverShort.Text.PadLeft(14))
        End If
        Lines.Add("")
        Lines.Add("Invoice".PadRight(9) & "Customer".PadRight(26) & "Total".PadLeft(11) & "Tax".PadLeft(9) & "Paid".PadLeft(11) & "Change".PadLeft(9))
        For Each row As DataGridViewRow In InvoiceGrid.Rows
            ' The customer name is cut to 25 characters and padded to 26, so at least one space
            ' always separates it from the total.
            Lines.Add(row.Cells(0).Value.ToString.PadRight(9) & Microsoft.VisualBasic.Left(row.Cells(1).Value.ToString, 25).PadRight(26) & _
                      FormatNumber(row.Cells(2).Value, 2).PadLeft(11) & FormatNumber(row.Cells(3).Value, 2).PadLeft(9) & _
                      FormatNumber(row.Cells(4).Value, 2).PadLeft(11) & FormatNumber(row.Cells(5).Value, 2).PadLeft(9))
        Next
        Return Lines
    End Function

    Private Sub PrintCloseoutPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        ' A fixed-width font keeps the space-padded columns aligned on paper.
        Using PrintFont As New Font("Courier New", 10)
            Dim LineHeight As Single = PrintFont.GetHeight(e.Graphics)
            Dim y As Single = e.MarginBounds.Top
            ' Draws a line only if it fits entirely above the bottom margin. The line that does
            ' not fit starts the next page.
            Do While PrintLineNo < PrintLines.Count AndAlso y + LineHeight <= e.MarginBounds.Bottom
                e.Graphics.DrawString(PrintLines(PrintLineNo), PrintFont, Brushes.Black, e.MarginBounds.Left, y)
                y += LineHeight
                PrintLineNo += 1
            Loop
        End Using
        ' Another page is requested while undrawn lines remain. PrintLineNo carries the position
        ' into that next call.
        e.HasMorePages = PrintLineNo < PrintLines.Count
    End Sub

    Private Sub btnMainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainMenu.Click
        Me.Close()
    End Sub

End Class
