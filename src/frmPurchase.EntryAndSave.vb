' Lets the user pull up a saved purchase inward with F2, edit its header, item lines and tax rows
' in the typed dataset PurchaseDetail1, and save them all in one transaction. Picking a record
' sets pnOrder_No and ADD_EDIT = True. The Fill_ methods then load the header, lines and taxes for
' that key, in that order. Calculate_Tax re-derives the totals whenever lines, grid cells or the
' tax group change. Get_Trn ties the three table adapters to the shared sqlConn and Trn before
' btnSave_Click writes the header, reads back or reuses its key, stamps the key on the child rows,
' and adjusts the quotation line counts.
Imports System.Data.SqlClient
Partial Public Class frmPurchase
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' F2 opens a pick list of saved headers. tStr gives one row per header, and tStrjoin gives the
    ''' item lines shown beside it. cFiltCol names nPOrd_No, which is the item column that holds the
    ''' header key, as Fill_OrderITem's query also uses it.
    ''' </summary>
    Private Sub frmPurchase_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.F2 Then
                Dim tStr, tStrjoin As String
                Dim arr()

                ' nUcode is selected twice: once as the key, and once aliased nComp_Srno so the
                ' same number can be shown under its own "GRN No." heading. Rows come highest key
                ' first.
                tStr = " SELECT GenPartyInfo.cPartyName, GenPartyInfo.nPartyCode, " & _
                        " Gen_PurchaseMast_Pur.nUcode, Gen_PurchaseMast_Pur.nUcode as nComp_Srno, " & _
                        " Gen_PurchaseMast_Pur.dDate,  Gen_PurchaseMast_Pur.cPONO," & _
                        " Gen_PurchaseMast_Pur.cDCNo" & _
                        " FROM  Gen_PurchaseMast_Pur INNER JOIN GenPartyInfo ON " & _
                        " Gen_PurchaseMast_Pur.nPartycode = GenPartyInfo.nPartyCode " & _
                        " Order by Gen_PurchaseMast_Pur.nUcode DESC "
                ' This query has no WHERE clause. It includes nPOrd_No so each item row carries
                ' the header key named in cFiltCol.
                tStrjoin = "SELECT Gen_PurchaseItem_Pur.nUcode, Gen_PurchaseItem_Pur.nItCode, " & _
                            " Gen_PurchaseItem_Pur.nQty, GenItemMaster.cItDesc, GenItemMaster.cItUnit, " & _
                            " Gen_PurchaseItem_Pur.nPOrd_No  FROM GenAGItemMaster as GenItemMaster INNER JOIN " & _
                            " Gen_PurchaseItem_Pur ON GenItemMaster.nItCode = Gen_PurchaseItem_Pur.nItCode  "

                Dim lst As New clsList_Item
                Dim obj1 As New DataGridTextBoxColumn
                With obj1
                    ' A width of 2 keeps the key column mapped but almost invisible in the list.
                    .HeaderText = "nUcode"
                    .MappingName = "nUcode"
                    .Width = 2
                    .ReadOnly = True
                End With
                Dim obj2 As New DataGridTextBoxColumn
                With obj2
                    .HeaderText = "GRN No."
                    .MappingName = "nComp_Srno"
                    .Width = 50
                    .ReadOnly = True
                End With
                Dim obj3 As New DataGridTextBoxColumn
                With obj3
                    .HeaderText = "Date"
                    .MappingName = "dDate"
                    .Width = 70
                    .ReadOnly = True
                End With
                Dim obj4 As New DataGridTextBoxColumn
                With obj4
                    .HeaderText = "Party Name"
                    .Width = 200
                    .MappingName = "cPartyName"
                    .ReadOnly = True
                End With
                Dim obj5 As New DataGridTextBoxColumn
                With obj5
                    .HeaderText = "Item Detail"
                    .MappingName = "cItDesc"
                    .Width = 250
                    .ReadOnly = True
                End With
                Dim obj6 As New DataGridTextBoxColumn
                With obj6
                    .HeaderText = "Unit"
                    .MappingName = "cItUnit"
                    .Width = 40
                    .ReadOnly = True
                End With
                Dim obj7 As New DataGridTextBoxColumn
                With obj7
                    .HeaderText = "Qty."
                    .MappingName = "nQty"
                    .Width = 60
                    .ReadOnly = True
                End With
                ' The order of arr sets the column order in the list. Each MappingName must match
                ' a column name or alias returned by tStr or tStrjoin.
                arr = {obj1, obj2, obj3, obj4, obj5, obj6, obj7}
                lst.cFiltCol = "nPOrd_No"
                Dim cMsg = ""
                cMsg = "Purchase Inward"

                With lst
                    .List_call(tStr, tStrjoin, 4, cMsg, arr)
                    ' A key of zero or less leaves the form untouched.
                    If .nUcode > 0 Then
                        ADD_EDIT = True
                        pnOrder_No = .nUcode
                        ' The order matters. fill_item reads txtOrderNo, which Fill_OrderMaster
                        ' sets. Fill_PurchaseTax ends in Calculate_Tax, which needs the item rows
                        ' that Fill_OrderITem loads just before it.
                        Fill_OrderMaster()
                        fill_item(Val(txtOrderNo.Text))
                        Fill_OrderITem()
                        Fill_PurchaseTax()
                    End If
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Key Down")
        End Try

    End Sub

    ''' <summary>
    ''' Replaces the header table with the row whose nUCode is pnOrder_No. It then moves that row's
    ''' quotation number, dates, party and contact into the form controls. If no row matches, the
    ''' controls keep their values.
    ''' </summary>
    Private Sub Fill_OrderMaster()
        Try
            Dim cTestDataset As New clsTestDataSet
            Dim pConnObj As New GeneralConnection
            Dim pConn As SqlConnection
            Dim pAdp As SqlDataAdapter
            Dim cCmdText As String
            Dim I As Integer

            pConnObj.cnn("OPEN")
            pConn = pConnObj.Business_conn
            cCmdText = "Select *  from Gen_PurchaseMast_Pur where nUCode = " & pnOrder_No
            pAdp = New SqlDataAdapter(cCmdText, pConn)
            PurchaseDetail1.Gen_PurchaseMast_Pur.Clear()
            pAdp.Fill(PurchaseDetail1.Gen_PurchaseMast_Pur)
            ' This leaves the loaded header Unchanged, so adpPurchaseMaster.Update at save sends
            ' only edits made after this point.
            PurchaseDetail1.Gen_PurchaseMast_Pur.AcceptChanges()
            If PurchaseDetail1.Gen_PurchaseMast_Pur.Rows.Count > 0 Then
                ' A null quotation number is shown as "0", so the CDbl(txtOrderNo.Text) in
                ' btnSave_Click still gets a number.
                If Not PurchaseDetail1.Gen_PurchaseMast_Pur(0).IsnQuat_noNull Then
                    txtOrderNo.Text = PurchaseDetail1.Gen_PurchaseMast_Pur(0).nQuat_no
                Else
                    txtOrderNo.Text = "0"
                End If
                dtpInvDate.Value = PurchaseDetail1.Gen_PurchaseMast_Pur(0).dPODate
                dtpOrderDate.Value = PurchaseDetail1.Gen_PurchaseMast_Pur(0).dDate


                ' The loop index is used directly as cmbPartyName.SelectedIndex. This relies on
                ' the combo listing GenPartyInfo rows in table order. If no code matches, the
                ' party selection is left as it was.
                For I = 0 To PurchaseDetail1.GenPartyInfo.Count - 1
                    With PurchaseDetail1.GenPartyInfo(I)
                        If .nPartyCode = PurchaseDetail1.Gen_PurchaseMast_Pur(0).nPartycode Then
                            cmbPartyName.SelectedIndex = I
                            Exit For
                        End If
                    End With
                Next
                ' The party must be selected before this call. The contact search that follows
                ' runs over GenPartyContact.DefaultView, so the index it finds is a position in
                ' that view as it stands after Filter_ContactInfo.
                Filter_ContactInfo()
                For I = 0 To PurchaseDetail1.GenPartyContact.DefaultView.Count - 1
                    With PurchaseDetail1.GenPartyContact.DefaultView
                        If .Item(I)("nPContCode") = PurchaseDetail1.Gen_PurchaseMast_Pur(0).nContcode Then
                            cmbContact.SelectedIndex = I
                            Exit For
                        End If
                    End With
                Next
            End If

        Catch ex As Exception
            MsgBox(ex.Message, , "Fill Order Detail")
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the item table with every saved line whose nPOrd_No equals pnOrder_No. Fill accepts
    ''' the rows, so they start Unchanged.
    ''' </summary>
    Private Sub Fill_OrderITem()
        Try
            Dim pConnObj As New GeneralConnection
            Dim pConn As SqlConnection
            Dim pAdp As SqlDataAdapter

            pConnObj.cnn("OPEN")
            pConn = pConnObj.Business_conn
            pAdp = New SqlDataAdapter("SELECT *  FROM Gen_PurchaseItem_Pur where nPOrd_No = " & pnOrder_No, pConn)
            PurchaseDetail1.Gen_PurchaseItem_Pur.Clear()
            pAdp.Fill(PurchaseDetail1.Gen_PurchaseItem_Pur)

        Catch ex As Exception
            MsgBox(ex.Message, , "Fill Order Item")
        End Try
    End Sub

    ''' <summary>
    ''' Loads the tax rows of pnOrder_No, each joined to its GenTaxMast entry for name, rate, fixed
    ''' amount and formula. The stored amount nTaxAmt is read under the alias nTaxTotal.
    ''' </summary>
    Private Sub Fill_PurchaseTax()
        Try
            Dim cCmdTxt As String
            Dim pAdpt As SqlDataAdapter
            Dim pConn As GeneralConnection

            cCmdTxt = "SELECT Gen_PurchaseTax_Pur.nUCode, Gen_PurchaseTax_Pur.nPurOrdNo, Gen_PurchaseTax_Pur.nTaxCode, " & _
                        " Gen_PurchaseTax_Pur.nTaxPer, Gen_PurchaseTax_Pur.nTaxAmt as nTaxTotal, Gen_PurchaseTax_Pur.nNotConsider, GenTaxMast.cTaxName, " & _
                        " GenTaxMast.fTaxRate, GenTaxMast.fTaxAmt,GenTaxMast.cFormula" & _
                        " FROM Gen_PurchaseTax_Pur INNER JOIN GenTaxMast ON " & _
                        " Gen_PurchaseTax_Pur.nTaxCode = GenTaxMast.ntaxcode" & _
                        " Where  Gen_PurchaseTax_Pur.nPurOrdNo = " & pnOrder_No & _
                        " Order by nUCode"

            pConn = New GeneralConnection
            pConn.cnn("OPEN")

            pAdpt = New SqlDataAdapter(cCmdTxt, pConn.Business_conn)
            PurchaseDetail1.Gen_PurchaseTax_Pur.Clear()
            PurchaseDetail1.Gen_PurchaseTax_Pur.AcceptChanges()
            pAdpt.Fill(PurchaseDetail1.Gen_PurchaseTax_Pur)
            ' Totals are refreshed only here, once both the item and the tax tables hold the
            ' loaded order.
            Calculate_Tax()
        Catch ex As Exception
            MsgBox(ex.Message, , "Fill Purchase Tax")
        End Try
    End Sub

    Private Sub frmPurchase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each load starts from the empty state that refresh_form sets up.
        refresh_form()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit

    End Sub

    Private Sub DataGridView1_CellLeave(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellLeave
        Try

        Catch ex As Exception
            MsgBox(ex.Message, , "Leave")
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes the totals from the item lines and the tax rows, as the purchase order screen
    ''' does. The lines have no per-line GST, so the overload without it is used. This screen has
    ''' no bill discount, so Discount shows what the lines' Disc. % takes off.
    ''' </summary>
    Private Sub Calculate_Tax()
        Try
            Dim objNetTax As New ClsFindNetAfterTax, vTaxResult As ClsFindNetAfterTax.All_Tax_Detail
            Dim vTaxInput As ClsFindNetAfterTax.All_Tax_Table
            Dim nTotQty, nFreeQty, nItDisc As Double
            ' The calculator reads the item table through the field names given below. These names
            ' must match Gen_PurchaseItem_Pur's columns. Rounding follows GlbRound1 places.
            vTaxInput.DT_TaxGroup_Table = PurchaseDetail1.Gen_PurchaseTax_Pur
            vTaxInput.DT_Order_Table = PurchaseDetail1.Gen_PurchaseItem_Pur
            vTaxInput.cDisAmt_Fld_Name = "nDiscAmt"
            vTaxInput.cDisRate_Fld_Name = "nDiscPer"
            vTaxInput.cQty_Fld_Name = "nQty"
            vTaxInput.cRate_Fld_Name = "nRate"
            vTaxInput.nRound_Upto = GlbRound1
            ' Gross, tax and net come from ClsFindNetAfterTax. Quantity, free quantity and line
            ' discount are summed locally below.
            vTaxResult = objNetTax.Get_Total_Tax(sqlConn, Trn, vTaxInput)
            ' Select() with no arguments returns current rows only, so deleted lines are left out.
            ' Example: a line of nQty 10, nRate 50 and nDiscPer 5 adds 10 × 50 × 5 / 100 = 25 to
            ' nItDisc. A DBNull in any of these four columns makes the arithmetic throw; the Catch
            ' then shows the message and the totals keep their old values.
            For Each vRow As DataRow In PurchaseDetail1.Gen_PurchaseItem_Pur.Select()
                nTotQty = nTotQty + vRow("nQty")
                nFreeQty = nFreeQty + vRow("nFreeQty")
                nItDisc = nItDisc + vRow("nQty") * vRow("nRate") * vRow("nDiscPer") / 100
            Next
            txtTotalQty.Text = nTotQty
            txtFreeTotal.Text = nFreeQty
            txtGross.Text = vTaxResult.Gross_Total
            ' The discount is rounded to the same GlbRound1 places the calculator uses for its own
            ' figures.
            txtDisc.Text = Math.Round(nItDisc, GlbRound1)
            txtTaxTotal.Text = vTaxResult.Tax_Total
            txtNet.Text = vTaxResult.Net_Amount
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds one line from the entry controls. CDbl throws on a blank or non-numeric quantity or
    ''' rate. In that case no row is added and only focus returns to the item combo, with no
    ''' message. A blank discount becomes 0 through Val.
    ''' </summary>
    Private Sub cmdAddItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddItem.Click
        Try
            ' A new row takes the column defaults, as a line typed into the grid does.
            Dim vRow As DataRow = PurchaseDetail1.Gen_PurchaseItem_Pur.NewRow
            vRow("nItCode") = cmbItemName.SelectedValue
            vRow("nQty") = CDbl(txtQuantity.Text)
            vRow("nRate") = CDbl(txtRate.Text)
            vRow("nDiscPer") = Val(txtDiscount.Text)
            vRow("cItDesc") = txtItemDesc.Text
            PurchaseDetail1.Gen_PurchaseItem_Pur.Rows.Add(vRow)
            ' Recomputes the totals at once, so they include the new line.
            Calculate_Tax()
            cmbItemName.Focus()
        Catch ex As Exception
            cmbItemName.Focus()
        End Try


    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
    Private Sub grdItem_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdItem.CellContentClick

    End Sub

    ''' <summary>
    ''' Shows frmItemMaster modally and disposes it after it closes. The empty string is returned
    ''' only when the Catch runs.
    ''' </summary>
    Private Function Activate_Item_Master() As String
        Try
            Dim FrmItm As New frmItemMaster
            FrmItm.ShowDialog()
            FrmItm.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message, , "Activate Item Master")
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' When a non-blank name comes back, the item list is reloaded through fill_item(0) and the
    ''' first entry starting with that name is selected. FindString returns -1 when nothing matches,
    ''' which clears the selection.
    ''' </summary>
    Private Sub Add_Item()
        Try
            Dim cItemName As String = Activate_Item_Master()

            If cItemName.Trim.Length > 0 Then
                Call fill_item(0)
                cmbItemName.SelectedIndex = cmbItemName.FindString(cItemName)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, , "Add New Item")
        End Try
    End Sub

    Private Sub Label33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label33.Click
        Try
            Add_Item()
        Catch ex As Exception
            MsgBox(ex.Message, , "Add Item")
        End Try
    End Sub

    Private Sub cmbTaxGroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTaxGroup.SelectedIndexChanged
        Try
            ' SelectedValue is not numeric while the combo is being bound or has no selection, so
            ' those changes neither reload the group nor recompute.
            If IsNumeric(cmbTaxGroup.SelectedValue) = True Then
                Call fill_TaxGroupItem()
                Call Calculate_Tax()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Fill Tax Group Item")
        End Try
    End Sub

    Private Sub grdItem_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdItem.CellEndEdit
        ' Totals follow every committed cell edit.
        Calculate_Tax()
    End Sub

    Private Sub grdItem_CellLeave(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdItem.CellLeave
        ' Leaving a cell also recomputes the totals, which covers edits that have not raised
        ' CellEndEdit.
        Calculate_Tax()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Cancels by resetting the form through refresh_form, the same as on load.
            refresh_form()
        Catch ex As Exception
            MsgBox(ex.Message, , "Cancle")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the shared sqlConn only when it is Closed and starts Trn on it. It then points all
    ''' four commands of adpPurchaseMaster, adpPurchaseItem and SqlDataAdapter1 at that connection
    ''' and transaction. Any exception, including a missing command, returns False, and the caller
    ''' then aborts the save.
    ''' </summary>
    Private Function Get_Trn() As Boolean
        Try
            Get_Trn = False
            If sqlConn.State = ConnectionState.Closed Then
                sqlConn.Open()
            End If
            Trn = sqlConn.BeginTransaction
            With adpPurchaseMaster
                .SelectCommand.Connection = sqlConn
                .SelectCommand.Transaction = Trn
                .InsertCommand.Connection = sqlConn
                .InsertCommand.Transaction = Trn
                .UpdateCommand.Connection = sqlConn
                .UpdateCommand.Transaction = Trn
                .DeleteCommand.Connection = sqlConn
                .DeleteCommand.Transaction = Trn
            End With
            With adpPurchaseItem
                .SelectCommand.Connection = sqlConn
                .SelectCommand.Transaction = Trn
                .InsertCommand.Connection = sqlConn
                .InsertCommand.Transaction = Trn
                .UpdateCommand.Connection = sqlConn
                .UpdateCommand.Transaction = Trn
                .DeleteCommand.Connection = sqlConn
                .DeleteCommand.Transaction = Trn
            End With

            With SqlDataAdapter1
                .SelectCommand.Connection = sqlConn
                .SelectCommand.Transaction = Trn
                .InsertCommand.Connection = sqlConn
                .InsertCommand.Transaction = Trn
                .UpdateCommand.Connection = sqlConn
                .UpdateCommand.Transaction = Trn
                .DeleteCommand.Connection = sqlConn
                .DeleteCommand.Transaction = Trn
            End With
            Get_Trn = True
        Catch ex As Exception
            Get_Trn = False
        End Try
    End Function

    ''' <summary>
    ''' Writes the header key into every live item line (nPOrd_No) and every live tax row
    ''' (nPurOrdNo). Deleted rows are skipped, because their fields cannot be set. Example: after a
    ''' new header gets key 125, every remaining line and tax row carries 125 before the adapters
    ''' insert them. The result is False if any assignment throws.
    ''' </summary>
    Private Function Update_Trn(ByVal vnUCode As Double)
        Try
            Dim I As Integer
            Update_Trn = False

            For I = 0 To PurchaseDetail1.Gen_PurchaseItem_Pur.Count - 1
                If PurchaseDetail1.Gen_PurchaseItem_Pur(I).RowState <> DataRowState.Deleted Then
                    PurchaseDetail1.Gen_PurchaseItem_Pur(I).nPOrd_No = vnUCode
                End If
            Next

            For I = 0 To PurchaseDetail1.Gen_PurchaseTax_Pur.Count - 1
                If PurchaseDetail1.Gen_PurchaseTax_Pur(I).RowState <> DataRowState.Deleted Then
                    PurchaseDetail1.Gen_PurchaseTax_Pur(I).nPurOrdNo = vnUCode
                End If
            Next

            Update_Trn = True
        Catch ex As Exception
            Update_Trn = False
        End Try
    End Function

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' The store-closed check runs before any transaction exists, so failing it needs no
        ' rollback.
        If Not clsAllString.Get_Close_Valid(dtpOrderDate.Value, GlbSalesStore) Then
            MsgBox("Store is Closed")
            Exit Sub
        End If
        Try

            If Not Get_Trn() Then
                Throw New Exception("Fail to Get Connection")
            End If

            ' Pushes pending grid and control edits into the DataTables. Without this, the count
            ' and updates below would miss the row being edited. The header's controls are written
            ' to its row first, which .NET's EndCurrentEdit does itself and Mono's does not.
            For Each vBinding As Binding In Me.BindingContext(PurchaseDetail1, "Gen_PurchaseMast_Pur").Bindings
                vBinding.WriteValue()
            Next
            Me.BindingContext(PurchaseDetail1, "Gen_PurchaseMast_Pur").EndCurrentEdit()
            Me.BindingContext(PurchaseDetail1, "Gen_PurchaseItem_Pur").EndCurrentEdit()
            Me.BindingContext(PurchaseDetail1, "Gen_PurchaseTax_Pur").EndCurrentEdit()

            Dim I As Integer
            ' A save must keep at least one line that is not Deleted. Otherwise the exception
            ' below rolls everything back.
            Dim nCount As Integer = 0
            For I = 0 To PurchaseDetail1.Gen_PurchaseItem_Pur.Count - 1
                If PurchaseDetail1.Gen_PurchaseItem_Pur(I).RowState <> DataRowState.Deleted Then
                    nCount = nCount + 1
                End If
            Next
            If nCount <= 0 Then
                Throw New Exception("No Item Remain for this purchase")
            End If

            ' Header row 0 must exist at this point. It receives the company code and the
            ' quotation number typed in txtOrderNo.
            PurchaseDetail1.Gen_PurchaseMast_Pur(0).nCompCode = pnCompCode
            PurchaseDetail1.Gen_PurchaseMast_Pur(0).nQuat_no = CDbl(txtOrderNo.Text)
            ' The header is written first, so its key is known before the child rows are stamped.
            adpPurchaseMaster.Update(PurchaseDetail1.Gen_PurchaseMast_Pur)
            Dim pnUcode As Double
            If ADD_EDIT = False Then
                ' For a new record, the key comes back through the insert command's output
                ' parameter @vnUCode_Out after Update has run.
                pnUcode = adpPurchaseMaster.InsertCommand.Parameters("@vnUCode_Out").Value
            Else
                ' In edit mode, the quantities of the lines as stored are first subtracted from
                ' the quotation's nComplet. This runs before adpPurchaseItem.Update, so the stored
                ' values are what it reads. Example: stored qty 10 and new qty 12 change nComplet
                ' from 30 to 20 here, then to 32 in the loop further down. Both steps use the
                ' quotation number in txtOrderNo at save time.
                pnUcode = pnOrder_No
                Dim objds As New clsTestDataSet
                If objds.call_datset_withConn(sqlConn, Trn, "select * from Gen_PurchaseItem_Pur where nPOrd_No = " & pnUcode, " ", " ", 0) Then
                    For I = 0 To objds.TempDataset.Tables(0).Rows.Count - 1
                        Call New clsTestDataSet().ExecuteCommand(sqlConn, Trn, "Update Gen_PurchaseItem_Quat  set nComplet = isnull(nComplet,0) - " & objds.TempDataset.Tables(0).Rows(I)("nQty") & " Where nQuat_No = " & CDbl(txtOrderNo.Text) & " and nItCode = " & objds.TempDataset.Tables(0).Rows(I)("nItCode"), " ", " ", 0)
                    Next
                End If
            End If

            ' Keys must be stamped before the child adapters run, so inserted lines and taxes
            ' point at this header.
            If Update_Trn(pnUcode) = False Then
                Throw New Exception("Fail to Update Transction")
            End If

            ' Items are written before taxes, and both run inside Trn.
            adpPurchaseItem.Update(PurchaseDetail1.Gen_PurchaseItem_Pur)
            SqlDataAdapter1.Update(PurchaseDetail1.Gen_PurchaseTax_Pur)

            Dim objds1 As New clsTestDataSet
            ' The adapter updates accept their changes, so deleted lines are no longer in the
            ' table. This loop therefore adds back only the quantities of the lines that remain.
            For I = 0 To PurchaseDetail1.Gen_PurchaseItem_Pur.Count - 1
                With PurchaseDetail1.Gen_PurchaseItem_Pur(I)
                    objds1.ExecuteCommand(sqlConn, Trn, " Update Gen_PurchaseItem_Quat  set nComplet = isnull(nComplet,0) + " & .nQty & " Where nQuat_No = " & CDbl(txtOrderNo.Text) & " and nItCode = " & .nItCode, " ", " ", 0)
                End With
            Next

            ' Nothing is permanent until this commit. refresh_form runs only after a successful
            ' commit.
            Trn.Commit()
            MsgBox("Purchase Updated")
            refresh_form()
        Catch ex As Exception
            ' Trn.Connection is Nothing once a transaction has been committed or rolled back, so a
            ' finished transaction is not rolled back again.
            If Trn IsNot Nothing AndAlso Trn.Connection IsNot Nothing Then
                Trn.Rollback()
            End If
            MsgBox(ex.Message, , "Save Click")
        End Try
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' When a data row's column 0 item changes, finds that item in GenItemMaster by nItCode and
    ''' copies its nLanding into column 2 of the same row. The first match ends the search, and a
    ''' row index of -1 is ignored.
    ''' </summary>
    Private Sub grdItem_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdItem.CellValueChanged
        Try
            If e.ColumnIndex = 0 And e.RowIndex >= 0 Then
                Dim dCell As New DataGridViewComboBoxCell
                dCell = CType(grdItem.Item(e.ColumnIndex, e.RowIndex), DataGridViewComboBoxCell)
                If Not IsDBNull(dCell) Then
                    If dCell.Value > 0 Then
                        Dim I As Integer
                        For I = 0 To PurchaseDetail1.GenItemMaster.Count - 1
                            With PurchaseDetail1.GenItemMaster(I)
                                If .nItCode = Convert.ToDouble(dCell.Value) Then
                                    grdItem(2, e.RowIndex).Value = .nLanding
                                    Exit For
                                End If
                            End With
                        Next
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Item Change")
        End Try
    End Sub

    Private Sub grdItem_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdItem.CurrentCellChanged
    End Sub
End Class
