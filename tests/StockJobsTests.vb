Imports System.Reflection

''' <summary>
''' Stock jobs (item master, import/export, groups, BOM, dispose, transfer, issue, production,
''' day close, labels, production planning) driven through their forms as a user would.
''' </summary>
Public Class StockJobsTests

    ''' <summary>Raises a protected On... event method of a control (double-click, key down).</summary>
    Private Shared Sub Raise(ctl As Control, method As String, e As EventArgs)
        ctl.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(ctl, {e})
    End Sub

    ''' <summary>Types a value into a grid cell (a list cell: picks the entry of that text); the cell is entered, edited and left.</summary>
    Private Shared Sub TypeCell(grd As DataGridView, col As Integer, row As Integer, value As Object)
        grd.Focus()
        grd.CurrentCell = grd(col, row)
        grd.BeginEdit(True)
        If TypeOf grd.EditingControl Is ComboBox Then
            Dim cmb = CType(grd.EditingControl, ComboBox)
            cmb.SelectedIndex = cmb.FindStringExact(CStr(value))
        ElseIf grd.EditingControl IsNot Nothing Then
            grd.EditingControl.Text = CStr(value)
        ElseIf TypeOf grd.CurrentCell Is IDataGridViewEditingCell Then
            ' A tick box: its shown value is changed, as a click does.
            CType(grd.CurrentCell, IDataGridViewEditingCell).EditingCellFormattedValue = value
            grd.NotifyCurrentCellDirty(True)
        Else
            grd.CurrentCell.Value = value
        End If
        grd.EndEdit()
        Application.DoEvents()
    End Sub

    ''' <summary>Types into a control as a user: it gets the focus, then the text.</summary>
    Private Shared Sub Type(ctl As Control, text As String)
        ctl.Focus()
        ctl.Text = text
        Application.DoEvents()
    End Sub

    ''' <summary>Picks an entry of a combo by its text as a user: it gets the focus, then the choice.</summary>
    Private Shared Sub Pick(cmb As ComboBox, text As String)
        cmb.Focus()
        cmb.SelectedIndex = cmb.FindStringExact(text)
        Assert.True(cmb.SelectedIndex >= 0, text)
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Clicks a button as a user: its form is active, the focus moves to it (validating the field
    ''' left), then the click.
    ''' </summary>
    Private Shared Sub Click(btn As Button)
        btn.FindForm().Activate()
        btn.Focus()
        Application.DoEvents()
        btn.PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Accepts the common dialogs (folder, file) the jobs open, as a user pressing OK/Open: while in
    ''' use, a timer presses the accept button of the dialog form (after the tick returns, so that
    ''' what the press shows gets answered too).
    ''' </summary>
    Private Class DialogPresser
        Implements IDisposable
        Private WithEvents tmr As New Timer With {.Interval = 50}
        Private ReadOnly seen As New Dictionary(Of Form, Date)
        Public Sub New()
            tmr.Start()
        End Sub
        Private Sub tmr_Tick(sender As Object, e As EventArgs) Handles tmr.Tick
            For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                If f.Visible AndAlso f.Modal AndAlso f.GetType().Name = "DialogForm" AndAlso f.AcceptButton IsNot Nothing Then
                    ' The file dialog reads its folder (thumbnails) on a thread of its own for a moment.
                    If Not seen.ContainsKey(f) Then seen(f) = Now
                    If seen(f) <> Date.MinValue AndAlso (Now - seen(f)).TotalMilliseconds > 800 Then
                        seen(f) = Date.MinValue
                        f.BeginInvoke(New Action(AddressOf f.AcceptButton.PerformClick))
                    End If
                End If
            Next
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            tmr.Stop()
            tmr.Dispose()
        End Sub
    End Class

    ''' <summary>An item as the item master writes it; its store (nItPrimaryCode) is the store it is sold from.</summary>
    Private Shared Function NewItem(name As String, Optional raw As Integer = 1, Optional price As Double = 10, Optional store As Integer = 0) As Integer
        TestDb.Exec("insert into GenAGItemMaster (cItName, cItDesc, cItUnit, nPrice, nLanding, nRaw, nItPrimaryCode, nItGrp1) values (@p0, @p0, 'KG', @p1, @p1, @p2, @p3, 0)", name, price, raw, store)
        Return CInt(TestDb.Scalar("select nItCode from GenAGItemMaster where cItName = @p0", name))
    End Function

    ''' <summary>A sale store of the test's own, so that its stock and day closes are its own.</summary>
    Private Shared Sub NewStore(code As Integer, name As String)
        TestDb.Exec("insert into GenSalesStore (nSellStore, cSellStoreName, nActive, nCompCode) values (@p0, @p1, 0, 1)", code, name)
    End Sub

    ''' <summary>The stock an item holds in a store after the last day close (as the day close keeps it).</summary>
    Private Shared Sub SetStock(item As Integer, store As Integer, qty As Double)
        TestDb.Exec("insert into Gen_DayClose_t (nItCode, nCloseQty, nSellStore, nCompCode, nTodaySale) values (@p0, @p1, @p2, 1, 0)", item, qty, store)
    End Sub

    ''' <summary>A day close of a store dated after the job's date, which closes that date.</summary>
    Private Shared Sub CloseDay(store As Integer, d As Date)
        TestDb.Exec("insert into Gen_DayClose_Main (nUserID, dDate, dEnterDate, nSellStore, nCompCode) values (1, @p0, @p0, @p1, 1)", d, store)
    End Sub

    ' J6: a new item (its Landing left empty) and an edit saved through frmItemMaster's
    ' own adapter, read back and listed; the form then closes with its Exit.
    <Fact>
    Public Sub ItemMasterSavesNewAndEditedItem()
        TestDb.Begin()
        TestDb.Exec("insert into GenAGItemPrimary (cItPrimary) values ('J6 Starters')")
        Dim grp = CInt(TestDb.Scalar("select nItPrimaryCode from GenAGItemPrimary where cItPrimary = 'J6 Starters'"))
        Dim m = TestDb.ShowMain()
        Using mb As New MsgBoxAnswerer()
            Dim f = TestDb.Open(Of frmItemMaster)(m, m.cmdITemMaster)
            Click(f.cmdNew)
            Type(f.txtItName, "J6 Paneer Tikka")
            Type(f.txtUnit, "PLT")
            Type(f.txtPrice, "180")
            Type(f.txtLanding, "")
            Type(f.txtHSN, "2106")
            Pick(f.cmbGroup, "Main Counter")
            Pick(f.cmbItemGroup, "J6 Starters")
            Pick(f.cmbMainType, "Raw Material")
            Click(f.cmdSave)
            Assert.Equal("ZenraLin: Updated", mb.Texts())
            Dim dt = TestDb.Rows("select nItCode, cItUnit, nPrice, nLanding, cHSNCode, nItPrimaryCode, nItGrp1, nRaw from GenAGItemMaster where cItName = 'J6 Paneer Tikka'")
            Assert.Equal(1, dt.Rows.Count)
            Assert.Equal("PLT", dt.Rows(0)("cItUnit"))
            Assert.Equal(180.0, CDbl(dt.Rows(0)("nPrice")))
            Assert.Equal(DBNull.Value, dt.Rows(0)("nLanding"))
            Assert.Equal("2106", dt.Rows(0)("cHSNCode"))
            Assert.Equal(1, CInt(dt.Rows(0)("nItPrimaryCode")))
            Assert.Equal(grp, CInt(dt.Rows(0)("nItGrp1")))
            Assert.Equal(1, CInt(dt.Rows(0)("nRaw")))
            Dim code = CInt(dt.Rows(0)("nItCode"))

            ' Listed; pick it, double-click to edit, change the price and save again.
            Dim ix = f.lstItem.FindStringExact("J6 Paneer Tikka")
            Assert.True(ix >= 0)
            f.lstItem.SelectedIndex = ix
            Application.DoEvents()
            Assert.Equal("J6 Paneer Tikka", f.txtItName.Text)
            Raise(f.lstItem, "OnDoubleClick", EventArgs.Empty)
            Type(f.txtPrice, "195")
            Click(f.cmdSave)
            Assert.Equal(195.0, CDbl(TestDb.Scalar("select nPrice from GenAGItemMaster where nItCode = @p0", code)))
            Assert.Equal(1, CInt(TestDb.Scalar("select count(*) from GenAGItemMaster where cItName = 'J6 Paneer Tikka'")))
            Click(f.cmdExit)
            Assert.True(f.IsDisposed)
        End Using
        m.Dispose()
    End Sub

    ' J7: the export (Item Master, from the main window) writes every item with its store and group
    ' in the sample's columns to ItemMaster<date>.csv in the chosen folder; two items of two stores
    ' re-import (J8) from it with the same store and group.
    <Fact>
    Public Sub ItemExportWritesCsv()
        TestDb.Begin()
        NewStore(707, "J7 Tandoor")
        TestDb.Exec("insert into GenAGItemPrimary (cItPrimary) values ('J7 Breads')")
        TestDb.Exec("insert into GenAGItemPrimary (cItPrimary) values ('J7 Soups')")
        Dim naan = NewItem("J7 Garlic Naan", 0, 45, 707)
        Dim soup = NewItem("J7 Tomato Soup", 0, 60, 1)
        TestDb.Exec("update GenAGItemMaster set nItGrp1 = (select nItPrimaryCode from GenAGItemPrimary where cItPrimary = 'J7 Breads') where nItCode = @p0", naan)
        TestDb.Exec("update GenAGItemMaster set nItGrp1 = (select nItPrimaryCode from GenAGItemPrimary where cItPrimary = 'J7 Soups') where nItCode = @p0", soup)
        Dim before = TestDb.Rows("select cItName, nItPrimaryCode, nItGrp1 from GenAGItemMaster where cItName like 'J7 %' order by cItName")
        Dim dir = IO.Path.Combine(IO.Path.GetTempPath(), "j7export" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(dir)
        Dim file = IO.Path.Combine(dir, "ItemMaster" & Now.ToString("dd-MMM-yyyy") & ".csv")
        Dim m = TestDb.ShowMain()
        Using mb As New MsgBoxAnswerer(), dlg As New DialogPresser()
            Dim f = TestDb.Open(Of frmItemMaster)(m, m.cmdITemMaster)
            f.fld1.SelectedPath = dir
            Click(f.cmdExport)
            Assert.Equal("ZenraLin: Sample Sucessfully", mb.Texts())
            Dim lines = IO.File.ReadAllLines(file)
            Assert.Equal("Code,ItemName,desc1,Rate,Landing,Unit,HSN,SGST,CGST,IGST,Cess,MinOrd,MinQty,FR,Disc,DaysIn,Store,Grp", lines(0))
            Dim line = lines.Single(Function(l) l.Contains("J7 Garlic Naan"))
            Assert.StartsWith(naan & ",J7 Garlic Naan,J7 Garlic Naan,45", line)
            Assert.EndsWith(",Finish,No,0,J7 Tandoor,J7 Breads", line)

            ' The two items' lines imported into a database without them.
            IO.File.WriteAllLines(file, {lines(0), line, lines.Single(Function(l) l.Contains("J7 Tomato Soup"))})
            TestDb.Exec("delete from GenAGItemMaster where nItCode in (@p0, @p1)", naan, soup)
            mb.OnDialog("frmImport", Sub(d)
                                         Type(CType(d, frmImport).TextBox1, file)
                                         Click(CType(d, frmImport).Button2)
                                         Click(CType(d, frmImport).Button1)
                                     End Sub)
            Click(f.cmdImport)
            Assert.EndsWith("ZenraLin: Updated", mb.Texts())
        End Using
        m.Dispose()
        Dim after = TestDb.Rows("select cItName, nItPrimaryCode, nItGrp1 from GenAGItemMaster where cItName like 'J7 %' order by cItName")
        Assert.Equal({"J7 Garlic Naan", "707"}, after.Rows(0).ItemArray.Take(2).Select(Function(v) CStr(v)))
        Assert.Equal(before.Rows.Cast(Of DataRow).Select(Function(r) String.Join(",", r.ItemArray)), after.Rows.Cast(Of DataRow).Select(Function(r) String.Join(",", r.ItemArray)))
    End Sub

    ' J8: a CSV of two items (and one malformed line, reported and skipped) imported through frmImport,
    ' opened from the item master on the main window, the store looked up by its name; the sample file
    ' written there holds the columns the import reads.
    <Fact>
    Public Sub ItemImportReadsCsvAndWritesSample()
        TestDb.Begin()
        TestDb.Exec("insert into GenAGItemPrimary (cItPrimary) values ('J8 Sweets')")
        Dim grp = CInt(TestDb.Scalar("select nItPrimaryCode from GenAGItemPrimary where cItPrimary = 'J8 Sweets'"))
        Dim dir = IO.Path.Combine(IO.Path.GetTempPath(), "j8import" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(dir)
        Dim csv = IO.Path.Combine(dir, "items.csv")
        IO.File.WriteAllLines(csv, {
            "ItemName,Desc1,Store,Rate,Landing,Unit,Grp,HSN,SGST,CGST,IGST,cess,MinOrd,MinQty,FR,Disc,DaysIn",
            "J8 Rasgulla,Two pieces,Main Counter,60,40,PLT,J8 Sweets,2106,2.5,2.5,0,0,10,5,F,Y,2",
            "J8 Khoya,Milk solids,,300,250,KG,J8 Sweets,0401,6,6,0,0,2,1,R,N,0",
            """J8 Broken,line"})
        Dim m = TestDb.ShowMain()
        Dim previewRows As Integer = -1
        Using mb As New MsgBoxAnswerer(), dlg As New DialogPresser()
            mb.OnDialog("frmImport", Sub(d)
                                         Dim imp = CType(d, frmImport)
                                         imp.fld1.SelectedPath = dir
                                         Click(imp.cmdSample)
                                         Type(imp.TextBox1, csv)
                                         Click(imp.Button2)
                                         previewRows = imp.BindingContext(imp.GrdExcel.DataSource, imp.GrdExcel.DataMember).Count
                                         Click(imp.Button1)
                                     End Sub)
            Dim f = TestDb.Open(Of frmItemMaster)(m, m.cmdITemMaster)
            Click(f.cmdImport)
            Assert.StartsWith("ZenraLin: Sample Sucessfully", mb.Texts())
            Assert.Contains("is not valid and will be skipped.", mb.Texts())
            Assert.EndsWith("ZenraLin: Updated", mb.Texts())
            ' The imported items are in the item list.
            Assert.True(f.lstItem.FindStringExact("J8 Khoya") >= 0)
        End Using
        m.Dispose()
        Assert.Equal(2, previewRows)
        Dim dt = TestDb.Rows("select cItName, cItDesc, nPrice, nLanding, cItUnit, nItPrimaryCode, nItGrp1, cHSNCode, nSGST, nMOQ, nMinQty, nRaw, nDisc1, nDay1 from GenAGItemMaster where cItName like 'J8 %' order by cItName")
        Assert.Equal(2, dt.Rows.Count)
        Assert.Equal("J8 Khoya", dt.Rows(0)("cItName"))
        Assert.Equal(300.0, CDbl(dt.Rows(0)("nPrice")))
        Assert.Equal(1, CInt(dt.Rows(0)("nRaw")))
        Assert.Equal(0, CInt(dt.Rows(0)("nDisc1")))
        Assert.Equal("J8 Rasgulla", dt.Rows(1)("cItName"))
        Assert.Equal("Two pieces", dt.Rows(1)("cItDesc"))
        Assert.Equal(40.0, CDbl(dt.Rows(1)("nLanding")))
        Assert.Equal("PLT", dt.Rows(1)("cItUnit"))
        Assert.Equal(1, CInt(dt.Rows(1)("nItPrimaryCode")))
        Assert.Equal(grp, CInt(dt.Rows(1)("nItGrp1")))
        Assert.Equal("2106", dt.Rows(1)("cHSNCode"))
        Assert.Equal(2.5, CDbl(dt.Rows(1)("nSGST")))
        Assert.Equal(10.0, CDbl(dt.Rows(1)("nMOQ")))
        Assert.Equal(0, CInt(dt.Rows(1)("nRaw")))
        Assert.Equal(1, CInt(dt.Rows(1)("nDisc1")))
        Assert.Equal(2, CInt(dt.Rows(1)("nDay1")))
        ' The sample: the import's columns and a row describing them.
        Dim sample = IO.File.ReadAllLines(IO.Path.Combine(dir, "ItemMaster" & Now.ToString("dd-MMM-yyyy") & ".csv"))
        Assert.Equal("ItemName,Desc1,Store,Rate,Landing,Unit,Grp,HSN,SGST,CGST,IGST,cess,MinOrd,MinQty,FR,Disc,DaysIn", sample(0))
        Assert.StartsWith("Item Name,Description,Store,Rate,", sample(1))
    End Sub

    ' J8: a line ending in a comma (as spreadsheets save empty trailing cells) is read with the lines after it.
    <Fact>
    Public Sub ItemImportReadsLineWithTrailingComma()
        TestDb.Begin()
        Dim csv = IO.Path.Combine(IO.Path.GetTempPath(), "j8comma" & Guid.NewGuid().ToString("N") & ".csv")
        IO.File.WriteAllLines(csv, {"ItemName,Desc1,Rate", "J8 Peda,Milk sweet,20,", "J8 Barfi,Milk sweet,25"})
        Dim m = TestDb.ShowMain()
        Dim previewRows As Integer = -1
        Using mb As New MsgBoxAnswerer()
            mb.OnDialog("frmImport", Sub(d)
                                         Dim imp = CType(d, frmImport)
                                         Type(imp.TextBox1, csv)
                                         Click(imp.Button2)
                                         previewRows = imp.BindingContext(imp.GrdExcel.DataSource, imp.GrdExcel.DataMember).Count
                                         imp.Close()
                                     End Sub)
            Click(TestDb.Open(Of frmItemMaster)(m, m.cmdITemMaster).cmdImport)
        End Using
        m.Dispose()
        Assert.Equal(2, previewRows)
    End Sub

    ' J9: a group typed into frmGroup's grid (opened by the item master's "+") is saved and offered in the
    ' item master; an image chosen for it is copied beside the program and named in the group.
    <Fact>
    Public Sub GroupSavedWithImage()
        TestDb.Begin()
        Dim img = IO.Path.Combine(IO.Path.GetTempPath(), "j9soup" & Guid.NewGuid().ToString("N").Substring(0, 6) & ".png")
        Using bmp As New Drawing.Bitmap(4, 4)
            bmp.Save(img, Drawing.Imaging.ImageFormat.Png)
        End Using
        Dim m = TestDb.ShowMain()
        Using mb As New MsgBoxAnswerer(), dlg As New DialogPresser()
            mb.OnDialog("frmGroup", Sub(d)
                                         Dim g = CType(d, frmGroup)
                                         TestDb.TypeLine(g.grGroup, "J9 Soups")
                                         Click(g.cmdSave)
                                         g.TabControl1.SelectedIndex = 1
                                         Application.DoEvents()
                                         g.ComboBox1.SelectedIndex = g.ComboBox1.FindStringExact("J9 Soups")
                                         g.OpImage.InitialDirectory = IO.Path.GetDirectoryName(img)
                                         g.OpImage.FileName = img
                                         Click(g.cmdChangeImage)
                                         Click(g.Button2)
                                         g.TabControl1.SelectedIndex = 0
                                         Click(g.cmdExit)
                                     End Sub)
            Dim f = TestDb.Open(Of frmItemMaster)(m, m.cmdITemMaster)
            Raise(f.Label12, "OnClick", EventArgs.Empty)
            Assert.Equal("ZenraLin: Updated" & vbLf & "ZenraLin: Image Uploded", mb.Texts())
            Assert.True(f.cmbItemGroup.FindStringExact("J9 Soups") >= 0)
        End Using
        m.Dispose()
        Dim code = CLng(TestDb.Scalar("select nItPrimaryCode from GenAGItemPrimary where cItPrimary = 'J9 Soups'"))
        Dim stored = CStr(TestDb.Scalar("select cPrimarySImage from GenAGItemPrimary where nItPrimaryCode = @p0", code))
        Assert.Equal("Grp-" & code & "-" & IO.Path.GetFileName(img), stored)
        Assert.True(IO.File.Exists(IO.Path.Combine(Application.StartupPath, stored)))
    End Sub

    ' J10: two material lines typed into frmBOM's grid (opened from the main window), each material
    ' picked in its list, are saved under the product and show again by name.
    <Fact>
    Public Sub BomLinesSavedForProduct()
        TestDb.Begin()
        Dim product = NewItem("J10 Veg Biryani", 0, 220)
        Dim rice = NewItem("J10 Basmati Rice", 1)
        Dim ghee = NewItem("J10 Ghee", 1)
        Dim m = TestDb.ShowMain()
        Dim f = TestDb.Open(Of frmBOM)(m, m.cmdBOM)
        Using mb As New MsgBoxAnswerer()
            Pick(f.cmbProduct, "J10 Veg Biryani")
            TestDb.TypeLine(f.grdMaterialDetail, "J10 Basmati Rice", "0.25")
            TestDb.TypeLine(f.grdMaterialDetail, "J10 Ghee", "0.05")
            Click(f.cmdSave)
            Assert.Equal("ZenraLin: Updated", mb.Texts())
            Dim dt = TestDb.Rows("select nItMCode, nQty from GenTortaLioBOM where nItCode = @p0 order by nQty", product)
            Assert.Equal(2, dt.Rows.Count)
            Assert.Equal(ghee, CInt(dt.Rows(0)("nItMCode")))
            Assert.Equal(0.05, CDbl(dt.Rows(0)("nQty")))
            Assert.Equal(rice, CInt(dt.Rows(1)("nItMCode")))
            Assert.Equal(0.25, CDbl(dt.Rows(1)("nQty")))
            ' Read back on a fresh BOM window: the product's lines show in its grid, by material name.
            f.Close()
            f = TestDb.Open(Of frmBOM)(m, m.cmdBOM)
            Pick(f.cmbProduct, "J10 Veg Biryani")
            Assert.Equal({"J10 Basmati Rice", "J10 Ghee"}, Shown(f.grdMaterialDetail, 0))
        End Using
        m.Dispose()
    End Sub

    ' J10: a saved line deleted in the grid (selected, Delete key) and saved again leaves the other line.
    <Fact>
    Public Sub BomLineDeletedAndSaved()
        TestDb.Begin()
        Dim product = NewItem("J10d Dal Makhani", 0, 180)
        NewItem("J10d Urad Dal", 1)
        Dim butter = NewItem("J10d Butter", 1)
        Dim m = TestDb.ShowMain()
        Dim f = TestDb.Open(Of frmBOM)(m, m.cmdBOM)
        Using mb As New MsgBoxAnswerer()
            Pick(f.cmbProduct, "J10d Dal Makhani")
            TestDb.TypeLine(f.grdMaterialDetail, "J10d Urad Dal", "0.2")
            TestDb.TypeLine(f.grdMaterialDetail, "J10d Butter", "0.03")
            Click(f.cmdSave)
            Pick(f.cmbProduct, "J10d Dal Makhani")
            Dim dal = f.grdMaterialDetail.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).FormattedValue) = "J10d Urad Dal")
            f.grdMaterialDetail.CurrentCell = dal.Cells(0)
            dal.Selected = True
            Raise(f.grdMaterialDetail, "OnKeyDown", New KeyEventArgs(Keys.Delete))
            Click(f.cmdSave)
            Assert.Equal("ZenraLin: Updated" & vbLf & "ZenraLin: Updated", mb.Texts())
        End Using
        m.Dispose()
        Assert.Equal({CObj(butter)}, TestDb.Rows("select nItMCode from GenTortaLioBOM where nItCode = @p0", product).Rows.Cast(Of DataRow).Select(Function(r) CObj(CInt(r(0)))))
    End Sub

    ' J26 and the dispose report (J39): two lines typed into the grid (opened from the main window) are
    ' saved with their date, store and company; more than the stock and a closed day are refused; the
    ' report shows the lines for their date only.
    <Fact>
    Public Sub DisposeSavedAndReported()
        TestDb.Begin(1, 261)
        NewStore(261, "J26 Bakery")
        Dim milk = NewItem("J26 Milk", 1, 50, 261)
        Dim curd = NewItem("J26 Curd", 1, 40, 261)
        SetStock(milk, 261, 10)
        SetStock(curd, 261, 3)
        Dim day = New Date(2026, 5, 10)
        Dim m = TestDb.ShowMain()
        Dim f = TestDb.Open(Of frmDisposeMaterial)(m, m.cmdDispose)
        Using mb As New MsgBoxAnswerer()
            f.DateTimePicker1.Value = day
            Assert.Equal("J26 Bakery", f.cmbStore.Text)
            TestDb.TypeLine(f.grdItem, "J26 Milk", "12")
            Assert.Equal("ZenraLin: Stock is not Present", mb.Texts())
            Assert.False(f.cmdSave.Enabled)
            TypeCell(f.grdItem, 1, 0, "4")
            TypeCell(f.grdItem, 2, 0, "Spoiled")
            Assert.True(f.cmdSave.Enabled)
            TestDb.TypeLine(f.grdItem, "J26 Curd", "1", "Sour")
            Assert.Equal({"J26 Curd", "J26 Milk"}, Shown(f.grdItem, 0))
            Click(f.cmdSave)
            Assert.EndsWith("ZenraLin: Updated", mb.Texts())
            Dim dt = TestDb.Rows("select nItCode, dDisposeDate, nQty, cReson, nSellStore, nCompCode from GenTortaLio_MatDispo where nSellStore = 261 order by nQty")
            Assert.Equal(2, dt.Rows.Count)
            Assert.Equal(curd, CInt(dt.Rows(0)("nItCode")))
            Assert.Equal("Sour", dt.Rows(0)("cReson"))
            Assert.Equal(milk, CInt(dt.Rows(1)("nItCode")))
            Assert.Equal(day, CDate(dt.Rows(1)("dDisposeDate")))
            Assert.Equal(4.0, CDbl(dt.Rows(1)("nQty")))
            Assert.Equal("Spoiled", dt.Rows(1)("cReson"))
            Assert.Equal(1, CInt(dt.Rows(1)("nCompCode")))

            ' One item on two lines is checked on their sum: 2 + 2 of curd is more than its stock.
            TestDb.TypeLine(f.grdItem, "J26 Curd", "2")
            TestDb.TypeLine(f.grdItem, "J26 Curd", "2")
            Click(f.cmdSave)
            Assert.EndsWith("ZenraLin: Stock is not Present", mb.Texts())
            Assert.Equal(2, CInt(TestDb.Scalar("select count(*) from GenTortaLio_MatDispo where nSellStore = 261")))

            ' A closed day: the store has been closed on a later date.
            CloseDay(261, day.AddDays(2))
            f.DateTimePicker1.Value = day.AddDays(1)
            TestDb.TypeLine(f.grdItem, "J26 Milk", "1")
            Click(f.cmdSave)
            Assert.EndsWith("ZenraLin: Store is Closed", mb.Texts())
            Assert.Equal(2, CInt(TestDb.Scalar("select count(*) from GenTortaLio_MatDispo where nSellStore = 261")))

            ' The report, opened from the same main window.
            mb.Shown.Clear()
            Dim rpt = TestDb.Open(Of frmDisposeRerpot)(m, m.cmdDisposeMatReport)
            Pick(rpt.cmbStore, "J26 Bakery")
            rpt.dtpFromDate.Value = day
            rpt.dtpToDate.Value = day
            Click(rpt.cmdGenerate)
            Dim rows = CType(rpt.grdReport.DataSource, DataTable)
            Assert.Equal(2, rows.Rows.Count)
            Assert.Equal(4.0, CDbl(rows.Select("cItName = 'J26 Milk'").Single()("nQty")))
            rpt.dtpFromDate.Value = day.AddDays(1)
            rpt.dtpToDate.Value = day.AddDays(5)
            Click(rpt.cmdGenerate)
            Assert.Equal(0, CType(rpt.grdReport.DataSource, DataTable).Rows.Count)
            Assert.Equal("", mb.Texts())
        End Using
        m.Dispose()
    End Sub

    ''' <summary>The text of the reports printed since the given moment (the Crystal stand-in writes one file a print).</summary>
    Private Shared Function PrintedSince(t As Date) As String
        Dim folder = Environment.GetEnvironmentVariable("REPORT_OUTPUT")
        If String.IsNullOrEmpty(folder) Then folder = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Printed")
        If Not IO.Directory.Exists(folder) Then Return ""
        Return String.Join(vbLf, IO.Directory.GetFiles(folder).Where(Function(x) IO.File.GetLastWriteTime(x) >= t.AddSeconds(-1)).OrderBy(Function(x) x).Select(Function(x) IO.File.ReadAllText(x)))
    End Function

    ' J27: a transfer between two stores is saved with its date and user, listed by
    ' dates and from-store, and printed with its title; a closed to-store and more than the stock are refused.
    <Fact>
    Public Sub TransferSavedListedAndPrinted()
        TestDb.Begin(1, 271)
        NewStore(271, "J27 Central")
        NewStore(272, "J27 Outlet")
        Dim oil = NewItem("J27 Oil", 1, 120, 271)
        NewItem("J27 Butter", 1, 300, 271)
        SetStock(oil, 271, 20)
        Dim day = New Date(2026, 6, 10)
        Dim m = TestDb.ShowMain()
        Dim f = TestDb.Open(Of frmTransfer)(m, m.cmdTrsferMain)
        Using mb As New MsgBoxAnswerer()
            f.dtpDate.Value = day
            f.dtpFrom.Value = day
            f.dtpTo.Value = day
            Pick(f.cmbFromStore, "J27 Central")
            Pick(f.cmbToStore, "J27 Outlet")
            ' The stock shown follows the item chosen (after the store).
            Pick(f.cmbItem, "J27 Butter")
            Pick(f.cmbItem, "J27 Oil")
            Assert.Equal("20", f.txtStock.Text)
            Type(f.txtQty, "5")
            Click(f.cmdUpdate)
            Assert.Equal("ZenraLin: Updated", mb.Texts())
            Dim dt = TestDb.Rows("select nFromStore, nToStore, nQty, dDate, nUserID from Gen_StoreTransfer where nItCode = @p0", oil)
            Assert.Equal(1, dt.Rows.Count)
            Assert.Equal(271, CInt(dt.Rows(0)("nFromStore")))
            Assert.Equal(272, CInt(dt.Rows(0)("nToStore")))
            Assert.Equal(5.0, CDbl(dt.Rows(0)("nQty")))
            Assert.Equal(day, CDate(dt.Rows(0)("dDate")))
            Assert.Equal(1, CInt(dt.Rows(0)("nUserID")))

            ' Listed for its date and from-store, not for the other store; the filters list the stores and items.
            Assert.DoesNotContain(-1, {f.cmbRptFromStore.FindStringExact("J27 Central"), f.cmbRptToStore.FindStringExact("J27 Outlet"), f.cmbRptItem.FindStringExact("J27 Oil")})
            f.chkFrom.Checked = True
            Pick(f.cmbRptFromStore, "J27 Central")
            Assert.Equal(1, f.DataGridView1.Rows.Cast(Of DataGridViewRow).Count(Function(x) Not x.IsNewRow AndAlso CStr(x.Cells(1).Value) = "J27 Oil"))
            Pick(f.cmbRptFromStore, "J27 Outlet")
            Assert.Equal(0, f.DataGridView1.Rows.Cast(Of DataGridViewRow).Count(Function(x) Not x.IsNewRow AndAlso CStr(x.Cells(1).Value) = "J27 Oil"))
            Pick(f.cmbRptFromStore, "J27 Central")

            ' Printed: the title of the dates and the listed transfer.
            Dim t = Now
            Click(f.cmdPrint)
            Dim printed = PrintedSince(t)
            Assert.Contains("Report: rpt_Transfer", printed)
            Assert.Contains("cTital = " & day.ToString("dd-MMM-yyyy") & " To " & day.ToString("dd-MMM-yyyy"), printed)
            Dim listed = printed.Substring(printed.IndexOf("[Gen_StoreTransfer_View]")).Split(ChrW(10))(2)
            Assert.Contains("| J27 Oil | KG | J27 Central | 5 | J27 Outlet | 1 |", listed)

            ' The to-store has closed the day; then more than the stock left (20 - 5). The item is
            ' chosen again: the save reloaded the item list.
            CloseDay(272, day.AddDays(1))
            Pick(f.cmbItem, "J27 Oil")
            Assert.Equal("15", f.txtStock.Text)
            Type(f.txtQty, "2")
            Click(f.cmdUpdate)
            Assert.EndsWith("ZenraLin: To Store is Closed", mb.Texts())
            Type(f.txtQty, "16")
            Click(f.cmdUpdate)
            Assert.EndsWith("ZenraLin: Stock is not Present", mb.Texts())
            ' The quantity corrected after the refusal is checked again; a blank one is refused.
            Type(f.txtQty, "2")
            Click(f.cmdUpdate)
            Assert.EndsWith("ZenraLin: To Store is Closed", mb.Texts())
            Type(f.txtQty, "")
            Click(f.cmdUpdate)
            Assert.EndsWith("ZenraLin: Enter a valid quantity", mb.Texts())
            Assert.Equal(1, CInt(TestDb.Scalar("select count(*) from Gen_StoreTransfer where nItCode = @p0", oil)))
        End Using
        m.Dispose()
    End Sub

    ' J28: one item on two lines is checked against the stock on their sum, and a negative quantity
    ' leaves Save off; a short line is refused at Save though a later line turned Save back on.
    <Fact>
    Public Sub IssueChecksTheStockOnTheItemsLinesTogether()
        TestDb.Begin(1, 283)
        NewStore(283, "J28S Kitchen")
        Dim salt = NewItem("J28S Salt", 1, 5, 283)
        SetStock(salt, 283, 8)
        SetStock(NewItem("J28S Pepper", 1, 5, 283), 283, 8)
        Dim m = TestDb.ShowMain()
        Dim f = TestDb.Open(Of frmIssueMaterial)(m, m.cmdMatIssue)
        Using mb As New MsgBoxAnswerer()
            TestDb.TypeLine(f.grdItem, Nothing, "J28S Salt", "5")
            Assert.True(f.cmdSave.Enabled)
            TestDb.TypeLine(f.grdItem, Nothing, "J28S Salt", "4")
            Assert.Equal("ZenraLin: Stock is not Present", mb.Texts())
            Assert.False(f.cmdSave.Enabled)
            TypeCell(f.grdItem, 2, 1, "3")
            Assert.True(f.cmdSave.Enabled)
            TypeCell(f.grdItem, 2, 1, "-1")
            Assert.False(f.cmdSave.Enabled)
            TypeCell(f.grdItem, 2, 1, "4")
            TestDb.TypeLine(f.grdItem, Nothing, "J28S Pepper", "1")
            Assert.True(f.cmdSave.Enabled)
            Click(f.cmdSave)
            Assert.EndsWith("ZenraLin: Stock is not Present", mb.Texts())
            Assert.False(f.cmdSave.Enabled)
            Assert.Equal(0, CInt(TestDb.Scalar("select count(*) from GenTortaLio_MatIssue where nSellStore = 283")))
        End Using
        m.Dispose()
    End Sub

    ' J28 and the issue report (J40): two lines of material issued from a store for another store, typed
    ' into the grid (opened from the main window), are saved with their date, stores, company and user;
    ' more than the stock and a closed day are refused; the report shows the issue for its date only.
    <Fact>
    Public Sub IssueSavedAndReported()
        TestDb.Begin(1, 281)
        NewStore(281, "J28 Kitchen")
        NewStore(282, "J28 Bar")
        Dim lime = NewItem("J28 Lime", 1, 5, 281)
        Dim mint = NewItem("J28 Mint", 1, 2, 281)
        SetStock(lime, 281, 8)
        SetStock(mint, 281, 4)
        Dim day = New Date(2026, 7, 14)
        Dim m = TestDb.ShowMain()
        Dim f = TestDb.Open(Of frmIssueMaterial)(m, m.cmdMatIssue)
        Using mb As New MsgBoxAnswerer()
            f.DateTimePicker1.Value = day
            Assert.Equal("J28 Kitchen", f.cmbStore.Text)
            Pick(f.cmbForStore, "J28 Bar")
            TestDb.TypeLine(f.grdItem, Nothing, "J28 Lime", "9")
            Assert.Equal("ZenraLin: Stock is not Present", mb.Texts())
            Assert.False(f.cmdSave.Enabled)
            TypeCell(f.grdItem, 2, 0, "3")
            Assert.True(f.cmdSave.Enabled)
            TypeCell(f.grdItem, 3, 0, "Mojito")
            TestDb.TypeLine(f.grdItem, Nothing, "J28 Mint", "1", "Garnish")
            Assert.Equal({"J28 Lime", "J28 Mint"}, Shown(f.grdItem, 1))
            Click(f.cmdSave)
            Assert.EndsWith("ZenraLin: Updated", mb.Texts())
            Assert.Equal(2, CInt(TestDb.Scalar("select count(*) from GenTortaLio_MatIssue where nSellStore = 281")))
            Assert.Equal(1.0, CDbl(TestDb.Scalar("select nQty from GenTortaLio_MatIssue where nItCode = @p0", mint)))
            Dim dt = TestDb.Rows("select dIssueDate, nQty, cReson, nSellStore, nForStore, nCompCode, nUserID from GenTortaLio_MatIssue where nItCode = @p0", lime)
            Assert.Equal(1, dt.Rows.Count)
            Assert.Equal(day, CDate(dt.Rows(0)("dIssueDate")))
            Assert.Equal(3.0, CDbl(dt.Rows(0)("nQty")))
            Assert.Equal("Mojito", dt.Rows(0)("cReson"))
            Assert.Equal(281, CInt(dt.Rows(0)("nSellStore")))
            Assert.Equal(282, CInt(dt.Rows(0)("nForStore")))
            Assert.Equal(1, CInt(dt.Rows(0)("nCompCode")))
            Assert.Equal(1, CInt(dt.Rows(0)("nUserID")))

            CloseDay(281, day.AddDays(2))
            f.DateTimePicker1.Value = day.AddDays(1)
            TestDb.TypeLine(f.grdItem, Nothing, "J28 Lime", "1")
            Click(f.cmdSave)
            Assert.EndsWith("ZenraLin: Store is Closed", mb.Texts())
            Assert.Equal(2, CInt(TestDb.Scalar("select count(*) from GenTortaLio_MatIssue where nSellStore = 281")))

            ' The report, opened from the same main window.
            mb.Shown.Clear()
            Dim rpt = TestDb.Open(Of frmIssueReport)(m, m.cmdIssueReport)
            rpt.chkFrom.Checked = True
            Pick(rpt.cmbRptFromStore, "J28 Kitchen")
            rpt.dtpFromDate.Value = day
            rpt.dtpToDate.Value = day
            Click(rpt.cmdGenerate)
            Dim rows = CType(rpt.grdSale.DataSource, DataTable)
            Assert.Equal(2, rows.Rows.Count)
            Assert.Equal(3.0, CDbl(rows.Select("cItName = 'J28 Lime'").Single()("nQty")))
            rpt.dtpFromDate.Value = day.AddDays(1)
            rpt.dtpToDate.Value = day.AddDays(5)
            Click(rpt.cmdGenerate)
            Assert.Equal(0, CType(rpt.grdSale.DataSource, DataTable).Rows.Count)
            Assert.Equal("", mb.Texts())
        End Using
        m.Dispose()
    End Sub

    ' J29 and the production report (J41): two production lines typed into the grid (opened from the main
    ' window) are saved with their date, store, company and user; a closed day is refused; the report
    ' shows the entry for its date only.
    <Fact>
    Public Sub ProductionSavedAndReported()
        TestDb.Begin(1, 291)
        NewStore(291, "J29 Central Kitchen")
        Dim gravy = NewItem("J29 Makhani Gravy", 0, 90, 291)
        Dim dal = NewItem("J29 Dal Tadka", 0, 80, 291)
        Dim day = New Date(2026, 8, 3)
        Dim m = TestDb.ShowMain()
        Dim f = TestDb.Open(Of frmProduction)(m, m.cmdMatReq)
        Using mb As New MsgBoxAnswerer()
            f.DateTimePicker1.Value = day
            Assert.Equal("J29 Central Kitchen", f.cmbStore.Text)
            TestDb.TypeLine(f.grdItem, Nothing, "J29 Makhani Gravy", "12.5", "Morning batch")
            TestDb.TypeLine(f.grdItem, Nothing, "J29 Dal Tadka", "8", "Lunch")
            Assert.Equal({"J29 Dal Tadka", "J29 Makhani Gravy"}, Shown(f.grdItem, 1))
            Click(f.cmdSave)
            Assert.Equal("ZenraLin: Updated", mb.Texts())
            Assert.Equal(2, CInt(TestDb.Scalar("select count(*) from GenTortaLio_Pro where nSellStore = 291")))
            Assert.Equal(8.0, CDbl(TestDb.Scalar("select nQty from GenTortaLio_Pro where nItCode = @p0", dal)))
            Dim dt = TestDb.Rows("select dIssueDate, nQty, cReson, nSellStore, nCompCode, nUserID from GenTortaLio_Pro where nItCode = @p0", gravy)
            Assert.Equal(1, dt.Rows.Count)
            Assert.Equal(day, CDate(dt.Rows(0)("dIssueDate")))
            Assert.Equal(12.5, CDbl(dt.Rows(0)("nQty")))
            Assert.Equal("Morning batch", dt.Rows(0)("cReson"))
            Assert.Equal(291, CInt(dt.Rows(0)("nSellStore")))
            Assert.Equal(1, CInt(dt.Rows(0)("nCompCode")))
            Assert.Equal(1, CInt(dt.Rows(0)("nUserID")))

            CloseDay(291, day.AddDays(2))
            f.DateTimePicker1.Value = day.AddDays(1)
            TestDb.TypeLine(f.grdItem, Nothing, "J29 Makhani Gravy", "4")
            Click(f.cmdSave)
            Assert.EndsWith("ZenraLin: Store is Closed", mb.Texts())
            Assert.Equal(2, CInt(TestDb.Scalar("select count(*) from GenTortaLio_Pro where nSellStore = 291")))

            ' The report, opened from the same main window.
            mb.Shown.Clear()
            Dim rpt = TestDb.Open(Of frmProductionReport)(m, m.cmdProductionReport)
            Pick(rpt.cmbStore, "J29 Central Kitchen")
            rpt.dtpFromDate.Value = day
            rpt.dtpToDate.Value = day
            Click(rpt.cmdGenerate)
            Dim rows = CType(rpt.grdReport.DataSource, DataTable)
            Assert.Equal(2, rows.Rows.Count)
            Assert.Equal(12.5, CDbl(rows.Select("cItName = 'J29 Makhani Gravy'").Single()("nQty")))
            rpt.dtpFromDate.Value = day.AddDays(-5)
            rpt.dtpToDate.Value = day.AddDays(-1)
            Click(rpt.cmdGenerate)
            Assert.Equal(0, CType(rpt.grdReport.DataSource, DataTable).Rows.Count)
            Assert.Equal("", mb.Texts())
        End Using
        m.Dispose()
    End Sub

    ''' <summary>The grid line of an item (by its name in the given column).</summary>
    Private Shared Function LineOf(grd As DataGridView, name As String, Optional col As Integer = 0) As Integer
        Return grd.Rows.Cast(Of DataGridViewRow).First(Function(x) Not x.IsNewRow AndAlso CStr(x.Cells(col).Value) = name).Index
    End Function

    ' J32: the stock sheet of a store's day is built from its movements; counted stock gives the
    ' differences; save writes the close, its lines, the surplus and the stock kept for the next day and
    ' clears stop-sell; both prints hold the lines; the next day opens with the count; a day after a gap
    ' is refused; delete reopens the day.
    <Fact>
    Public Sub DayCloseSavedPrintedAndDeleted()
        TestDb.Begin(1, 321)
        NewStore(321, "J32 Store")
        NewStore(322, "J32 Other")
        Dim paneer = NewItem("J32 Paneer", 1, 300, 321)
        Dim cream = NewItem("J32 Cream", 1, 150, 321)
        TestDb.Exec("update GenAGItemMaster set nStop = 1 where nItCode = @p0", paneer)
        Dim day = New Date(2026, 9, 15)
        ' The day's movements as the jobs write them: production 10, purchase 5, transfer in 3,
        ' sale 2, dispose 1, issue 1, transfer out 2 of paneer; production 3 of cream.
        TestDb.Exec("insert into GenTortaLio_Pro (dIssueDate, nItCode, nQty, nSellStore, nCompCode, nUserID) values (@p0, @p1, 10, 321, 1, 1)", day, paneer)
        TestDb.Exec("insert into GenTortaLio_Pro (dIssueDate, nItCode, nQty, nSellStore, nCompCode, nUserID) values (@p0, @p1, 3, 321, 1, 1)", day, cream)
        TestDb.Exec("insert into Gen_PurchaseMast_Pur (dDate, nCompCode, cRef_no) values (@p0, 1, 'J32')", day)
        Dim pur = TestDb.Scalar("select nUcode from Gen_PurchaseMast_Pur where cRef_no = 'J32'")
        TestDb.Exec("insert into Gen_PurchaseItem_Pur (nPOrd_No, nItCode, nQty, nLocation, nCompCode) values (@p0, @p1, 5, 321, 1)", pur, paneer)
        TestDb.Exec("insert into Gen_StoreTransfer (nFromStore, nToStore, nItCode, nQty, dDate, nUserID) values (322, 321, @p0, 3, @p1, 1)", paneer, day)
        TestDb.Exec("insert into Gen_StoreTransfer (nFromStore, nToStore, nItCode, nQty, dDate, nUserID) values (321, 322, @p0, 2, @p1, 1)", paneer, day)
        TestDb.Exec("insert into Gen_AGInvMast (dDate, nCompCode, nSellStore, nInvCancel, nDisc, nDiscType, nUserID) values (@p0, 1, 321, 0, 0, 0, 1)", day.AddHours(13))
        Dim inv = TestDb.Scalar("select max(nInvCode) from Gen_AGInvMast where nSellStore = 321")
        TestDb.Exec("insert into Gen_AGInvItem (nInvCode, nItCode, nQty, nRate) values (@p0, @p1, 2, 300)", inv, paneer)
        TestDb.Exec("insert into GenTortaLio_MatDispo (dDisposeDate, nItCode, nQty, nSellStore, nCompCode) values (@p0, @p1, 1, 321, 1)", day, paneer)
        TestDb.Exec("insert into GenTortaLio_MatIssue (dIssueDate, nItCode, nQty, nSellStore, nCompCode, nUserID, nForStore) values (@p0, @p1, 1, 321, 1, 1, 322)", day, paneer)

        Dim m = TestDb.ShowMain()
        Using mb As New MsgBoxAnswerer()
            Dim f = TestDb.Open(Of frmDayCloseStore)(m, m.cmdDayClose)
            f.dtpDate.Value = day
            Dim g = f.DataGridView1
            Dim p = LineOf(g, "J32 Paneer")
            Assert.True(g.DisplayedRowCount(False) >= 2)
            ' Opening, in, transfer in, production, out (sales), transfer out, issue, dispose, system.
            Assert.Equal({0.0, 5, 3, 10, 2, 2, 1, 1, 12}, Enumerable.Range(2, 9).Select(Function(col) CDbl(g(col, p).Value)).ToArray())
            TypeCell(g, 11, p, "11")
            Assert.Equal(-1.0, CDbl(g(12, p).Value))
            Dim c = LineOf(g, "J32 Cream")
            Assert.Equal(3.0, CDbl(g(10, c).Value))
            TypeCell(g, 11, c, "5")
            TypeCell(g, 13, c, "Found in cold room")
            Assert.Equal(2.0, CDbl(g(12, c).Value))
            Assert.True(f.cmdSave.Enabled)
            Click(f.cmdSave)
            Assert.Equal("ZenraLin: Updated", mb.Texts())

            Dim main = TestDb.Rows("select nDayCloseCode, nUserID, dDate, nCompCode from Gen_DayClose_Main where nSellStore = 321")
            Assert.Equal(1, main.Rows.Count)
            Assert.Equal(day, CDate(main.Rows(0)("dDate")).Date)
            Assert.Equal(1, CInt(main.Rows(0)("nUserID")))
            Dim code = main.Rows(0)("nDayCloseCode")
            Dim lines = TestDb.Rows("select nItCode, nCloseQty, nDiff, nPro, nInQty, nOutQty from Gen_DayClose where nDayCloseCode = @p0 and nItCode in (@p1, @p2) order by nItCode", code, paneer, cream)
            Assert.Equal(2, lines.Rows.Count)
            Assert.Equal(11.0, CDbl(lines.Rows(0)("nCloseQty")))
            Assert.Equal(-1.0, CDbl(lines.Rows(0)("nDiff")))
            Assert.Equal(10.0, CDbl(lines.Rows(0)("nPro")))
            Assert.Equal(5.0, CDbl(lines.Rows(1)("nCloseQty")))
            Dim surplus = TestDb.Rows("select nItCode, nQty, cReason, nUserID from Gen_CALDEZODiff where nStoreCode = 321")
            Assert.Equal(1, surplus.Rows.Count)
            Assert.Equal(cream, CInt(surplus.Rows(0)("nItCode")))
            Assert.Equal(2.0, CDbl(surplus.Rows(0)("nQty")))
            Assert.Equal("Found in cold room", surplus.Rows(0)("cReason"))
            Assert.Equal(11.0, CDbl(TestDb.Scalar("select nCloseQty from Gen_DayClose_t where nItCode = @p0 and nSellStore = 321", paneer)))
            Assert.Equal(0, CInt(TestDb.Scalar("select nStop from GenAGItemMaster where nItCode = @p0", paneer)))
            ' The saved day shows again, and cannot be saved twice.
            Assert.False(f.cmdSave.Enabled)
            Assert.Equal(11.0, CDbl(g(11, LineOf(g, "J32 Paneer")).Value))

            ' The two prints: the stock sheet and the sales with stock.
            Dim t = Now
            Click(f.cmdPrint)
            Click(f.cmdPrintSale)
            Dim printed = PrintedSince(t)
            Assert.Contains("Report: rptDayClose_Stk", printed)
            Assert.Contains("cTital = Stock as one 15-09-2026", printed)
            Assert.Contains("Report: rptSalesWithStock", printed)
            Assert.Contains("cTital = 15-09-2026", printed)
            Assert.Contains("J32 Paneer", printed)

            ' The next day opens with the count; a day after a gap has no previous close.
            f.dtpDate.Value = day.AddDays(1)
            Assert.Equal(11.0, CDbl(g(2, LineOf(g, "J32 Paneer")).Value))
            Assert.Equal(5.0, CDbl(g(2, LineOf(g, "J32 Cream")).Value))
            f.dtpDate.Value = day.AddDays(2)
            Click(f.cmdSave)
            Assert.EndsWith("ZenraLin: No Previous Day close", mb.Texts())
            Assert.Equal(1, CInt(TestDb.Scalar("select count(*) from Gen_DayClose_Main where nSellStore = 321")))

            ' Delete reopens the day.
            f.dtpDate.Value = day
            Click(f.cmdDel)
            Assert.Contains("Conformation: Want to Delete DayClose for : " & day.ToString("dd-MMM-yyyy"), mb.Texts())
            Assert.EndsWith("ZenraLin: Completed Sucessfully, please close the form and open again", mb.Texts())
        End Using
        m.Dispose()
        Assert.Equal(0, CInt(TestDb.Scalar("select count(*) from Gen_DayClose_Main where nSellStore = 321")))
        Assert.Equal(0, CInt(TestDb.Scalar("select count(*) from Gen_DayClose where nSellStore = 321")))
        Assert.Equal(0, CInt(TestDb.Scalar("select count(*) from Gen_CALDEZODiff where nStoreCode = 321")))
        Assert.True(clsAllString.Get_Close_Valid(day, 321))
    End Sub

    ' J33: the ticked items of a group, each with its number of copies, show in the label
    ' report in the viewer (its text filling the viewer); items not ticked do not.
    <Fact>
    Public Sub LabelsShowChosenItemsWithCopies()
        TestDb.Begin()
        TestDb.Exec("insert into GenAGItemPrimary (cItPrimary) values ('J33 Desserts')")
        Dim grp = CInt(TestDb.Scalar("select nItPrimaryCode from GenAGItemPrimary where cItPrimary = 'J33 Desserts'"))
        Dim kulfi = NewItem("J33 Kulfi", 0, 70)
        Dim halwa = NewItem("J33 Halwa", 0, 90)
        TestDb.Exec("update GenAGItemMaster set nItGrp1 = @p0, cItDesc = cItName + ' label' where nItCode in (@p1, @p2)", grp, kulfi, halwa)
        Dim m = TestDb.ShowMain(), shown = ""
        Using mb As New MsgBoxAnswerer()
            Dim f = TestDb.Open(Of frmPrintLabel)(m, m.Button1)
            Pick(f.cmbGroup, "J33 Desserts")
            Click(f.cmdSearch)
            Dim g = f.DataGridView1
            Assert.Equal("", mb.Texts())
            Assert.Equal(2, g.Rows.Cast(Of DataGridViewRow).Count(Function(x) Not x.IsNewRow))
            Dim k = LineOf(g, "J33 Kulfi", 1)
            TypeCell(g, 0, k, True)
            TypeCell(g, 2, k, "3")
            Click(f.cmdGenerate)
            Assert.Equal("", mb.Texts())
            Assert.Equal(f.CrystalReportViewer1.ClientSize, f.CrystalReportViewer1.Controls(0).Size)
            shown = f.CrystalReportViewer1.Controls(0).Text
        End Using
        m.Dispose()
        Assert.Contains("Report: rptLabal", shown)
        Dim labels = shown.Split({vbCrLf}, StringSplitOptions.None).Where(Function(l) l.Contains("| J33 Kulfi label | J33 Kulfi label |")).ToList()
        Assert.Equal(3, labels.Count)
        Assert.Contains("| 70 |", labels(0))
        Assert.DoesNotContain("J33 Halwa", shown.Substring(shown.IndexOf("[GenAGItemMaster]")).Split({"[GenAGItemMaster1]"}, StringSplitOptions.None)(0))
    End Sub

    ''' <summary>A pending production indent of one item (written by the indenting system, not by a screen here).</summary>
    Private Shared Sub NewIndent(no As Integer, item As Integer, qty As Double, d As Date)
        TestDb.Exec("insert into Gen_ProductionMast_Ind (nUcode, nComp_Srno, dDate, nCompCode) values (@p0, @p0, @p1, 1)", no, d)
        TestDb.Exec("insert into Gen_ProductionItem_Ind (nUcode, nIndNo, nITCode, nQty, nCompleted, nRound, nCompCode) values (@p0, @p0, @p1, @p2, 0, 0, 1)", no, item, qty)
        TestDb.Exec("insert into GenItemMaster (nItCode, cItemCode, cItDesc, cItUnit, fItMinOrd) select nItCode, 'C' + convert(varchar, nItCode), cItName, cItUnit, 0 from GenAGItemMaster where nItCode = @p0", item)
    End Sub

    ''' <summary>Picks an indent in the F3 list (frmList_item) by its number, with a double-click.</summary>
    Private Shared Sub PickIndent(mb As MsgBoxAnswerer, no As Integer)
        mb.OnDialog("frmList_item", Sub(d)
                                            Dim l = CType(d, frmList_item)
                                            Dim rows = CType(l.grdList.DataSource, DataTable).Rows.Count
                                            l.grdList.CurrentRowIndex = Enumerable.Range(0, rows).First(Function(i) CInt(l.grdList(i, 0)) = no)
                                            Raise(l.grdList, "OnDoubleClick", EventArgs.Empty)
                                        End Sub)
    End Sub

    ' J30: opened from the main window in All Item mode, the product shown
    ' first has its description and unit; a product picked, updated twice and saved keeps its
    ' product, and save writes the production order through the stored procedures, its material
    ' information and the stock and godown rows, and tells the new order number; the saved material
    ' information and an indent read back typed; an indent (F3) whose material is short of stock is named.
    <Fact>
    Public Sub ProductionPlanSavedAndIndentChecked()
        TestDb.Begin(1, 301)
        NewStore(301, "J30 Kitchen")
        Dim dal = NewItem("J30 Dal Makhani", 0, 180, 301)
        Dim urad = NewItem("J30 Urad Dal", 1, 90, 301)
        Dim butter = NewItem("J30 Table Butter", 1, 450, 301)
        Dim kofta = NewItem("J30 Aloo Kofta", 0, 220, 301)
        Dim cashew = NewItem("J30 Cashew", 1, 900, 301)
        TestDb.Exec("insert into GenTortaLioBOM (nItCode, nItMCode, nQty) values (@p0, @p1, 0.2)", dal, urad)
        TestDb.Exec("insert into GenTortaLioBOM (nItCode, nItMCode, nQty) values (@p0, @p1, 0.05)", dal, butter)
        TestDb.Exec("insert into GenTortaLioBOM (nItCode, nItMCode, nQty) values (@p0, @p1, 0.1)", kofta, cashew)
        SetStock(urad, 301, 10)
        SetStock(butter, 301, 5)
        SetStock(cashew, 301, 0.5)
        Dim day = New Date(2026, 10, 5)
        NewIndent(3002, kofta, 10, day)

        Dim m = TestDb.ShowMain()
        Using mb As New MsgBoxAnswerer()
            Dim f = TestDb.Open(Of frmProduction_new)(m, m.cmdProduction)
            Assert.Equal("Kitchen", f.cmbFactory.Text)
            Assert.True(f.rdAllItem.Checked)
            Assert.Equal(f.cmbItemCode.Text, f.txtDesc.Text)
            Assert.NotEqual("", f.txtUnit.Text)
            f.dtpDate.Value = day
            Pick(f.cmbItemCode, "J30 Dal Makhani")
            Type(f.txtQty, "20")
            Click(f.cmdUPD)
            Click(f.cmdUPD)
            Assert.Equal("J30 Dal Makhani", f.cmbItemCode.Text)
            ' The alternate-item list names the items, each with its unit beside it.
            Pick(f.cmbAlterNameItem, "J30 Cashew")
            Assert.Equal("KG", f.txtAltUnit.Text)
            ' Mono's combo raises its selection event while the alternate-item list is bound, before
            ' any material is worked out (.NET does not), and the program's handler reports that it
            ' has no stock table yet; those messages are left out here.
            Assert.True(mb.Shown.All(Function(x) x.StartsWith("item Name: ")), mb.Texts())
            mb.Shown.Clear()
            Click(f.cmdSave)
            Dim mast = TestDb.Rows("select nUcode, nInd_no, dDate, nCompCode, nFactCode, nComp_Srno, cRef_no from Gen_ProductionMast_Pro where nUcode = (select max(nUcode) from Gen_ProductionMast_Pro)")
            Dim order = CDbl(mast.Rows(0)("nUcode"))
            Dim srno = CStr(mast.Rows(0)("nComp_Srno"))
            Assert.Equal("ZenraLin: Your Production Order Sucessfully Saved with No.: " & srno, mb.Texts())
            Assert.Equal(day, CDate(mast.Rows(0)("dDate")).Date)
            Assert.Equal(1, CInt(mast.Rows(0)("nFactCode")))
            Assert.Equal(srno, CStr(mast.Rows(0)("cRef_no")))
            Dim items = TestDb.Rows("select nItCode, cItDesc, nQty from Gen_ProductionItem_Pro where nProOrd_No = @p0", order)
            Assert.Equal(1, items.Rows.Count)
            Assert.Equal(dal, CInt(items.Rows(0)("nItCode")))
            Assert.Equal("J30 Dal Makhani", items.Rows(0)("cItDesc"))
            Assert.Equal(20.0, CDbl(items.Rows(0)("nQty")))
            ' The stock of each material goes down by what was issued, booked as godown movements.
            Assert.Equal(-4.0, CDbl(TestDb.Scalar("select sum(fQty) from GenItemStock where nItCode = @p0", urad)))
            Assert.Equal(-1.0, CDbl(TestDb.Scalar("select sum(fQty) from GenItemStock where nItCode = @p0", butter)))
            Assert.Equal(2, CInt(TestDb.Scalar("select count(*) from GenGodown_Trn where nOrderNo = @p0", order)))

            ' The order's material information and the indent, filled typed by the program's own code.
            Dim po As New ProductionOrder
            Assert.True(New clsTestDataSet().call_datset_Type("select nUcode, nProNo, nItCode, nIt_MCode, nQty, dDate, nQtyFinal, nIssue, nJob from Gen_MatInfo where nProNo = " & order & " order by nIssue", po.Tables("Gen_MatInfo"), 0))
            Dim mat = po.Tables("Gen_MatInfo").Rows.Cast(Of ProductionOrder.Gen_MatInfoRow).ToList()
            Assert.Equal(2, mat.Count)
            Assert.Equal(CDbl(butter), mat(0).nIt_MCode)
            Assert.Equal(1.0, mat(0).nIssue)
            Assert.Equal(CDbl(urad), mat(1).nIt_MCode)
            Assert.Equal(4.0, mat(1).nIssue)
            Assert.Equal(CDbl(dal), mat(1).nItCode)
            Assert.True(New clsTestDataSet().call_datset_Type("select nUcode, nComp_Srno, dDate, nCompCode from Gen_ProductionMast_Ind where nUcode = 3002", po.Tables("Gen_ProductionMast_Ind"), 0))
            Dim ind = CType(po.Tables("Gen_ProductionMast_Ind").Rows(0), ProductionOrder.Gen_ProductionMast_IndRow)
            Assert.Equal(3002.0, ind.nUcode)
            Assert.Equal(day, ind.dDate)

            ' An indent whose material is short of stock: F3 fills it in, Update names the material.
            f.rdBaseOnident.Checked = True
            Application.DoEvents()
            mb.Shown.Clear()
            PickIndent(mb, 3002)
            Click(f.cmdIndent)
            Assert.Equal("3002", f.txtIndent.Text)
            Assert.Equal("J30 Aloo Kofta", f.txtDesc.Text)
            Assert.Equal("10", f.txtQty.Text)
            Click(f.cmdUPD)
            Assert.Equal("ZenraLin: :: " & cashew & " :: has unsuffesient Stock", mb.Texts())
        End Using
        m.Dispose()
    End Sub
End Class
