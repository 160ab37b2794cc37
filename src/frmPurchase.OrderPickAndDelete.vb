' Lets the user pick an open purchase order with F3 and load it into the purchase form,
' recalculates tax when either item grid loses focus, and deletes a saved purchase inward. The F3
' path first collects the numbers of orders that still have outstanding quantities. It then hands
' a master query and an item query to a list picker, and loads the chosen order's items, party and
' contact. Deleting first lowers the order lines' completed quantities by what this purchase
' received, then removes the purchase's items, taxes and master row. Both paths use pnCompCode,
' and txtOrderNo.Text carries the chosen order number from the picker to the delete.
Partial Public Class frmPurchase
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only F3 opens the picker; every other key passes through unchanged.
    ''' </summary>
    Private Sub txtOrderNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtOrderNo.KeyDown
        Try
            If e.KeyCode = Windows.Forms.Keys.F3 Then
                ' Condstr starts as "0" so the IN lists below always hold at least one value, even
                ' when no order is open; with open orders 12 and 15 it becomes "0,12,15".
                Dim Condstr As String = "0"
                Dim lscmd As String = ""

                Dim loDs As New clsTestDataSet
                ' An order counts as open when any of its lines has nComplet (null read as 0)
                ' below nQty; the grouping yields each such order number once.
                lscmd = "SELECT Gen_PurchaseItem_Quat.nQuat_No  FROM  Gen_PurchaseItem_Quat where  isnull(Gen_PurchaseItem_Quat.nComplet,0)  < isnull(Gen_PurchaseItem_Quat.nQty,0)  Group by Gen_PurchaseItem_Quat.nQuat_No "
                ' If the query call reports failure, Condstr stays "0".
                If loDs.call_datset(lscmd, " ", " ", 0) Then
                    For row As Integer = 0 To loDs.TempDataset.Tables(0).Rows.Count - 1
                        Condstr = Condstr & "," & loDs.TempDataset.Tables(0).Rows(row).Item("nQuat_No")
                    Next
                End If

                ' The master list is limited to the current company and to open orders, matched by
                ' nUCode against the collected nQuat_No values. The inner joins to party and
                ' contact leave out any order whose party or contact row is missing.
                Dim lsSql As String = "SELECT Gen_PurchaseMast_Quat.nUcode as nUcode,Gen_PurchaseMast_Quat.dDate as dDate, " & _
                 " Gen_PurchaseMast_Quat.nComp_Srno as nComp_Srno, Gen_PurchaseMast_Quat.cComp_srno as " & _
                 " cComp_srno,Gen_PurchaseMast_Quat.cRef_no as cRefno,GenPartyInfo.cPartyName as " & _
                 " cPartyName,GenPartyContact.cContName as cContName,Gen_PurchaseMast_Quat.nPartyCode  " & _
                 " FROM Gen_PurchaseMast_Quat, " & _
                 " GenPartyInfo,GenPartyContact where " & _
                 " Gen_PurchaseMast_Quat.nPartyCode = GenPartyInfo.nPartyCode  And " & _
                 " GenPartyContact.nPContCode = Gen_PurchaseMast_Quat.nContCode  And " & _
                 " Gen_PurchaseMast_Quat.nCompCode = " & pnCompCode & " and Gen_PurchaseMast_Quat.nUCode in ( " & Condstr & ")  Order by Gen_PurchaseMast_Quat.nComp_Srno"

                ' The item rows cover the same orders. nQuat_No is aliased to nPOrd_No so that it
                ' matches the filter column set on loList below.
                Dim sqlstr As String = "SELECT Gen_PurchaseItem_Pur.nUcode, Gen_PurchaseItem_Pur.nItCode, " & _
                      " Gen_PurchaseItem_Pur.nQty, GenItemMaster.cItDesc, GenItemMaster.cItUnit, " & _
                      " Gen_PurchaseItem_Pur.nQuat_No as nPOrd_No " & _
                      " FROM GenAGItemMaster as GenItemMaster INNER JOIN " & _
                      " Gen_PurchaseItem_Quat as Gen_PurchaseItem_Pur ON GenItemMaster.nItCode = " & _
                      " Gen_PurchaseItem_Pur.nItCode where  Gen_PurchaseItem_Pur.nQuat_No in(" & Condstr & ") "

                Dim loList As New clsList_Item

                ' The key column stays in the grid but its 2-pixel width nearly hides it.
                Dim ColUcode As New DataGridTextBoxColumn
                With ColUcode
                    .HeaderText = "nUcode"
                    .MappingName = "nUcode"
                    .Width = 2
                    .ReadOnly = True
                End With
                Dim ColOrdNo As New DataGridTextBoxColumn
                With ColOrdNo
                    .HeaderText = "Order No."
                    .MappingName = "nComp_Srno"
                    .Width = 50
                    .ReadOnly = True
                End With
                Dim ColDate As New DataGridTextBoxColumn
                With ColDate
                    .HeaderText = "Date"
                    .MappingName = "dDate"
                    .Width = 70
                    .ReadOnly = True
                End With
                Dim ColparName As New DataGridTextBoxColumn
                With ColparName
                    .HeaderText = "Party Name"
                    .Width = 200
                    .MappingName = "cPartyName"
                    .ReadOnly = True
                End With
                Dim ColItName As New DataGridTextBoxColumn
                With ColItName
                    .HeaderText = "Item Detail"
                    .MappingName = "cItDesc"
                    .Width = 250
                    .ReadOnly = True
                End With
                Dim ColItUnit As New DataGridTextBoxColumn
                With ColItUnit
                    .HeaderText = "Unit"
                    .MappingName = "cItUnit"
                    .Width = 40
                    .ReadOnly = True
                End With
                Dim ColQty As New DataGridTextBoxColumn
                With ColQty
                    .HeaderText = "Qty."
                    .MappingName = "nQty"
                    .Width = 60
                    .ReadOnly = True
                End With

                ' Dcol(6) holds seven entries, indexes 0 to 6, passed to List_call in this order.
                Dim Dcol(6) As Object
                Dcol(0) = ColUcode
                Dcol(1) = ColOrdNo
                Dcol(2) = ColDate
                Dcol(3) = ColparName

                Dcol(4) = ColItName
                Dcol(5) = ColItUnit
                Dcol(6) = ColQty

                loList.cFiltCol = "nPOrd_No"
                Dim lcFilt As String = ""

                lcFilt = "Purchase Order"

                ' After the picker closes, the chosen order's key is read from loList.nUcode, and
                ' a value of zero or less is treated as no selection.
                loList.List_call(lsSql, sqlstr, 4, lcFilt, Dcol(0), Dcol(1), Dcol(2), Dcol(3), Dcol(4), Dcol(5), Dcol(6))
                If loList.nUcode > 0 Then
                    ' The order's items are loaded before its party is looked up.
                    fill_item(loList.nUcode)
                    Dim loDs1 As New clsTestDataSet

                    ' This reads back only the chosen order's master row to obtain its party code.
                    Dim lsSql1 As String = "SELECT Gen_PurchaseMast_Quat.nUcode as nUcode,Gen_PurchaseMast_Quat.dDate as dDate, " & _
                     " Gen_PurchaseMast_Quat.nComp_Srno as nComp_Srno, Gen_PurchaseMast_Quat.cComp_srno as " & _
                     " cComp_srno,Gen_PurchaseMast_Quat.cRef_no as cRefno,GenPartyInfo.cPartyName as " & _
                     " cPartyName,GenPartyContact.cContName as cContName,Gen_PurchaseMast_Quat.nPartyCode  " & _
                     " FROM Gen_PurchaseMast_Quat, " & _
                     " GenPartyInfo,GenPartyContact where " & _
                     " Gen_PurchaseMast_Quat.nPartyCode = GenPartyInfo.nPartyCode  And " & _
                     " GenPartyContact.nPContCode = Gen_PurchaseMast_Quat.nContCode And " & _
                     " Gen_PurchaseMast_Quat.nCompCode = " & pnCompCode & " and Gen_PurchaseMast_Quat.nUcode = " & loList.nUcode & " Order by Gen_PurchaseMast_Quat.nComp_Srno"

                    If loDs1.call_datset(lsSql1, " ", " ", 0) Then
                        If loDs1.TempDataset.Tables(0).Rows.Count > 0 Then
                            ' The party is set before Fill_ContInfo is called. The order keeps the code
                            ' as float; the party list's nPartyCode is Integer, and Mono's combo matches
                            ' the value by type as well.
                            cmbPartyName.SelectedValue = CInt(loDs1.TempDataset.Tables(0).Rows(0).Item("nPartyCode"))
                            Fill_ContInfo()
                            ' txtOrderNo keeps the chosen order's key, which cmdDelete later reads
                            ' with Val.
                            txtOrderNo.Text = loList.nUcode


                        Else
                            ' Reached when the chosen order's master row is not returned, for
                            ' example when the party or contact join finds no match.
                            MsgBox("Fail to Get Information")
                        End If

                    End If
                End If
            End If

        Catch ex As Exception
            ' Any failure is only shown in a message titled "Key Down" and is not raised further.
            MsgBox(ex.Message, , "Key Down")
        End Try
    End Sub

    Private Sub txtOrderNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOrderNo.TextChanged

    End Sub


    Private Sub grdItem_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grdItem.Leave
        ' Leaving the item grid recalculates tax, so totals follow the edits made there.
        Calculate_Tax()
    End Sub

    Private Sub DataGridView1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Leave
        ' The second grid triggers the same recalculation when it loses focus.
        Calculate_Tax()
    End Sub

    Private Sub DataGridView1_MarginChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.MarginChanged

    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Try
            ' The store-close check uses the purchase date and runs before anything is changed, so
            ' a closed period leaves the data untouched.
            If Not clsAllString.Get_Close_Valid(dtpOrderDate.Value, GlbSalesStore) Then
                MsgBox("Store is Closed")
                Exit Sub
            End If
            ' Deletion only applies in edit mode to a purchase already saved, that is, when
            ' pnOrder_No is above 0.
            If ADD_EDIT = True Then
                If pnOrder_No > 0 Then
                    If MsgBox("Are You Sure for Delete this Purchase", MsgBoxStyle.YesNo, "Conformation") = MsgBoxResult.Yes Then
                        ' The received quantities are taken back from the order's lines first, as
                        ' saving an edited receipt takes back its earlier quantities.
                        Dim loConn As New GeneralConnection
                        loConn.cnn("OPEN")
                        ' For each line of the linked order, the subquery sums this purchase's
                        ' quantities for the same item and subtracts that sum. For example,
                        ' nComplet 10 with 4 received here gives 6. Lines this purchase did not
                        ' touch subtract 0 because of isnull. Lowering nComplet makes the order
                        ' show up again as open under F3.
                        Dim loCmd As New SqlClient.SqlCommand("Update Gen_PurchaseItem_Quat set nComplet = isnull(nComplet,0) - " & _
                              "(Select isnull(sum(nQty),0) from Gen_PurchaseItem_Pur where nPOrd_No = @nPOrd_No and " & _
                              "Gen_PurchaseItem_Pur.nItCode = Gen_PurchaseItem_Quat.nItCode) Where nQuat_No = @nQuat_No", loConn.Business_conn)
                        loCmd.Parameters.AddWithValue("@nPOrd_No", pnOrder_No)
                        ' Val turns an empty or non-numeric order box into 0, which matches no
                        ' order lines.
                        loCmd.Parameters.AddWithValue("@nQuat_No", Val(txtOrderNo.Text))
                        loCmd.ExecuteNonQuery()
                        ' This connection is closed before the delete batch, which runs through a
                        ' separate helper.
                        loConn.cnn("CLS")
                        ' The purchase's items, taxes and master row are removed in one batch,
                        ' with the master row last.
                        Dim lscmd As String = "Delete from Gen_PurchaseItem_Pur where nPOrd_No = " & pnOrder_No & "; " & _
                              "Delete from Gen_PurchaseTax_Pur where  nPurOrdNo = " & pnOrder_No & "; " & _
                             "Delete from Gen_PurchaseMast_Pur where  nUCode = " & pnOrder_No & ""
                        Dim loDs As New clsTestDataSet
                        loDs.ExecuteCommand(lscmd, " ", " ", 0)
                        MsgBox("Purchase Inward Deteleted")
                        ' The form is reset after the delete.
                        refresh_form()
                    End If
                End If

            End If

        Catch ex As Exception
            ' Errors from either step are shown under the "Delete" title. If the quantity update
            ' has already run, it is not undone.
            MsgBox(ex.Message, , "Delete")
        End Try
    End Sub

End Class
