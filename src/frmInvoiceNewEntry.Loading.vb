' Loads the invoice entry form's data and sets its starting control state. Refresh_form drives the
' load: it fills stores, general settings, invoice types, discounts and the item master, then
' either opens a blank bill or loads an existing invoice (pnOrderNo), and finally rebuilds grid
' lines from the user's pending current-sale entries while checking stop-sell flags and stock.
' Queries run through the Fill_Adp overloads, which fill a named table in the shared typed dataset
' DssoDetail1 or in a dataset the caller supplies. Failures are shown in a message box and
' swallowed, so a failed step leaves its table empty and loading goes on. Order matters:
' Gen_TortaLioType is filled before Fill_Master maps the saved invoice type to a combo index.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class frmInvoiceNewEntry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills table cTableName in the dataset passed as dsso rather than in DssoDetail1, opening a
    ''' GeneralConnection just for this query. Fill adds rows to whatever the table already holds,
    ''' so callers clear the table first when they want a fresh load.
    ''' </summary>
    Private Sub Fill_Adp(ByVal Str As String, ByVal cTableName As String, ByVal dsso As DSSODetail)
        Dim SqlDataAdapter1 As SqlDataAdapter
        Try
            Dim ClsConnection As New GeneralConnection
            ClsConnection.cnn("OPEN")
            SqlDataAdapter1 = New SqlDataAdapter(Str, ClsConnection.Business_conn)
            SqlDataAdapter1.Fill(dsso, cTableName)
            ClsConnection.cnn("CLS")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Fill_Adp")
        End Try
    End Sub
    ''' <summary>
    ''' Same as the overload above, but it always fills DssoDetail1, the dataset that every loader
    ''' in this file uses.
    ''' </summary>
    Private Sub Fill_Adp(ByVal Str As String, ByVal cTableName As String)
        Dim SqlDataAdapter1 As SqlDataAdapter
        Try
            Dim ClsConnection As New GeneralConnection
            ClsConnection.cnn("OPEN")
            SqlDataAdapter1 = New SqlDataAdapter(Str, ClsConnection.Business_conn)
            SqlDataAdapter1.Fill(DssoDetail1, cTableName)
            ClsConnection.cnn("CLS")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Fill_Adp")
        End Try
    End Sub

    ''' <summary>
    ''' Runs the select on a connection and transaction the caller owns and fills
    ''' DsMaterialManagement1; it never opens or closes SqlConn. The select command is given Trn
    ''' because SqlClient will not run a command on a connection with a pending local transaction
    ''' unless the command carries that transaction.
    ''' </summary>
    Private Sub Fill_Adp(ByVal SqlConn As SqlConnection, ByVal Trn As SqlTransaction, ByVal Str As String, ByVal cTableName As String)
        Dim SqlDataAdapter1 As SqlDataAdapter
        Try
            SqlDataAdapter1 = New SqlDataAdapter(Str, SqlConn)
            '****************************Line to handle Transaction *******************************************
            SqlDataAdapter1.SelectCommand.Transaction = Trn
            SqlDataAdapter1.Fill(DsMaterialManagement1, cTableName)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Fill_Adp")
        End Try
    End Sub

    ''' <summary>
    ''' Loads the header of an existing invoice when pnOrderNo is positive and the form was not
    ''' opened from a table; otherwise it starts a new master row and fills in the default tax
    ''' rates.
    ''' </summary>
    Private Sub Fill_Master()
        Dim nCount As Integer
        Try
            If pnOrderNo > 0 And pbFromTable = False Then
                DssoDetail1.Gen_AGInvMast.Clear()
                DssoDetail1.Gen_AGInvMast.AcceptChanges()
                ' Clearing and then accepting leaves the table empty with no pending changes, so
                ' only the requested invoice is present after the fill.
                Fill_Adp("Select * from Gen_AGInvMast where nInvCode = " & pnOrderNo, DssoDetail1.Gen_AGInvMast.TableName)
                If DssoDetail1.Gen_AGInvMast.Count > 0 Then
                    ' Only the first returned row is read. The saved discount goes into txtDisc
                    ' only when nDiscType is 1.
                    nDiscType = DssoDetail1.Gen_AGInvMast(0).nDiscType
                    txtPartyName.Text = DssoDetail1.Gen_AGInvMast(0).cPartyName
                    txtEmail.Text = DssoDetail1.Gen_AGInvMast(0).cEmail
                    txtMobile.Text = DssoDetail1.Gen_AGInvMast(0).cMobileNo
                    If nDiscType = 1 Then
                        txtDisc.Text = DssoDetail1.Gen_AGInvMast(0).nDisc
                    End If
                    ' Row positions match combo indexes because cmbType is bound to this table,
                    ' which is loaded ordered by nInvType. For example, with types 1, 2 and 5 and
                    ' a saved nInvType of 5, the index is 2. If nothing matches, the selection is
                    ' left as it is.
                    For nCount = 0 To DssoDetail1.Gen_TortaLioType.Count - 1
                        If DssoDetail1.Gen_TortaLioType(nCount).nInvType = DssoDetail1.Gen_AGInvMast(0).nInvType Then
                            cmbType.SelectedIndex = nCount
                            Exit For
                        End If
                    Next
                End If
                grdItem.Focus()
            Else
                ' AddNew through the form's BindingContext gives the bound controls a fresh master
                ' row to edit.
                ' The new bill row starts dated now, so the date pickers bound to dDate have a date
                ' to show (Mono's binding throws on a DBNull date).
                DssoDetail1.Gen_AGInvMast.dDateColumn.DefaultValue = Now
                Me.BindingContext(DssoDetail1, "Gen_AGInvMast").AddNew()
                ' A positive pnTableCode is copied into txtTable for the new bill.
                If pnTableCode > 0 Then
                    txtTable.Text = pnTableCode
                End If
                '*** Pick up Last Tax Value and Save as Default ******************************************************
                Dim clsGet1 As New clsTestDataSet
                ' The default tax percentages and labels come from the first GenTortaLioCompInfo
                ' row. If the query fails or returns no rows, the VAT and additional VAT
                ' percentages fall back to "0". The discount percent is "0" in every branch.
                If clsGet1.call_datset("Select * from GenTortaLioCompInfo", " ", " ", 0) = True Then
                    If clsGet1.TempDataset.Tables(0).Rows.Count > 0 Then
                        txtDiscPer.Text = "0"
                        txtVatPer.Text = clsGet1.TempDataset.Tables(0).Rows(0).Item("nVat")
                        txtAVatPer.Text = clsGet1.TempDataset.Tables(0).Rows(0).Item("nAVat")
                        lblvat.Text = clsGet1.TempDataset.Tables(0).Rows(0).Item("cVatName")
                        lblavat.Text = clsGet1.TempDataset.Tables(0).Rows(0).Item("cAVatName")
                    Else
                        txtVatPer.Text = "0"
                        txtAVatPer.Text = "0"
                        txtDiscPer.Text = "0"
                    End If
                Else
                    txtVatPer.Text = "0"
                    txtAVatPer.Text = "0"
                    txtDiscPer.Text = "0"
                End If
                grdItem.Focus()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Fill Master")
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the invoice lines for pnOrderNo; for a new bill, Refresh_form calls this while
    ''' pnOrderNo is 0.
    ''' </summary>
    Private Sub Fill_Item()
        Try
            DssoDetail1.Gen_AGInvItem.Clear()
            Fill_Adp(clsAllString.Get_All_Invoice_Item(pnOrderNo), DssoDetail1.Gen_AGInvItem.TableName)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Fill Item")
        End Try
    End Sub
    Private Sub Fill_ItemMaster()
        Try
            DssoDetail1.GenAGItemMaster.Clear()
            DssoDetail1.GenAGItemMaster.AcceptChanges()

            ' GenAGItemMaster becomes the lookup that Refresh_form searches when it rebuilds
            ' pending sale lines.
            Fill_Adp(clsAllString.Get_AllItemMaster_CodeItem(0), DssoDetail1.GenAGItemMaster.TableName)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Fill Item Master")
        End Try
    End Sub
    Private Sub Fill_Invoice_Type()
        Try
            DssoDetail1.Gen_TortaLioType.Clear()
            ' The nInvType ordering is what lets Fill_Master use a row position as the cmbType
            ' index.
            Fill_Adp("Select * from Gen_TortaLioType Order by nInvType", DssoDetail1.Gen_TortaLioType.TableName)
            With cmbType
                .DataSource = DssoDetail1.Gen_TortaLioType
                .ValueMember = "nInvType"
                .DisplayMember = "cInvType"
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Fill Invoice")
        End Try
    End Sub
    Private Sub Fill_disc()
        Try
            DssoDetail1.GenAGDisc.Clear()
            DssoDetail1.GenAGDisc.AcceptChanges()
            ' cmbDisc is bound here but stays disabled until Ctrl+D is pressed while vnDisc1 is 1.
            Fill_Adp("Select * from GenAGDisc", DssoDetail1.GenAGDisc.TableName)
            With cmbDisc
                .DataSource = DssoDetail1.GenAGDisc
                .ValueMember = "nDiscCode"
                .DisplayMember = "cDiscName"
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Fill Disc")
        End Try
    End Sub
    ''' <summary>
    ''' Starts with the quantity group, item groups and delete button disabled, and turns them on
    ''' only when nScreen in the first GenGeneralFunction row is 1. Because of isnull, a null
    ''' nScreen or nItem reads as 0, which keeps touch mode off.
    ''' </summary>
    Private Sub Set_NameCode()
        Try
            grpQty.Enabled = False
            PnlItemGroup.Enabled = False
            cmdDelete.Visible = False
            grdItem.Focus()
            Dim clsGetData1 As New clsTestDataSet
            If clsGetData1.call_datset("SELECT     nGenCode, nCodeName,isnull(nScreen,0) as nScreen, isnull(nItem,0) as nItem FROM GenGeneralFunction", " ", " ", 0) = True Then
                If clsGetData1.TempDataset.Tables(0).Rows.Count > 0 Then
                    vnCodeName = clsGetData1.TempDataset.Tables(0).Rows(0)("nCodeName")
                    vnTouch = clsGetData1.TempDataset.Tables(0).Rows(0)("nScreen")
                    vnItemwise = clsGetData1.TempDataset.Tables(0).Rows(0)("nItem")
                    If vnTouch = 1 Then
                        grpQty.Enabled = True
                        PnlItemGroup.Enabled = True
                        cmdDelete.Visible = True
                        cmdDelete.Enabled = True
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Set Scree")
        End Try
    End Sub
    ''' <summary>
    ''' Reloads everything. A new bill (not from a table, pnOrderNo 0) empties the master and item
    ''' tables and sets vbPrintKOT to True. An existing order loads the master and then its lines. A
    ''' table with no order loads only the master. Both of these set vbPrintKOT to False.
    ''' </summary>
    Private Sub Refresh_form()
        Dim nCount As Integer
        Dim nFound As Integer = 0
        Dim d As Integer
        Dim bNoSave As Boolean = False
        Try
            vnDisc1 = 0
            Me.dtpOrderDate.Value = Now
            Me.DateTimePicker1.Value = Now
            pnCASHCREDit = 1
            Fill_Store()
            Set_NameCode()
            Fill_Invoice_Type()
            Fill_disc()
            Fill_ItemMaster()
            If pbFromTable = False And pnOrderNo = 0 Then
                vbPrintKOT = True
                DssoDetail1.Gen_AGInvItem.Clear()
                DssoDetail1.Gen_AGInvItem.AcceptChanges()
                DssoDetail1.Gen_AGInvMast.Clear()
                DssoDetail1.Gen_AGInvMast.AcceptChanges()
                Fill_Item()
                Fill_Master()
            ElseIf pnOrderNo > 0 Then
                Fill_Master()
                Fill_Item()
                vbPrintKOT = False
            Else
                Fill_Master()
                vbPrintKOT = False
            End If


            Refresh_form_button()
            ' Fill_Store runs again here, which rebuilds GenSalesStore1 with nStk1 at 0.00 before
            ' the pending-item loop below calls Fill_StoreStock.
            Fill_Store()
            If pnOrderNo > 0 Or pbFromTable = True Then
                ' Totals are recalculated only when lines may already exist, that is for a saved
                ' order or a table bill.
                Calcualte_tota()
            End If
            ' The discount controls are reset to zero and disabled after the branch, which
            ' overwrites whatever Fill_Master put into txtDisc.
            nDiscType = 0
            cmbDisc.Enabled = False
            txtDiscPer.Enabled = False
            txtDiscPer.Text = 0
            txtDisc.Text = 0
            '***Check Item Find in Caurrent Sum Entry****
            nFound = 0
            Dim ClsGetClsEnty As New clsTestDataSet
            ' Each pending entry for GlbUserCode is looked up by nItCode in GenAGItemMaster, and
            ' the inner loop stops at the first match. Codes with no match are skipped. An item
            ' that appears in two pending entries produces two separate grid lines.
            If ClsGetClsEnty.call_datset("Select nItCode, nQty, nUserID from  Gen_AG_CurrentSaleEntry where nUserID = " & GlbUserCode, " ", " ", 0) = True Then
                If ClsGetClsEnty.TempDataset.Tables(0).Rows.Count > 0 Then
                    For d = 0 To ClsGetClsEnty.TempDataset.Tables(0).Rows.Count - 1
                        For nCount = 0 To DssoDetail1.GenAGItemMaster.Count - 1
                            With DssoDetail1.GenAGItemMaster(nCount)
                                If .nItCode = ClsGetClsEnty.TempDataset.Tables(0).Rows(d)("nItCode") Then
                                    nFound = 1
                                    ' The new line takes its name, price, tax, cess, discount and
                                    ' deposit fields from the item master, and its quantity from
                                    ' the pending entry.
                                    Dim ClsCurrItem As DSSODetail.Gen_AGInvItemRow = DssoDetail1.Gen_AGInvItem.NewGen_AGInvItemRow()
                                    '****************************Fill Item Name******************************
                                    ClsCurrItem.cItName = .cItName
                                    '****************************Set Price ************************************
                                    ClsCurrItem.nRate = .nPrice
                                    ClsCurrItem.cHSNCode = .cHSNCode
                                    ClsCurrItem.nSGST = .nSGST
                                    ClsCurrItem.nCGST = .nCGST
                                    ClsCurrItem.nIGST = .nIGST
                                    ClsCurrItem.nCess = .nCess
                                    ClsCurrItem.nDisc1 = .nDisc1
                                    ClsCurrItem.nDeposit = .nDeposit
                                    ClsCurrItem.nItCode = .nItCode
                                    '****************************New Code for get new quantity*******************
                                    ClsCurrItem.nQty = ClsGetClsEnty.TempDataset.Tables(0).Rows(d)("nQty")
                                    '****************************Code For Stock ******************************
                                    Dim ClsStock As New clsGetStockDetail
                                    Dim DsStock As New DSMaterialManagement
                                    ' Stock is fetched only when GlbUnerStock is 0. Otherwise
                                    ' DsStock stays an empty new dataset, so the stock block below
                                    ' is skipped and the line is added without nStock.
                                    If GlbUnerStock = 0 Then
                                        DsStock = ClsStock.Get_StockTable(.nItCode, Me.DateTimePicker1.Value, Me.DateTimePicker1.Value, GlbSalesStore, pnCompCode, 1)
                                    End If
                                    Dim ClsStop As New clsTestDataSet
                                    Dim nStopSell As Integer = 0
                                    ' Because of isnull, a null nStop counts as sellable.
                                    If ClsStop.call_datset("Select isnull(nStop,0) as nStop from GenAGItemMaster where nItCode = " & .nItCode, " ", " ", 0) = True Then
                                        If ClsStop.TempDataset.Tables(0).Rows.Count > 0 Then
                                            nStopSell = ClsStop.TempDataset.Tables(0).Rows(0)("nStop")
                                        End If
                                    End If
                                    If nStopSell = 0 Then
                                        If DsStock.Gen_DayClose.Count > 0 Then
                                            ' Save is re-enabled here for each item that has a
                                            ' stock row, unless an earlier item blocked it.
                                            cmdSave.Enabled = Not bNoSave
                                            ClsCurrItem.nStock = DsStock.Gen_DayClose(0).nCloseQty
                                            Fill_StoreStock(.nItCode)
                                            If GlbUnerStock = 0 Then
                                                ' For example, a closing quantity of 3 against a
                                                ' pending quantity of 5 sets bNoSave and disables
                                                ' Save. A later item that has enough stock cannot
                                                ' turn Save back on, because the re-enable uses Not
                                                ' bNoSave.
                                                If DsStock.Gen_DayClose(0).nCloseQty < ClsCurrItem.nQty Then
                                                    bNoSave = True
                                                    cmdSave.Enabled = False
                                                    MsgBox(ClsCurrItem.cItName & "Stock is not Present")
                                                End If
                                            Else
                                                cmdSave.Enabled = Not bNoSave
                                            End If
                                        End If

                                    Else
                                        ' A stop-sell item still becomes a grid line, but it
                                        ' blocks saving for the rest of the load.
                                        bNoSave = True
                                        cmdSave.Enabled = False
                                        MsgBox(ClsCurrItem.cItName & " Item has stop Sell please remove it")
                                    End If
                                    ' The line is added whether or not stock was short or selling
                                    ' was stopped, and the totals are recalculated after each
                                    ' added line.
                                    DssoDetail1.Gen_AGInvItem.AddGen_AGInvItemRow(ClsCurrItem)
                                    Calcualte_tota()
                                    Exit For
                                End If
                            End With
                        Next nCount

                    Next d
                End If

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Refresh Form")

        End Try
    End Sub
    Private Sub Fill_Store()
        Try
            ' Lists stores whose nActive is 0 or null, leaving out GlbSalesStore when it is
            ' positive. The extra nStk1 column starts at 0.00 for each store and later holds that
            ' store's closing stock.
            Dim Str As String = "Select *,0.00 as nStk1 from GenSalesStore where isnull(nActive,0) = 0 " & IIf(GlbSalesStore > 0, " and nSellStore != " & GlbSalesStore, "") & " Order by nSellStore,cSellStoreName "
            DssoDetail1.GenSalesStore1.Clear()
            DssoDetail1.GenSalesStore1.AcceptChanges()
            Fill_Adp(Str, DssoDetail1.GenSalesStore1.TableName)
            DssoDetail1.GenSalesStore1.AcceptChanges()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Fill Store")
        End Try
    End Sub
    ''' <summary>
    ''' For each listed store, asks clsGetStockDetail for the closing stock of vnItCode from
    ''' GlbPreviousDayClose up to the date in DateTimePicker1 and writes it into that store's nStk1.
    ''' Each call overwrites the values from the previous item.
    ''' </summary>
    Private Sub Fill_StoreStock(ByVal vnItCode As Integer)
        Dim nCount As Integer
        Try
            Dim ClsGet As New clsGetStockDetail
            Dim DsStock As New DSMaterialManagement
            For nCount = 0 To DssoDetail1.GenSalesStore1.Count - 1
                With DssoDetail1.GenSalesStore1(nCount)
                    DsStock = New DSMaterialManagement
                    DsStock = ClsGet.Get_StockTable(vnItCode, GlbPreviousDayClose, Me.DateTimePicker1.Value, .nSellStore, pnCompCode, 1)
                    ' If no Gen_DayClose row comes back, this store keeps 0.00.
                    If DsStock.Gen_DayClose.Count > 0 Then
                        .nStk1 = DsStock.Gen_DayClose(0).nCloseQty
                    End If
                End With
            Next nCount
            Dim ColumnToSortNow As DataGridViewColumn = New DataGridViewColumn()
            ColumnToSortNow = grdItem.Columns(1)
            If Not grdItem.SortedColumn Is ColumnToSortNow Then
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Fill Other Store")
        End Try
    End Sub

    Private Sub frmInvoiceNewEntry_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress


    End Sub

    ''' <summary>
    ''' Ctrl+D enables discount entry only when vnDisc1 is 1; otherwise it disables the discount
    ''' combo and zeroes txtDiscPer. Refresh_form resets vnDisc1 to 0, so right after loading the
    ''' shortcut only disables and zeroes.
    ''' </summary>
    Private Sub frmInvoiceNewEntry_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Try
            If e.KeyCode = Keys.D And e.Control = True Then
                If vnDisc1 = 1 Then
                    cmbDisc.Enabled = True
                    txtDiscPer.Enabled = True
                Else
                    cmbDisc.Enabled = False
                    txtDiscPer.Text = 0
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub


    Private Sub frmInvoiceNewEntry_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave

    End Sub
    ''' <summary>
    ''' Sets both pickers to today's date, but Refresh_form then sets them to Now, so they end up
    ''' holding the time of day as well. The resets after Refresh_form set the tax percentages to
    ''' "0", which replaces the defaults Fill_Master loaded for a new bill.
    ''' </summary>
    Private Sub frmInvoiceNewEntry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DateTimePicker1.Value = Now.Date
        Me.dtpOrderDate.Value = Now.Date
        Refresh_form()
        Me.txtQty.Text = ""
        cmbDisc.Enabled = False
        txtDiscPer.Enabled = False
        txtDiscPer.Text = "0"
        txtVatPer.Text = "0"
        txtAVatPer.Text = "0"
        grdItem.Focus()

    End Sub
End Class
