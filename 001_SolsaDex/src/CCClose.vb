' A form that lists captured card transactions for a chosen date range and lets the user filter
' them, read their count and total, and print them. In EVO mode the Shown handler hides the batch
' tabs and controls and shows two date pickers set to today. Valid dates reveal the load button,
' whose handler calls loadEVOGrid. loadEVOGrid checks the range, queries both merchant profiles
' and binds the result to EVOGrid, and InitializeRow tidies each row as it binds. The ItemCount
' and Balance labels are shared state: loading and filtering rewrite them, and the print header
' and footer read them back.
Imports SolsaDex.EvoDataServices
Imports Infragistics.Win.UltraWinGrid

Public Class CCClose

    Dim Loaded As Boolean = False
    Dim rightclick As Boolean = False


    ''' <summary>
    ''' Adds up Amount over the DetailGrid rows that are not hidden and writes how many rows it
    ''' counted into ItemCount. For example, rows of 10.00, 5.50 and a hidden 2.00 return 15.50 and
    ''' set ItemCount to "2".
    ''' </summary>
    Private Function getBatchTotal() As Decimal
        Dim total As Decimal = 0
        Dim tCount As Integer = 0

        For r As Integer = 0 To DetailGrid.Rows.Count - 1
            If Not DetailGrid.DisplayLayout.Rows(r).Hidden = True Then
                total = total + DetailGrid.Rows(r).Cells("Amount").Value
                tCount += 1
            End If
        Next

        ItemCount.Text = tCount.ToString

        Return total

    End Function

    ''' <summary>
    ''' Fonts are only ever shrunk, never enlarged. Each control's font is reached by late binding,
    ''' so every direct child in Me.Controls must expose a font with a name and size.
    ''' </summary>
    Private Sub CCClose_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If oGlobal.FontScale < 1 Then
            For Each ctl As Object In Me.Controls
                ctl.font = New Font(CStr(ctl.font.name), ctl.font.size * oGlobal.FontScale)
            Next
            ' The two grids get their fonts set on their own lines, after the loop over direct
            ' children.
            DetailGrid.Font = New Font(DetailGrid.Font.Name, DetailGrid.Font.Size * oGlobal.FontScale)
            HistoryGrid.Font = New Font(HistoryGrid.Font.Name, HistoryGrid.Font.Size * oGlobal.FontScale)

        End If

        ' The form is resized by ScreenSize before it is centred, so centring uses the final size.
        ' For example, a scale of 0.8 turns a width of 1000 into 800.
        If Not oGlobal.ScreenSize = 1.0 Then
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If

        CenterToParent()


        Text = Application.ProductName + " -View Captured Credit Cards V" + Application.ProductVersion


        Show()

    End Sub


    Private Sub CCClose_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        ' EVO mode opens on the EVO tab, and both pickers start at today, so loading without
        ' changing them fetches only the current day.
        If oGlobal.isEVO Then

            BatchTab.Tabs.Item("Details").Visible = False
            BatchTab.Tabs.Item("History").Visible = False
            BatchTab.Tabs.Item("Voice").Visible = False
            BatchTab.Tabs.Item("EVO").Active = True

            btnClose.Visible = False
            BatchDate.Visible = False
            lblBatchDate.Visible = False
            BatchNoList.Visible = False

            STransDate.Visible = True
            STransDate.Value = Today()
            ETransDate.Visible = True
            ETransDate.Value = Today()

        End If

    End Sub

    Private Sub btnMainMenu_Click(sender As Object, e As EventArgs) Handles btnMainMenu.Click

        Me.Close()

    End Sub

    Private Sub EVOGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles EVOGrid.InitializeLayout

    End Sub

    ''' <summary>
    ''' The header shows one date when start and end fall on the same day, and a range otherwise.
    ''' </summary>
    Private Sub EVOGrid_InitializePrint(sender As Object, e As Infragistics.Win.UltraWinGrid.CancelablePrintEventArgs) Handles EVOGrid.InitializePrint

        e.DefaultLogicalPageLayoutInfo.FitWidthToPages = 1

        If DateDiff(DateInterval.Day, STransDate.Value, ETransDate.Value) = 0 Then
            e.DefaultLogicalPageLayoutInfo.PageHeader = vbTab + oGlobal.School.SName + " - Captured Transactions" + vbTab + "Date: " + STransDate.Value.ToShortDateString
        Else
            e.DefaultLogicalPageLayoutInfo.PageHeader = vbTab + oGlobal.School.SName + " - Captured Transactions" + vbTab + "Date: " + STransDate.Value.ToShortDateString + " - " + ETransDate.Value.ToShortDateString
        End If
        e.DefaultLogicalPageLayoutInfo.PageFooterHeight = 30
        e.DefaultLogicalPageLayoutInfo.PageHeaderHeight = 20
        e.DefaultLogicalPageLayoutInfo.PageHeaderAppearance.FontData.SizeInPoints = 10
        e.DefaultLogicalPageLayoutInfo.PageHeaderAppearance.TextVAlign = Infragistics.Win.VAlign.Middle
        e.DefaultLogicalPageLayoutInfo.PageHeaderAppearance.TextHAlign = Infragistics.Win.HAlign.Center
        e.DefaultLogicalPageLayoutInfo.PageHeaderBorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        ' The footer copies ItemCount and Balance as they stand when printing starts, so it
        ' matches the last load or filter.
        e.DefaultLogicalPageLayoutInfo.PageFooter = "Transaction Count: " + ItemCount.Text + vbTab + "Transaction Total: " + Balance.Text + vbTab + "Page <#>."
        e.DefaultLogicalPageLayoutInfo.PageFooterHeight = 30
        ' The final assignment, 20, is the footer height in effect.
        e.DefaultLogicalPageLayoutInfo.PageFooterHeight = 20
        e.DefaultLogicalPageLayoutInfo.PageFooterAppearance.TextVAlign = Infragistics.Win.VAlign.Bottom
        e.DefaultLogicalPageLayoutInfo.PageFooterAppearance.TextHAlign = Infragistics.Win.HAlign.Center
        e.DefaultLogicalPageLayoutInfo.PageFooterAppearance.FontData.SizeInPoints = 10
        e.DefaultLogicalPageLayoutInfo.PageFooterBorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        e.DefaultLogicalPageLayoutInfo.ClippingOverride = ClippingOverride.Yes
        e.PrintDocument.DocumentName = "Captured Transactions"

    End Sub

    ''' <summary>
    ''' Only the first letter of CARD_TYPE decides the name, and any other letter leaves the cell
    ''' blank. For example, "VISA" becomes "Visa". Names that are already mapped map to themselves,
    ''' so a row can be initialised again without change.
    ''' </summary>
    Private Sub EVOGrid_InitializeRow(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles EVOGrid.InitializeRow

        Dim [ctype] As String = ""

        Select Case Strings.Left(e.Row.Cells.Item("CARD_TYPE").Value, 1)
            Case "A"
                [ctype] = "AMEX"
            Case "D"
                [ctype] = "Discover"
            Case "M"
                [ctype] = "MasterCard"
            Case "V"
                [ctype] = "Visa"
        End Select

        e.Row.Cells.Item("CARD_TYPE").Value = [ctype]

        ' Rounds to two places, with midpoint values going to the even digit by default.
        e.Row.Cells("AMOUNT").Value = Math.Round(e.Row.Cells("AMOUNT").Value, 2)

    End Sub

    Private Sub STransDate_CloseUp(sender As Object, e As EventArgs) Handles STransDate.CloseUp

        btnLoad.Visible = True

    End Sub

    ''' <summary>
    ''' The load button stays hidden while the typed text does not parse as a date, so no load can
    ''' run on bad input.
    ''' </summary>
    Private Sub STransDate_TextChanged(sender As Object, e As EventArgs) Handles STransDate.TextChanged

        If IsDate(STransDate.Text) Then
            btnLoad.Visible = True
        Else
            btnLoad.Visible = False
        End If

    End Sub

    Private Sub ESTransDate_CloseUp(sender As Object, e As EventArgs) Handles ETransDate.CloseUp

        btnLoad.Visible = True

    End Sub

    Private Sub ETransDate_TextChanged(sender As Object, e As EventArgs) Handles ETransDate.TextChanged

        If IsDate(ETransDate.Text) Then
            btnLoad.Visible = True
        Else
            btnLoad.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Disabling the button stops a second load from starting while one is running. Finally
    ''' restores the cursor and the button on success, on an exception, and on loadEVOGrid's early
    ''' exit.
    ''' </summary>
    Private Sub btnLoad_Click(sender As Object, e As EventArgs) Handles btnLoad.Click

        btnLoad.Enabled = False

        UseWaitCursor = True
        Refresh()

        Try
            loadEVOGrid()
        Catch ex As Exception
            MessageBox.Show("Error retrieving Captured Transactions" & vbCr & ex.Message)
        Finally
            UseWaitCursor = False


            btnLoad.Enabled = True
        End Try

    End Sub

    Private Sub loadEVOGrid()

        Dim transmanager As New _transManager

        Dim TParams As New EvoDataServices.QueryTransactionsParameters

        Dim trange As New EvoDataServices.DateRange

        Dim page As New EvoDataServices.PagingParameters

        ' An end date before the start date is rejected, but the same day (a difference of 0) is
        ' allowed.
        If DateDiff(DateInterval.Day, STransDate.Value, ETransDate.Value) < 0 Then
            MsgBox("Invalid date range." + vbCr + "Start Date must be earlier than End Date.", MsgBoxStyle.Information)
            Exit Sub
        End If

        If DateDiff(DateInterval.Day, STransDate.Value, ETransDate.Value) = 0 Then
            EVOGrid.Text = "Captured Transactions for " + STransDate.Text
        Else
            EVOGrid.Text = "Captured Transactions from " + STransDate.Text + " thru " + ETransDate.Text
        End If

        ' Changing the filter back to its first entry raises SelectedIndexChanged, which still
        ' sees the old rows. The labels are reset to 0 just after it.
        EVOTransList.SelectedIndex = 0
        ItemCount.Text = 0
        Balance.Text = 0

        BatchStatus.Text = "Retrieving Captured Transactions"

        ' Old rows are hidden so stale results are not shown while the query runs.
        For Each row As UltraGridRow In EVOGrid.Rows
            row.Hidden = True
        Next

        Refresh()

        ' Only this one request is made, so the grid shows just what it returns. No later pages
        ' are fetched here.
        page.Page = 0
        ' Pages of 30 are requested from page 0 on.
        page.PageSize = 30

        Dim token As String = ""

        trange.StartDateTime = STransDate.Value.ToUniversalTime
        ' One day is added to the end so the whole end day is included. If both pickers hold day
        ' D, the range runs from D to D+1. Both ends are converted to UTC.
        trange.EndDateTime = DateAdd(DateInterval.Day, 1, ETransDate.Value).ToUniversalTime
        ' Both merchant profiles are queried so the filter list can later split rows by MERCHID.
        TParams.MerchantProfileIds = {oGlobal.EVOMerchantIDCardPresent, oGlobal.EVOMerchantIDCardNotPresent}
        TParams.ServiceIds = {oGlobal.EVOServiceID}
        TParams.TransactionDateRange = trange

        EVOGrid.DataSource = transmanager.queryTransactionsSummary(TParams, page, token)
        EVOGrid.DataBind()

        ' With nothing found, printing is disabled and the filter list is hidden.
        If EVOGrid.Rows.Count = 0 Then
            BatchStatus.Text = "No Captured Transactions found."

            btnPrintTransactions.Enabled = False
            EVOTransList.Visible = False
        Else

            BatchStatus.Text = EVOGrid.Rows.Count.ToString + " Captured Transactions retrieved."

            btnPrintTransactions.Enabled = True
            EVOTransList.Visible = True
        End If

        ItemCount.Text = EVOGrid.Rows.Count

        ' The total covers every bound row. For example, 10.5 and 4.25 give a Balance of "14.75".
        Dim total As Decimal = 0

        For Each row As Infragistics.Win.UltraWinGrid.UltraGridRow In EVOGrid.Rows
            total = total + row.Cells("AMOUNT").Value
        Next

        Balance.Text = FormatNumber(total, 2)

        BatchTab.Enabled = True
        btnMainMenu.Enabled = True

    End Sub


    ''' <summary>
    ''' Margins are in hundredths of an inch. Printing the grid through this document raises
    ''' EVOGrid.InitializePrint, which sets the header and footer.
    ''' </summary>
    Private Sub btnPrintTransactions_Click(sender As Object, e As EventArgs) Handles btnPrintTransactions.Click

        Dim pd As New PrintDialog

        Try
            If pd.ShowDialog() = DialogResult.OK Then
                Dim ps As System.Drawing.Printing.PageSettings
                ps = pd.PrinterSettings.DefaultPageSettings
                ps.Margins.Left = 50
                ps.Margins.Right = 75
                ps.Margins.Top = 50
                ps.Margins.Bottom = 50
                UltraGridPrintDocument1.DocumentName = "Captured Transactions"
                UltraGridPrintDocument1.Grid = EVOGrid
                UltraGridPrintDocument1.PrinterSettings = pd.PrinterSettings
                UltraGridPrintDocument1.DefaultPageSettings = ps
                UltraGridPrintDocument1.Print()
            End If
        Catch ex As Exception
            MessageBox.Show("Error printing Transactions Report" & vbCr & ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Index 0 shows every row, index 1 keeps only rows whose MERCHID is the card-present profile,
    ''' and any other index keeps only the card-not-present rows. For example, if three of five rows
    ''' are card-present with amounts 10, 20 and 30, index 1 shows 3 rows and a Balance of "60.00",
    ''' and hides the other two.
    ''' </summary>
    Private Sub EVOTransList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles EVOTransList.SelectedIndexChanged

        ' With no rows bound, the labels are left as they are.
        If Not EVOGrid.Rows.Count > 0 Then
            Exit Sub
        End If

        Dim total As Decimal = 0

        Dim tCount As Integer = 0

        If EVOTransList.SelectedIndex = 0 Then
            For Each row As Infragistics.Win.UltraWinGrid.UltraGridRow In EVOGrid.Rows
                row.Hidden = False
                total = total + row.Cells("AMOUNT").Value
            Next
            tCount = EVOGrid.Rows.Count

        ElseIf EVOTransList.SelectedIndex = 1 Then
            For Each row As Infragistics.Win.UltraWinGrid.UltraGridRow In EVOGrid.Rows
                If row.Cells.Item("MERCHID").Value = oGlobal.EVOMerchantIDCardPresent Then
                    row.Hidden = False
                    total = total + row.Cells("AMOUNT").Value
                    tCount += 1
                Else
                    row.Hidden = True
                End If
            Next
        Else
            For Each row As Infragistics.Win.UltraWinGrid.UltraGridRow In EVOGrid.Rows
                If row.Cells.Item("MERCHID").Value = oGlobal.EVOMerchantIDCardNotPresent Then
                    row.Hidden = False
                    total = total + row.Cells("AMOUNT").Value
                    tCount += 1
                Else
                    row.Hidden = True
                End If
            Next
        End If

        Balance.Text = FormatNumber(total, 2)
        ItemCount.Text = tCount
        ' The status line reports the filtered count, not the number of rows loaded.
        BatchStatus.Text = tCount.ToString + " Captured Transactions retrieved."

    End Sub

End Class
