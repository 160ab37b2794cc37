' Runs the order-taking screen for one table. Refresh_form fills the shared dataset DssoDetail1
' with the item master, the other sales stores and the item groups, and builds the group buttons
' from them. Lines are added in two ways: a group button and the keypad lead through call_item to
' cmdOK_Click, which appends rows to Gen_AGInvItem, or grid cell edits look up price, tax and
' stock from the item master. cmdOKKOT_Click writes the pending lines, in one transaction, as
' order items under the table's open order master, creating the master if none is open. The caller
' must set vnTable, pdDate, pnCompCode and pbFromTable before the form loads.
Imports System.Data.SqlClient


Public Class frmOrderItem

    ''' <summary>
    ''' pdST_DT and pdED_DT are only passed on to the invoice form in cmdInvoice_Click.
    ''' </summary>
    Public pdST_DT As Date
    Public pdED_DT As Date
    ''' <summary>
    ''' Read once in the Load handler to decide whether the Previous and Invoice buttons are shown.
    ''' </summary>
    Public pbFromTable As Boolean = False
    Public pnNoKOT As Integer = 0
    ''' <summary>
    ''' Overwritten on every grid KeyDown with the character for the pressed key's code.
    ''' </summary>
    Dim vcAC As String = ""
    ''' <summary>
    ''' Chooses how column 1 of the grid takes an item: 1 means a typed code is looked up in
    ''' CellEndEdit, 0 means a picker dialog opens in CellBeginEdit.
    ''' </summary>
    Public vnCodeName As Integer = 0
    ''' <summary>
    ''' Table number shown in lblTblNo. It is the key used to find or create the open order master,
    ''' and it is stored as text on each order item row.
    ''' </summary>
    Public vnTable As Integer = 0
    Public pnCompCode As Integer
    ''' <summary>
    ''' Used as both the start and the end date of every stock lookup, so stock means the closing
    ''' quantity for this single day.
    ''' </summary>
    Public pdDate As Date
    ''' <summary>
    ''' Shared by cmdOKKOT_Click between BeginTransaction, the two table adapters, the lookup query,
    ''' Commit and Rollback.
    ''' </summary>
    Dim Trn As SqlTransaction
    ''' <summary>
    ''' Set by call_item from the item selection dialog together with pcItName.
    ''' </summary>
    Private pnItCode As Double = 0
    Private pcItName As String = ""
    Private pbValid As Boolean = False
    ''' <summary>
    ''' Resets the form. It clears the order and invoice tables and the item master, then reloads
    ''' the item master, the stores and the group buttons, and presets chkPrintKOT from the stored
    ''' setting.
    ''' </summary>
    Private Sub Refresh_form()
        Try
            Dim clsTST As clsTestDataSet
            'load item master
            Dim vdDate As Date = Now()
            ' The tables are cleared before refilling because a data adapter Fill adds rows to a
            ' table that already holds rows.
            DssoDetail1.Gen_AGOrderItem.Clear()
            DssoDetail1.Gen_AGOrderMast.Clear()
            DssoDetail1.Gen_AGInvItem.Clear()
            DssoDetail1.Gen_AGInvMast.Clear()
            DssoDetail1.GenAGItemMaster.Clear()


            ' The item master must be loaded before any grid edit or cmdOK click, because all of
            ' them search GenAGItemMaster row by row.
            Fill_Adp(clsAllString.Get_AllItemMaster_CodeItem(0), DssoDetail1.GenAGItemMaster.TableName)
            lblTblNo.Text = vnTable.ToString
            Fill_Store()
            Refresh_form_button()
            grdItem.Focus()

            clsTST = New clsTestDataSet
            ' isnull turns a NULL setting into 0, so only a stored 1 checks chkPrintKOT. If the
            ' table has no row at all, the checkbox keeps its designer value.
            If clsTST.call_datset("Select isnull(nNoKOT,0) as nNoKOT from GenGeneralFunction", " ", " ", 0) Then
                If clsTST.TempDataset.Tables(0).Rows.Count > 0 Then
                    If clsTST.TempDataset.Tables(0).Rows(0)("nNoKOT") = 1 Then
                        chkPrintKOT.Checked = True
                    Else
                        chkPrintKOT.Checked = False
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Refresh Form")
        End Try



    End Sub
    ''' <summary>
    ''' Loads the active stores, meaning rows with nActive NULL or 0, and adds a computed nStk1
    ''' column starting at 0.00 that Fill_StoreStock later overwrites per store.
    ''' </summary>
    Private Sub Fill_Store()
        Try

            ' The current sales store is left out when it is set. For example, GlbSalesStore = 3
            ' appends " and nSellStore != 3", while 0 adds no filter and lists every active store.
            Dim Str As String = "Select *,0.00 as nStk1 from GenSalesStore where isnull(nActive,0) = 0 " _
                                & IIf(MdlParameter.GlbSalesStore > 0, " and nSellStore != " & MdlParameter.GlbSalesStore, "") _
                                & " Order by nSellStore,cSellStoreName "

            ' AcceptChanges runs after both the clear and the fill, so the table holds no pending
            ' row states when the per-store stock values are written into it.
            DssoDetail1.GenSalesStore1.Clear()
            DssoDetail1.GenSalesStore1.AcceptChanges()
            Fill_Adp(Str, DssoDetail1.GenSalesStore1.TableName)
            DssoDetail1.GenSalesStore1.AcceptChanges()
        Catch ex As Exception
            MsgBox(ex.Message, , "Fill Store")
        End Try
    End Sub
    ''' <summary>
    ''' Shows the Previous and Invoice buttons only when the form was opened from a table, then
    ''' loads all the data.
    ''' </summary>
    Private Sub frmOrderItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If pbFromTable = True Then
            cmdPrevious.Visible = True
            cmdInvoice.Visible = True
        Else
            cmdPrevious.Visible = False
            cmdInvoice.Visible = False
        End If
        Refresh_form()
    End Sub
    ''' <summary>
    ''' Runs only for column 1 when vnCodeName = 1. The typed code is matched against the item
    ''' master, and a hit fills name (3), price (4), HSN (6), SGST (7), CGST (8), IGST (9), cess
    ''' (10) and discount (14). Column 0 holds the quantity and column 2 the stock.
    ''' </summary>
    Private Sub grdItem_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdItem.CellEndEdit
        Try
            If e.ColumnIndex = 1 And vnCodeName = 1 Then
                Dim vnF As Integer = 0
                Dim vnI As Integer
                For vnI = 0 To DssoDetail1.GenAGItemMaster.Count - 1
                    With DssoDetail1.GenAGItemMaster(vnI)
                        If .nItCode = grdItem.Item(1, e.RowIndex).Value Then
                            vnF = 1
                            grdItem.Item(3, e.RowIndex).Value = .cItName
                            grdItem.Item(4, e.RowIndex).Value = .nPrice
                            grdItem.Item(6, e.RowIndex).Value = .cHSNCode
                            grdItem.Item(7, e.RowIndex).Value = .nSGST
                            grdItem.Item(8, e.RowIndex).Value = .nCGST
                            grdItem.Item(9, e.RowIndex).Value = .nIGST
                            grdItem.Item(10, e.RowIndex).Value = .nCess
                            grdItem.Item(14, e.RowIndex).Value = .nDisc1
                            ' The stock column is zeroed first, so it reads 0 when stock checking
                            ' is off or no day-close row exists.
                            grdItem.Item(2, e.RowIndex).Value = 0
                            Dim objStock As New clsGetStockDetail
                            Dim vcStktb As New DSMaterialManagement
                            ' GlbUnerStock = 0 turns on stock checking. The current store's
                            ' closing quantity for pdDate goes into column 2, and the other
                            ' stores' stock is refreshed. If the closing quantity is below the
                            ' ordered quantity, for example 5 against 8, cmdOKKOT is disabled. The
                            ' button is enabled again only when a later lookup finds a day-close
                            ' row.
                            If MdlParameter.GlbUnerStock = 0 Then
                                vcStktb = objStock.Get_StockTable(.nItCode, pdDate, pdDate, MdlParameter.GlbSalesStore, pnCompCode, 0)
                                If vcStktb.Gen_DayClose.Count > 0 Then
                                    cmdOKKOT.Enabled = True
                                    grdItem.Item(2, e.RowIndex).Value = vcStktb.Gen_DayClose(0).nCloseQty
                                    Fill_StoreStock(.nItCode)
                                    If vcStktb.Gen_DayClose(0).nCloseQty < grdItem.Item(0, e.RowIndex).Value Then
                                        cmdOKKOT.Enabled = False
                                        MsgBox("Stock is not Present")
                                    End If
                                End If
                            End If
                            ' Totals are recalculated and the form is redrawn after a match,
                            ' before the search loop ends.
                            Call Calcualte_tota()
                            Refresh()
                            Exit For
                        End If
                    End With
                Next
                ' When no master row matches, the descriptive, tax and stock cells are blanked or
                ' zeroed and the user is told the item was not found.
                If vnF = 0 Then
                    grdItem.Item(3, e.RowIndex).Value = ""
                    grdItem.Item(4, e.RowIndex).Value = 0
                    grdItem.Item(6, e.RowIndex).Value = ""
                    grdItem.Item(7, e.RowIndex).Value = 0
                    grdItem.Item(8, e.RowIndex).Value = 0
                    grdItem.Item(9, e.RowIndex).Value = 0
                    grdItem.Item(10, e.RowIndex).Value = 0
                    grdItem.Item(2, e.RowIndex).Value = 0

                    MsgBox("Item Not Found")
                End If
            End If
            ' The length test holds for any non-null value, so this branch runs whenever column 1
            ' finishes an edit.
            If grdItem.Item(1, e.RowIndex).Value.ToString.Trim.Length >= 0 And e.ColumnIndex = 1 Then
                ' Code 0 with a positive quantity opens the SearchItem dialog. The chosen code is
                ' matched against the item master and also fills the AC tax columns 11 to 13, but
                ' not the discount column.
                If grdItem.Item(1, e.RowIndex).Value = 0 And grdItem.Item(0, e.RowIndex).Value > 0 Then
                    Dim VnItFrm As New SearchItem
                    Dim vnColor As New clsColor
                    vnColor.Set_Col(VnItFrm)
                    VnItFrm.ShowDialog()
                    Dim vnI As Integer
                    For vnI = 0 To DssoDetail1.GenAGItemMaster.Count - 1
                        With DssoDetail1.GenAGItemMaster(vnI)
                            If .nItCode = VnItFrm.pnItCode Then
                                grdItem.Item(1, e.RowIndex).Value = VnItFrm.pnItCode
                                grdItem.Item(3, e.RowIndex).Value = .cItName
                                grdItem.Item(4, e.RowIndex).Value = .nPrice
                                grdItem.Item(6, e.RowIndex).Value = .cHSNCode
                                grdItem.Item(7, e.RowIndex).Value = .nSGST
                                grdItem.Item(8, e.RowIndex).Value = .nCGST
                                grdItem.Item(9, e.RowIndex).Value = .nIGST
                                grdItem.Item(10, e.RowIndex).Value = .nCess
                                grdItem.Item(11, e.RowIndex).Value = .nACSGST
                                grdItem.Item(12, e.RowIndex).Value = .nACCGST
                                grdItem.Item(13, e.RowIndex).Value = .nACCess

                                Dim objStock As New clsGetStockDetail
                                Dim vcStktb As New DSMaterialManagement
                                If MdlParameter.GlbUnerStock = 0 Then
                                    vcStktb = objStock.Get_StockTable(.nItCode, pdDate, pdDate, MdlParameter.GlbSalesStore, pnCompCode, 0)
                                    If vcStktb.Gen_DayClose.Count > 0 Then
                                        cmdOKKOT.Enabled = True
                                        grdItem.Item(2, e.RowIndex).Value = vcStktb.Gen_DayClose(0).nCloseQty
                                        Fill_StoreStock(.nItCode)
                                        If vcStktb.Gen_DayClose(0).nCloseQty < grdItem.Item(0, e.RowIndex).Value Then
                                            cmdOKKOT.Enabled = False
                                            MsgBox("Stock is not Present")
                                        End If
                                    End If
                                End If
                                Exit For
                            End If
                        End With
                    Next
                    ' The dialog is disposed only after its pnItCode has been read inside the
                    ' loop.
                    VnItFrm.Dispose()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Cell End Edit")
        End Try
    End Sub
    ''' <summary>
    ''' Totals are recalculated each time the grid loses a cell.
    ''' </summary>
    Private Sub grdItem_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdItem.CellLeave
        Try

        Catch ex As Exception

        End Try
        Call Calcualte_tota()
        If e.ColumnIndex = 1 And grdItem.Item(0, e.RowIndex).Value = 0 Then

        End If
    End Sub
    ''' <summary>
    ''' Pressing Enter is turned into Tab so the cursor moves to the next cell. Marking the key
    ''' handled stops the grid's own Enter behaviour.
    ''' </summary>
    Private Sub grdItem_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles grdItem.KeyPress
        Try
            If e.KeyChar = ControlChars.Cr Then
                SendKeys.Send("{TAB}")
                e.Handled = True
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Calcualte_tota()

    End Sub
    Private Sub grdItem_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdItem.Leave

        Call Calcualte_tota()
    End Sub

    Private Sub grdItem_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdItem.KeyDown
        ' Chr converts the key code to a character; for example, KeyValue 65 gives "A".
        vcAC = Chr(e.KeyValue).ToString
    End Sub
    ''' <summary>
    ''' In picker mode (vnCodeName = 0), starting an edit in column 1 opens frmSelectItemGroup. The
    ''' returned code and name are written to the row even if the code is not in the item master,
    ''' and then the price and discount are looked up.
    ''' </summary>
    Private Sub grdItem_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles grdItem.CellBeginEdit
        Try
            If e.ColumnIndex = 1 And vnCodeName = 0 Then
                ' A zero quantity exits without opening the picker, so the quantity in column 0
                ' must be entered first.
                If grdItem.Item(0, e.RowIndex).Value = 0 Then
                    Exit Sub
                End If
                ' The code and name are copied out before Dispose so the dialog's values are still
                ' available.
                Dim vnItFrm As New frmSelectItemGroup
                vnItFrm.ShowDialog()
                Dim vnItCode As Integer = vnItFrm.pnItCode
                Dim vcItName As String = vnItFrm.pcItName
                vnItFrm.Dispose()
                grdItem.Item(1, e.RowIndex).Value = vnItCode
                grdItem.Item(3, e.RowIndex).Value = vcItName
                Dim vnI As Integer
                For vnI = 0 To DssoDetail1.GenAGItemMaster.Count - 1
                    With DssoDetail1.GenAGItemMaster(vnI)
                        If .nItCode = vnItCode Then
                            grdItem.Item(4, e.RowIndex).Value = .nPrice
                            grdItem.Item(14, e.RowIndex).Value = .nDisc1
                            Exit For
                        End If
                    End With

                Next
            End If
            ' Starting an edit in column 2 while the code cell is blank opens SearchItem. A match
            ' fills the code, name, price and stock, with the same stock check as CellEndEdit.
            If grdItem.Item(1, e.RowIndex).Value.ToString.Trim.Length <= 0 And e.ColumnIndex = 2 Then
                Dim VnItFrm As New SearchItem
                Dim vnColor As New clsColor
                vnColor.Set_Col(VnItFrm)
                VnItFrm.ShowDialog()
                Dim vnI As Integer
                For vnI = 0 To DssoDetail1.GenAGItemMaster.Count - 1
                    With DssoDetail1.GenAGItemMaster(vnI)
                        If .nItCode = VnItFrm.pnItCode Then
                            grdItem.Item(1, e.RowIndex).Value = VnItFrm.pnItCode
                            grdItem.Item(3, e.RowIndex).Value = .cItName
                            grdItem.Item(4, e.RowIndex).Value = .nPrice
                            grdItem.Item(2, e.RowIndex).Value = 0
                            Dim objStock As New clsGetStockDetail
                            Dim vcStktb As New DSMaterialManagement
                            If MdlParameter.GlbUnerStock = 0 Then
                                vcStktb = objStock.Get_StockTable(.nItCode, pdDate, pdDate, MdlParameter.GlbSalesStore, pnCompCode, 0)
                                If vcStktb.Gen_DayClose.Count > 0 Then
                                    cmdOKKOT.Enabled = True
                                    grdItem.Item(2, e.RowIndex).Value = vcStktb.Gen_DayClose(0).nCloseQty
                                    Fill_StoreStock(.nItCode)
                                    If vcStktb.Gen_DayClose(0).nCloseQty < grdItem.Item(0, e.RowIndex).Value Then
                                        cmdOKKOT.Enabled = False
                                        MsgBox("Stock is not Present")
                                    End If
                                End If
                            End If
                            Exit For
                        End If
                    End With
                Next
                VnItFrm.Dispose()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Cell Begin Edit")
        End Try
    End Sub
    ''' <summary>
    ''' For every store loaded by Fill_Store, this looks up the item's closing quantity for pdDate
    ''' and writes it into that store's nStk1. A store with no day-close row keeps its current nStk1
    ''' value.
    ''' </summary>
    Private Sub Fill_StoreStock(ByVal vnItCode As Integer)
        Try
            Dim objStock As New clsGetStockDetail
            Dim vcStktb As New DSMaterialManagement
            For vni As Integer = 0 To DssoDetail1.GenSalesStore1.Count - 1
                With DssoDetail1.GenSalesStore1(vni)
                    vcStktb = New DSMaterialManagement
                    vcStktb = objStock.Get_StockTable(vnItCode, pdDate, pdDate, .nSellStore, pnCompCode, 0)
                    If vcStktb.Gen_DayClose.Count > 0 Then .nStk1 = vcStktb.Gen_DayClose(0).nCloseQty
                End With
            Next

            Dim vnCol As New DataGridViewColumn
            vnCol = grdItem.Columns(1)
            If grdItem.SortedColumn Is vnCol Then

            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Fill Other Store")
        End Try

    End Sub

    ''' <summary>
    ''' Saves the pending lines as order items. It opens a connection, starts a transaction and
    ''' binds both adapters to it. It then finds the order code and appends one order item per
    ''' Gen_AGInvItem row before committing. vnFlg is 1 from BeginTransaction until the commit, and
    ''' the catch rolls back only while it is 1.
    ''' </summary>
    Private Sub cmdOKKOT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOKKOT.Click
        Dim vnFlg As Integer = 0
        Dim vcNewMast As DSSODetail.Gen_AGOrderMastRow = Nothing
        Dim clsG As New GeneralConnection()
        clsG.cnn("OPEN")
        Trn = clsG.Business_conn.BeginTransaction
        vnFlg = 1
        Try
            ' EndCurrentEdit pushes pending edits from bound controls into the dataset rows before
            ' they are read.
            Me.BindingContext(DssoDetail1, "Gen_AGInvMast").EndCurrentEdit()
            Me.BindingContext(DssoDetail1, "Gen_AGInvItem").EndCurrentEdit()
            Gen_AGOrderMastTableAdapter1.Connection = clsG.Business_conn
            Gen_AGOrderMastTableAdapter1.Transaction = Trn
            Gen_AGOrderItemTableAdapter1.Connection = clsG.Business_conn
            Gen_AGOrderItemTableAdapter1.Transaction = Trn
            Dim vnOrderCode As Double = 0
            ' An order master already in memory supplies the code directly. Otherwise the open
            ' master for this table and store, with nOpen NULL or 0, is looked up, and the first
            ' row is used.
            If DssoDetail1.Gen_AGOrderMast.Count <= 0 Then
                Dim clsTES As New clsTestDataSet
                ' The lookup runs on the same connection inside the open transaction, so it sees
                ' the same data as the inserts that follow.
                If clsTES.call_datset_withConn(clsG.Business_conn, Trn, " Select * from  Gen_AGOrderMast where  nTableCode = " & vnTable & " And isnull(nOpen,0) = 0  And nSellStore = " & MdlParameter.GlbSalesStore, " ", " ", 0) Then
                    If clsTES.TempDataset.Tables(0).Rows.Count > 0 Then
                        vnOrderCode = clsTES.TempDataset.Tables(0).Rows(0)("nOrderCode")
                    Else
                        ' No open master exists, so a new one is added with the table, today's
                        ' date, the current user and the sales store, and is inserted through the
                        ' adapter.
                        vcNewMast = DssoDetail1.Gen_AGOrderMast.AddGen_AGOrderMastRow(vnTable, Now.Date, 0, 0, MdlParameter.GlbUserCode, MdlParameter.GlbSalesStore)
                        Gen_AGOrderMastTableAdapter1.Update(DssoDetail1.Gen_AGOrderMast)
                        ' The new key is read from the insert command's @vnOut output parameter
                        ' after Update. This depends on the adapter's InsertCommand declaring that
                        ' parameter.
                        vnOrderCode = Gen_AGOrderMastTableAdapter1.Adapter.InsertCommand.Parameters("@vnOut").Value
                    End If
                Else
                    vnFlg = 1
                    ' A failed lookup throws so the catch rolls back and reports the error
                    ' message.
                    Throw New Exception(clsTES.cErr_msg)
                End If
            Else
                vnOrderCode = DssoDetail1.Gen_AGOrderMast(0).nOrderCode
            End If
            Dim vni As Integer
            For vni = 0 To DssoDetail1.Gen_AGInvItem.Count - 1
                With DssoDetail1.Gen_AGInvItem(vni)
                    ' Each pending line becomes an order item carrying the order code, item,
                    ' quantity, rate, name and table number. The line's nStock is kept only when
                    ' stock checking is on (GlbUnerStock = 0); otherwise 0 is stored.
                    DssoDetail1.Gen_AGOrderItem.AddGen_AGOrderItemRow(vnOrderCode, .nItCode, .nQty, 0, .nRate, "", 0, .cItName, vnTable.ToString, IIf(MdlParameter.GlbUnerStock = 0, .nStock, 0))
                End With
            Next
            Gen_AGOrderItemTableAdapter1.Update(DssoDetail1.Gen_AGOrderItem)
            ' vnFlg is cleared right after Commit, so a failure later in printing or closing no
            ' longer triggers a rollback.
            Trn.Commit()
            vnFlg = 0
            ' Printing runs only when chkPrintKOT is unchecked, and after the commit, so printing
            ' problems cannot undo the saved order.
            If chkPrintKOT.Checked = False Then
                Call Print_Invoice(vnOrderCode)
            End If
            Me.Close()
        Catch ex As Exception
            ' On failure, the new master row is removed from memory and the order items are
            ' cleared, so a retry rebuilds them. The pending Gen_AGInvItem lines stay in place for
            ' that retry.
            If vnFlg = 1 Then
                If vcNewMast IsNot Nothing Then
                    DssoDetail1.Gen_AGOrderMast.Rows.Remove(vcNewMast)
                End If
                DssoDetail1.Gen_AGOrderItem.Clear()
                Trn.Rollback()
            End If
            MsgBox(ex.Message, , "OK")
        Finally
            ' The connection is closed on success and failure alike.
            clsG.cnn("CLS")
        End Try
    End Sub
    ''' <summary>
    ''' Prints the order slip. It fills Rpt_PrintBill_Grp from the Get_Print_Order query, grouped
    ''' when chkGRP is checked, and binds the whole dataset to the report. It sets header parameters
    ''' from MdlParameter, prints, and then marks each listed row with nPrint = 1.
    ''' </summary>
    Private Sub Print_Invoice(ByVal vnInvNo As Double)
        Try
            Dim vnGenKOT As Integer = 0
            If chkGRP.Checked = True Then
                vnGenKOT = 1
            End If
            Dim Str As String = clsAllString.Get_Print_Order(vnInvNo, vnGenKOT)
            DssoDetail1.Rpt_PrintBill_Grp.Clear()
            DssoDetail1.Rpt_PrintBill.Clear()
            DssoDetail1.RptTaxAmt.Clear()
            Dim cSQlCn As String = "SELECT isnull(GenAGItemPrimary.nItPrimaryCode,0) as nItPrimaryCode FROM Gen_AGInvItem   INNER JOIN Gen_AGInvMast ON Gen_AGInvItem.nInvCode = Gen_AGInvMast.nInvCode INNER JOIN  " _
                                   & " GenAGItemMaster ON Gen_AGInvItem.nItCode = GenAGItemMaster.nItCode LEFT OUTER JOIN " _
                                   & " GenAGItemPrimary ON GenAGItemMaster.nItPrimaryCode = GenAGItemPrimary.nItPrimaryCode where  Gen_AGInvItem.nInvCode = " & vnInvNo _
                                   & " Group by GenAGItemPrimary.nItPrimaryCode"
            Dim clsTST As New clsTestDataSet
            Dim rptDoc As New RptPrintKOT_Grp
            DssoDetail1.Rpt_PrintBill_Grp.Clear()
            DssoDetail1.Rpt_PrintBill.Clear()
            Fill_Adp(Str, DssoDetail1.Rpt_PrintBill_Grp.TableName)
            Dim cDS As New DSSODetail
            Dim Dst As New DataTable
            Dst = DssoDetail1.Rpt_PrintBill_Grp
            rptDoc.SetDataSource(DssoDetail1)
            rptDoc.SetParameterValue("cCompName", MdlParameter.GlbBrandName)
            rptDoc.SetParameterValue("cAddress", IIf(MdlParameter.GlbManageBy.Trim.Length > 0, vbCrLf & MdlParameter.GlbManageBy, "") & IIf(MdlParameter.GlbCompName.Trim.Length > 0, vbCrLf & MdlParameter.GlbCompName, "") & vbCrLf & MdlParameter.GlbCompAdd1 & vbCrLf & IIf(MdlParameter.GlbCompAdd2.Trim.Length > 0, MdlParameter.GlbCompAdd2 & vbCrLf, "") & IIf(MdlParameter.GlbCompAdd3.Trim.Length > 0, MdlParameter.GlbCompAdd3 & vbCrLf, "") & MdlParameter.GlbCompCity & IIf(MdlParameter.GlbWebSite.Trim.Length > 0, vbCrLf & MdlParameter.GlbWebSite, "") & IIf(MdlParameter.GlbEmail.Trim.Length > 0, vbCrLf & MdlParameter.GlbEmail, ""))
            rptDoc.SetParameterValue("cWeb", IIf(MdlParameter.GlbWebSite.Trim.Length > 0, " on " & vbCrLf & MdlParameter.GlbWebSite, ""))
            rptDoc.SetParameterValue("cSlogan", IIf(MdlParameter.GlbSlogan.Trim.Length > 0, vbCrLf & MdlParameter.GlbSlogan, ""))
            rptDoc.SetParameterValue("cEnterPrise", "")
            rptDoc.SetParameterValue("nBilltot", 0)
            rptDoc.SetParameterValue("cDuplicate", "")
            ' Prints one uncollated copy; page bounds of 0 and 0 print every page.
            rptDoc.PrintToPrinter(1, False, 0, 0)

            Dim clsTST1 As New clsTestDataSet
            ' Each report row's nInvItemCode is used as the nOrderItemCode to mark as printed.
            For vni As Integer = 0 To DssoDetail1.Rpt_PrintBill_Grp.Count - 1
                clsTST.ExecuteCommand("Update Gen_AGOrderItem set nPrint = 1 where nOrderItemCode = " & DssoDetail1.Rpt_PrintBill_Grp(vni).nInvItemCode, " ", " ", 0)
            Next
        Catch ex As Exception
            MsgBox(ex.Message, , "Print Invoice")
        End Try
    End Sub
    ''' <summary>
    ''' Opens a connection for this call only and fills the named table of DssoDetail1 from the
    ''' query. Errors are shown in a message box and swallowed, so the caller carries on with
    ''' whatever rows were loaded.
    ''' </summary>
    Private Sub Fill_Adp(ByVal Str As String, ByVal cTableName As String)

        Try
            Dim CnnGeneral As New GeneralConnection
            CnnGeneral.cnn("OPEN")
            Dim adp As New SqlClient.SqlDataAdapter(Str, CnnGeneral.Business_conn)
            adp.Fill(DssoDetail1, cTableName)
            CnnGeneral.cnn("CLS")

        Catch ex As Exception
            MsgBox(ex.Message, , "Fill_Adp")
        End Try

    End Sub
    Private Sub grdItem_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdItem.CellContentClick

    End Sub

    ''' <summary>
    ''' Follows the same steps as Fill_Adp and reports errors under the same caption.
    ''' </summary>
    Private Sub Fill_Adp_Button(ByVal Str As String, ByVal cTableName As String)

        Try
            Dim CnnGeneral As New GeneralConnection
            CnnGeneral.cnn("OPEN")
            Dim adp As New SqlClient.SqlDataAdapter(Str, CnnGeneral.Business_conn)
            adp.Fill(DssoDetail1, cTableName)
            CnnGeneral.cnn("CLS")

        Catch ex As Exception
            MsgBox(ex.Message, , "Fill_Adp")
        End Try

    End Sub
    ''' <summary>
    ''' Reloads the item group table that Fill_Button reads. It must run before Fill_Button.
    ''' </summary>
    Private Sub Fill_Group()
        Dim vcStr As String
        Try
            vcStr = clsAllString.Get_ItemGroup_Only
            DssoDetail1.GenAGItemPrimary.Clear()
            Fill_Adp(vcStr, DssoDetail1.GenAGItemPrimary.TableName)
        Catch ex As Exception
            MsgBox(ex.Message, , "Fill Group")
        End Try

    End Sub
    ''' <summary>
    ''' First hides and disables all 36 buttons cmdGrp1 to cmdGrp36, found by name in PnlItemGroup.
    ''' It then shows one button per group row, so 10 groups light up cmdGrp1 to cmdGrp10, and
    ''' groups beyond the 36th get no button.
    ''' </summary>
    Private Sub Fill_Button()
        Try
            Dim vcBttn As New Button
            Dim vnI As Integer
            For vnI = 1 To 36
                vcBttn = DirectCast(PnlItemGroup.Controls.Item("cmdGrp" & vnI), Button)
                vcBttn.Enabled = False
                vcBttn.Visible = False
            Next
            For vnI = 0 To 35
                If DssoDetail1.GenAGItemPrimary.Count <= vnI Then
                    Exit For
                Else
                    ' + binds tighter than &, so vnI + 1 is computed first; vnI = 0 gives
                    ' "cmdGrp1".
                    vcBttn = DirectCast(PnlItemGroup.Controls.Item("cmdGrp" & vnI + 1), Button)
                    vcBttn.Enabled = True
                    vcBttn.Visible = True
                    vcBttn.Text = DssoDetail1.GenAGItemPrimary(vnI).cItPrimary
                    ' The group code kept in Tag is what each group button's click handler passes
                    ' to call_item.
                    vcBttn.Tag = DssoDetail1.GenAGItemPrimary(vnI).nItPrimaryCode
                    vcBttn.ForeColor = Color.Blue
                    vcBttn.Font = New Font("Arial", 8)
                    vcBttn.TextAlign = ContentAlignment.BottomCenter
                    If DssoDetail1.GenAGItemPrimary(vnI).cPrimarySImage.Trim.Length > 0 Then
                        vcBttn.BackgroundImageLayout = ImageLayout.Stretch
                        ' The image path is relative to the application folder. Copying the bitmap
                        ' lets Using dispose the file-backed image, so the file is not left
                        ' locked.
                        Using vcImg As New Bitmap(System.Windows.Forms.Application.StartupPath & "\" & DssoDetail1.GenAGItemPrimary(vnI).cPrimarySImage)
                            vcBttn.BackgroundImage = New Bitmap(vcImg)
                        End Using
                    End If

                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message, , "Fill Button")
        End Try
    End Sub
    ''' <summary>
    ''' Group data is loaded before the buttons are built from it.
    ''' </summary>
    Private Sub Refresh_form_button()
        Try
            Fill_Group()
            Fill_Button()
        Catch ex As Exception
            MsgBox(ex.Message, , "Refresh Form")
        End Try
    End Sub
    ''' <summary>
    ''' Opens frmSelectItem for the chosen group. When that form reports pbValid, its code, name and
    ''' quantity are copied into the text boxes and cmdOK is clicked, so the line is added
    ''' immediately.
    ''' </summary>
    Private Sub call_item(ByVal vnGrpCode)
        Try
            Dim vnSelect As New frmSelectItem
            vnSelect.pnGrpCode = vnGrpCode
            vnSelect.ShowDialog()
            If vnSelect.pbValid = True Then
                pnItCode = vnSelect.pnItCode
                pcItName = vnSelect.pcItName
                txtQty.Text = vnSelect.txtQty.Text
                txtBarCode.Text = vnSelect.pnItCode
                txtITemName.Text = vnSelect.pcItName
                cmdOK.PerformClick()
            End If
            vnSelect.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message, , "Select Item")
        End Try
    End Sub

    ''' <summary>
    ''' Each group button passes its Tag, the group code set by Fill_Button.
    ''' </summary>
    Private Sub cmdGrp1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp1.Click
        Call call_item(cmdGrp1.Tag)
    End Sub

    Private Sub cmdGrp2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp2.Click
        Call call_item(cmdGrp2.Tag)
    End Sub

    Private Sub cmdGrp3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp3.Click
        Call call_item(cmdGrp3.Tag)
    End Sub

    Private Sub cmdGrp4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp4.Click
        Call call_item(cmdGrp4.Tag)
    End Sub

    Private Sub cmdgrp5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdgrp5.Click
        Call call_item(cmdgrp5.Tag)
    End Sub

    Private Sub cmdGrp6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp6.Click
        Call call_item(cmdGrp6.Tag)
    End Sub

    Private Sub cmdGrp7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp7.Click
        Call call_item(cmdGrp7.Tag)
    End Sub

    Private Sub cmdGrp8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp8.Click
        Call call_item(cmdGrp8.Tag)
    End Sub

    Private Sub cmdGrp9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp9.Click
        Call call_item(cmdGrp9.Tag)
    End Sub

    Private Sub cmdGrp10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp10.Click
        Call call_item(cmdGrp10.Tag)
    End Sub

    Private Sub cmdGrp11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp11.Click
        Call call_item(cmdGrp11.Tag)
    End Sub

    Private Sub cmdGrp12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp12.Click
        Call call_item(cmdGrp12.Tag)
    End Sub

    Private Sub cmdGrp13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp13.Click
        Call call_item(cmdGrp13.Tag)
    End Sub

    Private Sub cmdGrp14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp14.Click
        Call call_item(cmdGrp14.Tag)
    End Sub

    Private Sub cmdGrp15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp15.Click
        Call call_item(cmdGrp15.Tag)
    End Sub

    Private Sub cmdGrp16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp16.Click
        Call call_item(cmdGrp16.Tag)
    End Sub

    Private Sub cmdGrp17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp17.Click
        Call call_item(cmdGrp17.Tag)
    End Sub

    Private Sub cmdGrp18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp18.Click
        Call call_item(cmdGrp18.Tag)
    End Sub

    Private Sub cmdGrp19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp19.Click
        Call call_item(cmdGrp19.Tag)
    End Sub

    Private Sub cmdGrp20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp20.Click
        Call call_item(cmdGrp20.Tag)
    End Sub

    Private Sub cmdGrp21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp21.Click
        Call call_item(cmdGrp21.Tag)
    End Sub

    Private Sub cmdGrp22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp22.Click
        Call call_item(cmdGrp22.Tag)
    End Sub

    Private Sub cmdGrp23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp23.Click
        Call call_item(cmdGrp23.Tag)
    End Sub

    Private Sub cmdGrp24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp24.Click
        Call call_item(cmdGrp24.Tag)
    End Sub

    Private Sub cmdGrp25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp25.Click
        Call call_item(cmdGrp25.Tag)
    End Sub

    Private Sub cmdGrp26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp26.Click
        Call call_item(cmdGrp26.Tag)
    End Sub

    Private Sub cmdGrp27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp27.Click
        Call call_item(cmdGrp27.Tag)
    End Sub

    Private Sub cmdGrp28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp28.Click
        Call call_item(cmdGrp28.Tag)
    End Sub

    Private Sub cmdGrp29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp29.Click
        Call call_item(cmdGrp29.Tag)
    End Sub

    Private Sub cmdgrp30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdgrp30.Click
        Call call_item(cmdgrp30.Tag)
    End Sub

    Private Sub cmdGrp31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp31.Click
        Call call_item(cmdGrp31.Tag)
    End Sub

    Private Sub cmdGrp32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp32.Click
        Call call_item(cmdGrp32.Tag)
    End Sub

    Private Sub cmdGrp33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp33.Click
        Call call_item(cmdGrp33.Tag)
    End Sub

    Private Sub cmdGrp34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp34.Click
        Call call_item(cmdGrp34.Tag)
    End Sub

    Private Sub cmdGrp35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp35.Click
        Call call_item(cmdGrp35.Tag)
    End Sub

    Private Sub cmdGrp36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrp36.Click
        Call call_item(cmdGrp36.Tag)
    End Sub

    ''' <summary>
    ''' Appends one keypad character to the quantity; for example, pressing 1 then 2 gives "12".
    ''' </summary>
    Private Sub Update_text(ByVal vcQty As String)
        Try
            txtQty.Text = txtQty.Text & vcQty.ToString

        Catch ex As Exception
            MsgBox(ex.Message, , "")
        End Try

    End Sub

    ''' <summary>
    ''' The digit buttons append their own caption, so the caption text must be the digit.
    ''' </summary>
    Private Sub cmd1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd1.Click
        Update_text(cmd1.Text)
    End Sub

    Private Sub cmd2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2.Click
        Update_text(cmd2.Text)
    End Sub

    Private Sub cmd3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd3.Click
        Update_text(cmd3.Text)
    End Sub

    Private Sub cmd4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd4.Click
        Update_text(cmd4.Text)
    End Sub

    Private Sub cmd5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd5.Click
        Update_text(cmd5.Text)
    End Sub

    Private Sub cmd6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd6.Click
        Update_text(cmd6.Text)
    End Sub

    Private Sub cmd7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd7.Click
        Update_text(cmd7.Text)
    End Sub

    Private Sub cmd8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd8.Click
        Update_text(cmd8.Text)
    End Sub

    Private Sub cmd9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd9.Click
        Update_text(cmd9.Text)
    End Sub

    Private Sub cmd0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd0.Click
        Update_text(cmd0.Text)
    End Sub

    ''' <summary>
    ''' Removes the last character using the trimmed length. For example, "12" becomes "1", and an
    ''' empty box shows a message instead.
    ''' </summary>
    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        Try
            If txtQty.Text.Trim.Length > 0 Then
                txtQty.Text = txtQty.Text.Substring(0, txtQty.Text.Trim.Length - 1)
            Else
                MsgBox("Nothing", , Nothing)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , Nothing)
        End Try
    End Sub


    ''' <summary>
    ''' Needs both a code and a name, and turns the typed quantity into a Gen_AGInvItem row using
    ''' the item master's price and tax fields. Stock and discount are set to 0. If no master row
    ''' has the code, nothing is added and no message appears.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Try
            If txtBarCode.Text.Trim.Length <= 0 Or txtITemName.Text.Trim.Length <= 0 Then
                MsgBox("Item Not Selected", , Nothing)
                Exit Sub
            End If
            Dim vnQty As Double = 0
            If txtQty.Text.Trim.Length > 0 Then
                ' Val reads leading digits, so "3" gives 3 and "2x" gives 2. A blank box defaults
                ' to 1 and writes "1" back.
                vnQty = Val(txtQty.Text)
            Else
                If txtBarCode.Text.Trim.Length > 0 Then
                    txtQty.Text = "1"
                    vnQty = 1
                End If
            End If
            Dim vni As Integer
            For vni = 0 To DssoDetail1.GenAGItemMaster.Count - 1
                With DssoDetail1.GenAGItemMaster(vni)
                    Dim vcRow As DSSODetail.Gen_AGInvItemRow
                    If .nItCode = txtBarCode.Text Then
                        vcRow = DssoDetail1.Gen_AGInvItem.NewGen_AGInvItemRow()
                        vcRow.nACCess = .nACCess
                        vcRow.nInvCode = 0
                        vcRow.nOrderCode = 0
                        vcRow.nItCode = txtBarCode.Text
                        vcRow.nQty = vnQty
                        vcRow.nRate = .nPrice
                        vcRow.cComment = ""
                        vcRow.nStatus = 0
                        vcRow.cItName = txtITemName.Text
                        vcRow.nStock = 0
                        vcRow.cHSNCode = .cHSNCode
                        vcRow.nCGST = .nCGST
                        vcRow.nSGST = .nSGST
                        vcRow.nCess = .nCess
                        vcRow.nACCGST = .nACCGST
                        vcRow.nACSGST = .nACSGST
                        vcRow.nSel = 0
                        vcRow.nDisc1 = 0
                        vcRow.nIGST = .nIGST
                        DssoDetail1.Gen_AGInvItem.AddGen_AGInvItemRow(vcRow)
                        ' Only the first matching master row is added, and the method then exits.
                        Exit Sub
                    End If
                End With
            Next
        Catch ex As Exception
            MsgBox(ex.Message, , Nothing)
        End Try
    End Sub


    ''' <summary>
    ''' Finds the first open order for this table and store, fills frmPreviousOrder's own dataset
    ''' with its lines, and shows them modally. With no open order, it shows a message instead.
    ''' </summary>
    Private Sub cmdPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrevious.Click
        Try
            Dim Str As String = " Select nOrderCode from  Gen_AGOrderMast where  nTableCode = " & vnTable & " And isnull(nOpen,0) = 0  And nSellStore = " & MdlParameter.GlbSalesStore
            Dim tst As New clsTestDataSet
            If tst.call_datset(Str, " ", " ", 0) Then
                If tst.TempDataset.Tables(0).Rows.Count > 0 Then
                    Str = clsAllString.Get_Print_Order_View(tst.TempDataset.Tables(0).Rows(0)("nOrderCode"))
                    Dim vnfrm As New frmPreviousOrder

                    Dim CnnGeneral As New GeneralConnection
                    CnnGeneral.cnn("OPEN")
                    Dim adp As New SqlClient.SqlDataAdapter(Str, CnnGeneral.Business_conn)
                    adp.Fill(vnfrm.DssoDetail1.Gen_AGInvItem)
                    vnfrm.ShowDialog()
                    vnfrm.Dispose()
                Else
                    MsgBox("No Open Order for this Table", , Nothing)
                    Exit Sub
                End If
            Else
                Throw New Exception(tst.cErr_msg)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Previous Click")
        End Try
    End Sub

    ''' <summary>
    ''' Loads the open order's lines and copies each into frmInvoiceNewEntry's dataset, then shows
    ''' that form maximized. If the invoice form reports pbTableSucess, every open master for this
    ''' table and store is marked nOpen = 1. This form then closes whatever the outcome.
    ''' </summary>
    Private Sub cmdInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInvoice.Click
        Try
            Dim Str As String = " Select nOrderCode from  Gen_AGOrderMast where  nTableCode = " & vnTable & " And isnull(nOpen,0) = 0  And nSellStore = " & MdlParameter.GlbSalesStore
            Dim tst As New clsTestDataSet
            If tst.call_datset(Str, " ", " ", 0) Then
                If tst.TempDataset.Tables(0).Rows.Count > 0 Then
                    Str = clsAllString.Get_Print_Order_View_inv(tst.TempDataset.Tables(0).Rows(0)("nOrderCode"))
                    Dim vnfrm As New frmInvoiceNewEntry

                    Dim CnnGeneral As New GeneralConnection
                    CnnGeneral.cnn("OPEN")
                    ' Clearing Gen_AGInvItem here discards any pending lines that were not yet
                    ' sent with OK KOT.
                    DssoDetail1.Gen_AGInvItem.Clear()
                    Dim adp As New SqlClient.SqlDataAdapter(Str, CnnGeneral.Business_conn)
                    adp.Fill(DssoDetail1.Gen_AGInvItem)

                    For vni As Integer = 0 To DssoDetail1.Gen_AGInvItem.Count - 1
                        With DssoDetail1.Gen_AGInvItem(vni)
                            Dim vcRw As DSSODetail.Gen_AGInvItemRow
                            vcRw = vnfrm.DssoDetail1.Gen_AGInvItem.NewGen_AGInvItemRow
                            vcRw.cItName = .cItName
                            vcRw.nInvCode = 0
                            vcRw.nOrderCode = tst.TempDataset.Tables(0).Rows(0)("nOrderCode")
                            vcRw.nItCode = .nItCode
                            vcRw.nQty = .nQty
                            vcRw.nRate = .nRate
                            ' The line total is quantity times rate; for example, 2 × 150 gives
                            ' 300. The AC tax fields are set to zero on the copied rows.
                            vcRw.nTotal = .nQty * .nRate
                            vcRw.nPrint = 0
                            vcRw.nStock = .nStock

                            vcRw.nSGST = .nSGST
                            vcRw.nCGST = .nCGST
                            vcRw.nIGST = .nIGST
                            vcRw.nCess = .nCess
                            vcRw.nACCess = 0
                            vcRw.nACCGST = 0
                            vcRw.nACSGST = 0
                            vcRw.nDisc1 = .nDisc1

                            vnfrm.DssoDetail1.Gen_AGInvItem.AddGen_AGInvItemRow(vcRw)
                        End With
                    Next
                    vnfrm.pbFromTable = True
                    vnfrm.pnCompCode = pnCompCode
                    vnfrm.pnTableCode = vnTable
                    vnfrm.txtTable.Text = vnTable
                    vnfrm.txtTable.ReadOnly = True
                    vnfrm.pdED_DT = pdED_DT
                    vnfrm.pdST_DT = pdST_DT
                    vnfrm.WindowState = FormWindowState.Maximized
                    vnfrm.ShowDialog()
                    If vnfrm.pbTableSucess = True Then
                        ' Once the order is marked closed, later lookups no longer find it, so the
                        ' next OK KOT for this table creates a new master.
                        tst.ExecuteCommand(" Update Gen_AGOrderMast  set nOpen = 1 Where nTableCode = " & vnTable & " And isnull(nOpen,0) = 0  And nSellStore = " & MdlParameter.GlbSalesStore, " ", " ", 0)

                    End If
                    vnfrm.Dispose()
                    Me.Close()
                Else
                    MsgBox("No Open Order for this Table", , Nothing)
                    Exit Sub
                End If
            Else
                Throw New Exception(tst.cErr_msg)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Previous Click")
        End Try
    End Sub

    Private Sub cmdBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBack.Click

    End Sub
End Class
