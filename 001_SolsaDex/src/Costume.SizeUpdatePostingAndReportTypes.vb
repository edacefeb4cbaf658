' Recomputes costume sizes, posts costume charges to student accounts, and switches the report
' option panels on the Costume form. The three size-update buttons differ only in which class,
' costume and student triples they pass to _costumeManager: the active class's assigned costumes,
' every class that uses the selected purchase-order costume, or every costume listed in the
' posting grid. The three posting buttons load POStudents by costume, vendor or class and charge
' each eligible unposted student the costume price under charge code 3. They then mark those rows
' posted, sharing the postingCostumeCharges flag and the lblPostAmount and lblPostCount labels.
' The report option handlers choose which list tab and check boxes appear for each report type.
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports EasyPayDevices
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class Costume
    Inherits System.Windows.Forms.Form

    ' Set while a costume charge posting run is in progress, so the post buttons do not start a
    ' second run while the first one is still walking the students.
    Private postingCostumeCharges As Boolean = False

    ''' <summary>
    ''' Recalculates sizes for each costume assigned in the active class. The class id is read once
    ''' from ClassGrid1, and CostID and StuID come from each row of CostumesAssignedGrid.
    ''' </summary>
    Private Sub btnUpdateSizes0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateSizes0.Click
        Dim cManager As New _costumeManager

        Dim stuid As Integer = 0
        Dim costid As Integer = 0
        Dim clid As Integer = 0

        If CostumesAssignedGrid.Rows.Count > 0 Then
            ' The active row's index is saved so the same row can be reactivated after the loop
            ' moves the active row through the whole grid.
            Dim row As Integer = CostumesAssignedGrid.ActiveRow.Index

            clid = ClassGrid1.ActiveRow.Cells("ClID").Value

            CostumesAssignedGrid.Selected.Rows.Clear()
            ' Each row is made active and scrolled into view so the user can watch progress. The
            ' add call for that class, costume and student is always followed by the
            ' dropped-student cleanup for that class and costume.
            For Each dr As UltraGridRow In CostumesAssignedGrid.Rows
                CostumesAssignedGrid.ActiveRow = dr
                CostumesAssignedGrid.ActiveRowScrollRegion.ScrollRowIntoView(dr)
                costid = dr.Cells("CostID").Value
                stuid = dr.Cells("StuID").Value

                cManager.addCostumeToClass(clid, costid, stuid)
                cManager.removePOReportforDroppedStudents(clid, costid)

                ' Lets the grid repaint between rows, since the whole loop runs on the UI thread.
                Application.DoEvents()
            Next

            ' Restores the row that was active before the loop by its saved index.
            CostumesAssignedGrid.ActiveRow = CostumesAssignedGrid.Rows(row)
            CostumesAssignedGrid.ActiveRowScrollRegion.ScrollRowIntoView(CostumesAssignedGrid.ActiveRow)

            MsgBox("Costume sizes updated for" & Chr(13) & "Class: " & ClassGrid1.ActiveRow.Cells("ClType").Value & " on " & ClassGrid1.ActiveRow.Cells("ClDay").Value & " at " & ClassGrid1.ActiveRow.Cells("ClStart").Value, MsgBoxStyle.Information, "Update Costume Sizes")
        Else
            MsgBox("There are no costumes assigned to this class.", MsgBoxStyle.Information, "Update Costume Sizes")
        End If
    End Sub

    ''' <summary>
    ''' Recalculates sizes for one purchase-order costume across every class and student linked to
    ''' it in ClCostume. There is no empty-grid check here, so an active row in POCostumeGrid is
    ''' expected.
    ''' </summary>
    Private Sub btnUpdateSizes1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateSizes1.Click
        Dim cManager As New _costumeManager

        Dim stuid As Integer = 0
        Dim costid As Integer = 0
        Dim clid As Integer = 0

        costid = POCostumeGrid.ActiveRow.Cells("CostID").Value

        ' Replaces the contents of DB_Costume.ClCostume with the class and student rows for this
        ' costume only. The loop below therefore touches nothing outside this costume.
        Me.ClCostumeTableAdapter.FillByCostID(Me.DB_Costume.ClCostume, costid)

        For Each dr In Me.DB_Costume.ClCostume.Rows
            clid = dr("ClID")
            stuid = dr("StuID")

            cManager.addCostumeToClass(clid, costid, stuid)
            cManager.removePOReportforDroppedStudents(clid, costid)
            Application.DoEvents()
        Next

        ' Reloads the student list for the same costume so the grid shows the recalculated sizes,
        ' then activates the first row if there is one.
        Me.POStudentsTableAdapter.Fill(Me.DB_Costume.POStudents, POCostumeGrid.ActiveRow.Cells("CostID").Value)
        If POStudentGrid.Rows.Count > 0 Then
            POStudentGrid.ActiveRow = POStudentGrid.Rows(0)
            POStudentGrid.ActiveRowScrollRegion.ScrollRowIntoView(POStudentGrid.ActiveRow)
        End If

        MsgBox("Costume sizes updated for" & Chr(13) & POCostumeGrid.ActiveRow.Cells("CostumeName").Value, MsgBoxStyle.Information, "Update Costume Sizes")

    End Sub

    ''' <summary>
    ''' Recalculates sizes for every costume row in PostCostumeGrid, using the same per-costume
    ''' ClCostume reload as the single-costume button.
    ''' </summary>
    Private Sub btnUpdateSizes2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateSizes2.Click
        Dim cManager As New _costumeManager

        Dim stuid As Integer = 0
        Dim costid As Integer = 0
        Dim clid As Integer = 0

        If PostCostumeGrid.Rows.Count > 0 Then
            ' The current tab index is saved and tab 0 is shown for the duration of the run, with
            ' DoEvents letting the switch paint first. The saved tab is put back only on this
            ' non-empty path.
            Dim tab As Integer = PostTab.SelectedIndex

            PostTab.SelectedIndex = 0
            Application.DoEvents()
            Dim row As Integer = PostCostumeGrid.ActiveRow.Index
            For Each dr As UltraGridRow In PostCostumeGrid.Rows
                PostCostumeGrid.ActiveRow = dr
                PostCostumeGrid.ActiveRowScrollRegion.ScrollRowIntoView(dr)

                costid = PostCostumeGrid.ActiveRow.Cells("CostID").Value

                ' ClCostume is refilled for every costume. The inner loop always sees only the
                ' current costume's class and student rows, and the previous costume's rows are
                ' discarded.
                Me.ClCostumeTableAdapter.FillByCostID(Me.DB_Costume.ClCostume, costid)

                For Each dr2 In Me.DB_Costume.ClCostume.Rows
                    clid = dr2("ClID")
                    stuid = dr2("StuID")

                    cManager.addCostumeToClass(clid, costid, stuid)
                    cManager.removePOReportforDroppedStudents(clid, costid)
                    Application.DoEvents()
                Next
            Next

            PostCostumeGrid.ActiveRow = PostCostumeGrid.Rows(row)
            PostCostumeGrid.ActiveRowScrollRegion.ScrollRowIntoView(PostCostumeGrid.ActiveRow)

            MsgBox("All costume sizes have been updated" & Chr(13) & "based on current costume definitions" & Chr(13) & "and current student measurements.", MsgBoxStyle.Information, "Update Costume Sizes")

            PostTab.SelectedIndex = tab
        Else
            MsgBox("There are no costume sizes to update.", MsgBoxStyle.Information, "Update Costume Sizes")
        End If
    End Sub

    ''' <summary>
    ''' Posts the clicked costume's price as a charge to each eligible student. Eligible means the
    ''' account status is 0 and the price is above zero, and only rows not yet posted are charged.
    ''' Clicks on other button columns are ignored.
    ''' </summary>
    Private Sub PostCostumeGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles PostCostumeGrid.ClickCellButton
        If e.Cell.Column.Key = "PostCostume" Then
            ' The Try/Finally clears the flag even if a charge or database call throws, so a
            ' failed run does not leave posting locked.
            If postingCostumeCharges Then Exit Sub
            postingCostumeCharges = True
            Try
            Dim aManager As New _accountManager
            Dim chgCodeManager As New ChgCodeManager
            Dim costumeManager As New _costumeManager
            Dim transManager As New _transManager
            Dim chgcode As New ChgCode

            Dim stax1 As Single = oGlobal.School.ST1Rate
            Dim stax2 As Single = oGlobal.School.ST2Rate
            Dim tax As Decimal = 0
            Dim amount As Decimal
            Dim totAmount As Decimal = 0
            Dim totcnt As Integer = 0
            Dim acctid As Integer

            Dim GL1 As String
            Dim Tx As Char
            Dim Tax1 As Integer
            Dim desc As String = ""
            Dim selected As Boolean = False

            ' Charge code 3 supplies the GL number, kind and tax setting used for every charge in
            ' this run.
            chgCodeManager.getChgCodeFromId(3, chgcode)
            GL1 = chgcode.GLNo
            Tx = chgcode.Kind
            Tax1 = chgcode.Tax

            lblPostAmount.Text = "0.00"
            lblPostCount.Text = "0"

            Dim r As Integer = 0

            ' POStudents is refilled for the clicked row's CostID, so the loop covers only that
            ' costume's students.
            Me.POStudentsTableAdapter.Fill(Me.DB_Costume.POStudents, e.Cell.Row.Cells("CostID").Value)
            For Each students In Me.DB_Costume.POStudents
                acctid = students.AcctID
                ' VB And does not short-circuit, so getAcctStatus is called for every student,
                ' including those with a zero price.
                If ((aManager.getAcctStatus(acctid) = 0) And (students.Price > 0)) Then
                    If students.Post = False Then
                        ' Option 0 gives "Costume: " plus the class name, and option 1 gives the
                        ' costume name, a space and the class name. Either is cut to 25
                        ' characters. With option 0, "Costume: " takes 9 characters, which leaves
                        ' 16 for the class name.
                        If optPostCostumeDesc.SelectedIndex = 0 Then
                            desc = Mid("Costume: " & students.ClassName, 1, 25)
                        Else
                            desc = Mid(students.CostumeName & " " & students.ClassName, 1, 25)
                        End If

                        ' The running total adds the amount addCharge returns, not students.Price,
                        ' so the totals reflect whatever that call computes from the price and tax
                        ' rates. The account balance is recalculated right after each charge.
                        amount = transManager.addCharge(oGlobal.SchID, acctid, ChgDate.Value, desc, GL1, students.Price, Tx, Tax1, False, 0, stax1, stax2, 0)
                        aManager.setAcctBalance(acctid)
                        totAmount += amount
                        totcnt += 1

                        lblPostAmount.Text = FormatNumber(totAmount, 2)
                        lblPostCount.Text = FormatNumber(totcnt, 0)
                        ' DoEvents repaints the running totals. Because other clicks can be
                        ' processed here, the postingCostumeCharges flag is what keeps a second
                        ' run from starting.
                        Application.DoEvents()
                        ' Marking the row posted after the charge means a later run skips this
                        ' student through the Post = False test.
                        costumeManager.markPosted(students.CostID, students.StuID, students.ClID, 1)
                    End If
                    ' Set for any active, priced student, even one already posted. A costume whose
                    ' eligible students were all posted earlier is therefore still marked at the
                    ' costume level below.
                    selected = True
                End If
            Next

            If selected Then
                ' The zeros for student and class, with flag 0, mark the costume itself rather
                ' than a single student row.
                costumeManager.markPosted(e.Cell.Row.Cells("CostID").Value, 0, 0, 0)
            End If

            ' The count includes only charges made in this run, so re-posting a fully posted
            ' costume reports that nothing was posted.
            If totcnt = 0 Then
                MsgBox("No Costume charges were posted.", MsgBoxStyle.Information, "Post By Costume")
            Else
                MsgBox("Costume charges posted to " & lblPostCount.Text & " Accounts" & Chr(13) & "Total charge amount posted: " & lblPostAmount.Text, MsgBoxStyle.Information, "Post By Costume")
            End If
            ' POReport and Costume are reloaded so the grids show the new posted state.
            Me.POReportTableAdapter.Fill(Me.DB_Costume.POReport)
            Me.CostumeTableAdapter.Fill(Me.DB_Costume.Costume)
            Finally
                postingCostumeCharges = False
            End Try

        End If
    End Sub

    Private Sub PostCostumeGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles PostCostumeGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

    ''' <summary>
    ''' Turns the Boolean Post column into "Yes" or "No" text in the Posted column. Non-data rows,
    ''' such as group-by headers, are left alone because they have no such cells.
    ''' </summary>
    Private Sub PostCostumeGrid_InitializeRow(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles PostCostumeGrid.InitializeRow
        If e.Row.IsDataRow Then
            If (e.Row.Cells("Post").Value) Then
                e.Row.Cells("Posted").Value = "Yes"
            Else
                e.Row.Cells("Posted").Value = "No"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same posting flow as the costume button, but POStudents is loaded by the clicked vendor's
    ''' VID. This covers every costume from that vendor.
    ''' </summary>
    Private Sub PostVendorGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles PostVendorGrid.ClickCellButton
        If e.Cell.Column.Key = "PostVendor" Then
            If postingCostumeCharges Then Exit Sub
            postingCostumeCharges = True
            Try
            Dim aManager As New _accountManager
            Dim chgCodeManager As New ChgCodeManager
            Dim costumeManager As New _costumeManager
            Dim transManager As New _transManager
            Dim chgcode As New ChgCode

            Dim stax1 As Single = oGlobal.School.ST1Rate
            Dim stax2 As Single = oGlobal.School.ST2Rate
            Dim stax3 As Single
            Dim tax As Decimal = 0
            Dim amount As Single
            Dim totAmount As Decimal = 0
            Dim totcnt As Integer = 0
            Dim acctid As Integer

            Dim GL1 As String
            Dim Tx As Char
            Dim Tax1 As Integer
            Dim desc As String = ""

            chgCodeManager.getChgCodeFromId(3, chgcode)
            GL1 = chgcode.GLNo
            Tx = chgcode.Kind
            Tax1 = chgcode.Tax

            lblPostAmount.Text = "0.00"
            lblPostCount.Text = "0"

            POStudentsTableAdapter.FillByVendor(Me.DB_Costume.POStudents, e.Cell.Row.Cells("VID").Value)
            For Each students As SolsaDex.DB_Costume.POStudentsRow In Me.DB_Costume.POStudents
                acctid = students.AcctID
                ' All three conditions are combined, and there is no costume-level markPosted
                ' call. Only student rows are marked posted in a vendor run.
                If ((aManager.getAcctStatus(acctid) = 0) And (students.Price > 0) And (students.Post = False)) Then
                    If optPostCostumeDesc.SelectedIndex = 0 Then
                        ' Left(..., 25) truncates the same way Mid(..., 1, 25) does in the costume
                        ' handler.
                        desc = Microsoft.VisualBasic.Left("Costume: " & students.ClassName, 25)
                    Else
                        desc = Microsoft.VisualBasic.Left(students.CostumeName & " " & students.ClassName, 25)
                    End If

                    ' Here amount is a Single, so each returned charge passes through Single
                    ' before it is added to the Decimal total.
                    amount = transManager.addCharge(oGlobal.SchID, acctid, ChgDate.Value, desc, GL1, students.Price, Tx, Tax1, False, 0, stax1, stax2, 0)
                    aManager.setAcctBalance(acctid)
                    totAmount += amount
                    totcnt += 1

                    lblPostAmount.Text = FormatNumber(totAmount, 2)
                    lblPostCount.Text = FormatNumber(totcnt, 0)
                    Application.DoEvents()
                    costumeManager.markPosted(students.CostID, students.StuID, students.ClID, 1)
                End If
            Next

            If totcnt = 0 Then
                MsgBox("No Costume charges were posted.", MsgBoxStyle.Information, "Post By Costume")
            Else
                MsgBox("Costume charges posted to " & lblPostCount.Text & " Accounts" & Chr(13) & "Total charge amount posted: " & lblPostAmount.Text, MsgBoxStyle.Information, "Post By Costume")
            End If
            Me.POReportTableAdapter.Fill(Me.DB_Costume.POReport)
            Me.CostumeTableAdapter.Fill(Me.DB_Costume.Costume)
            Finally
                postingCostumeCharges = False
            End Try

        End If
    End Sub

    Private Sub PostVendorGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles PostVendorGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

    ''' <summary>
    ''' Same posting flow again, loading POStudents by the clicked class's ClID. Only student rows
    ''' are marked posted.
    ''' </summary>
    Private Sub PostClassGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles PostClassGrid.ClickCellButton
        If e.Cell.Column.Key = "PostClass" Then
            If postingCostumeCharges Then Exit Sub
            postingCostumeCharges = True
            Try
            Dim aManager As New _accountManager
            Dim chgCodeManager As New ChgCodeManager
            Dim costumeManager As New _costumeManager
            Dim transManager As New _transManager
            Dim chgcode As New ChgCode

            Dim stax1 As Single = oGlobal.School.ST1Rate
            Dim stax2 As Single = oGlobal.School.ST2Rate
            Dim stax3 As Single
            Dim tax As Decimal = 0
            Dim amount As Single
            Dim totAmount As Decimal = 0
            Dim totcnt As Integer = 0
            Dim acctid As Integer

            Dim GL1 As String
            Dim Tx As Char
            Dim Tax1 As Integer
            Dim desc As String = ""

            chgCodeManager.getChgCodeFromId(3, chgcode)
            GL1 = chgcode.GLNo
            Tx = chgcode.Kind
            Tax1 = chgcode.Tax

            lblPostAmount.Text = "0.00"
            lblPostCount.Text = "0"

            POStudentsTableAdapter.FillByClass(Me.DB_Costume.POStudents, e.Cell.Row.Cells("ClID").Value)
            For Each students As SolsaDex.DB_Costume.POStudentsRow In Me.DB_Costume.POStudents
                acctid = students.AcctID
                ' A student is charged only when the account status is 0, the price is positive
                ' and the row has not been posted.
                If ((aManager.getAcctStatus(acctid) = 0) And (students.Price > 0) And (students.Post = False)) Then
                    If optPostCostumeDesc.SelectedIndex = 0 Then
                        desc = Microsoft.VisualBasic.Left("Costume: " & students.ClassName, 25)
                    Else
                        desc = Microsoft.VisualBasic.Left(students.CostumeName & " " & students.ClassName, 25)
                    End If

                    amount = transManager.addCharge(oGlobal.SchID, acctid, ChgDate.Value, desc, GL1, students.Price, Tx, Tax1, False, 0, stax1, stax2, 0)
                    aManager.setAcctBalance(acctid)
                    totAmount += amount
                    totcnt += 1

                    lblPostAmount.Text = FormatNumber(totAmount, 2)
                    lblPostCount.Text = FormatNumber(totcnt, 0)
                    Application.DoEvents()
                    costumeManager.markPosted(students.CostID, students.StuID, students.ClID, 1)
                End If
            Next

            If totcnt = 0 Then
                MsgBox("No Costume charges were posted.", MsgBoxStyle.Information, "Post By Costume")
            Else
                MsgBox("Costume charges posted to " & lblPostCount.Text & " Accounts" & Chr(13) & "Total charge amount posted: " & lblPostAmount.Text, MsgBoxStyle.Information, "Post By Costume")
            End If
            Me.POReportTableAdapter.Fill(Me.DB_Costume.POReport)
            Me.CostumeTableAdapter.Fill(Me.DB_Costume.Costume)
            Finally
                postingCostumeCharges = False
            End Try
        End If
    End Sub

    Private Sub PostClassGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles PostClassGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

    ''' <summary>
    ''' Controls which options apply to the chosen costume list. Indices 0 to 4 and 8, and -1 when
    ''' nothing is checked, hide all five check boxes. Indices 5 and 6 show all five, and index 7
    ''' shows only the first two.
    ''' </summary>
    Private Sub CostumeListType_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CostumeListType.ValueChanged
        If CostumeListType.CheckedIndex < 5 Or CostumeListType.CheckedIndex = 8 Then
            chkCostume0.Visible = False
            chkCostume1.Visible = False
            chkCostume2.Visible = False
            chkCostume3.Visible = False
            chkCostume4.Visible = False
        ElseIf CostumeListType.CheckedIndex = 5 Or CostumeListType.CheckedIndex = 6 Then
            chkCostume0.Visible = True
            chkCostume1.Visible = True
            chkCostume2.Visible = True
            chkCostume3.Visible = True
            chkCostume4.Visible = True
        ElseIf CostumeListType.CheckedIndex = 7 Then
            chkCostume0.Visible = True
            chkCostume1.Visible = True
            chkCostume2.Visible = False
            chkCostume3.Visible = False
            chkCostume4.Visible = False
        End If

        'make email button visible 
        If CostumeListType.CheckedIndex = 5 Then
            btnEMail.Visible = True
        Else
            btnEMail.Visible = False
        End If

        'do we need to display the class list?
        If CostumeListType.CheckedIndex = 6 Or CostumeListType.CheckedIndex = 7 Or CostumeListType.CheckedIndex = 8 Then
            ReportListTab.Visible = True
            ReportListTab.SelectTab("ClassList")
        Else
            ReportListTab.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Measurement list types 0 and 4 hide the list tab. Every other index, including -1, shows the
    ''' class list.
    ''' </summary>
    Private Sub MeasurementListType_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MeasurementListType.ValueChanged
        If MeasurementListType.CheckedIndex = 0 Or MeasurementListType.CheckedIndex = 4 Then
            ReportListTab.Visible = False
        Else
            ReportListTab.Visible = True
            ReportListTab.SelectTab("ClassList")
        End If
    End Sub

    ''' <summary>
    ''' Types 0 and 3 pick from the class list, and types 1 and 4 pick from the costume list. Any
    ''' other index, such as 2, falls to the vendor list.
    ''' </summary>
    Private Sub CostumeLabelType_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CostumeLabelType.ValueChanged
        If CostumeLabelType.CheckedIndex = 0 Or CostumeLabelType.CheckedIndex = 3 Then
            ReportListTab.Visible = True
            ReportListTab.SelectTab("ClassList")
        ElseIf CostumeLabelType.CheckedIndex = 1 Or CostumeLabelType.CheckedIndex = 4 Then
            ReportListTab.Visible = True
            ReportListTab.SelectTab("CostumeList")
            ' Choosing the costume list reloads POReport and resets the label sort to its first
            ' option.
            Me.POReportTableAdapter.Fill(Me.DB_Costume.POReport)
            CostumeLabelSort.SelectedIndex = 0
        Else
            ReportListTab.Visible = True
            ReportListTab.SelectTab("VendorList")
            ' PrevVendorName is cleared at the same moment the vendor list is reloaded.
            PrevVendorName = ""
            Me.POVendorsTableAdapter.Fill(Me.DB_Costume.POVendors)
        End If

        ' Label types 0 to 2 allow a starting label column up to 3, and types 3 and above allow up
        ' to 2. The start column is reset to 1 in both cases, so it never exceeds the new maximum.
        If CostumeLabelType.CheckedIndex < 3 Then
            LabelColumn.Maximum = 3
            LabelColumn.Value = 1
        Else
            LabelColumn.Maximum = 2
            LabelColumn.Value = 1
        End If
    End Sub

    ''' <summary>
    ''' Every purchase-order type works from the vendor list. Any change shows and selects that tab,
    ''' clears PrevVendorName and reloads POVendors.
    ''' </summary>
    Private Sub PurchaseOrderType_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PurchaseOrderType.ValueChanged
        ReportListTab.Visible = True
        ReportListTab.SelectTab("VendorList")
        PrevVendorName = ""
        Me.POVendorsTableAdapter.Fill(Me.DB_Costume.POVendors)
    End Sub
End Class
