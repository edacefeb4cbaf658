Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' The Costume form's jobs (vendors, costumes, assignment, purchase order, posting, reports, e-mail) and adding a
''' vendor, each driven on the forms as the user does it and read back, then the rules they rest on.
''' </summary>
Public Class CostumeTests

    ''' <summary>
    ''' The Costume form that OpenCostume shows; every test reads its grids through this field.
    ''' </summary>
    Private C As SolsaDex.Costume
    ''' <summary>
    ''' Ids written by BalletWithTutu and the helpers, then read by the tests that follow.
    ''' </summary>
    Private VID, ClID, Kim, KimAcct, Amy, AmyAcct, Tutu As Integer

    ''' <summary>
    ''' Dance Co with its size chart (girth 20 is size 2, 24 is size 5), Ballet (Mondays) with Kim (girth 19) and
    ''' Amy (girth 23) in its recital, and Dance Co's Tutu, which costs 20 and sells for 30 up to size 2 and costs
    ''' 25 and sells for 40 above; assigned to the class unless told otherwise.
    ''' </summary>
    Private Sub BalletWithTutu(Optional ByVal assigned As Boolean = True)
        TestDb.NewSession()
        VID = NewVendor("Dance Co", True)
        Dim vendors As New SolsaDex._vendorManager
        ' A girth up to 20 falls in size 2 and up to 24 in size 5. So Kim at girth 19 gets size 2,
        ' and Amy at girth 23 gets size 5.
        vendors.addVSize(New SolsaDex.VSize With {.VID = VID, .TblNo = 0, .Girth = 20, .Size = SolsaDex.oGlobal.NumSize(2), .SizIdx = 2})
        vendors.addVSize(New SolsaDex.VSize With {.VID = VID, .TblNo = 0, .Girth = 24, .Size = SolsaDex.oGlobal.NumSize(5), .SizIdx = 5})
        ClID = NewClass("Ballet", "Mon", 1)
        Kim = NewStudent("Kim", "Smith", KimAcct)
        Amy = NewStudent("Amy", "Jones", AmyAcct)
        ' Girths are written straight to the table after the students exist.
        SolsaDex.__DataBaseCore.ExecQuery("UPDATE Student SET Girth=19 WHERE StuID=?", Kim)
        SolsaDex.__DataBaseCore.ExecQuery("UPDATE Student SET Girth=23 WHERE StuID=?", Amy)
        Enrol(Kim, KimAcct, ClID)
        Enrol(Amy, AmyAcct, ClID)
        Tutu = AddCostume("Tutu")
        If assigned Then AssignToClass(Tutu, ClID)
    End Sub

    Private Function AddCostume(ByVal name As String, Optional ByVal allowDuplicate As Boolean = False) As Integer
        ' Tier 1 covers sizes up to 2 at cost 20 and price 30. Tier 2 covers up to 16 at cost 25
        ' and price 40. Tiers 3 to 7 are capped at 16 with no cost or price set. So Kim pays 30
        ' and Amy pays 40.
        Dim c As New SolsaDex.Costumes With {.SchID = 1, .CostumeName = name, .CatalogNo = "T-1", .Color = "Pink", .PageNo = "4",
            .SizeTblNo = 0, .Quantity = 1, .VID = VID, .VName = "Dance Co", .AllowDuplicate = allowDuplicate, .MaxSize1 = 2, .Cost1 = 20,
            .Price1 = 30, .MaxSize2 = 16, .Cost2 = 25, .Price2 = 40, .MaxSize3 = 16, .MaxSize4 = 16, .MaxSize5 = 16, .MaxSize6 = 16, .MaxSize7 = 16}
        Dim costumes As New SolsaDex._costumeManager
        costumes.addupdateCostume(c)
        ' The new id is read back from the object after the save.
        Return c.CostID
    End Function

    Private Sub AssignToClass(ByVal costID As Integer, ByVal clID As Integer)
        Dim costumes As New SolsaDex._costumeManager
        ' Two calls are made: a ClCostume row for the class, and the per-student rows that later
        ' tests count in POReport.
        costumes.addClCostume(1, clID, costID, VID, 0, 0)
        costumes.addCostumeToClass(clID, costID, 0)
    End Sub

    Private Sub OpenCostume(Optional ByVal tab As Integer = 0)
        C = SolsaDex.My.MyProject.Forms.Costume
        C.Show()
        ' Lets the form's load and tab-change handlers run before any grid is read.
        Application.DoEvents()
        C.CostumeTab.SelectedIndex = tab
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks Display and returns the report the viewer was given: file, selection formula, plain page.</summary>
    Private Function Displayed() As String()
        Dim shown As String() = Nothing
        Ui.Run(Sub() Press(C.btnDisplay), onForm:=
            Sub(form)
                ' The viewer's ReportSource is cast to ReportDocument to read its file name and
                ' selection formula. The form is then closed.
                Dim doc As ReportDocument = CType(CType(form, SolsaDex.ReportDisplay).CrystalReportViewer1.ReportSource, ReportDocument)
                shown = {doc.FileName, doc.RecordSelectionFormula, doc.ToString()}
                form.Close()
            End Sub)
        Return shown
    End Function

    <Fact>
    Public Sub FormLoadsVendorsAndEachVendorsCostumes()
        BalletWithTutu(assigned:=False)
        NewVendor("Shoe Shop", False)
        OpenCostume()
        ' The second argument to NewVendor decides the vendor type: Dance Co was added as a
        ' costume vendor and Shoe Shop was not.
        Assert.Equal("Costume", CStr(C.VendorGrid.Rows(RowOf(C.VendorGrid, "Name", "Dance Co")).Cells("VType").Value))
        Assert.Equal("Product", CStr(C.VendorGrid.Rows(RowOf(C.VendorGrid, "Name", "Shoe Shop")).Cells("VType").Value))
        C.CostumeTab.SelectedIndex = 1
        Application.DoEvents()
        ' The costume tab lists Dance Co only, since Shoe Shop is not a costume vendor.
        Assert.Equal(1, C.CostumeVendorGrid.Rows.Count)
        C.CostumeVendorGrid.ActiveRow = C.CostumeVendorGrid.Rows(0)
        Assert.Equal(1, C.CostumeGrid.Rows.Count)
        Assert.Equal("Tutu", CStr(C.CostumeGrid.Rows(0).Cells("CostumeName").Value))
    End Sub

    <Fact>
    Public Sub CostumeIsAddedWithItsPrices()
        TestDb.NewSession()
        VID = NewVendor("Dance Co", True)
        OpenCostume(1)
        C.CostumeVendorGrid.ActiveRow = C.CostumeVendorGrid.Rows(0)
        Press(C.btnCostumeNew)
        TypeInto(C.CostumeName, "Swan")
        TypeInto(C.PageNo, "12")
        TypeInto(C.CatalogNo, "S-100")
        TypeInto(C.CColor, "White")
        ' Index 1 is stored as SizeTblNo 0, as the later query expects.
        C.SizeTbl.SelectedIndex = 1
        ' Index 5 is stored as MaxSize1 5. MaxSize2 is left unset on screen and is saved as 16.
        C.MaxSize1.SelectedIndex = 5
        TypeInto(C.Cost1, "20")
        TypeInto(C.Price1, "35.5")
        TypeInto(C.Cost2, "25")
        TypeInto(C.Price2, "45")
        Press(C.btnCostumeSave)
        ' A successful save hides the edit frame.
        Assert.False(C.CostumeFrame.Visible)
        Dim id As Integer = DbInt("SELECT CostID FROM Costume WHERE CostumeName='Swan' AND CatalogNo='S-100' AND PageNo='12' AND Color='White' AND VID=? AND VName='Dance Co'", VID)
        Assert.Equal(1, DbInt("SELECT COUNT(*) FROM Costume WHERE CostID=? AND SizeTblNo=0 AND MaxSize1=5 AND MaxSize2=16 AND Cost1=20 AND Price1=35.5 AND Cost2=25 AND Price2=45", id))
        Assert.Equal("Swan", CStr(C.CostumeGrid.Rows(0).Cells("CostumeName").Value))
    End Sub

    <Fact>
    Public Sub CostumeIsAssignedToItsClassAndToChosenStudents()
        BalletWithTutu(assigned:=False)
        Dim bow As Integer = AddCostume("Bow")
        OpenCostume(3)
        Dim row As Integer = RowOf(C.ClassGrid1, "ClID", ClID)
        C.ClassGrid1.ActiveRow = C.ClassGrid1.Rows(row)
        Dim said As List(Of String) = Ui.Run(Sub() ClickCell(C.ClassGrid1, "Assign", row), onForm:=OnDialog(Of SolsaDex.CostumeAssign)(
            Sub(assign)
                ClickCell(assign.CostumeGrid, "Class", RowOf(assign.CostumeGrid, "CostID", Tutu))
                ClickCell(assign.CostumeGrid, "Students", RowOf(assign.CostumeGrid, "CostID", bow))
                ' Selects Amy only, so the Bow costume goes to her alone.
                For i As Integer = 0 To assign.StudentList.Items.Count - 1
                    assign.StudentList.SetSelected(i, CInt(CType(assign.StudentList.Items(i), DataRowView)("StuID")) = Amy)
                Next
                assign.btnAssignStudents.PerformClick()
                assign.btnExit.PerformClick()
            End Sub))
        Assert.Equal({"Costume Assigned to Active Students in Class", "Costume Assigned to Selected Students in Class"}, said.ToArray())
        Assert.Equal(1, DbInt("SELECT COUNT(*) FROM ClCostume WHERE ClID=? AND CostID=? AND StuID=0", ClID, Tutu))
        Assert.Equal(1, DbInt("SELECT COUNT(*) FROM ClCostume WHERE ClID=? AND CostID=? AND StuID=? AND AcctID=?", ClID, bow, Amy, AmyAcct))
        ' Tutu was assigned to the whole class, so there is one row each for Kim and Amy.
        Assert.Equal(2, DbInt("SELECT COUNT(*) FROM POReport WHERE Type=1 AND CostID=? AND ClID=?", Tutu, ClID))
        Assert.Equal(Amy, DbInt("SELECT StuID FROM POReport WHERE Type=1 AND CostID=?", bow))
        Assert.Equal(2, C.CostumesAssignedGrid.Rows.Count)
        Assert.Equal("Entire Class", CStr(C.CostumesAssignedGrid.Rows(RowOf(C.CostumesAssignedGrid, "CostID", Tutu)).Cells("AssignedTo").Value))
    End Sub

    <Fact>
    Public Sub PurchaseOrderListsChartSizesAndTierPricesAndIsMarkedOrdered()
        BalletWithTutu()
        OpenCostume(4)
        C.POCostumeGrid.ActiveRow = C.POCostumeGrid.Rows(RowOf(C.POCostumeGrid, "CostID", Tutu))
        Dim kimRow As Integer = RowOf(C.POStudentGrid, "StuID", Kim)
        Dim amyRow As Integer = RowOf(C.POStudentGrid, "StuID", Amy)
        ' Kim's girth of 19 puts her in size 2, which is tier 1 at price 30. Amy's girth of 23
        ' puts her in size 5, which is tier 2 at price 40.
        Assert.Equal({SolsaDex.oGlobal.NumSize(2), "30"}, {CStr(C.POStudentGrid.Rows(kimRow).Cells("Size").Value), CInt(C.POStudentGrid.Rows(kimRow).Cells("Price").Value).ToString})
        Assert.Equal({SolsaDex.oGlobal.NumSize(5), "40"}, {CStr(C.POStudentGrid.Rows(amyRow).Cells("Size").Value), CInt(C.POStudentGrid.Rows(amyRow).Cells("Price").Value).ToString})
        C.CostumeTab.SelectedIndex = 6
        C.ReportTab.SelectedIndex = 3
        Application.DoEvents()
        C.RepVendorGrid.ActiveRow = C.RepVendorGrid.Rows(0)
        Dim shown As String() = Displayed()
        Assert.Equal(SolsaDex.oGlobal.ReportPath & "costpow.rpt", shown(0))
        ' The vendor report selects only that vendor's rows not yet ordered.
        Assert.Equal("{POReport.VID}=" & VID & " and {POReport.Ordered}=0", shown(1))
        ' Yes answers the Mark Ordered confirmation.
        Ui.Run(Sub() ClickCell(C.RepVendorGrid, "MarkOrdered", 0), DialogResult.Yes)
        Assert.Equal(3, DbInt("SELECT COUNT(*) FROM POReport WHERE VID=? AND Ordered=1", VID))
    End Sub

    <Fact>
    Public Sub PostingChargesEachAccountItsCostumePrice()
        BalletWithTutu()
        OpenCostume(5)
        Dim said As List(Of String) = Ui.Run(Sub() ClickCell(C.PostCostumeGrid, "PostCostume", 0))
        ' 30 for Kim plus 40 for Amy gives 70.00 across 2 accounts.
        Assert.Equal({"Costume charges posted to 2 Accounts" & vbCr & "Total charge amount posted: 70.00"}, said.ToArray())
        ' The charge description names the class, level, day and time.
        Assert.Equal(30, DbInt("SELECT Amount FROM Trans WHERE AcctID=? AND Type='C' AND TDesc='Costume: Ballet 1 Mon 4:0'", KimAcct))
        Assert.Equal(40, DbInt("SELECT Balance FROM Account WHERE AcctID=?", AmyAcct))
        ' Every POReport row is marked posted afterwards.
        Assert.Equal(0, DbInt("SELECT COUNT(*) FROM POReport WHERE Post=False"))
        Assert.Equal(40, DbInt("SELECT PricePosted FROM POReport WHERE Type=1 AND StuID=?", Amy))
        Assert.Equal("Yes", CStr(C.PostCostumeGrid.Rows(0).Cells("Posted").Value))
    End Sub

    <Fact>
    Public Sub ReportTabDisplaysTheChosenReportForTheChosenClasses()
        BalletWithTutu()
        OpenCostume(6)
        ' Position 6 in the report list is the confirmation report that the assertions below
        ' check.
        C.CostumeListType.CheckedIndex = 6
        Application.DoEvents()
        Assert.True(C.ReportListTab.Visible)
        Press(C.btnSelectClasses)
        C.chkCostume0.Checked = True
        Dim shown As String() = Displayed()
        Assert.Equal(SolsaDex.oGlobal.ReportPath & "costconf.rpt", shown(0))
        ' The chosen class id is placed inside parentheses in the selection formula. Only active
        ' accounts' type 1 rows are selected.
        Assert.Equal("{Account.Status}=0 and {POReport.Type}=1 and ( {POReport.ClID}=" & ClID & " )", shown(1))
        Assert.Contains("noprice = False", shown(2))
        Assert.Contains("nosize = True", shown(2))
    End Sub

    <Fact>
    Public Sub EMailSendsEachAccountWithAnAddressItsCostumeConfirmation()
        BalletWithTutu()
        ' Only Kim's account gets an address. Amy's account has none, yet the summary counts 0 not
        ' sent.
        SolsaDex.__DataBaseCore.ExecQuery("UPDATE Account SET EMail='kims.parent@example.test' WHERE AcctID=?", KimAcct)
        UseTestMailServer()
        OpenCostume(6)
        C.CostumeListType.CheckedIndex = 5
        C.chkCostume0.Checked = True
        C.chkCostume1.Checked = True
        Dim said As List(Of String) = Ui.Run(Sub() Press(C.btnEMail))
        Assert.Equal("Costume confirmations e-mailed: 1" & vbCr & "Costume confirmations not sent: 0", said.Last())
        Dim mail As String = Ui.Mails().Last(Function(m) m.Contains("kims.parent@example.test"))
        Assert.Contains("New School: Costume Confirmation", mail)
        ' The mail carries Kim's row with her size 2 and tier 1 price of 30.00.
        Assert.Contains("<td>Smith, Kim</td><td>Ballet 1 Mon 4:00PM</td><td>Tutu</td><td>" & SolsaDex.oGlobal.NumSize(2) & "</td><td align=""right"">30.00</td>", mail)
    End Sub

    <Fact>
    Public Sub AddVendorFormAddsTheVendor()
        TestDb.NewSession()
        OpenCostume()
        Ui.Run(Sub() Press(C.btnVendorNew), onForm:=OnDialog(Of SolsaDex.AddVendor)(
            Sub(add)
                TypeInto(add.VName, "Tutu World")
                TypeInto(add.SalesTax, "7.25")
                TypeInto(add.City, "Leeds")
                add.CostumeVendor.Checked = True
                Press(add.btnAdd)
            End Sub))
        ' An empty contact is saved as "-".
        Assert.Equal(1, DbInt("SELECT COUNT(*) FROM Vendor WHERE Name='Tutu World' AND Contact='-' AND City='Leeds' AND CostumeVendor=True"))
        ' The 7.25 typed is stored as the fraction 0.0725. The comparison is made to 6 decimal
        ' places.
        Assert.Equal(0.0725, CDbl(DbStr("SELECT SalesTax FROM Vendor WHERE Name='Tutu World'")), 6)
        Assert.Equal("Costume", CStr(C.VendorGrid.Rows(RowOf(C.VendorGrid, "Name", "Tutu World")).Cells("VType").Value))
    End Sub

    ''' <summary>View opens the vendor from its row; what is typed there is saved, and Main Menu closes it.</summary>
    <Fact>
    Public Sub ViewOpensTheVendorAndMainMenuSavesAndClosesIt()
        TestDb.NewSession()
        NewVendor("Dance Co", True)
        OpenCostume()
        Dim stillOpen As Boolean = True
        ' A left-click on the row's GoToVendor cell opens the vendor form.
        Ui.Run(Sub() MouseOn(C.VendorGrid, "GoToVendor", RowOf(C.VendorGrid, "Name", "Dance Co"), MouseButtons.Left), onForm:=OnDialog(Of SolsaDex.Vendor)(
            Sub(v)
                TypeInto(v.Contact, "Jo Bloggs")
                Press(v.btnMainMenu)
                ' If Main Menu failed to close the form, it is hidden here so it does not stay up.
                ' The assertion on stillOpen then reports the failure.
                stillOpen = v.Visible
                If stillOpen Then v.Hide()
            End Sub))
        Assert.False(stillOpen)
        Assert.Equal(1, DbInt("SELECT COUNT(*) FROM Vendor WHERE Name='Dance Co' AND Contact='Jo Bloggs'"))
    End Sub

    ' ---- Rules ----

    <Fact>
    Public Sub CostumeSaveRefusesMissingDetailsAndAZeroCost()
        TestDb.NewSession()
        NewVendor("Dance Co", True)
        OpenCostume(1)
        C.CostumeVendorGrid.ActiveRow = C.CostumeVendorGrid.Rows(0)
        Press(C.btnCostumeNew)
        TypeInto(C.CostumeName, "Swan")
        ' With only the name typed, the save lists the four required text fields.
        Dim said As List(Of String) = Ui.Run(Sub() Press(C.btnCostumeSave))
        Assert.Equal({"Costume Name, Page No., Catalog No. and Costume Color" & vbCr & "are required fields."}, said.ToArray())
        TypeInto(C.PageNo, "12")
        TypeInto(C.CatalogNo, "S-100")
        TypeInto(C.CColor, "White")
        said = Ui.Run(Sub() Press(C.btnCostumeSave))
        ' With the text filled in but no cost, the cost check fails next.
        Assert.Equal({"Costume Cost is" & vbCr & "a required field."}, said.ToArray())
        Assert.True(C.CostumeFrame.Visible)
        ' Neither refused save wrote a row.
        Assert.Equal(0, DbInt("SELECT COUNT(*) FROM Costume"))
    End Sub

    <Fact>
    Public Sub CostumeInUseIsNotDeletedAndOneNotInUseIs()
        BalletWithTutu()
        Dim cape As Integer = AddCostume("Cape")
        OpenCostume(1)
        C.CostumeVendorGrid.ActiveRow = C.CostumeVendorGrid.Rows(0)
        ' Yes is supplied for the delete confirmation. For Tutu, though, only the in-use message
        ' appears.
        Dim said As List(Of String) = Ui.Run(Sub() ClickCell(C.CostumeGrid, "Delete", RowOf(C.CostumeGrid, "CostID", Tutu)), DialogResult.Yes)
        Assert.Equal({"Costume 'Tutu' is in use" & vbCr & "and cannot be deleted."}, said.ToArray())
        said = Ui.Run(Sub() ClickCell(C.CostumeGrid, "Delete", RowOf(C.CostumeGrid, "CostID", cape)), DialogResult.Yes)
        ' Cape is unassigned, so the confirmation is asked, and the Yes deletes it.
        Assert.Equal({"Delete Costume 'Cape' ?"}, said.ToArray())
        Assert.Equal(0, DbInt("SELECT COUNT(*) FROM Costume WHERE CostID=?", cape))
        ' Tutu's three POReport rows are untouched by either delete attempt.
        Assert.Equal(3, DbInt("SELECT COUNT(*) FROM POReport WHERE CostID=?", Tutu))
        Assert.Equal(1, C.CostumeGrid.Rows.Count)
    End Sub

    <Fact>
    Public Sub UpdatingSizesFollowsNewMeasurementsButKeepsPricesTypedByHand()
        BalletWithTutu()
        OpenCostume(4)
        C.POCostumeGrid.ActiveRow = C.POCostumeGrid.Rows(0)
        ' A hand-edited price is flagged with EditClear 1.
        EditCell(C.POStudentGrid, "Price", RowOf(C.POStudentGrid, "StuID", Kim), "33")
        Assert.Equal(1, DbInt("SELECT EditClear FROM POReport WHERE Type=1 AND StuID=? AND Price=33", Kim))
        ' Swaps the girths: everyone is set to 23, then Amy to 19. Without the edit, Kim would
        ' move to size 5 and Amy to size 2.
        SolsaDex.__DataBaseCore.ExecQuery("UPDATE Student SET Girth=23")
        SolsaDex.__DataBaseCore.ExecQuery("UPDATE Student SET Girth=19 WHERE StuID=?", Amy)
        Ui.Run(Sub() Press(C.btnUpdateSizes1))
        ' Kim's edited row keeps both size 2 and price 33, even though her girth now says size 5.
        Assert.Equal(1, DbInt("SELECT COUNT(*) FROM POReport WHERE Type=1 AND StuID=? AND SizeIdx=2 AND Price=33", Kim))
        ' Amy's unedited row follows her new girth down to size 2 at the tier 1 price of 30.
        Assert.Equal(1, DbInt("SELECT COUNT(*) FROM POReport WHERE Type=1 AND StuID=? AND SizeIdx=2 AND Price=30", Amy))
    End Sub

    <Fact>
    Public Sub PostingByClassSkipsInactiveAccountsAndNeverChargesTwice()
        BalletWithTutu()
        ' Status 1 makes Amy's account inactive, so posting by class skips it.
        SolsaDex.__DataBaseCore.ExecQuery("UPDATE Account SET Status=1 WHERE AcctID=?", AmyAcct)
        OpenCostume(5)
        C.PostTab.SelectedIndex = 2
        Application.DoEvents()
        Dim row As Integer = RowOf(C.PostClassGrid, "ClID", ClID)
        Dim said As List(Of String) = Ui.Run(Sub() ClickCell(C.PostClassGrid, "PostClass", row))
        ' Only Kim's 30 is posted.
        Assert.Equal({"Costume charges posted to 1 Accounts" & vbCr & "Total charge amount posted: 30.00"}, said.ToArray())
        said = Ui.Run(Sub() ClickCell(C.PostClassGrid, "PostClass", row))
        ' A second post of the same class finds nothing left to charge.
        Assert.Equal({"No Costume charges were posted."}, said.ToArray())
        Assert.Equal(1, DbInt("SELECT COUNT(*) FROM Trans"))
        Assert.Equal(KimAcct, DbInt("SELECT AcctID FROM Trans"))
    End Sub

    <Fact>
    Public Sub CostumeGoesToAStudentOnceAcrossClassesUnlessDuplicatesAreAllowed()
        BalletWithTutu()
        ' Cape allows duplicates; Tutu does not.
        Dim cape As Integer = AddCostume("Cape", allowDuplicate:=True)
        AssignToClass(cape, ClID)
        Dim jazz As Integer = NewClass("Jazz", "Wed", 3)
        ' Kim is now in both Ballet and Jazz, and already has Tutu and Cape through Ballet.
        Enrol(Kim, KimAcct, jazz)
        OpenCostume(3)
        Dim row As Integer = RowOf(C.ClassGrid1, "ClID", jazz)
        C.ClassGrid1.ActiveRow = C.ClassGrid1.Rows(row)
        Ui.Run(Sub() ClickCell(C.ClassGrid1, "Assign", row), onForm:=OnDialog(Of SolsaDex.CostumeAssign)(
            Sub(assign)
                ClickCell(assign.CostumeGrid, "Class", RowOf(assign.CostumeGrid, "CostID", Tutu))
                ClickCell(assign.CostumeGrid, "Class", RowOf(assign.CostumeGrid, "CostID", cape))
                assign.btnExit.PerformClick()
            End Sub))
        ' Tutu is not given to Kim a second time for Jazz.
        Assert.Equal(1, DbInt("SELECT COUNT(*) FROM POReport WHERE Type=1 AND CostID=? AND StuID=?", Tutu, Kim))
        ' Cape does get a second row for Kim, one per class.
        Assert.Equal(2, DbInt("SELECT COUNT(*) FROM POReport WHERE Type=1 AND CostID=? AND StuID=?", cape, Kim))
    End Sub

    <Fact>
    Public Sub AddVendorRequiresANameAndAsksBeforeAddingTheSameNameAgain()
        TestDb.NewSession()
        NewVendor("Dance Co", True)
        OpenCostume()
        ' No answers the "add anyway" question for the duplicate name.
        Dim said As List(Of String) = Ui.Run(Sub() Press(C.btnVendorNew), DialogResult.No, OnDialog(Of SolsaDex.AddVendor)(
            Sub(add)
                ' The first Add, with the name box empty, gives the name-required message.
                Press(add.btnAdd)
                add.VName.Text = "Dance Co"
                Press(add.btnAdd)
                Press(add.btnCancel)
            End Sub))
        Assert.Equal({"Vendor name is required.", "Vendor 'Dance Co' is already added." & vbCrLf & "Do you want to add this Vendor anyway?"}, said.ToArray())
        ' Neither Add went through, so only the original vendor exists.
        Assert.Equal(1, DbInt("SELECT COUNT(*) FROM Vendor"))
    End Sub

    <Fact>
    Public Sub ReportsThatNeedAPickAskForOneAndShowNothing()
        TestDb.NewSession()
        OpenCostume(6)
        ' Position 8 is a report that needs classes picked, and none has been checked.
        C.CostumeListType.CheckedIndex = 8
        Dim dialogs As New List(Of Form)
        ' Every form opened during the click is collected here.
        Dim said As List(Of String) = Ui.Run(Sub() Press(C.btnDisplay), onForm:=AddressOf dialogs.Add)
        Assert.Equal({"Please select one or more classes from the list."}, said.ToArray())
        C.ReportTab.SelectedIndex = 3
        Application.DoEvents()
        said = Ui.Run(Sub() Press(C.btnDisplay), onForm:=AddressOf dialogs.Add)
        Assert.Equal({"Please select a vendor from the list."}, said.ToArray())
        ' Neither refusal opened a report form.
        Assert.Empty(dialogs)
    End Sub

End Class
