Imports System.Reflection

''' <summary>
''' Purchase jobs through the real forms: party detail (J20), purchase order (J21), its print (J22),
''' purchase inward (J23) and the purchase report (J24).
''' </summary>
Public Class PurchaseJobsTests
    ''' <summary>
    ''' xUnit builds a new instance of the class for every Fact, so TestDb.Begin runs once before
    ''' each test.
    ''' </summary>
    Public Sub New()
        TestDb.Begin()
    End Sub

    ' Raises a protected event method of a control as the user's key or click would.
    Private Shared Sub Raise(ByVal c As Control, ByVal method As String, ByVal e As EventArgs)
        ' Finds the protected method whose single parameter is exactly the argument's runtime
        ' type. A KeyEventArgs finds OnKeyDown(KeyEventArgs) and a CancelEventArgs finds
        ' OnValidating. The argument must not be Nothing, because its GetType is used. When no
        ' method matches, GetMethod returns Nothing and the Invoke call throws.
        c.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New Type() {e.GetType()}, Nothing).Invoke(c, New Object() {e})
    End Sub

    ' Leaving a field validates it; a bound control hands its value to its row then.
    Private Shared Sub Leave(ByVal c As Control)
        ' Validating comes first, with a fresh uncancelled CancelEventArgs, then Validated, the
        ' order a real focus loss follows. A Cancel set by a handler is not checked, so Validated
        ' is raised either way.
        Raise(c, "OnValidating", New System.ComponentModel.CancelEventArgs())
        Raise(c, "OnValidated", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Only KeyDown is raised, with no KeyPress or KeyUp. The DoEvents call then pumps whatever the
    ''' handler posted. A modal list opened by the handler blocks inside the Invoke until the
    ''' answerer's timer closes it.
    ''' </summary>
    Private Shared Sub Press(ByVal c As Control, ByVal key As Keys)
        Raise(c, "OnKeyDown", New KeyEventArgs(key))
        Application.DoEvents()
    End Sub

    ' In frmList or frmList_item (the program's pick lists) double-clicks the row whose column holds
    ' the value; with no such row (or a failure, kept in PickFailure) the list is closed unpicked.
    Private Shared PickFailure As String = ""

    ''' <summary>
    ''' Cell and value are both compared as trimmed text, so a Long order key such as 7 matches a
    ''' cell holding "7". A DBNull cell makes CStr throw, which lands in the Catch.
    ''' </summary>
    Private Shared Sub PickInList(ByVal f As Form, ByVal column As String, ByVal value As Object)
        Try
            Dim rows As DataView, grid As DataGrid
            If TypeOf f Is frmList Then
                rows = CType(f, frmList).DV_List : grid = CType(f, frmList).grdList
            Else
                rows = CType(f, frmList_item).DV_List : grid = CType(f, frmList_item).grdList
            End If
            ' Rows are scanned in DataView order and the first match wins. CurrentRowIndex is set
            ' before the double-click so the list's handler reads that row. Exit Sub skips the
            ' Close below, leaving the form to whatever the double-click does.
            For i As Integer = 0 To rows.Count - 1
                If CStr(rows(i)(column)).Trim = CStr(value) Then
                    grid.CurrentRowIndex = i
                    Raise(grid, "OnDoubleClick", EventArgs.Empty)
                    Exit Sub
                End If
            Next
        Catch ex As Exception
            ' This runs posted from the answerer's tick, where a thrown exception would not reach
            ' the test, so the text is kept instead. Tests assert that PickFailure & mb.Texts() is
            ' empty. Nothing in this class clears it, so once set it stays set for the rest of the
            ' run.
            PickFailure = ex.ToString()
        End Try
        ' Reached on no match or on failure, so the modal list still ends and the test's blocked
        ' key press or click returns.
        f.Close()
    End Sub

    ' A supplier with one contact, as the party detail screen leaves them.
    Private Shared Function NewParty(ByVal name As String, ByVal contact As String) As Integer
        ' The next code is max + 1, or 1 on an empty table because of isnull. Existing codes 1 to
        ' 4 give 5.
        Dim code = CInt(TestDb.Scalar("Select isnull(max(nPartyCode),0) + 1 from GenPartyInfo"))
        ' The address columns take fixed values and nDeact is 0. Only the name and code come from
        ' the caller.
        TestDb.Exec("Insert into GenPartyInfo (nPartyCode, cPartyName, cPartyAdd1, cPartyAdd2, cPartyAdd3, cPartyCity, cPartyState, cPartyNation, cPartyPin, nDeact) values (@p0, @p1, 'Ring Road', '', '', 'Surat', '', '', '', 0)", code, name)
        ' The contact code is max + 1 over the whole contact table, not per party. nDel 0 is what
        ' the tests' "nDel = 0" queries count as a live contact.
        TestDb.Exec("Insert into GenPartyContact (nPContCode, nPartyCode, cContName, nDel) values ((Select isnull(max(nPContCode),0) + 1 from GenPartyContact), @p0, @p1, 0)", code, contact)
        Return code
    End Function

    ''' <summary>
    ''' The insert supplies no code, so it is read back by name. Names must be unique within the
    ''' database, or Scalar returns whichever matching row comes first.
    ''' </summary>
    Private Shared Function NewItem(ByVal name As String) As Integer
        TestDb.Exec("Insert into GenAGItemMaster (cItName, cItDesc, cItUnit, nRaw, nPrice, nItGrp1, nItPrimaryCode) values (@p0, @p0, 'Kg', 1, 0, 1, 1)", name)
        Return CInt(TestDb.Scalar("Select nItCode from GenAGItemMaster where cItName = @p0", name))
    End Function

    ' A tax group of a 10 % tax and a 2 % tax charged on the first (formula "@first").
    Private Shared Sub NewTaxGroup(ByVal code As Integer, ByVal name As String)
        ' The first tax of the group uses the group's own code, a 10 % rate and an empty formula.
        TestDb.Exec("Insert into GenTaxMast (ntaxcode, cTaxName, fTaxRate, cFormula, fTaxAmt) values (@p0, @p1, 10, '', 0)", code, name & " Vat")
        ' The second tax takes code + 1, and its formula points at the first tax: group 9201 gives
        ' taxes 9201 and 9202, and the formula "@9201".
        TestDb.Exec("Insert into GenTaxMast (ntaxcode, cTaxName, fTaxRate, cFormula, fTaxAmt) values (@p0, @p1, 2, @p2, 0)", code + 1, name & " Cess", "@" & code)
        ' The group header has all three default flags at 0.
        TestDb.Exec("Insert into GenTaxGroupMaster (nUCode, cGroupName, nDefPur, nDefSal, nDefSub) values (@p0, @p1, 0, 0, 0)", code, name)
        ' Group rows share nMastcode = code, which ties them to the header. Each row names its tax
        ' in nTaxCode, with its percent and its place in nSrNo.
        TestDb.Exec("Insert into GenTaxGroupItem (nUCode, nMastcode, nTaxCode, nPer, nSrNo) values (@p0, @p0, @p0, 10, 1)", code)
        ' Parameters are (code + 1, code), so this row has nUCode and nTaxCode code + 1, nMastcode
        ' code, 2 % and serial 2. With a 1090 gross this gives 10 % = 109, then 2 % of 109 = 2.18.
        TestDb.Exec("Insert into GenTaxGroupItem (nUCode, nMastcode, nTaxCode, nPer, nSrNo) values (@p0, @p1, @p0, 2, 2)", code + 1, code)
    End Sub

    ' A saved purchase order (as the order screen leaves it) with its lines: item, qty, disc %, rate, CGST = SGST %.
    Private Shared Function NewOrder(ByVal refNo As String, ByVal party As Integer, ByVal dDate As Date, ByVal ParamArray lines()() As Object) As Long
        ' Scalar returns the first matching contact. NewParty creates exactly one per party, so
        ' this is that contact.
        Dim cont = TestDb.Scalar("Select nPContCode from GenPartyContact where nPartyCode = @p0", party)
        ' The header has a fixed nComp_Srno of 90, company 1 and no order-level discount.
        TestDb.Exec("Insert into Gen_PurchaseMast_Quat (nComp_Srno, cComp_Srno, dDate, cRef_no, nPartyCode, nContCode, nDiscPer, nDiscAmt, nCompCode) values (90, '90', @p0, @p1, @p2, @p3, 0, 0, 1)", dDate, refNo, party, cont)
        ' The header code is read back by reference number, so each test passes its own refNo.
        Dim order = CLng(TestDb.Scalar("Select nUcode from Gen_PurchaseMast_Quat where cRef_no = @p0", refNo))
        For Each l In lines
            ' Each line is {item, qty, disc %, rate, GST %}, and @p5 fills both SGST and CGST.
            ' nComplet starts at 0. The inward test expects it to reach the received quantities,
            ' then return to 0 when the inward is deleted.
            TestDb.Exec("Insert into Gen_PurchaseItem_Quat (nQuat_No, nItCode, cItDesc, nQty, nCompCode, nComp_Srno, nDiscAmt, nDiscPer, nRate, nDiscPerameter, nComplet, nSGST, nCGST, nIGST, nCess) values (@p0, @p1, 'line', @p2, 1, 90, 0, @p3, @p4, 0, 0, @p5, @p5, 0, 0)", order, l(0), l(1), l(2), l(3), l(4))
        Next
        Return order
    End Function

    ' A received purchase (as the purchase inward screen leaves it): lines of item, store, qty, rate.
    Private Shared Sub NewInward(ByVal party As Integer, ByVal dDate As Date, ByVal ParamArray lines()() As Object)
        ' The header has contact 0, no linked order (nQuat_no 0), a fixed reference and an empty
        ' cPONO.
        TestDb.Exec("Insert into Gen_PurchaseMast_Pur (nPartycode, nContcode, nQuat_no, dDate, cRef_no, nCompCode, cPONO) values (@p0, 0, 0, @p1, 'PJ-INW', 1, '')", party, dDate)
        ' The newest header is taken as the one just inserted, through max(nUcode).
        Dim pur = TestDb.Scalar("Select max(nUcode) from Gen_PurchaseMast_Pur")
        For Each l In lines
            ' Each line is {item, store, qty, rate} and is tied to its header through nPOrd_No.
            TestDb.Exec("Insert into Gen_PurchaseItem_Pur (nItCode, nLocation, nQty, nRate, nPOrd_No, nCompCode) values (@p0, @p1, @p2, @p3, @p4, 1)", l(0), l(1), l(2), l(3), pur)
        Next
    End Sub

    ' The main window, in the seed's accounting year, opens the job's form with its button.
    Private Shared Function Open(Of T As Form)(ByVal button As Func(Of frmMain, Control)) As T
        ' The button lambda is handed the main window, since the button lives on it. TestDb.Open
        ' is given both the window and the chosen button.
        Dim m = TestDb.ShowMain()
        Return TestDb.Open(Of T)(m, button(m))
    End Function

    Private Shared Function OpenInward() As frmPurchase
        ' The inward screen opens from the main window's purchase-inward button.
        Return Open(Of frmPurchase)(Function(m) m.cmdPurchaseInward)
    End Function

    Private Shared Function OpenOrder() As frmPurchaseQuatation1
        ' The order screen opens from cmdPurchase.
        Return Open(Of frmPurchaseQuatation1)(Function(m) m.cmdPurchase)
    End Function

    Private Shared Sub AddLine(ByVal f As frmPurchaseQuatation1, ByVal item As String, ByVal qty As String, ByVal rate As String, ByVal disc As String)
        ' Tab 1 holds the line fields. DoEvents lets the tab switch's posted work finish before
        ' the fields are filled.
        f.TabQuatCtrl.SelectedIndex = 1
        Application.DoEvents()
        ' FindStringExact returns -1 for an unknown item, and SelectedIndex -1 clears the
        ' selection.
        f.cmbItemName.SelectedIndex = f.cmbItemName.FindStringExact(item)
        f.TxtQty.Text = qty
        f.TxtRate.Text = rate
        f.TxtDiscItem.Text = disc
        ' Values go in as typed text. Giving the same item again updates its line rather than
        ' adding a second one. The blank-rate test and the F2 edit test both rely on this.
        f.cmdUpdate.PerformClick()
    End Sub

    <Fact>
    Public Sub PartyWithTwoContactsIsSavedFoundWithF2EditedAndAContactDeleted()
        ' The party screen opens with its own main window, which the test disposes at the end.
        Dim f = Open(Of frmPartyInformation)(Function(m) m.cmdPartyDetail)
        f.TxtPartyName.Text = "Pj Party Anand"
        f.txtCity.Text = "Surat"
        ' Tab 1 holds the contact fields.
        f.tabCollection.SelectedIndex = 1
        For Each name In {"Ravi", "Mira"}
            ' Each contact is entered as Add, fill, Update. Without Add first, Update has no new
            ' entry to fill.
            f.cmdContAdd.PerformClick()
            f.txtContName.Text = name
            f.txtContMobile.Text = name & " 98"
            f.cmdContUpdate.PerformClick()
        Next
        ' Nothing is queued, so every message box gets its first button.
        Using mb As New MsgBoxAnswerer()
            f.cmdSave.PerformClick()
            Assert.Contains("Pj Party Anand Save Successfully", mb.Texts())
        End Using
        Dim code = TestDb.Scalar("Select nPartyCode from GenPartyInfo where cPartyName = @p0", "Pj Party Anand")
        ' Both contacts are stored and live under the new party's code.
        Assert.Equal(2, TestDb.Rows("Select * from GenPartyContact where nPartyCode = @p0 and nDel = 0", code).Rows.Count)

        ' The queued Yes answers the contact-delete confirmation.
        Using mb As New MsgBoxAnswerer(MsgBoxResult.Yes)
            ' F2 opens the party list, and the answerer picks the row by name.
            mb.OnDialog("frmList", Sub(l) PickInList(l, "cPartyName", "Pj Party Anand"))
            Press(f, Keys.F2)
            Assert.Equal("Edit Party : Pj Party Anand", f.Text)
            f.txtCity.Text = "Vadodara"
            f.tabCollection.SelectedIndex = 1
            ' The second contact is selected, and cmdContCancle then acts as its delete.
            f.LstCont.SelectedIndex = f.LstCont.FindStringExact("Mira")
            f.cmdContCancle.PerformClick()
            f.cmdSave.PerformClick()
            Assert.Contains("Delete Mira From Contect Person", mb.Texts())
            Assert.Contains("Save Successfully", mb.Texts())
        End Using
        Assert.Equal("Vadodara", TestDb.Scalar("Select cPartyCity from GenPartyInfo where nPartyCode = @p0", code))
        Dim live = TestDb.Rows("Select cContName from GenPartyContact where nPartyCode = @p0 and nDel = 0", code)
        ' Single throws unless exactly one live contact remains, so the delete must have marked
        ' the other.
        Assert.Equal("Ravi", live.Rows.Cast(Of DataRow).Single()("cContName"))
        ' Disposing the main window takes the child form with it before the next test.
        f.MdiParent.Dispose()
    End Sub

    <Fact>
    Public Sub PartyWithoutContactsIsSavedWhenTheUserGoesOn()
        Dim f = Open(Of frmPartyInformation)(Function(m) m.cmdPartyDetail)
        f.TxtPartyName.Text = "Pj Party Lone"
        ' The queued Yes goes to the first message box the save raises. The success message
        ' follows only after that answer.
        Using mb As New MsgBoxAnswerer(MsgBoxResult.Yes)
            f.cmdSave.PerformClick()
            Assert.Contains("Pj Party Lone Save Successfully", mb.Texts())
        End Using
        ' Exactly one row proves a single save.
        Assert.Equal(1, TestDb.Rows("Select * from GenPartyInfo where cPartyName = @p0", "Pj Party Lone").Rows.Count)
        f.MdiParent.Dispose()
    End Sub

    <Fact>
    Public Sub NextPartySavedTakesNoCodesOfThePartyBefore()
        Dim f = Open(Of frmPartyInformation)(Function(m) m.cmdPartyDetail)
        Using mb As New MsgBoxAnswerer()
            For Each name In {"Pj Party Vendor", "Pj Party Next"}
                f.TxtPartyName.Text = name
                ' The three code fields are filled for the first party only.
                If name = "Pj Party Vendor" Then f.txtVendorCode.Text = "V-77" : f.txtComm.Text = "Agent" : f.txtRange.Text = "R2"
                f.tabCollection.SelectedIndex = 1
                f.cmdContAdd.PerformClick()
                f.txtContName.Text = "Ravi"
                f.cmdContUpdate.PerformClick()
                ' Both saves run in one answerer. Each success message gets its first button.
                f.cmdSave.PerformClick()
            Next
            Assert.Contains("Pj Party Next Save Successfully", mb.Texts())
        End Using
        ' isnull turns a NULL into '', so "||" means all three fields are empty or NULL for the
        ' second party.
        Dim codes = TestDb.Scalar("Select isnull(cVendorCode,'') + '|' + isnull(cComm,'') + '|' + isnull(cRange,'') from GenPartyInfo where cPartyName = @p0", "Pj Party Next")
        Assert.Equal("||", codes)
        f.MdiParent.Dispose()
    End Sub

    <Fact>
    Public Sub ContactDeleteWithNoContactListedDoesNothing()
        Dim f = Open(Of frmPartyInformation)(Function(m) m.cmdPartyDetail)
        f.tabCollection.SelectedIndex = 1
        Using mb As New MsgBoxAnswerer()
            ' With nothing selected, the first delete raises no confirmation. The exact-count
            ' checks below show no contact was lost.
            f.cmdContCancle.PerformClick()
            f.cmdContAdd.PerformClick()
            f.txtContName.Text = "Solo"
            f.cmdContUpdate.PerformClick()
            f.LstCont.SelectedIndex = f.LstCont.FindStringExact("Solo")
            ' With nothing queued, the confirmation gets its first button. The empty list
            ' afterwards shows that this answer deleted the contact.
            f.cmdContCancle.PerformClick()
            ' The second delete acts on an empty list.
            f.cmdContCancle.PerformClick()
            Assert.Contains("Delete Solo From Contect Person", mb.Texts())
        End Using
        Assert.Equal(0, f.LstCont.Items.Count)
        f.MdiParent.Dispose()
    End Sub

    <Fact>
    Public Sub PurchaseOrderLineUpdatedWithABlankRate()
        NewParty("Pj Rate Supplier", "Asha")
        NewItem("Pj Rate Oil")
        Dim f = OpenOrder()
        ' 5 x 80 with no discount gives a gross of 400.
        AddLine(f, "Pj Rate Oil", "5", "80", "0")
        Assert.Equal(400.0, Val(f.txtGrossAmt.Text))
        ' The same item again replaces its line. A blank rate counts as 0, so 6 x 0 brings the
        ' gross to 0.
        AddLine(f, "Pj Rate Oil", "6", "", "0")
        Assert.Equal(0.0, Val(f.txtGrossAmt.Text))
        f.MdiParent.Dispose()
    End Sub

    <Fact>
    Public Sub ContactWithoutANameIsRefused()
        Dim f = Open(Of frmPartyInformation)(Function(m) m.cmdPartyDetail)
        f.tabCollection.SelectedIndex = 1
        Using mb As New MsgBoxAnswerer()
            f.cmdContAdd.PerformClick()
            f.txtContMobile.Text = "12345"
            ' A mobile number without a name is refused.
            f.cmdContUpdate.PerformClick()
            ' Equal rather than Contains proves exactly one message was shown.
            Assert.Equal("ZenraLin: Please Enter Valid Name", mb.Texts())
        End Using
        ' The refused contact is never listed.
        Assert.Equal(0, f.LstCont.Items.Count)
        f.MdiParent.Dispose()
    End Sub

    <Fact>
    Public Sub PurchaseOrderComputesGroupTaxesIsSavedAndEditedWithF2()
        Dim party = NewParty("Pj Order Supplier", "Kiran")
        Dim rice = NewItem("Pj Order Rice")
        NewItem("Pj Order Dal")
        NewTaxGroup(9201, "Pj Order Vat+Cess")
        Dim f = OpenOrder()
        ' The supplier is chosen in the party list by its exact name.
        f.lstPrtName.SelectedIndex = f.lstPrtName.FindStringExact("Pj Order Supplier")
        f.txtQuatDate.Value = #5/10/2026#
        f.txtRefNo.Text = "PJ-PO-1"
        AddLine(f, "Pj Order Rice", "10", "100", "10")
        AddLine(f, "Pj Order Dal", "4", "50", "5")
        ' Tab 2 holds the tax group. DoEvents lets the tab switch settle before the group is
        ' chosen.
        f.TabQuatCtrl.SelectedIndex = 2
        Application.DoEvents()
        ' Choosing the group recomputes the charges shown below.
        f.cmbTaxGroup.SelectedIndex = f.cmbTaxGroup.FindStringExact("Pj Order Vat+Cess")
        ' 10 x 100 less 10 % and 4 x 50 less 5 %: 1090; Vat 10 %: 109; Cess 2 % of the Vat: 2.18.
        Assert.Equal(1090.0, Val(f.txtGrossAmt.Text))
        ' The charges are the two group taxes together, 109 + 2.18.
        Assert.Equal(111.18, Val(f.txtCharges.Text))
        Assert.Equal(1201.18, Val(f.txtNetAmt.Text))
        Using mb As New MsgBoxAnswerer()
            f.cmdSave.PerformClick()
            Assert.Equal("ZenraLin: Order Save Sucessfully", mb.Texts())
        End Using
        Dim mast = TestDb.Rows("Select nUcode, nComp_Srno, nPartyCode, nContCode from Gen_PurchaseMast_Quat where cRef_no = @p0", "PJ-PO-1")
        Dim order = mast.Rows(0)("nUcode")
        ' Saving replaces the insert-less header number with a positive serial.
        Assert.True(CDbl(mast.Rows(0)("nComp_Srno")) > 0)
        Assert.Equal(CDbl(party), CDbl(mast.Rows(0)("nPartyCode")))
        ' Ordering by quantity makes the line order 4 then 10, whatever order the rows were stored
        ' in.
        Dim lines = TestDb.Rows("Select nItCode, nQty, nRate, nDiscPer from Gen_PurchaseItem_Quat where nQuat_No = @p0 order by nQty", order)
        Assert.Equal({4.0, 10.0}, lines.Rows.Cast(Of DataRow).Select(Function(r) CDbl(r("nQty"))).ToArray())
        Dim taxes = TestDb.Rows("Select nTaxCode, nTaxAmt from Gen_PurchaseTax_Quat where nPurOrdNo = @p0 order by nTaxCode", order)
        ' The tax rows come in tax-code order, 9201 then 9202, matching the 10 % amount and the 2
        ' % on it.
        Assert.Equal({109.0, 2.18}, taxes.Rows.Cast(Of DataRow).Select(Function(r) CDbl(r("nTaxAmt"))).ToArray())

        Using mb As New MsgBoxAnswerer()
            ' F2 on the order screen opens frmList, and the row is picked by the saved nUcode.
            mb.OnDialog("frmList", Sub(l) PickInList(l, "nUcode", order))
            Press(f, Keys.F2)
            Assert.StartsWith("Edit Purchase Order No.: ", f.Text)
            Assert.Equal("PJ-PO-1", f.txtRefNo.Text)
            ' Quantity 12 replaces the rice line's 10.
            AddLine(f, "Pj Order Rice", "12", "100", "10")
            f.cmdSave.PerformClick()
            Assert.Contains("Order Save Sucessfully", mb.Texts())
        End Using
        Assert.Equal(12.0, CDbl(TestDb.Scalar("Select nQty from Gen_PurchaseItem_Quat where nQuat_No = @p0 and nItCode = @p1", order, rice)))
        ' Editing updates the same header and does not insert a second one.
        Assert.Equal(1, TestDb.Rows("Select * from Gen_PurchaseMast_Quat where cRef_no = @p0", "PJ-PO-1").Rows.Count)
        f.MdiParent.Dispose()
    End Sub

    <Fact>
    Public Sub PurchaseOrderLineRemovedAddsNoGst()
        NewParty("Pj Rm Supplier", "Asha")
        NewItem("Pj Rm Rice")
        NewItem("Pj Rm Dal")
        Dim f = OpenOrder()
        ' The queued Yes answers the "Remove Item" confirmation raised by the menu removal.
        Using mb As New MsgBoxAnswerer(MsgBoxResult.Yes)
            AddGstLine(f, "Pj Rm Rice", "10", "100")
            AddGstLine(f, "Pj Rm Dal", "4", "50")
            ' Dal removed from the list, then Rice's line given again: 1000 with 9 % CGST and SGST.
            f.grdItemDetail.CurrentRowIndex = 1
            f.MenuItem1.PerformClick()
            AddGstLine(f, "Pj Rm Rice", "10", "100")
            Assert.StartsWith("ZenraLin: Remove Item", mb.Texts())
        End Using
        ' 1000 plus 9 % CGST (90) plus 9 % SGST (90) gives 1180. GST is inside the gross, and the
        ' dal's 200 plus its GST is gone.
        Assert.Equal(1180.0, Val(f.txtGrossAmt.Text))
        f.MdiParent.Dispose()
    End Sub

    ''' <summary>
    ''' The item is picked before the GST boxes are filled. AddLine then selects the same index
    ''' again, which raises no SelectedIndexChanged, so the 9 % values stay in place for Update.
    ''' </summary>
    Private Shared Sub AddGstLine(ByVal f As frmPurchaseQuatation1, ByVal item As String, ByVal qty As String, ByVal rate As String)
        f.TabQuatCtrl.SelectedIndex = 1
        Application.DoEvents()
        f.cmbItemName.SelectedIndex = f.cmbItemName.FindStringExact(item)
        f.txtCGST.Text = "9" : f.txtSGST.Text = "9"
        AddLine(f, item, qty, rate, "0")
    End Sub

    <Fact>
    Public Sub PurchaseOrderWithoutItemsOrOutsideTheYearIsRefused()
        NewParty("Pj Refused Supplier", "Asha")
        NewItem("Pj Refused Oil")
        Dim f = OpenOrder()
        f.lstPrtName.SelectedIndex = f.lstPrtName.FindStringExact("Pj Refused Supplier")
        f.txtRefNo.Text = "PJ-PO-REFUSED"
        AddLine(f, "Pj Refused Oil", "3", "120", "0")
        ' The order date falls outside the accounting year the seed sets.
        f.txtQuatDate.Value = #3/1/2026#
        Using mb As New MsgBoxAnswerer()
            f.cmdSave.PerformClick()
            ' Cancel clears the form, its lines included, so the reference number is typed again.
            f.cmdCancle.PerformClick()
            f.txtRefNo.Text = "PJ-PO-REFUSED"
            f.cmdSave.PerformClick()
            ' Exact equality proves both saves were refused, with the date message first and
            ' nothing else shown.
            Assert.Equal("ZenraLin: Please Select Valid date" & vbLf & "ZenraLin: Please Select Items", mb.Texts())
        End Using
        ' Neither refused save wrote a header.
        Assert.Equal(0, TestDb.Rows("Select * from Gen_PurchaseMast_Quat where cRef_no = @p0", "PJ-PO-REFUSED").Rows.Count)
        f.MdiParent.Dispose()
    End Sub

    <Fact>
    Public Sub PurchaseOrderPrintShowsLinesTaxesNetAndWords()
        Dim party = NewParty("Pj Print Supplier", "Nilesh")
        Dim sugar = NewItem("Pj Print Sugar")
        Dim salt = NewItem("Pj Print Salt")
        ' 5 x 40 with 2.5 % CGST and SGST: 210; 2 x 150 less 10 %: 270; the order's tax: 24.
        Dim order = NewOrder("PJ-PRINT-1", party, #6/1/2026#, New Object() {sugar, 5, 0, 40, 2.5}, New Object() {salt, 2, 10, 150, 0})
        ' This tax row, code 1 at 5 % for 24, is the order-level tax that the net includes.
        TestDb.Exec("Insert into Gen_PurchaseTax_Quat (nPurOrdNo, nTaxCode, nTaxPer, nTaxAmt, nSrNo, nNotConsider) values (@p0, 1, 5, 24, 1, 0)", order)
        Dim f = OpenOrder()
        Dim shown As String = Nothing, partyShown As String = Nothing
        Using mb As New MsgBoxAnswerer()
            ' The print dialog is handled when it shows, as a modal form named in the answerer.
            mb.OnDialog("frm_SalesQuatation_Single",
                Sub(d) d.BeginInvoke(New MethodInvoker(
                Sub()
                    ' Posted, so that the answerer is free to answer the message box it raises.
                    Dim p = CType(d, frm_SalesQuatation_Single)
                    Try
                        ' An unknown reference is searched first. Its message box is answered by a
                        ' later tick, because this code runs posted.
                        p.txtRefNo.Text = "PJ-NO-SUCH-REF"
                        p.cmdSearch.PerformClick()
                        p.txtRefNo.Text = "PJ-PRINT-1"
                        p.cmdSearch.PerformClick()
                        partyShown = p.txtPartyName.Text
                        p.cmdGenerate.PerformClick()
                        ' The report viewer's first child control carries a text rendering of the
                        ' report name, its tables and its fields, which the asserts search.
                        shown = p.Crv1.Controls(0).Text
                    Catch ex As Exception
                        ' A failure goes into shown, so the asserts below fail and show the
                        ' exception text.
                        shown = ex.ToString()
                    End Try
                    ' Closing ends the modal dialog, so cmdPrint's PerformClick returns.
                    p.Close()
                End Sub)))
            f.cmdPrint.PerformClick()
            ' Only the failed search raised a message.
            Assert.Equal("ZenraLin: Refrence Not Found or Refrence is Blank", mb.Texts())
        End Using
        Assert.Equal("Pj Print Supplier", partyShown)
        Assert.Contains("Report: rptPOPrint_A5", shown)
        Assert.Contains("[Gen_POPrint]", shown)
        Assert.Contains("Pj Print Sugar", shown)
        Assert.Contains("Pj Print Salt", shown)
        Assert.Contains("[Gen_POTax]", shown)
        Assert.Contains("GST 5%", shown)
        ' 210 + 270 + the order tax of 24 gives 504, which also appears in words.
        Assert.Contains("nNetTotal = 504", shown)
        Assert.Contains("cAmountinWord = Rs. Five Hundred Four", shown)
        f.MdiParent.Dispose()
    End Sub

    <Fact>
    Public Sub PurchaseReportListsReceivedPurchasesByFiltersNormalAndItemWise()
        Dim ramesh = NewParty("Pj Report Ramesh", "Ramesh")
        Dim suresh = NewParty("Pj Report Suresh", "Suresh")
        Dim ghee = NewItem("Pj Report Ghee")
        Dim jaggery = NewItem("Pj Report Jaggery")
        ' A second store, 9072, is added so the store filter has a place that holds only jaggery.
        TestDb.Exec("Insert into GenSalesStore (nSellStore, cSellStoreName, nActive, nCompCode) values (9072, 'Pj Report Godown', 0, 1)")
        NewInward(ramesh, #7/3/2026#, New Object() {ghee, 1, 4, 12.5}, New Object() {jaggery, 9072, 2, 30})
        NewInward(suresh, #7/5/2026#, New Object() {ghee, 1, 6, 10})
        ' This purchase falls outside the month-long date range, so its 100 x 1 must not reach any
        ' total.
        NewInward(ramesh, #8/10/2026#, New Object() {ghee, 1, 100, 1})
        Dim f = Open(Of frmPurchaseRpt)(Function(m) m.cmdPurchaseReport)
        f.dtpFromDate.Value = #7/1/2026#
        f.dtpToDate.Value = #7/31/2026#
        Dim totals As New List(Of String)
        Using mb As New MsgBoxAnswerer()
            f.cmdGenerate.PerformClick()
            totals.Add(f.txtTotal.Text)
            Dim shown = f.CrystalReportViewer1.Controls(0).Text
            Assert.Contains("Report: rptPurchase_Guj", shown)
            Assert.Contains("cTital = Purchase Report From 01-Jul-2026 To 31-Jul-2026", shown)
            Assert.Contains("Pj Report Jaggery", shown)
            ' The three in-range lines are counted, and the later purchase is excluded.
            Assert.Equal(3, f.PurchaseDetail1.Tables("Gen_PurchaseView").Rows.Count)
            f.cmbItem.SelectedIndex = f.cmbItem.FindStringExact("Pj Report Ghee")
            f.cmdGenerate.PerformClick()
            totals.Add(f.txtTotal.Text)
            ' Index 0 takes the item filter off before the store filter is tried.
            f.cmbItem.SelectedIndex = 0
            f.cmbStore.SelectedIndex = f.cmbStore.FindStringExact("Pj Report Godown")
            f.cmdGenerate.PerformClick()
            totals.Add(f.txtTotal.Text)
            f.cmbStore.SelectedIndex = 0
            f.cmbSupplier.SelectedIndex = f.cmbSupplier.FindStringExact("Pj Report Suresh")
            f.cmdGenerate.PerformClick()
            totals.Add(f.txtTotal.Text)
            f.cmbSupplier.SelectedIndex = 0
            ' The item-wise option switches to the item-wise report.
            f.rdTotalPurchase.Checked = True
            f.cmdGenerate.PerformClick()
            totals.Add(f.txtTotal.Text)
            shown = f.CrystalReportViewer1.Controls(0).Text
            Assert.Contains("Report: rptPurchase_ItemWise_Guj", shown)
            ' No filter combination raised a message box.
            Assert.Equal("", mb.Texts())
        End Using
        ' All: 4 x 12.5 + 2 x 30 + 6 x 10; ghee: 50 + 60; the godown: 60; Suresh: 60; item-wise: 110 + 60.
        Assert.Equal({"170", "110", "60", "60", "170"}, totals.ToArray())
        ' The item-wise query lands typed rows: quantity and amount summed per item and store.
        Dim gheeRow = f.PurchaseDetail1.Tables("Gen_PurchaseView").Select("cItName = 'Pj Report Ghee'").Single()
        Assert.Equal("Gen_PurchaseViewRow", gheeRow.GetType().Name)
        ' Ghee's quantity is summed across both in-range lines: 4 + 6 = 10.
        Assert.Equal(10.0, CDbl(gheeRow("nQty")))
        ' The amount lands in nRate: 50 + 60 = 110.
        Assert.Equal(110.0, CDbl(gheeRow("nRate")))
        f.MdiParent.Dispose()
    End Sub

    <Fact>
    Public Sub PurchaseInwardReceivesAnOrderAndItsDeleteReturnsThePendingQuantities()
        TestDb.Exec("Insert into GenSalesStore (nSellStore, cSellStoreName, nActive, nCompCode) values (9073, 'Pj Inward Store', 0, 1)")
        ' The new store is set as GlbSalesStore before any inward screen opens.
        GlbSalesStore = 9073
        Dim party = NewParty("Pj Inward Supplier", "Vijay")
        Dim flour = NewItem("Pj Inward Flour")
        Dim butter = NewItem("Pj Inward Butter")
        ' The order has 10 flour at 30 and 5 butter at 200, both undiscounted and without GST.
        Dim order = NewOrder("PJ-INW-PO", party, #9/1/2026#, New Object() {flour, 10, 0, 30, 0}, New Object() {butter, 5, 0, 200, 0})
        ' Ordering by nItCode puts flour, created first, ahead of butter. nComplet is read fresh
        ' on each call.
        Dim pending = Function() TestDb.Rows("Select nComplet from Gen_PurchaseItem_Quat where nQuat_No = @p0 order by nItCode", order).Rows.Cast(Of DataRow).Select(Function(r) CDbl(r("nComplet"))).ToArray()
        ' The order is looked up (F2) on the order screen, then received on the inward screen opened
        ' beside it in the same main window, whose lists are its own.
        Dim o = OpenOrder(), m = CType(o.MdiParent, frmMain)
        Using mb As New MsgBoxAnswerer()
            mb.OnDialog("frmList", Sub(l) PickInList(l, "nUcode", order))
            Press(o, Keys.F2)
            Assert.Equal("PJ-INW-PO", o.txtRefNo.Text)
        End Using
        ' The inward screen opens in the same main window as the order screen.
        Dim f = TestDb.Open(Of frmPurchase)(m, m.cmdPurchaseInward)
        Using mb As New MsgBoxAnswerer()
            mb.OnDialog("frmList_item", Sub(l) PickInList(l, "nUcode", order))
            ' F3 on the order number opens frmList_item, where the order is picked by nUcode.
            Press(f.txtOrderNo, Keys.F3)
            ' Empty means the pick did not fail and no message box was shown.
            Assert.Equal("", PickFailure & mb.Texts())
            Assert.Equal(CStr(order), f.txtOrderNo.Text)
            Assert.Equal("Pj Inward Supplier", f.cmbPartyName.Text)
            f.dtpOrderDate.Value = #9/5/2026#
            ' The Leave raises Validating and Validated, so the bound control hands the date to
            ' its row.
            Leave(f.dtpOrderDate)
            f.txtInvoiceNo.Text = "PJ-BILL-7"
            Leave(f.txtInvoiceNo)
            ' The lines typed into the item grid: item and store picked in their lists, rate, quantity.
            TestDb.TypeLine(f.grdItem, "Pj Inward Flour", "Pj Inward Store", "30", "6")
            TestDb.TypeLine(f.grdItem, "Pj Inward Butter", "Pj Inward Store", "200", "5")
            ' DataGridView's indexer takes the column first and the row second, so this reads the
            ' second line's item and store cells, both shown by name.
            Assert.Equal("Pj Inward Butter|Pj Inward Store", f.grdItem(0, 1).FormattedValue & "|" & f.grdItem(1, 1).FormattedValue)
            f.cmbTaxGroup.SelectedIndex = f.cmbTaxGroup.FindStringExact("GST 5%")
            Dim totals = Function() String.Join(" ", f.txtTotalQty.Text, f.txtFreeTotal.Text, f.txtGross.Text, f.txtDisc.Text, f.txtTaxTotal.Text, f.txtNet.Text)
            ' Quantity 6 + 5 = 11. Gross 6 x 30 + 5 x 200 = 1180. Tax 5 % = 59. Net 1239.
            Assert.Equal("11 0 1180 0 59 1239", totals())
            ' A line added from the boxes below the grid, with its own discount; then a blank Qty adds none.
            f.cmbItemName.SelectedIndex = f.cmbItemName.FindStringExact("Pj Inward Flour")
            f.txtQuantity.Text = "4" : f.txtRate.Text = "30" : f.txtDiscount.Text = "10" : f.txtItemDesc.Text = "top-up"
            f.cmdAddItem.PerformClick()
            ' 4 x 30 = 120, less 10 %, is 108: quantity 15 and gross 1288. The 12 discount is
            ' reported on its own. Tax is 5 % of 1288 = 64.4, and the net is 1288 + 64.4.
            Assert.Equal("15 0 1288 12 64.4 1352.4", totals())
            f.txtQuantity.Text = ""
            f.cmdAddItem.PerformClick()
            ' A blank quantity adds no line, so three rows remain.
            Assert.Equal(3, f.PurchaseDetail1.Gen_PurchaseItem_Pur.Rows.Count)
            f.btnSave.PerformClick()
            Assert.Equal("ZenraLin: Purchase Updated", mb.Texts())
        End Using
        ' The invoice number is stored in cPONO, and Single requires exactly one header.
        Dim grn = TestDb.Rows("Select nUcode, nPartycode, nQuat_no, dDate from Gen_PurchaseMast_Pur where cPONO = @p0", "PJ-BILL-7").Rows.Cast(Of DataRow).Single()
        Assert.Equal(CDbl(party), CDbl(grn("nPartycode")))
        Assert.Equal(CDbl(order), CDbl(grn("nQuat_no")))
        ' .Date drops any time part before comparing.
        Assert.Equal(#9/5/2026#, CDate(grn("dDate")).Date)
        Dim lines = TestDb.Rows("Select nItCode, nRate, nQty, nDiscPer from Gen_PurchaseItem_Pur where nPOrd_No = @p0 order by nItCode, nQty", grn("nUcode"))
        ' Lines are ordered by item, then quantity, so flour's 4 comes before its 6, and butter
        ' comes last.
        Assert.Equal({flour & ": 30 x 4 less 10", flour & ": 30 x 6 less 0", butter & ": 200 x 5 less 0"}, lines.Rows.Cast(Of DataRow).Select(Function(l) l("nItCode") & ": " & CDbl(l("nRate")) & " x " & CDbl(l("nQty")) & " less " & CDbl(l("nDiscPer"))).ToArray())
        ' The 5 % tax is stored on the discounted gross, matching the screen.
        Assert.Equal(64.4, CDbl(TestDb.Scalar("Select nTaxAmt from Gen_PurchaseTax_Pur where nPurOrdNo = @p0 and nTaxCode = 1", grn("nUcode"))))
        ' Flour received 6 + 4 = 10 and butter 5, which now fill nComplet.
        Assert.Equal({10.0, 5.0}, pending())

        ' On a fresh inward window whose grid is never entered, Add shows its line, and F2 shows the
        ' lines of the reopened inward by name, and lists its order's items to add.
        Dim g = TestDb.Open(Of frmPurchase)(m, m.cmdPurchaseInward)
        ' A second order holds only butter, so the fresh screen has an order to pick.
        Dim order2 = NewOrder("PJ-INW-PO2", party, #9/2/2026#, New Object() {butter, 3, 0, 200, 0})
        ' The queued Yes answers the delete confirmation later in this block.
        Using mb As New MsgBoxAnswerer(MsgBoxResult.Yes)
            mb.OnDialog("frmList_item", Sub(l) PickInList(l, "nUcode", order2))
            Press(g.txtOrderNo, Keys.F3)
            g.cmbItemName.SelectedIndex = g.cmbItemName.FindStringExact("Pj Inward Butter")
            g.txtQuantity.Text = "1" : g.txtRate.Text = "200"
            g.cmdAddItem.PerformClick()
            Assert.Equal(1, Shown(g.grdItem, 0).Length)
            ' The dialog action is registered again because the answerer removes each one after
            ' use. This time the saved inward is picked by its nUcode.
            mb.OnDialog("frmList_item", Sub(l) PickInList(l, "nUcode", grn("nUcode")))
            Press(g, Keys.F2)
            ' The reopened inward brings back the first order's number.
            Assert.Equal(CStr(order), g.txtOrderNo.Text)
            ' The three saved lines are shown by name. The line added to the fresh screen before
            ' F2 is gone.
            Assert.Equal({"Pj Inward Butter", "Pj Inward Flour", "Pj Inward Flour"}, Shown(g.grdItem, 0))
            ' Only the first order's two items are offered to add.
            Assert.Equal({"Pj Inward Butter", "Pj Inward Flour"}, g.cmbItemName.Items.Cast(Of Object).Select(Function(x) g.cmbItemName.GetItemText(x)).ToArray())
            g.cmdDelete.PerformClick()
            ' The queued Yes answered the confirmation, then the success message took its first
            ' button.
            Assert.Equal("Conformation: Are You Sure for Delete this Purchase" & vbLf & "ZenraLin: Purchase Inward Deteleted", mb.Texts())
        End Using
        ' Header, lines and tax are all removed together.
        Assert.Equal(0, TestDb.Rows("Select * from Gen_PurchaseMast_Pur where nUcode = @p0", grn("nUcode")).Rows.Count)
        Assert.Equal(0, TestDb.Rows("Select * from Gen_PurchaseItem_Pur where nPOrd_No = @p0", grn("nUcode")).Rows.Count)
        Assert.Equal(0, TestDb.Rows("Select * from Gen_PurchaseTax_Pur where nPurOrdNo = @p0", grn("nUcode")).Rows.Count)
        ' The delete returns both order lines' received quantities to 0.
        Assert.Equal({0.0, 0.0}, pending())
        ' Disposing the shared main window also closes the order screen and both inward screens.
        f.MdiParent.Dispose()
    End Sub

    <Fact>
    Public Sub PurchaseInwardOnAClosedStoreDayIsRefused()
        TestDb.Exec("Insert into GenSalesStore (nSellStore, cSellStoreName, nActive, nCompCode) values (9074, 'Pj Closed Store', 0, 1)")
        ' A day-close row is recorded for store 9074 on a date later than the inward date used
        ' below, and the save is refused.
        TestDb.Exec("Insert into Gen_DayClose_Main (nUserID, dDate, dEnterDate, nSellStore, nCompCode) values (1, @p0, @p0, 9074, 1)", #10/10/2026#)
        GlbSalesStore = 9074
        NewParty("Pj Closed Supplier", "Meena")
        Dim f = OpenInward()
        Using mb As New MsgBoxAnswerer()
            ' The party is found with the A-Z finder: "P" opens it, the name narrows it, Enter picks.
            mb.OnDialog("frmFindScreen",
                Sub(d) d.BeginInvoke(New MethodInvoker(
                Sub()
                    ' The cast and the key presses run posted, so the finder is already showing.
                    Dim fs = CType(d, frmFindScreen)
                    Try
                        fs.txtName.Text = "Pj Closed"
                        ' KeyUp on the name box narrows the list to the typed text.
                        Raise(fs.txtName, "OnKeyUp", New KeyEventArgs(Keys.D))
                        ' Enter on the finder picks the narrowed entry.
                        Raise(fs, "OnKeyUp", New KeyEventArgs(Keys.Enter))
                    Catch ex As Exception
                        PickFailure = ex.ToString()
                        ' Closing on failure ends the modal finder, so the key press that opened
                        ' it returns.
                        fs.Close()
                    End Try
                End Sub)))
            ' Pressing P on the party box opens the finder.
            Press(f.cmbPartyName, Keys.P)
            Assert.Equal("", PickFailure & mb.Texts())
            ' The party picked in the finder is now the screen's party.
            Assert.Equal("Pj Closed Supplier", f.cmbPartyName.Text)
            f.dtpOrderDate.Value = #10/2/2026#
            Leave(f.dtpOrderDate)
            f.txtInvoiceNo.Text = "PJ-BILL-CLOSED"
            Leave(f.txtInvoiceNo)
            f.btnSave.PerformClick()
            ' Exact equality proves that the closed store was the only refusal.
            Assert.Equal("ZenraLin: Store is Closed", mb.Texts())
        End Using
        ' The refused save wrote no header.
        Assert.Equal(0, TestDb.Rows("Select * from Gen_PurchaseMast_Pur where cPONO = @p0", "PJ-BILL-CLOSED").Rows.Count)
        f.MdiParent.Dispose()
    End Sub
End Class
