Imports System.IO

''' <summary>
''' The sales jobs through their real forms: new invoice (pickers, save, payment, KOT and bill),
''' discount password, payment and cash count, table orders, previous order, invoice from a table,
''' happy hour, return deposit and the sales report.
''' </summary>
Public Class SalesJobsTests
    Implements IDisposable

    ''' <summary>
    ''' Codes of the groups made by NewGroup in this test. Dispose deletes each one's
    ''' GenPrimaryStore row. The group, its items and their stock rows are not deleted.
    ''' </summary>
    Private ReadOnly vGroups As New List(Of Long)

    ''' <summary>
    ''' Runs before each test. It clears the user's unbilled lines, so the first invoice form opens
    ''' with an empty grid, and it sets the company globals. The KOT test reads the brand name back
    ''' from the printout as "cCompName = Sales Test Cafe".
    ''' </summary>
    Public Sub New()
        ' Called before any other TestDb call in this class.
        TestDb.Begin()
        ' The unbilled-lines test inserts its own rows after this point, so this delete does not
        ' hide them.
        TestDb.Exec("Delete from Gen_AG_CurrentSaleEntry where nUserID = @p0", GlbUserCode)
        ' The company details a registered copy reads at start (GlbSet_CompnayDetail).
        GlbBrandName = "Sales Test Cafe"
        GlbCompAdd1 = "1 Market Road"
        GlbSlogan = ""
        GlbEmail = ""
    End Sub

    ''' <summary>What a test leaves behind that other tests would see (unbilled lines, the store's group
    ''' mapping) is taken away after it, and its forms are closed.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Lines a test entered but did not bill would come back on the user's next invoice.
        TestDb.Exec("Delete from Gen_AG_CurrentSaleEntry where nUserID = @p0", GlbUserCode)
        ' Each code in the list was added by NewGroup, one per group made in the test.
        For Each g In vGroups
            TestDb.Exec("Delete from GenPrimaryStore where nItPrimaryCode = @p0", g)
        Next
        ' ToList takes a copy first. Closing a form removes it from Application.OpenForms, and
        ' changing a collection while a For Each walks it would throw.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
    End Sub

    ' ---- data a registered copy would hold (item master, groups, stock) ----------------------

    Private Function NewGroup(ByVal name As String) As Long
        ' The group's code is read back as the highest code carrying this name. That is the row
        ' just inserted only when codes grow with each insert.
        TestDb.Exec("Insert into GenAGItemPrimary (cItPrimary, cPrimarySImage) values (@p0, '')", name)
        Dim code = CLng(TestDb.Scalar("Select max(nItPrimaryCode) from GenAGItemPrimary where cItPrimary = @p0", name))
        ' Maps the group to the current GlbSalesStore with nActive 0. The tests then find the
        ' group's button by its name on the invoice or order form's group panel.
        TestDb.Exec("Insert into GenPrimaryStore (nSellStore, nItPrimaryCode, nActive) values (@p0, @p1, 0)", GlbSalesStore, code)
        vGroups.Add(code)
        Return code
    End Function

    ''' <summary>
    ''' Every item gets the same tax set (SGST 2.5, CGST 2.5, no IGST, no cess) and unit 'Nos'. Its
    ''' nItPrimaryCode is set to GlbSalesStore and its nItGrp1 to the group code. Deposit and stop
    ''' flag default to 0.
    ''' </summary>
    Private Function NewItem(ByVal name As String, ByVal price As Double, ByVal grp As Long, ByVal stock As Double,
                             Optional ByVal deposit As Double = 0, Optional ByVal stopSell As Integer = 0) As Long
        ' @p0 is used twice, so the name is also the description.
        TestDb.Exec("Insert into GenAGItemMaster (cItName, cItDesc, cItUnit, nItPrimaryCode, nItGrp1, nPrice, cHSNCode, nSGST, nCGST, nIGST, nCess, nDisc1, nDeposit, nStop) " &
                    "values (@p0, @p0, 'Nos', @p1, @p2, @p3, 'H1', 2.5, 2.5, 0, 0, 1, @p4, @p5)", name, GlbSalesStore, grp, price, deposit, stopSell)
        ' Read back the same way as NewGroup: the highest code with this name.
        Dim code = CLng(TestDb.Scalar("Select max(nItCode) from GenAGItemMaster where cItName = @p0", name))
        ' The stock row: nCloseQty is the stock the sale checks against, and nTodaySale starts at
        ' 0. For example, NewItem("J11R Juice", 25, grp, 1) leaves one in stock, so picking 3 is
        ' refused.
        TestDb.Exec("Insert into Gen_DayClose_t (nItCode, nCloseQty, nSellStore, nCompCode, nTodaySale) values (@p0, @p1, @p2, 1, 0)", code, stock, GlbSalesStore)
        Return code
    End Function

    ' ---- driving the forms -------------------------------------------------------------------

    ''' <summary>When the program shows a modal form of this name, act on it.</summary>
    Private Sub OnDialog(ByVal mb As MsgBoxAnswerer, ByVal name As String, ByVal act As Action(Of Form))
        ' The handler must be registered before the step that shows the dialog. Every test does it
        ' in that order: OnDialog first, then the click that opens the form.
        mb.OnDialog(name, act)
    End Sub

    ''' <summary>
    ''' Each DoEvents runs the queued window messages, including actions posted by Later. Five
    ''' rounds give chained posts time to run.
    ''' </summary>
    Private Shared Sub Pump(Optional ByVal times As Integer = 5)
        For i = 1 To times
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>
    ''' Depth-first over the control tree, in Controls order. The first match wins; parent itself is
    ''' never tested. Nothing is returned when no descendant matches.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(ByVal parent As Control, ByVal pick As Func(Of T, Boolean)) As T
        For Each c As Control In parent.Controls
            ' A control that does not match is still searched inside, so buttons on nested panels
            ' are found.
            If TypeOf c Is T AndAlso pick(CType(c, T)) Then Return CType(c, T)
            Dim inner = Find(Of T)(c, pick)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    ''' <summary>Clicks the shown button with this caption.</summary>
    Private Shared Sub Click(ByVal parent As Control, ByVal caption As String)
        ' Only visible buttons whose caption equals the text exactly. A hidden button with the
        ' same caption is skipped.
        Dim b = Find(Of Button)(parent, Function(x) x.Visible AndAlso x.Text = caption)
        ' The assertion names the caption, so a missing button fails with that text rather than
        ' with a null reference on the next line.
        Assert.True(b IsNot Nothing, "no button " & caption)
        b.PerformClick()
    End Sub

    ''' <summary>In frmSelectItem: taps the item's button, keys the quantity and presses OK.</summary>
    Private Sub PickItem(ByVal mb As MsgBoxAnswerer, ByVal item As String, ByVal qty As String)
        ' Only registers the handler. frmSelectItem opens later, when the caller clicks the
        ' group's button.
        OnDialog(mb, "frmSelectItem", Sub(f)
                                         Dim s = CType(f, frmSelectItem)
                                         ' The item button's caption is the item name, as NewItem
                                         ' stored it.
                                         Click(s, item)
                                         ' The quantity is keyed as text, e.g. "2".
                                         s.txtQty.Text = qty
                                         s.Button2.PerformClick()
                                     End Sub)
    End Sub

    ''' <summary>Types a value into a cell of an existing grid row, as a user does.</summary>
    Private Shared Sub EditCell(ByVal grd As DataGridView, ByVal col As Integer, ByVal row As Integer, ByVal value As String)
        ' Moving CurrentCell first makes BeginEdit act on the wanted cell. Here col is the column
        ' and row the row, as in grid(col, row).
        grd.CurrentCell = grd(col, row)
        ' BeginEdit(True) selects the cell's text and creates EditingControl, which the next line
        ' writes into.
        grd.BeginEdit(True)
        grd.EditingControl.Text = value
        ' EndEdit commits the value so the grid's validation and value-changed handlers run. Pump
        ' then lets their follow-up messages finish. For example, quantity 4 on Samosa's row makes
        ' the bill 4×20 + 3×15 = 125.
        grd.EndEdit()
        Pump()
    End Sub

    ''' <summary>Presses keys on a form or control (its KeyUp handlers see them as from the keyboard).</summary>
    Private Shared Sub PressKey(ByVal f As Control, ByVal keys As Keys)
        ' OnKeyUp is protected on Control, so it is reached by reflection. The form's KeyUp
        ' handlers then run as if the key came from the keyboard. Modifiers are or'ed in, e.g.
        ' Keys.D Or Keys.Control for Ctrl+D.
        Dim m = GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        m.Invoke(f, New Object() {New KeyEventArgs(keys)})
    End Sub

    ''' <summary>Runs a step after the current event returns (for steps that open another modal form).</summary>
    Private Shared Sub Later(ByVal f As Form, ByVal act As Action)
        ' BeginInvoke posts the action to the thread that owns f. It runs once the current handler
        ' returns and the dialog's message loop pumps. f must already have a window handle, which
        ' a shown dialog has.
        f.BeginInvoke(act)
    End Sub

    Private Shared Function PrintFolder() As String
        ' The folder comes from the REPORT_OUTPUT environment variable when set. Otherwise it is
        ' "Printed" under the test's base directory.
        Dim folder = Environment.GetEnvironmentVariable("REPORT_OUTPUT")
        If String.IsNullOrEmpty(folder) Then folder = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Printed")
        ' CreateDirectory does nothing when the folder already exists, so an empty list is
        ' returned rather than an error on first use.
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>The files the Crystal stand-in has printed so far.</summary>
    Private Shared Function PrintedFiles() As String()
        ' Full paths in no set order. Callers compare them as a set or sort them.
        Return Directory.GetFiles(PrintFolder())
    End Function

    ''' <summary>The texts printed since the given list of files was taken.</summary>
    Private Shared Function Printed(ByVal before As String()) As String()
        ' Except compares paths, so a file rewritten under a name already in before is not
        ' returned. The new files are sorted by path and read whole.
        Return PrintedFiles().Except(before).OrderBy(Function(p) p).Select(Function(p) File.ReadAllText(p)).ToArray()
    End Function

    ''' <summary>The new invoice as the main window's button opens it.</summary>
    Private Function NewInvoiceForm() As frmInvoiceNewEntry
        ' Opened through the main window's button, as a user would. Pump lets its loading finish
        ' before the test drives it.
        Dim m = TestDb.ShowMain()
        Dim f = TestDb.Open(Of frmInvoiceNewEntry)(m, m.cmdNewInvoice)
        Pump()
        Return f
    End Function

    ''' <summary>A new counter bill (New Invoice of the main window) of the given group's items (name,
    ''' qty), paid through frmCashCard by the given action; returns its nInvCode.</summary>
    Private Function SaveBill(ByVal mb As MsgBoxAnswerer, ByVal m As frmMain, ByVal group As String, ByVal pay As Action(Of frmCashCard),
                              ByVal ParamArray lines() As String) As Long
        ' lines holds name, quantity pairs. For each pair the picker handler is registered, then
        ' the group's button is clicked to open frmSelectItem. An odd count would index past the
        ' end on the last quantity.
        Dim f = TestDb.Open(Of frmInvoiceNewEntry)(m, m.cmdNewInvoice)
        ' Step 2 walks the pairs. For example, ("J13 Cake", "1") gives one pass with item "J13
        ' Cake" and quantity "1".
        For i = 0 To lines.Length - 1 Step 2
            PickItem(mb, lines(i), lines(i + 1))
            Click(f.PnlItemGroup, group)
        Next
        ' pay runs inside frmCashCard, which Save opens, so it is registered before Save is
        ' pressed.
        OnDialog(mb, "frmCashCard", Sub(p) pay(CType(p, frmCashCard)))
        f.cmdSave.PerformClick()
        Pump()
        ' The highest nInvCode after saving is taken as this bill's code.
        Return CLng(TestDb.Scalar("Select max(nInvCode) from Gen_AGInvMast"))
    End Function

    ' ---- J11 new invoice -------------------------------------------------------------------

    ' A group of 40 items in the item picker: Next, Previous, Next shows the second page again.
    <Fact>
    Public Sub NewInvoice_ItemPickerPagesBackAndForth()
        ' 40 items in one group is more than the picker's first page holds. The expected caption
        ' "J11 M37" means the second page starts after the first 36 names.
        Dim grp = NewGroup("J11 Many")
        For i = 1 To 40
            ' The "00" format pads to two digits (M01 … M40), so the names sort in number order.
            NewItem("J11 M" & i.ToString("00"), 10, grp, 5)
        Next
        Dim shown As String = Nothing
        Using mb As New MsgBoxAnswerer()
            Dim f = NewInvoiceForm()
            OnDialog(mb, "frmSelectItem", Sub(d)
                                             Dim s = CType(d, frmSelectItem)
                                             s.cmdNext.PerformClick()
                                             s.cmdPrev.PerformClick()
                                             s.cmdNext.PerformClick()
                                             ' The first item button's caption is read after the
                                             ' three page moves, before the picker is left.
                                             shown = s.cmdGrp1.Text
                                             s.Button1.PerformClick()
                                         End Sub)
            Click(f.PnlItemGroup, "J11 Many")
            Pump()
        End Using
        ' Read after the Using block ends, since shown is set inside the dialog handler.
        Assert.Equal("J11 M37", shown)
    End Sub

    <Fact>
    Public Sub NewInvoice_SavesBillWithSerialsStockAndPrintsKotAndBill()
        Dim grp = NewGroup("J11 Snacks")
        Dim samosa = NewItem("J11 Samosa", 20, grp, 50)
        Dim tea = NewItem("J11 Tea", 15, grp, 50)
        ' isnull makes the baseline 0 when there are no bills, so the first bill is expected to
        ' get serial 1.
        Dim lastSrNo = CLng(TestDb.Scalar("Select isnull(max(nYSrNo),0) from Gen_AGInvMast"))
        ' The token (nCounterNo) counts only today's bills, so the baseline is today's highest.
        Dim lastToken = CLng(TestDb.Scalar("Select isnull(max(nCounterNo),0) from Gen_AGInvMast where dDate >= @p0", Today))
        ' Taken before the bill, so Printed(since) returns only what this bill printed.
        Dim since = PrintedFiles()
        Using mb As New MsgBoxAnswerer()
            Dim f = NewInvoiceForm()
            ' Both items through their group's button and frmSelectItem, then Samosa's quantity changed.
            PickItem(mb, "J11 Samosa", "2")
            Click(f.PnlItemGroup, "J11 Snacks")
            PickItem(mb, "J11 Tea", "3")
            Click(f.PnlItemGroup, "J11 Snacks")
            ' Row 0 is Samosa, picked first. Its quantity 2 is replaced by 4.
            EditCell(f.grdItem, 0, 0, "4")
            OnDialog(mb, "frmCashCard", Sub(p) CType(p, frmCashCard).cmdCASH.PerformClick())
            f.cmdSave.PerformClick()
            Pump()
            ' An empty Texts means no message box was shown while picking and saving.
            Assert.Equal("", mb.Texts())
        End Using

        ' The bill row, read back typed through the program's TableAdapters.
        Dim con As New GeneralConnection
        ' The program's own connection class opens here with "OPEN" and is closed with "CLS" once
        ' both tables are filled.
        con.cnn("OPEN")
        Dim ds As New DSSODetail
        Dim mast As New DSSODetailTableAdapters.Gen_AGInvMastTableAdapter
        Dim items As New DSSODetailTableAdapters.Gen_AGInvItemTableAdapter
        mast.Connection = con.Business_conn
        items.Connection = con.Business_conn
        ' Fill loads every row of both tables. The bill and its lines are then picked out in
        ' memory.
        mast.Fill(ds.Gen_AGInvMast)
        items.Fill(ds.Gen_AGInvItem)
        con.cnn("CLS")
        ' The last master row as filled is taken as the new bill.
        Dim bill = ds.Gen_AGInvMast.Last()
        Assert.Equal(lastSrNo + 1, bill.nYSrNo)
        Assert.Equal(1, bill.nInvType)
        ' 4 × 20 + 3 × 15 = 80 + 45 = 125, all paid in cash.
        Assert.Equal(125.0, bill.nCash)
        ' Sorted by item code. Samosa was created before Tea, so its code is expected to come
        ' first.
        Dim lines = ds.Gen_AGInvItem.Where(Function(r) r.nInvCode = bill.nInvCode).OrderBy(Function(r) r.nItCode).ToList()
        Assert.Equal(2, lines.Count)
        Assert.Equal(samosa, lines(0).nItCode) : Assert.Equal(4.0, lines(0).nQty) : Assert.Equal(20.0, lines(0).nRate)
        Assert.Equal(tea, lines(1).nItCode) : Assert.Equal(3.0, lines(1).nQty) : Assert.Equal(15.0, lines(1).nRate)
        ' What the final batch sets: today's token, user, store; and the day's sale on the stock row.
        Dim row = TestDb.Rows("Select nCounterNo, nUserID, nSellStore from Gen_AGInvMast where nInvCode = @p0", bill.nInvCode).Rows(0)
        ' One more than today's highest token before the bill.
        Assert.Equal(lastToken + 1, CLng(row("nCounterNo")))
        Assert.Equal(1L, CLng(row("nUserID")))
        Assert.Equal(1L, CLng(row("nSellStore")))
        ' The day's sale is 4, the quantity after the grid edit, not the 2 first picked.
        Assert.Equal(4.0, CDbl(TestDb.Scalar("Select nTodaySale from Gen_DayClose_t where nItCode = @p0", samosa)))
        ' The KOT and the bill went to the printer with the lines and totals.
        Dim kot = Printed(since).Single(Function(t) t.StartsWith("Report: RptPrintKOT_Grp.rpt"))
        Assert.Contains("nBilltot = 125", kot)
        Assert.Contains("J11 Samosa", kot)
        Assert.Contains("J11 Tea", kot)
        Assert.Contains("cCompName = Sales Test Cafe", kot)
        Dim printedBill = Printed(since).Single(Function(t) t.StartsWith("Report: RptPrintKOT_Grp_Bill.rpt"))
        Assert.Contains("J11 Tea", printedBill)
        ' The bill printout carries its tax summary section, which the cess test reads row by row.
        Assert.Contains("[RptTaxAmt]", printedBill)
    End Sub

    ' J11's bill: its tax summary (RptTaxAmt) has a row for each set of rates, so a line with cess at
    ' the same GST as another keeps its cess.
    <Fact>
    Public Sub NewInvoice_BillTaxSummaryKeepsTheCessOfEachRate()
        ' Both items carry the same 2.5 + 2.5 GST. Only Laddu gets cess 1, so the two lines differ
        ' only in cess.
        Dim grp = NewGroup("J11C Sweets")
        NewItem("J11C Barfi", 105, grp, 50)
        ' NewItem's returned code feeds the cess update straight away.
        TestDb.Exec("Update GenAGItemMaster set nCess = 1 where nItCode = @p0", NewItem("J11C Laddu", 106, grp, 50))
        Dim since = PrintedFiles()
        Using mb As New MsgBoxAnswerer()
            Dim f = NewInvoiceForm()
            PickItem(mb, "J11C Barfi", "1")
            Click(f.PnlItemGroup, "J11C Sweets")
            PickItem(mb, "J11C Laddu", "1")
            Click(f.PnlItemGroup, "J11C Sweets")
            OnDialog(mb, "frmCashCard", Sub(p) CType(p, frmCashCard).cmdCASH.PerformClick())
            f.cmdSave.PerformClick()
            Pump()
        End Using
        ' Its rows: nSGST | nCGST | nIGST | nSGSTAmt | nCGSTAmt | nIGSTAmt | nCess | nCessAmt
        Dim bill = Printed(since).Single(Function(t) t.StartsWith("Report: RptPrintKOT_Grp_Bill.rpt")).Split({vbCrLf, vbLf}, StringSplitOptions.None)
        ' Skip(2) drops the "[RptTaxAmt]" line and the column-name line after it. TakeWhile stops
        ' at the first line without " | ", the end of the section.
        Dim rows = bill.SkipWhile(Function(l) l <> "[RptTaxAmt]").Skip(2).TakeWhile(Function(l) l.Contains(" | "))
        ' Field 6 of each row is nCess. Two rows with cess 0 and 1 (sorted) show the two rates
        ' were kept apart. One merged row would fail.
        Assert.Equal({"0", "1"}, rows.Select(Function(r) r.Split({" | "}, StringSplitOptions.None)(6)).OrderBy(Function(c) c))
    End Sub

    ' J11 with items keyed by code (the settings' code entry, no touch screen): two lines typed into the
    ' bill's grid, each a quantity and then the item's code, are looked up and saved, with no blank one.
    <Fact>
    Public Sub NewInvoice_TypedCodeLinesAreSaved()
        Dim grp = NewGroup("J11T Hot")
        Dim soup = NewItem("J11T Soup", 40, grp, 50)
        Dim roll = NewItem("J11T Roll", 25, grp, 50)
        ' nCodeName = 1 with nScreen = 0 switches the invoice to typed code entry. The Finally
        ' below writes back 0 and 1 whatever happens in the test.
        TestDb.Exec("Update GenGeneralFunction set nCodeName = 1, nScreen = 0")
        Try
            Using mb As New MsgBoxAnswerer()
                Dim f = NewInvoiceForm()
                ' Each typed line is a quantity, then the item's code as text, as the test's
                ' comment describes.
                TestDb.TypeLine(f.grdItem, "2", CStr(soup))
                TestDb.TypeLine(f.grdItem, "3", CStr(roll))
                OnDialog(mb, "frmCashCard", Sub(p) CType(p, frmCashCard).cmdCASH.PerformClick())
                f.cmdSave.Focus()
                f.cmdSave.PerformClick()
                Pump()
                Assert.Equal("", mb.Texts())
            End Using
        Finally
            TestDb.Exec("Update GenGeneralFunction set nCodeName = 0, nScreen = 1")
        End Try
        ' The newest bill's lines, ordered by item code.
        Dim lines = TestDb.Rows("Select nItCode, nQty, nRate from Gen_AGInvItem where nInvCode = (Select max(nInvCode) from Gen_AGInvMast) order by nItCode")
        ' Each row's three columns are flattened into one list: Soup's code, 2, 40, then Roll's
        ' code, 3, 25. Six values means exactly two lines, with no blank third.
        Assert.Equal({CDbl(soup), 2, 40, CDbl(roll), 3, 25}, lines.Rows.Cast(Of DataRow).SelectMany(Function(r) r.ItemArray.Select(Function(x) CDbl(x))).ToArray())
    End Sub

    ' A few bills from the main window, each payment dialog showing a message (a credit note without
    ' its detail) before cash is taken: the program lets go of the dialogs, and their finalizing
    ' (forced here) leaves the program running.
    <Fact>
    Public Sub NewInvoice_PaymentDialogsLetGoDoNotEndTheProgram()
        ' One item in its own group. Its code is kept to count the bills' lines at the end.
        Dim vada = NewItem("J11G Vada", 10, NewGroup("J11G Snacks"), 50)
        Dim m = TestDb.ShowMain()
        ' One invoice form is used for all three bills. Each save clears it for the next.
        Dim f = TestDb.Open(Of frmInvoiceNewEntry)(m, m.cmdNewInvoice)
        For bill = 1 To 3
            Using mb As New MsgBoxAnswerer()
                PickItem(mb, "J11G Vada", "1")
                Click(f.PnlItemGroup, "J11G Snacks")
                ' cmdCredit without a credit note shows the message checked below. Cash then pays
                ' the bill.
                OnDialog(mb, "frmCashCard", Sub(p)
                                               CType(p, frmCashCard).cmdCredit.PerformClick()
                                               CType(p, frmCashCard).cmdCASH.PerformClick()
                                           End Sub)
                ' Save is pressed as a click does it: the button takes the focus first.
                f.cmdSave.Focus()
                f.cmdSave.PerformClick()
                Pump()
                ' A fresh answerer each round, so Texts holds only this bill's one message.
                Assert.Equal("ZenraLin: Please enter credit note detail", mb.Texts())
            End Using
        Next
        ' Three rounds of collecting, waiting for finalizers and pumping. The dialogs the program
        ' no longer holds are finalized while the program keeps running.
        For i = 1 To 3
            GC.Collect()
            GC.WaitForPendingFinalizers()
            Pump()
        Next
        ' One Vada line per bill, so three.
        Assert.Equal(3, CInt(TestDb.Scalar("Select count(*) from Gen_AGInvItem where nItCode = @p0", vada)))
        m.Dispose()
    End Sub

    <Fact>
    Public Sub NewInvoice_RefusesStoppedItemAndItemShortOfStock()
        Dim grp = NewGroup("J11R Drinks")
        ' stopSell 1 sets nStop on the item.
        NewItem("J11R Lassi", 30, grp, 20, stopSell:=1)
        ' Stock 1, while the test asks for 3.
        NewItem("J11R Juice", 25, grp, 1)
        Using mb As New MsgBoxAnswerer()
            Dim f = NewInvoiceForm()
            PickItem(mb, "J11R Lassi", "1")
            Click(f.PnlItemGroup, "J11R Drinks")
            Pump()
            ' Shown.Last is the most recent message. A refusal keeps Save disabled.
            Assert.EndsWith("Item has stop Sell", mb.Shown.Last())
            Assert.False(f.cmdSave.Enabled)
            PickItem(mb, "J11R Juice", "3")
            Click(f.PnlItemGroup, "J11R Drinks")
            Pump()
            Assert.EndsWith("Stock is not Present", mb.Shown.Last())
            Assert.False(f.cmdSave.Enabled)
        End Using
    End Sub

    ' J11 reopened with the lines the user left unbilled: a line short of stock and a stopped item are
    ' refused, and an item in stock after them does not turn Save back on.
    <Fact>
    Public Sub NewInvoice_UnbilledLinesShortOfStockOrStoppedKeepSaveOff()
        Dim grp = NewGroup("J11U Drinks")
        Dim juice = NewItem("J11U Juice", 25, grp, 1)
        Dim lassi = NewItem("J11U Lassi", 30, grp, 20, stopSell:=1)
        Dim tea = NewItem("J11U Tea", 15, grp, 50)
        ' Each array is item code, quantity: Juice 3 against stock 1, Lassi stopped, Tea 1 in
        ' stock. Dispose deletes these rows after the test.
        For Each line In {New Long() {juice, 3}, New Long() {lassi, 1}, New Long() {tea, 1}}
            TestDb.Exec("Insert into Gen_AG_CurrentSaleEntry (nItCode, nQty, nUserID) values (@p0, @p1, @p2)", line(0), line(1), GlbUserCode)
        Next
        Using mb As New MsgBoxAnswerer()
            Dim f = NewInvoiceForm()
            ' Opening the form loads the unbilled lines and shows these two messages in this
            ' order, with the exact texts given. Tea, checked last, adds none.
            Assert.Equal({"ZenraLin: J11U JuiceStock is not Present", "ZenraLin: J11U Lassi Item has stop Sell please remove it"},
                         mb.Shown.Where(Function(t) t.StartsWith("ZenraLin: ")))
            ' Tea, in stock and loaded after the two refused lines, leaves Save disabled.
            Assert.False(f.cmdSave.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub NewInvoice_RefusedWhenTheStoreDayIsClosed()
        ' A store of its own whose day is already closed today.
        GlbSalesStore = 9
        ' A Gen_DayClose_Main row for store 9 dated today marks that store's day as closed.
        TestDb.Exec("Insert into Gen_DayClose_Main (nUserID, dDate, dEnterDate, nSellStore, nCompCode) values (1, @p0, @p0, 9, 1)", Today)
        ' Counting bills before and after shows Save added none.
        Dim before = CLng(TestDb.Scalar("Select count(*) from Gen_AGInvMast"))
        Using mb As New MsgBoxAnswerer()
            Dim f = NewInvoiceForm()
            f.cmdSave.PerformClick()
            Pump()
            Assert.EndsWith("Store is Closed", mb.Texts())
        End Using
        Assert.Equal(before, CLng(TestDb.Scalar("Select count(*) from Gen_AGInvMast")))
    End Sub

    ' ---- J12 discount with password --------------------------------------------------------

    Private Shared Sub ChooseDiscount(ByVal f As frmInvoiceNewEntry, ByVal name As String)
        ' Ctrl+D is sent through the form's KeyUp handlers.
        PressKey(f, Keys.D Or Keys.Control)
        ' The discounts are read from the form's own dataset table, so the index matches that
        ' table's row order.
        Dim t = f.DssoDetail1.Tables("GenAGDisc")
        ' Select finds the row by name. (0) throws if the discount is not there, and the combo is
        ' set to that row's position.
        f.cmbDisc.SelectedIndex = t.Rows.IndexOf(t.Select("cDiscName = '" & name & "'")(0))
        Pump()
    End Sub

    <Fact>
    Public Sub Discount_AboveTenPercentAppliedWithThePassword()
        ' 15 % is over the ten the test name speaks of. The 10 % discount test further down picks
        ' its discount with no password dialog registered.
        TestDb.Exec("Insert into GenAGDisc (cDiscName, nDiscPer, nDiscType, nDiscAmt) values ('J12 Fifteen', 15, 0, 0)")
        ' nPassFor 1 is the password the discount dialog is checked against in this test.
        TestDb.Exec("Insert into GenAGPassword (nPassFor, cPassword) values (1, 'j12secret')")
        Dim grp = NewGroup("J12 Meals")
        NewItem("J12 Thali", 100, grp, 50)
        Dim m = TestDb.ShowMain()
        Using mb As New MsgBoxAnswerer()
            Dim f = TestDb.Open(Of frmInvoiceNewEntry)(m, m.cmdNewInvoice)
            PickItem(mb, "J12 Thali", "2")
            Click(f.PnlItemGroup, "J12 Meals")
            ' Registered before ChooseDiscount, whose choice opens frmPassword.
            OnDialog(mb, "frmPassword", Sub(p)
                                           Dim pw = CType(p, frmPassword)
                                           pw.txtPassword.Text = "j12secret"
                                           pw.cmdOK.PerformClick()
                                       End Sub)
            ChooseDiscount(f, "J12 Fifteen")
            ' The percentage appears once the password is accepted.
            Assert.Equal("15", f.txtDiscPer.Text)
            OnDialog(mb, "frmCashCard", Sub(p) CType(p, frmCashCard).cmdCASH.PerformClick())
            f.cmdSave.PerformClick()
            Pump()
            Assert.Equal("", mb.Texts())
        End Using
        m.Dispose()
        Dim bill = TestDb.Rows("Select nDisc, nCash from Gen_AGInvMast where nInvCode = (Select max(nInvCode) from Gen_AGInvMast)").Rows(0)
        ' nDisc holds the percentage, 15, not an amount.
        Assert.Equal(15.0, CDbl(bill("nDisc")))
        ' 2 × 100 = 200, less 15 % = 170, paid in cash.
        Assert.Equal(170.0, CDbl(bill("nCash")))
    End Sub

    <Fact>
    Public Sub Discount_WrongPasswordGivesNoDiscount()
        TestDb.Exec("Insert into GenAGDisc (cDiscName, nDiscPer, nDiscType, nDiscAmt) values ('J12W Twenty', 20, 0, 0)")
        TestDb.Exec("Insert into GenAGPassword (nPassFor, cPassword) values (1, 'j12wsecret')")
        Dim grp = NewGroup("J12W Meals")
        NewItem("J12W Biryani", 120, grp, 50)
        Dim m = TestDb.ShowMain()
        Using mb As New MsgBoxAnswerer()
            Dim f = TestDb.Open(Of frmInvoiceNewEntry)(m, m.cmdNewInvoice)
            PickItem(mb, "J12W Biryani", "1")
            Click(f.PnlItemGroup, "J12W Meals")
            ' A wrong password is refused; the cashier then gives up.
            OnDialog(mb, "frmPassword", Sub(p)
                                           Dim pw = CType(p, frmPassword)
                                           pw.txtPassword.Text = "guess"
                                           ' Later lets the dialog finish its current event before
                                           ' OK is pressed. The wrong password's message box then
                                           ' opens from a fresh event, and Close is posted after
                                           ' it.
                                           Later(pw, Sub()
                                                         pw.cmdOK.PerformClick()
                                                         Later(pw, Sub() pw.Close())
                                                     End Sub)
                                       End Sub)
            ChooseDiscount(f, "J12W Twenty")
            ' The refused password shows "Password Not Match". Closing the dialog then ends with
            ' "No Right of Discount".
            Assert.Contains("Password Not Match", mb.Texts())
            Assert.EndsWith("No Right of Discount", mb.Texts())
            ' No discount was applied: 0 % and the full 120 net.
            Assert.Equal("0", f.txtDiscPer.Text)
            Assert.Equal("120", f.txtNetAmount.Text)
        End Using
        m.Dispose()
    End Sub

    ' ---- J13 payment ---------------------------------------------------------------------

    <Fact>
    Public Sub Payment_OnCreditNeedsACreditNoteAndRecordsTheAdvance()
        Dim grp = NewGroup("J13 Cakes")
        NewItem("J13 Cake", 400, grp, 10)
        Dim inv As Long
        Dim m = TestDb.ShowMain()
        Using mb As New MsgBoxAnswerer()
            ' The payment steps are posted so they run after frmCashCard finishes opening.
            inv = SaveBill(mb, m, "J13 Cakes", Sub(p)
                                                   ' On credit without a note is refused; with one, 100 paid now in cash.
                                                   Later(p, Sub()
                                                                ' The first cmdCredit has no note, so it shows the
                                                                ' one message checked below.
                                                                p.cmdCredit.PerformClick()
                                                                p.txtCreditNote.Text = "Mr Rao, pays Friday"
                                                                p.txtPaidAmount.Text = "100"
                                                                ' Index 0 picks the first way of paying the advance.
                                                                p.cmbCreditPaidBy.SelectedIndex = 0
                                                                p.cmdCredit.PerformClick()
                                                            End Sub)
                                               End Sub, "J13 Cake", "1")
            ' Single: exactly one message over the whole bill.
            Assert.EndsWith(": Please enter credit note detail", mb.Shown.Single())
        End Using
        m.Dispose()
        Dim bill = TestDb.Rows("Select nInvType, nPayOn, cCreditNote, nOther, nCash from Gen_AGInvMast where nInvCode = @p0", inv).Rows(0)
        ' Credit bill: nInvType 3, nPayOn 2, the note kept, nOther 400 the full bill, nCash 100
        ' the advance.
        Assert.Equal(3, CInt(bill("nInvType")))
        Assert.Equal(2, CInt(bill("nPayOn")))
        Assert.Equal("Mr Rao, pays Friday", bill("cCreditNote"))
        Assert.Equal(400.0, CDbl(bill("nOther")))
        Assert.Equal(100.0, CDbl(bill("nCash")))
    End Sub

    <Fact>
    Public Sub Payment_CouponNeedsItsNumber()
        Dim grp = NewGroup("J13C Combos")
        NewItem("J13C Combo Meal", 220, grp, 10)
        Dim inv As Long
        Dim m = TestDb.ShowMain()
        Using mb As New MsgBoxAnswerer()
            ' Ctrl+U turns the payment into a coupon. Button2 is pressed once with no number, then
            ' again after the number is typed.
            inv = SaveBill(mb, m, "J13C Combos", Sub(p) Later(p, Sub()
                                                                     PressKey(p, Keys.U Or Keys.Control)
                                                                     p.Button2.PerformClick()
                                                                     p.txtCreditNote.Text = "CPN-7781"
                                                                     p.Button2.PerformClick()
                                                                 End Sub), "J13C Combo Meal", "1")
            ' The coupon message is the last one shown, and it was shown twice over the two
            ' presses.
            Assert.EndsWith("REquired Coupone No.", mb.Texts())
            Assert.Equal(2, mb.Shown.Where(Function(x) x.EndsWith("REquired Coupone No.")).Count())
        End Using
        m.Dispose()
        Dim bill = TestDb.Rows("Select nInvType, nOther, cPartyName from Gen_AGInvMast where nInvCode = @p0", inv).Rows(0)
        ' A coupon bill is nInvType 5. The full 220 goes in nOther and the coupon number in
        ' cPartyName.
        Assert.Equal(5, CInt(bill("nInvType")))
        Assert.Equal(220.0, CDbl(bill("nOther")))
        Assert.Equal("CPN-7781", bill("cPartyName"))
    End Sub

    <Fact>
    Public Sub Payment_CashCountedThroughDenominationsIsSaved()
        Dim grp = NewGroup("J13D Sweets")
        NewItem("J13D Barfi", 350, grp, 10)
        ' nDeno = 1 makes the payment screen count cash by denomination. The Finally sets it back
        ' to 0.
        TestDb.Exec("Update GenGeneralFunction set nDeno = 1")
        Dim inv As Long
        Dim m = TestDb.ShowMain()
        Try
            Using mb As New MsgBoxAnswerer()
                ' Ctrl+C on the payment screen counts the cash in frmDenomation: 500 taken in and
                ' first no change (refused), then 100 + 50 given back.
                OnDialog(mb, "frmDenomation", Sub(d)
                                                 Dim deno = CType(d, frmDenomation)
                                                 ' Row 1 of the in grid gets one note. The counted
                                                 ' rows below show it as 500.
                                                 EditCell(deno.GrdIN, 0, 1, "1")
                                                 Later(deno, Sub()
                                                                 ' OK before any change is entered is refused with
                                                                 ' "Balance Mis Match", since 500 taken does not
                                                                 ' match the 350 bill.
                                                                 deno.cmdOK.PerformClick()
                                                                 EditCell(deno.grdOut, 0, 3, "1")
                                                                 ' Rows 3 and 4 of the out grid get one each, 100 and
                                                                 ' 50 by the counted rows below. 500 − 350 = 150 =
                                                                 ' 100 + 50, so the second OK is accepted.
                                                                 EditCell(deno.grdOut, 0, 4, "1")
                                                                 deno.cmdOK.PerformClick()
                                                             End Sub)
                                             End Sub)
                ' Ctrl+C is posted to frmCashCard after it opens, and it opens frmDenomation.
                inv = SaveBill(mb, m, "J13D Sweets", Sub(p) Later(p, Sub() PressKey(p, Keys.C Or Keys.Control)), "J13D Barfi", "1")
                Assert.EndsWith("Balance Mis Match", mb.Texts())
            End Using
        Finally
            TestDb.Exec("Update GenGeneralFunction set nDeno = 0")
        End Try
        m.Dispose()
        Dim counted = TestDb.Rows("Select d.nAmt, i.nInOut, i.nNo from Gen_AGInvDenomation i join GenDenomation d on d.nDenomation = i.nDenomation where i.nInvCode = @p0 order by i.nInOut, d.nAmt", inv)
        ' Ordered by in/out, then amount: the 500 taken in (0), then 50 and 100 given back (1),
        ' each counted once.
        Assert.Equal({"500/0/1", "50/1/1", "100/1/1"}, counted.Rows.Cast(Of DataRow).Select(Function(r) CDbl(r(0)) & "/" & CInt(r(1)) & "/" & CInt(r(2))).ToArray())
        Assert.Equal(1, CInt(TestDb.Scalar("Select nInvType from Gen_AGInvMast where nInvCode = @p0", inv)))
        ' nCash is the bill's 350, not the 500 handed over.
        Assert.Equal(350.0, CDbl(TestDb.Scalar("Select nCash from Gen_AGInvMast where nInvCode = @p0", inv)))
    End Sub

    ' ---- J14-J16 table service ---------------------------------------------------------------

    Private Shared Function TableButton(ByVal t As frmShowTable, ByVal table As Integer) As Button
        ' Button names are compared in lower case, so table 11 matches "tbl11" however the name is
        ' cased.
        Return Find(Of Button)(t, Function(b) b.Name.ToLower() = "tbl" & table)
    End Function

    ''' <summary>Takes an order on the table: its group's button, the item and quantity in frmSelectItem,
    ''' then OK and KOT.</summary>
    Private Sub OrderAtTable(ByVal mb As MsgBoxAnswerer, ByVal t As frmShowTable, ByVal table As Integer,
                             ByVal group As String, ByVal item As String, ByVal qty As String,
                             Optional ByVal first As Action(Of frmOrderItem) = Nothing)
        ' Clicking the table button opens frmOrderItem. Inside its handler, the picker handler is
        ' registered before the group click that opens frmSelectItem.
        OnDialog(mb, "frmOrderItem", Sub(o)
                                         Dim order = CType(o, frmOrderItem)
                                         PickItem(mb, item, qty)
                                         ' Posted so the order form is fully shown first. first
                                         ' runs before the group is clicked, e.g. to press OK with
                                         ' nothing chosen.
                                         Later(order, Sub()
                                                          If first IsNot Nothing Then first(order)
                                                          Click(order.PnlItemGroup, group)
                                                          ' OK and KOT adds the picked line to the table's
                                                          ' order and prints its KOT.
                                                          order.cmdOKKOT.PerformClick()
                                                      End Sub)
                                     End Sub)
        ' The table number picks the button through TableButton.
        TableButton(t, table).PerformClick()
        Pump()
    End Sub

    <Fact>
    Public Sub TableOrder_SavedWithItsItemsAndKotPrinted()
        Dim grp = NewGroup("J14 Tiffin")
        Dim dosa = NewItem("J14 Dosa", 60, grp, 30)
        Dim since = PrintedFiles()
        Dim m = TestDb.ShowMain()
        Using mb As New MsgBoxAnswerer()
            Dim t = TestDb.Open(Of frmShowTable)(m, m.cmdTableWise)
            Assert.True(TableButton(t, 11).Visible)
            ' "OK (Add to Order)" with no item chosen is refused first.
            OrderAtTable(mb, t, 11, "J14 Tiffin", "J14 Dosa", "2", Sub(o) o.cmdOK.PerformClick())
            Assert.EndsWith("Item Not Selected", mb.Texts())
        End Using
        m.Dispose()
        ' Single: exactly one order row for table 11.
        Dim order = TestDb.Rows("Select nOrderCode, nOpen, nCaptainID, nSellStore from Gen_AGOrderMast where nTableCode = 11").Rows.Cast(Of DataRow).Single()
        ' nOpen 0 while the order is open. Generating its invoice sets it to 1, as the invoice
        ' test checks.
        Assert.Equal(0, CInt(order("nOpen")))
        Assert.Equal(1L, CLng(order("nCaptainID")))
        Assert.Equal(1L, CLng(order("nSellStore")))
        Dim line = TestDb.Rows("Select nItCode, nQty, nRate, nPrint from Gen_AGOrderItem where nOrderCode = @p0", order("nOrderCode")).Rows.Cast(Of DataRow).Single()
        Assert.Equal(dosa, CLng(line("nItCode")))
        Assert.Equal(2.0, CDbl(line("nQty")))
        Assert.Equal(60.0, CDbl(line("nRate")))
        ' nPrint 1 marks a line already sent on a KOT.
        Assert.Equal(1, CInt(line("nPrint")))
        Dim kot = Printed(since).Single(Function(x) x.StartsWith("Report: RptPrintKOT_Grp.rpt"))
        Assert.Contains("J14 Dosa", kot)
        Assert.Contains("Table 11", kot)
    End Sub

    <Fact>
    Public Sub TableOrder_SecondOrderForTheTableJoinsItsOpenOrder()
        Dim grp = NewGroup("J14B Chaat")
        Dim pani = NewItem("J14B Pani Puri", 40, grp, 30)
        Dim bhel = NewItem("J14B Bhel", 50, grp, 30)
        Dim m = TestDb.ShowMain()
        Using mb As New MsgBoxAnswerer()
            Dim t = TestDb.Open(Of frmShowTable)(m, m.cmdTableWise)
            OrderAtTable(mb, t, 12, "J14B Chaat", "J14B Pani Puri", "1")
            ' The second order goes to the same table while its first order is open.
            OrderAtTable(mb, t, 12, "J14B Chaat", "J14B Bhel", "2")
            Assert.Equal("", mb.Texts())
        End Using
        m.Dispose()
        ' Single: both orders share one order row.
        Dim order = TestDb.Rows("Select nOrderCode from Gen_AGOrderMast where nTableCode = 12").Rows.Cast(Of DataRow).Single()
        Dim items = TestDb.Rows("Select nItCode from Gen_AGOrderItem where nOrderCode = @p0 order by nItCode", order("nOrderCode"))
        ' Sorted by code: Pani Puri was created first, so its code is expected first.
        Assert.Equal({pani, bhel}, items.Rows.Cast(Of DataRow).Select(Function(r) CLng(r(0))).ToArray())
    End Sub

    <Fact>
    Public Sub PreviousOrder_ShowsTheTablesOpenOrder()
        Dim grp = NewGroup("J15 Rolls")
        NewItem("J15 Kathi Roll", 90, grp, 30)
        Dim m = TestDb.ShowMain()
        Using mb As New MsgBoxAnswerer()
            Dim t = TestDb.Open(Of frmShowTable)(m, m.cmdTableWise)
            OrderAtTable(mb, t, 13, "J15 Rolls", "J15 Kathi Roll", "3")
            Dim shown As DataTable = Nothing
            OnDialog(mb, "frmPreviousOrder", Sub(p)
                                                 ' Copy keeps the rows after the form is closed and
                                                 ' disposed.
                                                 shown = CType(p, frmPreviousOrder).DssoDetail1.Tables("Gen_AGInvItem").Copy()
                                                 CType(p, frmPreviousOrder).cmdExit.PerformClick()
                                             End Sub)
            ' Previous is pressed, then the order form is closed without ordering.
            OnDialog(mb, "frmOrderItem", Sub(o) Later(o, Sub()
                                                             CType(o, frmOrderItem).cmdPrevious.PerformClick()
                                                             o.Close()
                                                         End Sub))
            TableButton(t, 13).PerformClick()
            Pump()
            ' The three rolls ordered at table 13 earlier in this test.
            Assert.Equal("J15 Kathi Roll", shown.Rows.Cast(Of DataRow).Single()("cItName"))
            Assert.Equal(3.0, CDbl(shown.Rows(0)("nQty")))
            ' A table with no open order has nothing to show.
            OnDialog(mb, "frmOrderItem", Sub(o) Later(o, Sub()
                                                             CType(o, frmOrderItem).cmdPrevious.PerformClick()
                                                             o.Close()
                                                         End Sub))
            ' Table 15 has no order in this test.
            TableButton(t, 15).PerformClick()
            Pump()
            Assert.EndsWith("No Open Order for this Table", mb.Texts())
        End Using
        m.Dispose()
    End Sub

    <Fact>
    Public Sub GenerateInvoice_TurnsTheTablesOrderIntoABillAndClosesIt()
        Dim grp = NewGroup("J16 Pizza")
        Dim pizza = NewItem("J16 Margherita", 250, grp, 30)
        Dim m = TestDb.ShowMain()
        Using mb As New MsgBoxAnswerer()
            Dim t = TestDb.Open(Of frmShowTable)(m, m.cmdTableWise)
            OrderAtTable(mb, t, 14, "J16 Pizza", "J16 Margherita", "2")
            ' The handlers are registered in reverse of the order the forms open: order form, then
            ' invoice, then payment by card.
            OnDialog(mb, "frmCashCard", Sub(p) CType(p, frmCashCard).cmdCard.PerformClick())
            OnDialog(mb, "frmInvoiceNewEntry", Sub(i) Later(i, Sub() CType(i, frmInvoiceNewEntry).cmdSave.PerformClick()))
            ' cmdInvoice turns the table's order into a new invoice form.
            OnDialog(mb, "frmOrderItem", Sub(o) Later(o, Sub() CType(o, frmOrderItem).cmdInvoice.PerformClick()))
            TableButton(t, 14).PerformClick()
            Pump()
            Assert.Equal("", mb.Texts())
        End Using
        m.Dispose()
        ' nOpen 1: the table's order is closed once its bill is saved.
        Assert.Equal(1, CInt(TestDb.Scalar("Select nOpen from Gen_AGOrderMast where nTableCode = 14")))
        Dim bill = TestDb.Rows("Select nInvCode, nTableCode, nInvType, nCredit from Gen_AGInvMast where nInvCode = (Select max(nInvCode) from Gen_AGInvMast)").Rows(0)
        Assert.Equal(14L, CLng(bill("nTableCode")))
        ' A table bill is nInvType 2. Paid by card, its amount goes in nCredit: 2 × 250 = 500.
        Assert.Equal(2, CInt(bill("nInvType")))
        Assert.Equal(500.0, CDbl(bill("nCredit")))
        Dim line = TestDb.Rows("Select nItCode, nQty, nRate from Gen_AGInvItem where nInvCode = @p0", bill("nInvCode")).Rows.Cast(Of DataRow).Single()
        Assert.Equal(pizza, CLng(line("nItCode")))
        Assert.Equal(2.0, CDbl(line("nQty")))
    End Sub

    ' ---- J19 happy hour --------------------------------------------------------------------

    <Fact>
    Public Sub HappyHour_OfferSavedIsListedAndLeavesTheListWhenClosed()
        Dim m = TestDb.ShowMain()
        Using mb As New MsgBoxAnswerer()
            Dim h = TestDb.Open(Of frmHappyHour)(m, m.cmdHappy)
            ' cmdNew clears the form for a new offer before its fields are filled.
            h.cmdNew.PerformClick()
            h.txtTital.Text = "J19 Evening Half Price"
            h.dtpFromDate.Value = New Date(2026, 12, 1)
            h.dtpToDate.Value = New Date(2026, 12, 31)
            h.dtpFromTime.Value = New Date(2026, 12, 1, 17, 0, 0)
            h.dtpToTime.Value = New Date(2026, 12, 1, 19, 30, 0)
            h.txtDisc.Text = "50"
            h.cmdSave.PerformClick()
            Pump()
            ' "Updated" is the only message on saving.
            Assert.Equal("ZenraLin: Updated", mb.Texts())
            Dim offer = TestDb.Rows("Select nHappyCode, nFromDate, nToDate, nFromdateTime, nToDateTime, nDiscount, isnull(nActive,0) as nActive from Gen_Happy where cTital = 'J19 Evening Half Price'").Rows.Cast(Of DataRow).Single()
            ' Only the date part of nToDate and the time part of nToDateTime are compared.
            Assert.Equal(New Date(2026, 12, 31), CDate(offer("nToDate")).Date)
            Assert.Equal(New TimeSpan(19, 30, 0), CDate(offer("nToDateTime")).TimeOfDay)
            Assert.Equal(50.0, CDbl(offer("nDiscount")))
            ' A new offer is saved with nActive 0. Closing it sets 1.
            Assert.Equal(0, CInt(offer("nActive")))
            Dim listed = h.DssoDetail1.Tables("Gen_Happy")
            ' The offer's place in the form's table is also its place in the combo, which the next
            ' assertion checks.
            Dim pos = listed.Rows.IndexOf(listed.Select("cTital = 'J19 Evening Half Price'").Single())
            Assert.Equal("J19 Evening Half Price", h.cmbTital.GetItemText(h.cmbTital.Items(pos)))
            ' Closed, it leaves the list.
            h.cmbTital.SelectedIndex = pos
            h.chkClose.Checked = True
            h.cmdSave.PerformClick()
            Pump()
            Assert.Equal(1, CInt(TestDb.Scalar("Select nActive from Gen_Happy where nHappyCode = @p0", offer("nHappyCode"))))
            ' After the save the form's list no longer has the closed offer.
            Assert.Empty(h.DssoDetail1.Tables("Gen_Happy").Select("cTital = 'J19 Evening Half Price'"))
        End Using
        m.Dispose()
    End Sub

    ' ---- J34 return deposit ----------------------------------------------------------------

    <Fact>
    Public Sub ReturnDeposit_TickedLinesAreMarkedReturnedAndLeaveTheList()
        Dim grp = NewGroup("J34 Bottles")
        ' Deposit 15 per bottle. Two bottles make 30 returnable.
        NewItem("J34 Milk Bottle", 60, grp, 20, deposit:=15)
        Dim inv As Long
        Dim m = TestDb.ShowMain()
        Using mb As New MsgBoxAnswerer()
            inv = SaveBill(mb, m, "J34 Bottles", Sub(p) p.cmdCASH.PerformClick(), "J34 Milk Bottle", "2")
            ' The bill's one line. The return list shows line codes as item text.
            Dim lineCode = CLng(TestDb.Scalar("Select nInvItemCode from Gen_AGInvItem where nInvCode = @p0", inv))
            Dim r = TestDb.Open(Of frmReturnDeposit)(m, m.cmdReturnDeposit)
            Dim listed = r.lstReturn.Items.Cast(Of ListViewItem).Single(Function(i) i.Text = lineCode.ToString)
            ' Sub-item 5 is the line's returnable deposit, 2 × 15 = 30.
            Assert.Equal("30", listed.SubItems(5).Text)
            listed.Checked = True
            ' Ticking the line adds its 30 to the returnable total.
            Assert.Equal("30", r.txtReturnable.Text)
            r.cmdUpdate.PerformClick()
            Pump()
            Assert.Equal("ZenraLin: Updated", mb.Shown.Last())
            ' Once updated, the line leaves the list and nReturnDeposit is set to 1.
            Assert.DoesNotContain(lineCode.ToString, r.lstReturn.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
            Assert.Equal(1, CInt(TestDb.Scalar("Select nReturnDeposit from Gen_AGInvItem where nInvItemCode = @p0", lineCode)))
        End Using
        m.Dispose()
    End Sub

    ' ---- sales report (frmSaleReport) ------------------------------------------------------

    <Fact>
    Public Sub SalesReport_ShowsASaleForItsDatesOnly()
        Dim grp = NewGroup("J37 Bakery")
        Dim bun = NewItem("J37 Bun", 12, grp, 40)
        Dim m = TestDb.ShowMain()
        Using mb As New MsgBoxAnswerer()
            SaveBill(mb, m, "J37 Bakery", Sub(p) p.cmdCASH.PerformClick(), "J37 Bun", "5")
            ' Button2 on the main window opens the sales report.
            Dim rpt = TestDb.Open(Of frmSaleReport)(m, m.Button2)
            rpt.dtpFromDate.Value = Today
            rpt.dtpToDate.Value = Today
            rpt.cmdGenerate.PerformClick()
            Pump()
            ' Only the bun's rows are summed. Other tests' sales of the same day share the report.
            Dim rows = CType(rpt.grdSale.DataSource, DataTable).Rows.Cast(Of DataRow).Where(Function(x) CLng(x("nItCode")) = bun).ToList()
            Assert.Equal(5.0, rows.Sum(Function(x) CDbl(x("nQty"))))
            ' Single: one bun row at its rate of 12.
            Assert.Equal(12.0, CDbl(rows.Single()("nRate")))
            ' Not in the days before it.
            rpt.dtpFromDate.Value = Today.AddDays(-7)
            rpt.dtpToDate.Value = Today.AddDays(-1)
            rpt.cmdGenerate.PerformClick()
            Pump()
            ' A DataTable.Select filter built from the bun's numeric code.
            Assert.Empty(CType(rpt.grdSale.DataSource, DataTable).Select("nItCode = " & bun))
            Assert.Equal("", mb.Texts())
        End Using
        m.Dispose()
    End Sub

    <Fact>
    Public Sub SalesReport_ShowsTheRateAfterTheBillsDiscount()
        ' 10 %, with no password dialog registered; Texts below must stay empty.
        TestDb.Exec("Insert into GenAGDisc (cDiscName, nDiscPer, nDiscType, nDiscAmt) values ('J37 Ten', 10, 0, 0)")
        Dim grp = NewGroup("J37 Cakes")
        Dim cake = NewItem("J37 Cake", 50, grp, 40)
        Dim m = TestDb.ShowMain()
        Using mb As New MsgBoxAnswerer()
            Dim f = TestDb.Open(Of frmInvoiceNewEntry)(m, m.cmdNewInvoice)
            PickItem(mb, "J37 Cake", "2")
            Click(f.PnlItemGroup, "J37 Cakes")
            ChooseDiscount(f, "J37 Ten")
            OnDialog(mb, "frmCashCard", Sub(p) CType(p, frmCashCard).cmdCASH.PerformClick())
            f.cmdSave.PerformClick()
            Pump()
            Dim rpt = TestDb.Open(Of frmSaleReport)(m, m.Button2)
            rpt.dtpFromDate.Value = Today
            rpt.dtpToDate.Value = Today
            rpt.cmdGenerate.PerformClick()
            Pump()
            ' 50 less the bill's 10 %.
            Assert.Equal(45.0, CDbl(CType(rpt.grdSale.DataSource, DataTable).Select("nItCode = " & cake).Single()("nAFDRate")))
            Assert.Equal("", mb.Texts())
        End Using
        m.Dispose()
    End Sub
End Class
