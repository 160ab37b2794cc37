''' <summary>
''' Invoice List (frmInvoiceList) with the bill screen it opens (frmInvoice), and the User Log
''' (frmUserLog), behind the licence check: globals as after start and login, items as the item
''' master would have written them, bills as New Invoice and its payment dialog write them.
''' </summary>
Public Class InvoiceListTests
    Private Shared Sub Begin()
        TestDb.Begin()
        GlbSlogan = ""
    End Sub

    ''' <summary>A bill as New Invoice (frmInvoiceNewEntry) saves it on the given date and its payment
    ''' dialog (frmCashCard) records it paid in cash: its lines (item, price, quantity) and its row;
    ''' returns its invoice code.</summary>
    Private Shared Function NewBill(day As Date, ParamArray lines() As Object) As Integer
        Dim total = Enumerable.Range(0, lines.Length \ 3).Sum(Function(i) CDbl(lines(3 * i + 1)) * CDbl(lines(3 * i + 2)))
        Dim srNo = TestDb.Scalar("Select isnull(max(nYSrNo),0) + 1 from Gen_AGInvMast")
        TestDb.Exec("INSERT INTO Gen_AGInvMast (dDate, nDisc, nCompCode, nInvType, nDiscType, nCash, nCredit, nOther, nYSrNo, cCompuName, nCounterNo, nPayOn, cCreditNote, nDelivery, nDeliDate, cPartyName, cMobileNo, cEmail, nUserID, nSellStore) " &
                    "VALUES (@p0, 0, 1, 1, 0, @p1, 0, 0, @p2, @p3, 1, 0, '', 0, @p4, '', '', '', 1, 1)", day.AddHours(12), total, srNo, Environment.MachineName, day)
        Dim inv = CInt(TestDb.Scalar("Select max(nInvCode) from Gen_AGInvMast"))
        For i = 0 To lines.Length - 1 Step 3
            TestDb.Exec("INSERT INTO Gen_AGInvItem (nInvCode, nOrderCode, nItCode, nQty, nPrint, nRate, cComment) VALUES (@p0, 0, @p1, @p2, 0, @p3, '')", inv, lines(i), lines(i + 2), lines(i + 1))
        Next
        Return inv
    End Function

    ''' <summary>The main window's Invoice List, showing the invoices of the given dates.</summary>
    Private Shared Function OpenList(from As Date, till As Date) As frmInvoiceList
        Dim m = TestDb.ShowMain()
        Dim l = TestDb.Open(Of frmInvoiceList)(m, m.cmdInvoice)
        l.dtpFrom.Value = from : l.dtpTo.Value = till
        l.cmdShow.PerformClick()
        Return l
    End Function

    Private Shared Function Listed(l As frmInvoiceList) As List(Of Integer)
        Return l.grdInvoice.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CInt(r.Cells("nInvCode").Value)).ToList()
    End Function

    ''' <summary>Chooses the invoice in the list and presses Open; returns the bill screen shown.</summary>
    Private Shared Function OpenBill(l As frmInvoiceList, invCode As Integer) As frmInvoice
        Dim row = l.grdInvoice.Rows.Cast(Of DataGridViewRow).First(Function(r) Not r.IsNewRow AndAlso CInt(r.Cells("nInvCode").Value) = invCode)
        l.grdInvoice.CurrentCell = row.Cells("nInvCode")
        l.cmdOpen.PerformClick()
        Application.DoEvents()
        Return l.MdiParent.MdiChildren.OfType(Of frmInvoice).Last()
    End Function

    <Fact>
    Public Sub SavedInvoicesAreListedForTheirDatesAndNotOutside()
        Begin()
        Dim tea = TestDb.NewItem("list-tea", 20), cake = TestDb.NewItem("list-cake", 45)
        Dim first = NewBill(New Date(2026, 6, 10), tea, 20.0, 3.0)
        Dim second = NewBill(New Date(2026, 6, 12), cake, 45.0, 2.0, tea, 20.0, 1.0)
        Using mb As New MsgBoxAnswerer()
            Dim l = OpenList(New Date(2026, 6, 10), New Date(2026, 6, 12))
            Assert.Contains(first, Listed(l))
            Assert.Contains(second, Listed(l))
            Dim total = l.grdInvoice.Rows.Cast(Of DataGridViewRow).First(Function(r) Not r.IsNewRow AndAlso CInt(r.Cells("nInvCode").Value) = second).Cells("SalTotal").Value
            Assert.Equal(110.0, CDbl(total))
            l.dtpFrom.Value = New Date(2026, 6, 11)
            l.cmdShow.PerformClick()
            Assert.DoesNotContain(first, Listed(l))
            Assert.Contains(second, Listed(l))
            l.dtpFrom.Value = New Date(2026, 6, 13)
            l.dtpTo.Value = New Date(2026, 6, 30)
            l.cmdShow.PerformClick()
            Assert.DoesNotContain(second, Listed(l))
            Assert.Equal("", mb.Texts())
            l.MdiParent.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub OpeningAnInvoiceShowsThatBill()
        Begin()
        Dim soup = TestDb.NewItem("open-soup", 60), bread = TestDb.NewItem("open-bread", 15)
        Dim inv = NewBill(New Date(2026, 7, 3), soup, 60.0, 2.0, bread, 15.0, 4.0)
        TestDb.Exec("INSERT INTO GenAGDisc (cDiscName, nDiscPer, nDiscType, nDiscAmt) VALUES ('open-50 off', 50, 1, 50), ('open-5%', 5, 0, 0)")
        Using mb As New MsgBoxAnswerer()
            Dim l = OpenList(New Date(2026, 7, 3), New Date(2026, 7, 3))
            Dim f = OpenBill(l, inv)
            Assert.Equal(inv, CInt(f.pnOrderNo))
            ' Its lines, the grid's empty new line left out; the item column shows the items' names.
            Dim rows = f.grdItem.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow AndAlso Not IsDBNull(r.Cells("nItCode").Value))
            Dim lines = rows.Select(Function(r) CInt(r.Cells("nItCode").Value) & "x" & CDbl(r.Cells("nQty").Value)).OrderBy(Function(s) s).ToList()
            Assert.Equal({bread & "x4", soup & "x2"}.OrderBy(Function(s) s).ToList(), lines)
            Assert.Equal({"open-bread", "open-soup"}, rows.Select(Function(r) CStr(r.Cells("nItCode").FormattedValue)).OrderBy(Function(s) s))
            Assert.Equal("180", f.txtGrossTotal.Text)
            Assert.Equal(New Date(2026, 7, 3), f.DateTimePicker1.Value.Date)
            Assert.False(f.cmdClear.Visible)
            ' A fixed 50 off (granted), then 5% chosen instead: the 5% is taken, not the 50.
            mb.OnDialog("frmPassword", Sub(p) CType(p, frmPassword).cmdOK.PerformClick())
            Dim disc = f.DssoDetail1.GenAGDisc
            f.cmbDisc.SelectedIndex = disc.Rows.IndexOf(disc.Select("cDiscName = 'open-50 off'")(0))
            Assert.Equal("130", f.txtNetAmount.Text)
            f.cmbDisc.SelectedIndex = disc.Rows.IndexOf(disc.Select("cDiscName = 'open-5%'")(0))
            Assert.Equal("171", f.txtNetAmount.Text)
            Assert.Equal("", mb.Texts())
            ' A line added by its name takes the item's price, and Save stores it with the others.
            TestDb.TypeLine(f.grdItem, "open-soup", Nothing, "1")
            f.cmdSave.Focus()
            f.cmdSave.PerformClick()
            Assert.Equal("ZenraLin: Updated", mb.Texts())
            f.Close()
            Assert.True(f.IsDisposed)
            ' Saved again, its consumption is rebuilt, not added to: one master row a line.
            f = OpenBill(l, inv)
            f.cmdSave.PerformClick()
            Assert.Equal(3, CInt(TestDb.Scalar("Select count(*) from Gen_TortaLioConsumtionMast where nInvCode = @p0", inv)))
            f.Close()
            l.MdiParent.Dispose()
        End Using
        Dim saved = TestDb.Rows("Select nItCode, nQty, nRate from Gen_AGInvItem where nInvCode = @p0", inv).Rows.Cast(Of DataRow)
        Assert.Equal({bread & "x4@15", soup & "x1@60", soup & "x2@60"}.OrderBy(Function(s) s).ToList(), saved.Select(Function(r) CStr(r(0) & "x" & r(1) & "@" & r(2))).OrderBy(Function(s) s).ToList())
    End Sub

    <Fact>
    Public Sub ClearBillSettlesACreditBill()
        Begin()
        Dim juice = TestDb.NewItem("credit-juice", 30)
        Dim inv = NewBill(New Date(2026, 7, 8), juice, 30.0, 5.0)
        Using mb As New MsgBoxAnswerer()
            ' Taken on credit with nothing paid now, as the payment dialog's On Credit records it.
            TestDb.Exec("Update Gen_AGInvMast set nInvType = 3, nCash = 0, nOther = 150, cCreditNote = @p1, nPayOn = 2 where nInvCode = @p0", inv, "pay next week")
            Dim l = OpenList(New Date(2026, 7, 8), New Date(2026, 7, 8))
            Dim f = OpenBill(l, inv)
            Assert.True(f.cmdClear.Visible)
            f.cmdClear.PerformClick()
            Application.DoEvents()
            Assert.Equal("ZenraLin: Thank you for your Payment", mb.Texts())
            Assert.True(f.IsDisposed)
            l.MdiParent.Dispose()
        End Using
        Dim row = TestDb.Rows("Select nPayOn, dPaymentDate from Gen_AGInvMast where nInvCode = @p0", inv).Rows(0)
        Assert.Equal(0, CInt(row("nPayOn")))
        Assert.False(IsDBNull(row("dPaymentDate")))
    End Sub

    <Fact>
    Public Sub UserLogShowsTheLoginAndTheExitWithTheUserName()
        Begin()
        TestDb.Exec("INSERT INTO Gen_TortaLioUser (cUserName, cPassWord, nActive, nStore, nCompCode, nYcode) VALUES ('log-user', 'log-pw', 0, 1, 1, 1)")
        Using mb As New MsgBoxAnswerer()
            Assert.True(TestDb.LogIn(mb, "log-user", "log-pw").pbValid)
            ' Leaving the program disposes the main window, which logs the exit; the next start's
            ' main window opens the User Log.
            TestDb.ShowMain().Dispose()
            Dim m = TestDb.ShowMain()
            Dim f = TestDb.Open(Of frmUserLog)(m, m.cmdUserLog)
            f.cmdShow.PerformClick()
            Dim mine = f.DssoDetail1.Tables("RPT_UserLog").Rows.Cast(Of DataRow).Where(Function(r) CStr(r("cUserName")) = "log-user").Select(Function(r) CStr(r("cType"))).ToList()
            Assert.Equal({"Login", "Exit"}, mine)
            Assert.Equal(f.DssoDetail1.Tables("RPT_UserLog").Rows.Count, f.grdLog.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
            Assert.Equal("", mb.Texts())
            m.Dispose()
        End Using
        TestDb.Begin()
    End Sub
End Class
