Imports System.IO
Imports System.Reflection

''' <summary>
''' The main window's jobs. The start (frmMain_Load) meets the licence check, which refuses and
''' closes the window; every other test begins behind the check: the globals a registered copy
''' holds after start and login (TestDb.Begin), the rows it would have written (users, menus,
''' bills), and the main window shown without its start (TestDb.ShowMain), its buttons pressed as a
''' click raises them.
''' </summary>
Public Class MainJobsTests
    Private Shared Sub Press(button As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(button, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    Private Shared Function NewBill(user As Integer, day As Date, Optional closed As Integer = 0) As Integer
        TestDb.Exec("INSERT INTO Gen_AGInvMast (dDate, nCompCode, nInvType, nUserID, nSellStore, nClose, nPayOn) VALUES (@p0, 1, 1, @p1, 1, @p2, 0)", day, user, closed)
        Return CInt(TestDb.Scalar("Select max(nInvCode) from Gen_AGInvMast"))
    End Function

    Private Shared Function Count(sql As String, ParamArray args() As Object) As Integer
        Return CInt(TestDb.Scalar(sql, args))
    End Function

    ' J1 (and the check of the CompnayName stand-in): the start shows "Required Registration" and
    ' the check stays in force. Application.Exit closes the main window while its Load still runs:
    ' the exit is logged as the window goes, and no login, schema step or menu seeding follows.
    <Fact>
    Public Sub StartShowsRequiredRegistrationAndTheCheckClosesTheWindow()
        TestDb.Begin()
        Dim user = TestDb.NewUser("start-user", "start-pw")
        TestDb.Begin(user)
        Dim keepLoc = GlbLoc
        Dim menus = Count("Select count(*) from GenCALDEZOMenu")
        Dim loginShown = False
        Dim f As New frmMain
        Try
            Using mb As New MsgBoxAnswerer()
                mb.OnDialog("frmLogin", Sub(l)
                                            loginShown = True
                                            l.Close()
                                        End Sub)
                Try
                    f.Show()
                Catch ex As ObjectDisposedException
                    ' The window was closed by the check before it could be shown.
                End Try
                Application.DoEvents()
                Assert.Equal("ZenraLin: Required Registration", mb.Shown(0))
            End Using
            Assert.True(f.IsDisposed)
            Assert.False(loginShown)
            Assert.True(Count("Select count(*) from Gen_TortaLioUserLog where nUserID = @p0 and nType = 1", user) >= 1)
            Assert.Equal(0, Count("Select count(*) from Gen_TortaLioUserLog where nUserID = @p0 and nType = 0", user))
            Assert.Equal(menus, Count("Select count(*) from GenCALDEZOMenu"))
        Finally
            GlbLoc = keepLoc
            TestDb.Begin()
        End Try
    End Sub

    ' J2 (and the check of clsGetServerInfo): SrvName.txt holding NA brings up frmGetServerName as
    ' frmMain's server lookup calls it; a second database left at NA and an attach that fails are
    ' refused and save nothing; the server and a database attached from a file under a new
    ' name (no ODBC DSN on this machine) are saved into SrvName.txt, read back by the second
    ' lookup, and the program connects to them.
    <Fact>
    Public Sub FirstRunServerDialogSavesTheServerAndAnAttachedDatabase()
        TestDb.Begin()
        Dim srvFile = Path.Combine(Application.StartupPath, "SrvName.txt")
        Dim keep = File.ReadAllText(srvFile)
        Dim keepLoc = GlbLoc
        Dim server = keep.Substring(3, keep.IndexOf(";") - 3)
        Dim dbName = "Attached" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim dbFile = Path.GetTempFileName()
        Try
            File.WriteAllText(srvFile, "NA")
            ' No local instance name to preset: the server is typed (its Windows sign-in check
            ' uses the NTLM user test.sh sets up).
            GlbLoc = ""
            Dim lookup As New UpdateServer
            lookup.DatabaseReq = 0
            ReDim lookup.DSN1(0)
            ReDim lookup.Database1(0)
            lookup.DSN1(0) = "BusinessMaster_Repo"
            lookup.ServerFilename = "SrvName.txt"
            Using mb As New MsgBoxAnswerer()
                mb.OnDialog("frmGetServerName", Sub(d)
                                                    Dim g = CType(d, frmGetServerName)
                                                    g.txtServerName.Text = server
                                                    g.txtDatabase1.Text = "NA"
                                                    g.Button1.PerformClick()
                                                    g.txtDatabase1.Text = dbName
                                                    g.rdNoDSN.Checked = True
                                                    g.RadioButton2.Checked = True
                                                    g.Button1.PerformClick()
                                                    g.RadioButton1.Checked = True
                                                    g.rdAttech.Checked = True
                                                    g.txtfile1.Text = dbFile & ".missing"
                                                    g.Button1.PerformClick()
                                                    Assert.Equal("NA", File.ReadAllText(srvFile))
                                                    g.txtfile1.Text = dbFile
                                                    g.Button1.PerformClick()
                                                End Sub)
                Assert.Equal(server, lookup.Update_Server(Application.StartupPath))
                Assert.StartsWith("ZenraLin: Unable to open the physical file", mb.Shown(3))
                mb.Shown.RemoveAt(3)
                Assert.Equal({"ZenraLin: Please Specify The Database Name or Contect Vendor",
                              "ZenraLin: Please Specify The Second Database Name or Contect Vendor",
                              "ZenraLin: You Must Have Administrator Rights on the server",
                              "ZenraLin: Database Sucessfully Atteched",
                              "ZenraLin: Server Information Updated Sucessfully"}, mb.Shown)
            End Using
            Assert.Equal("[1]" & server & ";[2]" & dbName & ";", File.ReadAllText(srvFile))
            GlbSrvName = lookup.Update_Server(Application.StartupPath)
            GlbDatabaseName = lookup.Database1(0)
            Assert.Equal(server, GlbSrvName)
            Assert.Equal(dbName, GlbDatabaseName)
            TestDb.Exec("CREATE TABLE FirstRunCheck (nCode int)")
            TestDb.Exec("INSERT INTO FirstRunCheck (nCode) VALUES (@p0)", 7)
            Assert.Equal(7, Count("Select nCode from FirstRunCheck"))
        Finally
            File.WriteAllText(srvFile, keep)
            GlbLoc = keepLoc
            TestDb.Begin()
        End Try
        Assert.Equal(0, Count("Select count(*) from sysobjects where name = 'FirstRunCheck'"))
    End Sub

    ' J4: Exit first closes the open window (a new bill's, its table box empty, too); then it
    ' asks: No keeps the program, Yes leaves it and the exit (nType 1) is logged.
    <Fact>
    Public Sub ExitAsksAndLogsTheExit()
        TestDb.Begin()
        Dim user = TestDb.NewUser("exit-user", "exit-pw")
        TestDb.Begin(user)
        Dim f = TestDb.ShowMain()
        Using mb As New MsgBoxAnswerer(MsgBoxResult.No, MsgBoxResult.Yes)
            Dim bill = TestDb.Open(Of frmInvoiceNewEntry)(f, f.cmdNewInvoice)
            Press(f.cmdExit)
            Assert.True(bill.IsDisposed)
            Assert.Empty(mb.Shown)
            Press(f.cmdExit)
            Assert.False(f.IsDisposed)
            Assert.Equal(0, Count("Select count(*) from Gen_TortaLioUserLog where nUserID = @p0", user))
            Press(f.cmdExit)
            Assert.Equal({"Conformation: Like to Exit ?????", "Conformation: Like to Exit ?????"}, mb.Shown)
        End Using
        Assert.True(f.IsDisposed)
        Assert.Equal(1, Count("Select count(*) from Gen_TortaLioUserLog where nUserID = @p0 and nType = 1", user))
        TestDb.Begin()
    End Sub

    ' J5: Batch Close puts the user's open bills into a new batch (its key from @vnOut) and asks
    ' for the login again; a wrong password there is refused and the right one goes on.
    <Fact>
    Public Sub BatchCloseClosesTheUsersOpenBillsAndAsksForTheLoginAgain()
        TestDb.Begin()
        Dim user = TestDb.NewUser("batch-user", "batch-pw"), other = TestDb.NewUser("batch-other", "other-pw")
        Dim open1 = NewBill(user, New Date(2026, 8, 1)), open2 = NewBill(user, New Date(2026, 8, 2))
        Dim closed = NewBill(user, New Date(2026, 7, 30), 1), othersBill = NewBill(other, New Date(2026, 8, 1))
        TestDb.Begin(user)
        Dim f = TestDb.ShowMain()
        Using mb As New MsgBoxAnswerer()
            mb.OnDialog("frmLogin", Sub(d)
                                        Dim l = CType(d, frmLogin)
                                        l.txtUserName.Text = "batch-user"
                                        l.txtPassword.Text = "wrong"
                                        l.cmdOK.PerformClick()
                                        l.txtPassword.Text = "batch-pw"
                                        l.cmdOK.PerformClick()
                                    End Sub)
            Press(f.cmdBatchClose)
            Assert.Equal("Login: Invalid User Name or Password", mb.Texts())
        End Using
        Assert.False(f.IsDisposed)
        Dim batch = TestDb.Rows("Select nBatchNo, cBatchName from Gen_Inv_Batch where nUserID = @p0", user)
        Assert.Equal(1, batch.Rows.Count)
        Assert.StartsWith("batch-user-", CStr(batch.Rows(0)("cBatchName")))
        Dim no = CLng(batch.Rows(0)("nBatchNo"))
        For Each bill In {open1, open2}
            Dim r = TestDb.Rows("Select nBatchNo, nClose from Gen_AGInvMast where nInvCode = @p0", bill).Rows(0)
            Assert.Equal(no, CLng(r("nBatchNo")))
            Assert.Equal(1, CInt(r("nClose")))
        Next
        Assert.True(IsDBNull(TestDb.Scalar("Select nBatchNo from Gen_AGInvMast where nInvCode = @p0", closed)))
        Assert.Equal(0, Count("Select isnull(nClose,0) from Gen_AGInvMast where nInvCode = @p0", othersBill))
        Assert.Equal(1, Count("Select count(*) from Gen_TortaLioUserLog where nUserID = @p0 and nType = 0", user))
        f.Dispose()
        TestDb.Begin()
    End Sub

    ' J18: F9 on the main window opens Stop Sell; an item picked by its code (the list shows its
    ' name) is stopped, listed and refused by the invoice screen; started again it sells. A code
    ' that is not a number does nothing.
    <Fact>
    Public Sub StoppedItemIsListedAndRefusedThenSellsAgain()
        TestDb.Begin()
        Dim pizza = TestDb.NewItem("stop-pizza", 250), pasta = TestDb.NewItem("stop-pasta", 180)
        Dim m = TestDb.ShowMain()
        GetType(Control).GetMethod("OnKeyUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(m, {New KeyEventArgs(Keys.F9)})
        Application.DoEvents()
        Dim s = m.MdiChildren.OfType(Of frmStopSell).Single()
        Dim stopped = Function() s.DsMaterialManagement1.Tables("GenAGItemMaster1").Rows.Cast(Of DataRow).Select(Function(r) CInt(r("nItCode"))).ToList()
        Using mb As New MsgBoxAnswerer()
            s.txtCode.Text = "pasta"
            s.chkStopSell.Checked = True
            s.cmdStopSell.PerformClick()
            Assert.Equal("", mb.Texts())
            s.txtCode.Focus()
            s.txtCode.Text = CStr(pasta)
            s.chkStopSell.Focus()
            Assert.Equal("stop-pasta", s.cmbItemMAster.Text)
            s.cmdStopSell.PerformClick()
            Assert.Equal("ZenraLin: Sell Stop", mb.Texts())
            Assert.Contains(pasta, stopped())
            Assert.DoesNotContain(pizza, stopped())
            Assert.Equal(stopped().Count, s.grdStop.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        End Using
        Assert.False(Sells(m, pasta, "stop-pasta"))
        Assert.True(Sells(m, pizza, "stop-pizza"))
        Using mb As New MsgBoxAnswerer()
            s.txtCode.Text = CStr(pasta)
            s.chkStopSell.Checked = False
            s.cmdStopSell.PerformClick()
            Assert.Equal("ZenraLin: Sell Start", mb.Texts())
            Assert.DoesNotContain(pasta, stopped())
        End Using
        Assert.True(Sells(m, pasta, "stop-pasta"))
        m.Dispose()
    End Sub

    ''' <summary>Enters the item by its code on the main window's New Invoice with stock not
    ''' tracked, as a company set up so works, and closes it; True when it may be saved.</summary>
    Private Shared Function Sells(m As frmMain, item As Integer, name As String) As Boolean
        Dim keep = GlbUnerStock
        GlbUnerStock = 1
        Dim inv As frmInvoiceNewEntry = Nothing
        Try
            Using mb As New MsgBoxAnswerer()
                inv = TestDb.Open(Of frmInvoiceNewEntry)(m, m.cmdNewInvoice)
                mb.Shown.Clear()
                inv.txtBarCode.Text = CStr(item)
                inv.txtITemName.Text = name
                inv.txtQty.Text = "1"
                inv.cmdOK.PerformClick()
                Dim refused = mb.Shown.Contains("ZenraLin: Item has stop Sell")
                Assert.Equal(refused, Not inv.cmdSave.Enabled)
                Return Not refused
            End Using
        Finally
            GlbUnerStock = keep
            inv.Close()
        End Try
    End Function

    ' J31: Sync. Consum. writes, for sold lines not yet consumed, a consumption master per line
    ' and its BOM ingredients (quantity sold x BOM quantity); a second run writes nothing more.
    <Fact>
    Public Sub SyncConsumptionWritesTheBomQuantitiesOnce()
        TestDb.Begin()
        Dim burger = TestDb.NewItem("sync-burger", 120), fries = TestDb.NewItem("sync-fries", 60)
        Dim bun = TestDb.NewItem("sync-bun", 5), potato = TestDb.NewItem("sync-potato", 2)
        TestDb.Exec("INSERT INTO GenTortaLioBOM (nItCode, nItMCode, nQty) VALUES (@p0, @p1, 1)", burger, bun)
        TestDb.Exec("INSERT INTO GenTortaLioBOM (nItCode, nItMCode, nQty) VALUES (@p0, @p1, 0.25)", burger, potato)
        TestDb.Exec("INSERT INTO GenTortaLioBOM (nItCode, nItMCode, nQty) VALUES (@p0, @p1, 0.5)", fries, potato)
        Dim bill = NewBill(1, New Date(2026, 8, 5))
        TestDb.Exec("INSERT INTO Gen_AGInvItem (nInvCode, nItCode, nQty, nRate) VALUES (@p0, @p1, 4, 120)", bill, burger)
        TestDb.Exec("INSERT INTO Gen_AGInvItem (nInvCode, nItCode, nQty, nRate) VALUES (@p0, @p1, 3, 60)", bill, fries)
        Dim used = "Select m.nItCode as nSold, m.nQty as nSoldQty, i.nItCode, i.nQty from Gen_TortaLioConsumtionMast as m " &
                   "inner join Gen_TortaLioConsumtionItem as i on i.nConsumtion = m.nConsumtion where m.nInvCode = @p0"
        Dim f = TestDb.ShowMain()
        Using mb As New MsgBoxAnswerer()
            Press(f.cmdSyncroConsum)
            Press(f.cmdSyncroConsum)
            Assert.Equal({"ZenraLin: Syncronize Sucessfully", "ZenraLin: Syncronize Sucessfully"}, mb.Shown)
        End Using
        f.Dispose()
        Assert.Equal(2, Count("Select count(*) from Gen_TortaLioConsumtionMast where nInvCode = @p0", bill))
        Dim lines = TestDb.Rows(used, bill).Rows.Cast(Of DataRow).Select(Function(r) $"{r("nSold")}x{r("nSoldQty")}:{r("nItCode")}={CDbl(r("nQty"))}").OrderBy(Function(x) x).ToList()
        Assert.Equal({$"{burger}x4:{bun}=4", $"{burger}x4:{potato}=1", $"{fries}x3:{potato}=1.5"}.OrderBy(Function(x) x).ToList(), lines)
        TestDb.Begin()
    End Sub

    ' J36: User Update (opened from the main window) makes a user with a store, "De-Activate" and
    ' menu rights (its key from @vnOut); saved with "De-Activate" unticked (nActive 0) the user logs
    ' in, re-saved with it ticked (nActive 1) and a right edited the user is refused; admin still logs in.
    <Fact>
    Public Sub NewUserWithStoreAndRightsLogsInOnceActive()
        TestDb.Begin()
        For Each m In {New With {.No = 3, .Name = "Invoice List", .Sys = "cmdInvoice"}, New With {.No = 8, .Name = "User Log", .Sys = "cmdUserLog"}}
            If Count("Select count(*) from GenCALDEZOMenu where nMenuNo = @p0", m.No) = 0 Then
                TestDb.Exec("INSERT INTO GenCALDEZOMenu (nMenuNo, cMenuName, cSysName, nType) VALUES (@p0, @p1, @p2, 1)", m.No, m.Name, m.Sys)
            End If
        Next
        Dim main = TestDb.ShowMain()
        Dim rights = Function(user As Integer) TestDb.Rows("Select nMenuNo, nA from GenTortaLioUserRights where nUserCode = @p0 and nMenuNo in (3, 8) order by nMenuNo", user).Rows.Cast(Of DataRow).Select(Function(r) $"{r("nMenuNo")}:{r("nA")}").ToList()
        Dim userId As Integer
        Using mb As New MsgBoxAnswerer()
            Dim f = TestDb.Open(Of frmUserUpdate)(main, main.cmdUM)
            f.cmdNew.PerformClick()
            f.txtUserName.Focus()
            f.txtUserName.Text = "um-waiter"
            f.txtPassword.Focus()
            f.txtPassword.Text = "um-pw"
            f.cmbStore.Focus()
            f.cmbStore.SelectedValue = 1L
            Assert.Equal("De-Activate", f.chkActive.Text)
            f.chkActive.Checked = False
            Tick(f, "Invoice List", True)
            f.cmdSave.PerformClick()
            Assert.Equal("ZenraLin: Updated", mb.Texts())
            userId = CInt(TestDb.Scalar("Select nUserID from Gen_TortaLioUser where cUserName = 'um-waiter'"))
            Dim row = TestDb.Rows("Select cPassWord, nActive, nStore from Gen_TortaLioUser where nUserID = @p0", userId).Rows(0)
            Assert.Equal("um-pw", CStr(row("cPassWord")))
            Assert.Equal(0, CInt(row("nActive")))
            Assert.Equal(1, CInt(row("nStore")))
            Assert.Equal({"3:1", "8:0"}, rights(userId))
            Assert.Equal("logged in", LogIn("um-waiter", "um-pw"))
            Assert.Equal(userId, GlbUserCode)
            Assert.Equal(1, GlbSalesStore)

            mb.Shown.Clear()
            f.cmbUser.SelectedValue = CLng(userId)
            f.cmdEdit.PerformClick()
            f.chkActive.Checked = True
            Tick(f, "User Log", True)
            f.cmdSave.PerformClick()
            Assert.Equal("ZenraLin: Updated", mb.Texts())
            f.Close()
        End Using
        Assert.Equal(1, Count("Select nActive from Gen_TortaLioUser where nUserID = @p0", userId))
        Assert.Equal({"3:1", "8:1"}, rights(userId))
        Assert.Equal("Login: Invalid User Name or Password", LogIn("um-waiter", "um-pw"))
        Assert.Equal("logged in", LogIn("admin", "admin"))
        main.Dispose()
        TestDb.Begin()
    End Sub

    ''' <summary>Ticks (or clears) the right of the named menu in the rights grid.</summary>
    Private Shared Sub Tick(f As frmUserUpdate, menu As String, value As Boolean)
        Dim row = f.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(r) Not r.IsNewRow AndAlso CStr(r.Cells(1).Value) = menu)
        row.Cells(0).Value = If(value, 1, 0)
    End Sub

    ''' <summary>Logs in through the login dialog; returns "logged in", else the messages it showed.</summary>
    Private Shared Function LogIn(name As String, password As String) As String
        Using mb As New MsgBoxAnswerer()
            Return If(TestDb.LogIn(mb, name, password).pbValid, "logged in", mb.Texts())
        End Using
    End Function
End Class
