' Adds item lines to an invoice being entered on this form and drives the panel of item-group
' buttons used to pick them. A group button passes its Tag, a group code, to call_item. call_item
' shows a selection dialog and, on a valid pick, fills the barcode, name and quantity boxes and
' fires cmdOK. cmdOK finds the item in the loaded GenAGItemMaster table, builds a Gen_AGInvItem
' row, checks the stop-sell flag and stock, appends the row and calls Calcualte_tota.
' Refresh_form_button must load the groups before Fill_Button lays them onto cmdGrp1 to cmdGrp36.
Imports System.Data.SqlClient

Partial Public Class frmInvoiceNewEntry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both the barcode and the item name must be non-blank, or nothing is added. Any failure
    ''' inside, such as a barcode that Convert.ToInt64 cannot parse, is caught at the end and only
    ''' shown as a message, so no row is added.
    ''' </summary>
    Private Sub cmdOK_Click(sender As System.Object, e As System.EventArgs) Handles cmdOK.Click
        Try
            If txtBarCode.Text.Trim.Length <= 0 Or txtITemName.Text.Trim.Length <= 0 Then
                MsgBox("Item Not Selected") : Exit Sub
            End If
            Dim vnNetQty As Double = 0
            ' Val reads only the leading number, so "3x" gives 3 and "x" gives 0. A quantity of 0
            ' is not rejected and still produces a row.
            If txtQty.Text.Trim.Length > 0 Then
                vnNetQty = Val(txtQty.Text)
            ElseIf txtBarCode.Text.Trim.Length > 0 Then
                ' The barcode was already checked above, so a blank quantity always becomes 1 here
                ' and is written back to the box.
                txtQty.Text = "1"
                vnNetQty = 1
            End If
            ' Linear scan of the master table. The Exit Sub below means only the first matching
            ' item is used. If no item matches, the loop ends with no row added and no message
            ' shown.
            For lnRateCnt As Integer = 0 To DssoDetail1.GenAGItemMaster.Count - 1
                With DssoDetail1.GenAGItemMaster(lnRateCnt)
                    If .nItCode = txtBarCode.Text Then
                        ' The new row stays detached until the stock and stop checks have set
                        ' cmdSave and nStock. It is then appended even when those checks block
                        ' saving.
                        Dim DrInv As DSSODetail.Gen_AGInvItemRow = DssoDetail1.Gen_AGInvItem.NewGen_AGInvItemRow
                        DrInv.cComment = ""
                        DrInv.cHSNCode = .cHSNCode
                        DrInv.nInvCode = 0
                        DrInv.nOrderCode = 0
                        DrInv.nItCode = Convert.ToInt64(txtBarCode.Text)
                        DrInv.nQty = vnNetQty
                        DrInv.nPrint = 0
                        DrInv.nRate = .nPrice
                        ' The line total is quantity times master price, e.g. 2 × 150 = 300. Tax
                        ' columns and the item's discount flag are copied from the master unchanged.
                        DrInv.nTotal = vnNetQty * .nPrice
                        DrInv.cItName = txtITemName.Text
                        DrInv.nSGST = .nSGST
                        DrInv.nCGST = .nCGST
                        DrInv.nIGST = .nIGST
                        DrInv.nCess = .nCess
                        DrInv.nACCess = .nACCess
                        DrInv.nACCGST = .nACCGST
                        DrInv.nACSGST = .nACSGST
                        DrInv.nDisc1 = .nDisc1
                        DrInv.nSel = 0
                        DrInv.nDeposit = .nDeposit

                        Dim objStock As New clsGetStockDetail
                        Dim dsstock As New DSMaterialManagement
                        Dim tstds1 As New clsTestDataSet
                        ' Looks up the notification settings of the item's primary group. If the
                        ' first row has nBillOnly above 0, KOT printing is unchecked for the
                        ' invoice. Nothing here checks it again for later items. If the query
                        ' fails, the setting is left as it is.
                        If tstds1.call_datset("SELECT nNotification, nGrpCode, cNotification, " & _
                                   " isnull(nBillOnly,0) as nBillOnly " & _
                                   "FROM GenAGGrpNotification " & _
                                   "where nGrpCode = " & .nItPrimaryCode, " ", " ", 0) Then
                            If tstds1.TempDataset.Tables(0).Rows.Count > 0 Then
                                If tstds1.TempDataset.Tables(0).Rows(0).Item("nBillOnly") > 0 Then
                                    chkPrintKOT.Checked = False
                                End If
                            End If
                        End If
                        ' Stock is fetched only when GlbUnerStock is 0, for DateTimePicker1's date
                        ' as both the start and end, in GlbSalesStore. Otherwise dsstock stays the
                        ' new, unfilled dataset. The stock block below then does not set nStock,
                        ' does not call Fill_StoreStock and does not change cmdSave.
                        If GlbUnerStock = 0 Then
                            dsstock = objStock.Get_StockTable(.nItCode, DateTimePicker1.Value, DateTimePicker1.Value, GlbSalesStore, pnCompCode, 0)
                        End If
                        Dim clsStopFlag As New clsTestDataSet
                        Dim vnStop As Integer = 0
                        ' The stop flag is read fresh from the database rather than from the
                        ' loaded master row. A null nStop, or no row at all, counts as 0, meaning
                        ' the item may be sold.
                        If clsStopFlag.call_datset("Select isnull(nStop,0) as nStop from GenAGItemMaster where nItCode = " & .nItCode, " ", " ", 0) Then
                            If clsStopFlag.TempDataset.Tables(0).Rows.Count > 0 Then
                                vnStop = clsStopFlag.TempDataset.Tables(0).Rows(0).Item("nStop")
                            End If
                        End If
                        ' A non-zero stop flag disables saving and warns the user, but the row is
                        ' still appended at the end.
                        If vnStop = 0 Then
                            If dsstock.Gen_DayClose.Count > 0 Then
                                ' Saving is enabled again on each item that has a day-close row. A
                                ' later item can therefore clear a block left by an earlier one.
                                cmdSave.Enabled = True
                                ' The first day-close row's closing quantity is the available
                                ' stock. For example, with a closing quantity of 1, a quantity of
                                ' 2 gives 1 < 2, so saving is disabled with a warning. A quantity
                                ' of 1 leaves saving enabled.
                                DrInv.nStock = dsstock.Gen_DayClose(0).nCloseQty
                                Me.Fill_StoreStock(.nItCode)
                                If GlbUnerStock = 0 Then
                                    If dsstock.Gen_DayClose(0).nCloseQty < DrInv.nQty Then
                                        cmdSave.Enabled = False
                                        MsgBox("Stock is not Present")
                                    End If
                                Else
                                    cmdSave.Enabled = True
                                End If
                            End If
                        Else
                            cmdSave.Enabled = False
                            MsgBox("Item has stop Sell")
                        End If
                        DssoDetail1.Gen_AGInvItem.AddGen_AGInvItemRow(DrInv)
                        Me.Calcualte_tota()
                        Exit Sub
                    End If
                End With
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs the SQL through a GeneralConnection and fills the named table of DssoDetail1. Fill adds
    ''' to the rows the table already holds, so callers clear it first to avoid duplicates.
    ''' </summary>
    Private Sub Fill_Adp_Button(ByVal Str As String, ByVal cTableName As String)
        Try

            Dim GnCon As New GeneralConnection
            GnCon.cnn("OPEN")
            Dim adp As New SqlDataAdapter(Str, GnCon.Business_conn)
            adp.Fill(Me.DssoDetail1, cTableName)
            GnCon.cnn("CLS")

        Catch ex As Exception
            MsgBox(ex.Message, , "Fill_Adp")
        End Try
    End Sub
    Private Sub Fill_Group()
        Try
            Dim Str1 As String = clsAllString.Get_ItemGroup_Only()
            ' The group table is cleared before refilling, so repeated refreshes do not pile up
            ' duplicate groups and buttons.
            DssoDetail1.GenAGItemPrimary.Clear()
            Me.Fill_Adp(Str1, DssoDetail1.GenAGItemPrimary.TableName)
        Catch ex As Exception
            MsgBox(ex.Message, , "Fill Group")
        End Try
    End Sub
    Private Sub Fill_Button()
        Try
            Dim vcCmd As New Button
            ' Every button is hidden and disabled first, so buttons left over from a longer
            ' earlier group list do not stay visible. The string key lookup on Controls ignores
            ' case, so the buttons named cmdgrp5 and cmdgrp30 are found as well.
            For lnCtgCnt As Integer = 1 To 36
                vcCmd = PnlItemGroup.Controls("cmdGrp" & lnCtgCnt)
                vcCmd.Enabled = False
                vcCmd.Visible = False
            Next
            ' Groups are laid out in table order, one per button, up to 36. Any group beyond the
            ' 36th gets no button.
            For lnCtgCnt As Integer = 0 To 35
                If DssoDetail1.GenAGItemPrimary.Count > lnCtgCnt Then
                    ' The + binds tighter than &, so index 0 gives "cmdGrp1" and index 35 gives
                    ' "cmdGrp36". The Tag keeps nItPrimaryCode, which the click handlers pass to
                    ' call_item.
                    vcCmd = PnlItemGroup.Controls("cmdGrp" & lnCtgCnt + 1)
                    vcCmd.Enabled = True
                    vcCmd.Visible = True
                    vcCmd.Text = DssoDetail1.GenAGItemPrimary(lnCtgCnt).cItPrimary
                    vcCmd.Tag = DssoDetail1.GenAGItemPrimary(lnCtgCnt).nItPrimaryCode
                    vcCmd.ForeColor = Color.Black
                    vcCmd.Font = New Font("Arial", 9)
                    If DssoDetail1.GenAGItemPrimary(lnCtgCnt).cPrimarySImage.Trim.Length > 0 Then
                        vcCmd.BackgroundImageLayout = ImageLayout.Stretch
                        ' The image path is relative to the startup folder. Copying into a new
                        ' Bitmap lets the file-based one be disposed, which releases the file. A
                        ' missing file throws, and the catch stops the loop, so the remaining
                        ' groups get no buttons.
                        Using vcTmpImage As New Bitmap(Application.StartupPath & "\" & DssoDetail1.GenAGItemPrimary(lnCtgCnt).cPrimarySImage)
                            vcCmd.BackgroundImage = New Bitmap(vcTmpImage)
                        End Using
                    End If
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message, , "Fill Button")
        End Try
    End Sub
    Private Sub Refresh_form_button()
        Try
            ' Order matters: Fill_Button reads GenAGItemPrimary, which Fill_Group has just
            ' reloaded.
            Me.Fill_Group()
            Me.Fill_Button()
        Catch ex As Exception
            MsgBox(ex.Message, , "Refresh Form")
        End Try
    End Sub
    ''' <summary>
    ''' Shows the selection dialog for one group modally. Only a pick flagged pbValid is taken. The
    ''' three entry boxes are then disabled, because the values come from the dialog, and cmdOK runs
    ''' the normal add path on them. Nothing here enables those boxes again.
    ''' </summary>
    Private Sub call_item(ByVal vnGrpCode As Object)
        Try
            Dim frmSelectItem1 As New frmSelectItem
            frmSelectItem1.pnGrpCode = vnGrpCode
            frmSelectItem1.ShowDialog()
            If frmSelectItem1.pbValid = True Then
                txtBarCode.Enabled = False
                txtITemName.Enabled = False
                txtQty.Enabled = False

                Me.pnItCode = frmSelectItem1.pnItCode
                Me.pcItName = frmSelectItem1.pcItName
                txtQty.Text = frmSelectItem1.txtQty.Text
                txtBarCode.Text = frmSelectItem1.pnItCode
                txtITemName.Text = frmSelectItem1.pcItName
                cmdOK.PerformClick()
            End If
            frmSelectItem1.Dispose()

        Catch ex As Exception
            MsgBox(ex.Message, , "Select Item")
        End Try
    End Sub

    ''' <summary>
    ''' Each of the 36 group handlers forwards its own button's Tag, the group code set by
    ''' Fill_Button.
    ''' </summary>
    Private Sub cmdGrp1_Click(sender As System.Object, e As System.EventArgs) Handles cmdGrp1.Click
        call_item(cmdGrp1.Tag)
    End Sub

    Private Sub cmdGrp2_Click(sender As System.Object, e As System.EventArgs) Handles cmdGrp2.Click
        call_item(cmdGrp2.Tag)
    End Sub

    Private Sub cmdGrp3_Click(sender As System.Object, e As System.EventArgs) Handles cmdGrp3.Click
        call_item(cmdGrp3.Tag)
    End Sub

    Private Sub cmdGrp4_Click(sender As System.Object, e As System.EventArgs) Handles cmdGrp4.Click
        call_item(cmdGrp4.Tag)
    End Sub

    Private Sub cmdgrp5_Click(sender As System.Object, e As System.EventArgs) Handles cmdgrp5.Click
        call_item(cmdgrp5.Tag)
    End Sub

    Private Sub cmdGrp6_Click(sender As System.Object, e As System.EventArgs) Handles cmdGrp6.Click
        call_item(cmdGrp6.Tag)
    End Sub

    Private Sub cmdGrp7_Click(sender As System.Object, e As System.EventArgs) Handles cmdGrp7.Click
        call_item(cmdGrp7.Tag)
    End Sub

    Private Sub cmdGrp8_Click(sender As System.Object, e As System.EventArgs) Handles cmdGrp8.Click
        call_item(cmdGrp8.Tag)
    End Sub

    Private Sub cmdGrp9_Click(sender As System.Object, e As System.EventArgs) Handles cmdGrp9.Click
        call_item(cmdGrp9.Tag)
    End Sub

    Private Sub cmdGrp10_Click(sender As System.Object, e As System.EventArgs) Handles cmdGrp10.Click
        call_item(cmdGrp10.Tag)
    End Sub

    Private Sub cmdGrp11_Click(sender As System.Object, e As System.EventArgs) Handles cmdGrp11.Click
        call_item(cmdGrp11.Tag)
    End Sub

    Private Sub cmdGrp12_Click(sender As System.Object, e As System.EventArgs) Handles cmdGrp12.Click
        call_item(cmdGrp12.Tag)
    End Sub

    Private Sub cmdGrp13_Click(sender As System.Object, e As System.EventArgs) Handles cmdGrp13.Click
        call_item(cmdGrp13.Tag)
    End Sub

    Private Sub cmdGrp14_Click(sender As System.Object, e As System.EventArgs) Handles cmdGrp14.Click
        call_item(cmdGrp14.Tag)
    End Sub

    Private Sub cmdGrp15_Click(sender As System.Object, e As System.EventArgs) Handles cmdGrp15.Click
        call_item(cmdGrp15.Tag)
    End Sub

    Private Sub cmdGrp16_Click(sender As System.Object, e As System.EventArgs) Handles cmdGrp16.Click
        call_item(cmdGrp16.Tag)
    End Sub

    Private Sub cmdGrp17_Click(sender As System.Object, e As System.EventArgs) Handles cmdGrp17.Click
        call_item(cmdGrp17.Tag)
    End Sub

    Private Sub cmdGrp18_Click(sender As System.Object, e As System.EventArgs) Handles cmdGrp18.Click
        call_item(cmdGrp18.Tag)
    End Sub

    Private Sub cmdGrp19_Click(sender As System.Object, e As System.EventArgs) Handles cmdGrp19.Click
        call_item(cmdGrp19.Tag)
    End Sub

    Private Sub cmdGrp20_Click(sender As System.Object, e As System.EventArgs) Handles cmdGrp20.Click
        call_item(cmdGrp20.Tag)
    End Sub

    Private Sub cmdGrp21_Click(sender As System.Object, e As System.EventArgs) Handles cmdGrp21.Click
        call_item(cmdGrp21.Tag)
    End Sub

    Private Sub cmdGrp22_Click(sender As System.Object, e As System.EventArgs) Handles cmdGrp22.Click
        call_item(cmdGrp22.Tag)
    End Sub

    Private Sub cmdGrp23_Click(sender As System.Object, e As System.EventArgs) Handles cmdGrp23.Click
        call_item(cmdGrp23.Tag)
    End Sub

    Private Sub cmdGrp24_Click(sender As System.Object, e As System.EventArgs) Handles cmdGrp24.Click
        call_item(cmdGrp24.Tag)
    End Sub

    Private Sub cmdGrp25_Click(sender As System.Object, e As System.EventArgs) Handles cmdGrp25.Click
        call_item(cmdGrp25.Tag)
    End Sub

    Private Sub cmdGrp26_Click(sender As System.Object, e As System.EventArgs) Handles cmdGrp26.Click
        call_item(cmdGrp26.Tag)
    End Sub

    Private Sub cmdGrp27_Click(sender As System.Object, e As System.EventArgs) Handles cmdGrp27.Click
        call_item(cmdGrp27.Tag)
    End Sub

    Private Sub cmdGrp28_Click(sender As System.Object, e As System.EventArgs) Handles cmdGrp28.Click
        call_item(cmdGrp28.Tag)
    End Sub

    Private Sub cmdGrp29_Click(sender As System.Object, e As System.EventArgs) Handles cmdGrp29.Click
        call_item(cmdGrp29.Tag)
    End Sub

    Private Sub cmdgrp30_Click(sender As System.Object, e As System.EventArgs) Handles cmdgrp30.Click
        call_item(cmdgrp30.Tag)
    End Sub

    Private Sub cmdGrp31_Click(sender As System.Object, e As System.EventArgs) Handles cmdGrp31.Click
        call_item(cmdGrp31.Tag)
    End Sub

    Private Sub cmdGrp32_Click(sender As System.Object, e As System.EventArgs) Handles cmdGrp32.Click
        call_item(cmdGrp32.Tag)
    End Sub

    Private Sub cmdGrp33_Click(sender As System.Object, e As System.EventArgs) Handles cmdGrp33.Click
        call_item(cmdGrp33.Tag)
    End Sub

    Private Sub cmdGrp34_Click(sender As System.Object, e As System.EventArgs) Handles cmdGrp34.Click
        call_item(cmdGrp34.Tag)
    End Sub

    Private Sub cmdGrp35_Click(sender As System.Object, e As System.EventArgs) Handles cmdGrp35.Click
        call_item(cmdGrp35.Tag)
    End Sub

    Private Sub cmdGrp36_Click(sender As System.Object, e As System.EventArgs) Handles cmdGrp36.Click
        call_item(cmdGrp36.Tag)
    End Sub

    ''' <summary>
    ''' Puts the whole net amount into one tender box and zeroes the other two: 1 is cash, 2 is
    ''' card, 3 or 4 is other. For example, a net amount of 500 with type 2 gives cash 0, card 500
    ''' and other 0. A non-numeric selected value, or any other number, leaves the boxes unchanged.
    ''' </summary>
    Private Sub cmbType_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbType.SelectedIndexChanged
        If IsNumeric(cmbType.SelectedValue) Then
            If cmbType.SelectedValue = 1 Then
                txtCash.Text = txtNetAmount.Text
                txtCard.Text = "0"
                txtOther.Text = "0"
                txtCash.Enabled = True
                txtCard.Enabled = False
                txtOther.Enabled = False
            ElseIf cmbType.SelectedValue = 2 Then
                txtCash.Text = "0"
                txtCard.Text = txtNetAmount.Text
                txtOther.Text = "0"
                txtCash.Enabled = False
                txtCard.Enabled = False
                txtOther.Enabled = False
                txtCard.Enabled = True
            ElseIf cmbType.SelectedValue = 3 Or cmbType.SelectedValue = 4 Then
                txtCash.Text = "0"
                txtCard.Text = "0"
                txtOther.Text = txtNetAmount.Text
                txtCash.Enabled = False
                txtCard.Enabled = False
                txtOther.Enabled = False
                txtOther.Enabled = True
            End If
        End If

    End Sub

    Private Sub txtSearch_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtSearch_TextChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        MsgBox("Hi")
    End Sub

    Private Sub GroupBox2_Enter(sender As System.Object, e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    ''' <summary>
    ''' Delivery is unchecked and locked when the order date equals the invoice date, and checked
    ''' and editable otherwise. The same test runs when either picker changes.
    ''' </summary>
    Private Sub dtpOrderDate_ValueChanged(sender As System.Object, e As System.EventArgs) Handles dtpOrderDate.ValueChanged
        Dim vndate As Date
        vndate = dtpOrderDate.Value
        ' Comparing the formatted date strings drops the time, so 10:00 and 18:00 on the same day
        ' count as equal.
        If vndate.ToString("yyyy-MM-dd") = DateTimePicker1.Value.ToString("yyyy-MM-dd") Then
            chkDeli.Checked = False
            chkDeli.Enabled = False
        Else
            chkDeli.Checked = True
            chkDeli.Enabled = True
        End If
    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        Dim vndate As Date
        vndate = dtpOrderDate.Value
        If vndate.ToString("yyyy-MM-dd") = DateTimePicker1.Value.ToString("yyyy-MM-dd") Then
            chkDeli.Checked = False
            chkDeli.Enabled = False
        Else
            chkDeli.Checked = True
            chkDeli.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Deletes every line whose nSel is 1 and then recomputes totals. Deleting a row that was only
    ''' added removes it from the table, which shifts the indexes and Count. So the scan restarts
    ''' after each delete and stops after a full pass deletes nothing. Rows already marked Deleted
    ''' are skipped, because reading their fields throws.
    ''' </summary>
    Private Sub cmdDelete_Click(sender As System.Object, e As System.EventArgs) Handles cmdDelete.Click
        Try
            Dim vbRowDeleted As Boolean = True
            Do While vbRowDeleted = True
                vbRowDeleted = False
                For lnCnt As Integer = 0 To DssoDetail1.Gen_AGInvItem.Count - 1
                    With DssoDetail1.Gen_AGInvItem(lnCnt)
                        If .RowState <> DataRowState.Deleted Then
                            If Not .IsnSelNull Then
                                If .nSel = 1 Then
                                    .Delete()
                                    vbRowDeleted = True
                                    Exit For
                                End If
                            End If
                        End If
                    End With
                Next
            Loop
            Me.Calcualte_tota()
        Catch ex As Exception
            MsgBox(ex.Message, , "Delete")
        End Try
    End Sub

    Private Sub cmdOrderBaseKOT_Click(sender As System.Object, e As System.EventArgs) Handles cmdOrderBaseKOT.Click
        Try
            Dim frmOrderItem1 As New frmOrderItem
            Dim ocolor As New clsColor
            ocolor.Set_Col(frmOrderItem1)
            frmOrderItem1.vnCodeName = vnCodeName
            frmOrderItem1.pdDate = dtpOrderDate.Value
            frmOrderItem1.pnCompCode = pnCompCode
            ' A blank table box sends 0. Otherwise the box text is passed as it is.
            frmOrderItem1.vnTable = IIf(txtTable.Text.Trim.Length > 0, txtTable.Text, 0)
            frmOrderItem1.ShowDialog()
            ' After the dialog closes, each order line whose item code is in the master becomes an
            ' invoice line. Lines for unknown items are skipped silently. No stock or stop-sell
            ' check is made here.
            For lnCnt1 As Integer = 0 To frmOrderItem1.DssoDetail1.Gen_AGOrderItem.Count - 1
                For lnItemCnt As Integer = 0 To DssoDetail1.GenAGItemMaster.Count - 1
                    With DssoDetail1.GenAGItemMaster(lnItemCnt)
                        If .nItCode = frmOrderItem1.DssoDetail1.Gen_AGOrderItem(lnCnt1).nItCode Then
                            ' The arguments are positional, so they must follow the column order
                            ' of Gen_AGInvItem. The rate comes from the master price, but the
                            ' total uses the order's own quantity and rate. For example, an order
                            ' of 2 at 140 with a master price of 150 gives rate 150 and total 280.
                            DssoDetail1.Gen_AGInvItem.AddGen_AGInvItemRow(0, 0, .nItCode, frmOrderItem1.DssoDetail1.Gen_AGOrderItem(lnCnt1).nQty, 0, .nPrice, "", 0, frmOrderItem1.DssoDetail1.Gen_AGOrderItem(lnCnt1).nQty * frmOrderItem1.DssoDetail1.Gen_AGOrderItem(lnCnt1).nRate, .cItName, frmOrderItem1.DssoDetail1.Gen_AGOrderItem(lnCnt1).nStock, .cHSNCode, .nSGST, .nCGST, .nIGST, .nCess, .nACSGST, .nACCGST, .nACCess, 0, .nDisc1)
                            ' Any imported line turns KOT printing off for the invoice.
                            vbPrintKOT = False
                            Me.Refresh()
                            Exit For
                        End If
                    End With
                Next
            Next
            frmOrderItem1.Dispose()
            Me.Calcualte_tota()
        Catch ex As Exception
            MsgBox(ex.Message, , "Order Base KOT")
        End Try
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub grdItem_LocationChanged(sender As System.Object, e As System.EventArgs) Handles grdItem.LocationChanged

    End Sub


    Private Sub txtBarCode_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtBarCode.TextChanged

    End Sub

    Private Sub txtITemName_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtITemName.TextChanged

    End Sub

    Private Sub txtCreditNote_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtCreditNote.TextChanged

    End Sub

End Class
