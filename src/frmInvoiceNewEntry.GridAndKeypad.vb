' Handles item-line entry, discount choice, the payment split and an on-screen number pad for the
' invoice entry form. Item rows in grdItem are filled from DssoDetail1.GenAGItemMaster, either
' through a picker dialog or from a typed code. A stock lookup may then gate cmdSave, and a row
' may be written to Gen_AG_CurrentSaleEntry. Grid columns are positional: 0 is the quantity, 1 the
' item code, 2 the closing stock, 3 the name, 4 the price, 6 to 13 the HSN code and tax rates, 14
' a discount and 15 the deposit. Grid, discount and VAT events mostly end in Calcualte_tota so
' totals follow each change, and the payment boxes split the net amount across cash, card and
' other.
Imports System.Data.DataTable
Partial Public Class frmInvoiceNewEntry
    Inherits System.Windows.Forms.Form

#Region "Variables"
#End Region

    ''' <summary>
    ''' Runs before a cell enters edit mode. With vnCodeName 0, entering column 1 opens
    ''' frmSelectItemGroup in place of typing a code. It copies the chosen code and name into
    ''' columns 1 and 3, and the matching master row's price and deposit into 4 and 15. Entering
    ''' column 2 while the code is blank opens SearchItem instead. Errors are shown in a message
    ''' box, and the edit itself is never cancelled.
    ''' </summary>
    Private Sub grdItem_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles grdItem.CellBeginEdit
        Try
            If e.ColumnIndex = 1 And vnCodeName = 0 Then
                ' A zero quantity in column 0 means the row is not being filled, so no dialog is
                ' shown.
                If grdItem(0, e.RowIndex).Value = 0 Then
                    Exit Sub
                End If
                Dim pfrmSelectItemGroup As New frmSelectItemGroup
                Dim pcItName As String
                Dim vnItCode As Integer
                pfrmSelectItemGroup.ShowDialog()
                vnItCode = pfrmSelectItemGroup.pnItCode
                pcItName = pfrmSelectItemGroup.pcItName
                ' The dialog is modal, so the chosen code and name are final once ShowDialog
                ' returns and are read into locals before disposal.
                pfrmSelectItemGroup.Dispose()
                grdItem(1, e.RowIndex).Value = vnItCode
                grdItem(3, e.RowIndex).Value = pcItName

                ' Linear scan of the item master. The first row whose nItCode equals the chosen
                ' code supplies price and deposit, and Exit For stops there. A code with no match
                ' leaves columns 4 and 15 unchanged.
                For I As Int32 = 0 To DssoDetail1.GenAGItemMaster.Count - 1
                    Dim OneItem As ZenraLin.DSSODetail.GenAGItemMasterRow = DssoDetail1.GenAGItemMaster(I)
                    If OneItem.nItCode = vnItCode Then
                        grdItem(4, e.RowIndex).Value = OneItem.nPrice
                        grdItem(15, e.RowIndex).Value = OneItem.nDeposit
                        Exit For
                    End If
                Next
            End If

            ' A blank code in column 1 plus entry into column 2 triggers the search dialog. The
            ' stock lookup here uses the invoice date as both start and end, with a final argument
            ' of 0, and writes no Gen_AG_CurrentSaleEntry row.
            If grdItem(1, e.RowIndex).Value.ToString.Trim.Length <= 0 And e.ColumnIndex = 2 Then

                Dim pfrmSearchItem As New SearchItem
                Dim pfrmColor As New clsColor
                pfrmColor.Set_Col(pfrmSearchItem)
                pfrmSearchItem.ShowDialog()
                For I As Int32 = 0 To DssoDetail1.GenAGItemMaster.Count - 1
                    Dim OneItem As ZenraLin.DSSODetail.GenAGItemMasterRow = DssoDetail1.GenAGItemMaster(I)
                    If OneItem.nItCode = pfrmSearchItem.pnItCode Then
                        grdItem(1, e.RowIndex).Value = pfrmSearchItem.pnItCode
                        grdItem(3, e.RowIndex).Value = OneItem.cItName
                        grdItem(4, e.RowIndex).Value = OneItem.nPrice
                        grdItem(15, e.RowIndex).Value = OneItem.nDeposit

                        Dim pobjclsGetStockDetail As New clsGetStockDetail
                        Dim pobjStockDS As New DSMaterialManagement
                        ' The stock check runs only when GlbUnerStock is 0. Otherwise the item is
                        ' filled in without touching column 2 or cmdSave.
                        If GlbUnerStock = 0 Then
                            pobjStockDS = pobjclsGetStockDetail.Get_StockTable(OneItem.nItCode, DateTimePicker1.Value, DateTimePicker1.Value, GlbSalesStore, pnCompCode, 0)
                            If pobjStockDS.Gen_DayClose.Count > 0 Then

                                ' Save is enabled first and disabled only if the first day-close
                                ' row shows less stock than the row quantity. For example, closing
                                ' quantity 3 against quantity 5 disables save and shows the
                                ' message, while 5 against 5 keeps it enabled.
                                cmdSave.Enabled = True
                                grdItem(2, e.RowIndex).Value = pobjStockDS.Gen_DayClose(0).nCloseQty
                                Fill_StoreStock(OneItem.nItCode)
                                If pobjStockDS.Gen_DayClose(0).nCloseQty < grdItem(0, e.RowIndex).Value Then
                                    cmdSave.Enabled = False
                                    MsgBox("Stock is not Present")
                                End If
                            End If
                        End If
                        Exit For
                    End If
                Next
                pfrmSearchItem.Dispose()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Cell Begin Edit")
        End Try
    End Sub

    Private Sub grdItem_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdItem.CellContentClick

    End Sub


    Private Sub grdItem_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdItem.CellEnter

    End Sub

    Private Sub grdItem_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Try
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Item Change")

        End Try
    End Sub

    ''' <summary>
    ''' Totals are recalculated when focus leaves the grid, in addition to each cell leave.
    ''' </summary>
    Private Sub grdItem_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdItem.Leave
        Calcualte_tota()
    End Sub


    ''' <summary>
    ''' Applies the discount chosen in cmbDisc. Only numeric selected values are handled. A positive
    ''' value at a valid index reads GenAGDisc at the same index, so the combo's item order must
    ''' match that table's row order.
    ''' </summary>
    Private Sub cmbDisc_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDisc.SelectedIndexChanged
        Try
            If IsNumeric(cmbDisc.SelectedValue) Then
                If cmbDisc.SelectedValue > 0 And cmbDisc.SelectedIndex >= 0 Then

                    ' A discount of at most 10 percent with nDiscType 0 is applied at once. For
                    ' example, 5 percent of type 0 skips the password dialog, while 15 percent, or
                    ' any nonzero type, goes through frmPassword.
                    If DssoDetail1.GenAGDisc(cmbDisc.SelectedIndex).nDiscPer <= 10 And DssoDetail1.GenAGDisc(cmbDisc.SelectedIndex).nDiscType = 0 Then
                        nDiscType = 0
                        txtDiscPer.Text = DssoDetail1.GenAGDisc(cmbDisc.SelectedIndex).nDiscPer
                        Calcualte_tota()
                        Exit Sub
                    End If
                    Dim pfrmPassword As New frmPassword
                    pfrmPassword.pnDisType = DssoDetail1.GenAGDisc(cmbDisc.SelectedIndex).nDiscType

                    nDiscType = DssoDetail1.GenAGDisc(cmbDisc.SelectedIndex).nDiscType
                    txtDiscPer.Text = DssoDetail1.GenAGDisc(cmbDisc.SelectedIndex).nDiscPer
                    pfrmPassword.pnDisc = txtDiscPer.Text
                    pfrmPassword.txtDiscPer.Text = txtDiscPer.Text
                    ' The password dialog receives the discount type, the percent and pnPassFor 1
                    ' before it opens. After it closes, pbValid decides whether the discount
                    ' stands.
                    pfrmPassword.pnPassFor = 1
                    pfrmPassword.ShowDialog()
                    pfrmPassword.Dispose()
                    If Not pfrmPassword.pbValid Then
                        MsgBox("No Right of Discount")
                        ' Setting the index to 0 raises SelectedIndexChanged again when the index
                        ' actually changes, so entry 0 runs through a nested call. The percent box
                        ' is then forced to 0 after that call returns.
                        cmbDisc.SelectedIndex = 0
                        txtDiscPer.Text = "0"
                        Exit Sub
                    End If
                    txtDiscPer.Text = DssoDetail1.GenAGDisc(cmbDisc.SelectedIndex).nDiscPer

                    ' The value returned in the dialog's pnDisc is what finally shows as the
                    ' percent. For a nonzero discount type it is also copied into txtDisc.
                    If nDiscType = 0 Then
                        txtDiscPer.Text = pfrmPassword.pnDisc.ToString
                    Else
                        txtDiscPer.Text = pfrmPassword.pnDisc.ToString
                        txtDisc.Text = pfrmPassword.pnDisc.ToString
                    End If
                Else
                    ' A non-positive selected value clears the discount type and percent before
                    ' totals are recalculated.
                    nDiscType = 0
                    txtDiscPer.Text = "0"
                End If
                Calcualte_tota()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Index Change")

        End Try
    End Sub

    ''' <summary>
    ''' Recalculated on every text change, so each keystroke in a VAT box refreshes the totals.
    ''' </summary>
    Private Sub txtVatPer_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVatPer.TextChanged
        Calcualte_tota()
    End Sub

    Private Sub txtAVatPer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAVatPer.TextChanged
        Calcualte_tota()
    End Sub


    Private Sub grdItem_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' Enter is converted into a Tab keystroke, so it moves focus onward instead of using the
    ''' grid's own Enter handling. Handled suppresses the original key, and errors are ignored
    ''' silently.
    ''' </summary>
    Private Sub grdItem_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles grdItem.KeyPress
        Try
            If e.KeyChar = ChrW(Keys.Enter) Then

                SendKeys.Send("{TAB}")
                e.Handled = True
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Totals are recalculated on every cell leave. Leaving column 1 on a row with quantity 0 sends
    ''' focus to cmbDisc, which ends item entry and moves on to the discount.
    ''' </summary>
    Private Sub grdItem_CellLeave(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdItem.CellLeave
        Try
        Catch ex As Exception

        End Try
        Calcualte_tota()
        If e.ColumnIndex = 1 Then
            If grdItem(0, e.RowIndex).Value = 0 Then
                cmbDisc.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs after a cell edit is committed. With vnCodeName 1, a code typed in column 1 is looked
    ''' up in the item master to fill the name, price, HSN code, tax rates, discount and deposit.
    ''' The item is then checked for stop-sell and stock before the sale line is recorded. A second
    ''' block opens SearchItem when column 1 ends as 0 with a positive quantity.
    ''' </summary>
    Private Sub grdItem_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdItem.CellEndEdit
        Try

            Dim pobjclsTestDataSet As New clsTestDataSet
            Dim vcQuery As String
            If e.ColumnIndex = 1 And vnCodeName = 1 Then
                vcQuery = "Insert into Gen_AG_CurrentSaleEntry(nItCode, nQty, nUserID) values()"
                ' vlProceed becomes 1 only when a master row matches the typed code, and it
                ' decides whether the row is cleared afterwards.
                Dim vlProceed As Int32 = 0
                For I As Int32 = 0 To DssoDetail1.GenAGItemMaster.Count - 1
                    Dim OneItem As ZenraLin.DSSODetail.GenAGItemMasterRow = DssoDetail1.GenAGItemMaster(I)
                    If OneItem.nItCode = grdItem(1, e.RowIndex).Value Then
                        vlProceed = 1
                        grdItem(3, e.RowIndex).Value = OneItem.cItName
                        grdItem(4, e.RowIndex).Value = OneItem.nPrice
                        grdItem(6, e.RowIndex).Value = OneItem.cHSNCode
                        grdItem(7, e.RowIndex).Value = OneItem.nSGST
                        grdItem(8, e.RowIndex).Value = OneItem.nCGST
                        grdItem(9, e.RowIndex).Value = OneItem.nIGST
                        grdItem(10, e.RowIndex).Value = OneItem.nCess
                        grdItem(14, e.RowIndex).Value = OneItem.nDisc1
                        grdItem(15, e.RowIndex).Value = OneItem.nDeposit

                        Dim pobjclsGetStockDetail As New clsGetStockDetail
                        Dim pobjStockDS As New DSMaterialManagement
                        If GlbUnerStock = 0 Then
                            ' Here the stock window runs from GlbPreviousDayClose to the invoice
                            ' date, with a final argument of 1. When GlbUnerStock is nonzero,
                            ' pobjStockDS stays the newly created dataset.
                            pobjStockDS = pobjclsGetStockDetail.Get_StockTable(OneItem.nItCode, GlbPreviousDayClose, DateTimePicker1.Value, GlbSalesStore, pnCompCode, 1)
                        End If

                        Dim objclsBillHD As New clsTestDataSet
                        Dim vnStop As Integer = 0
                        ' The stop flag is read from the database on each lookup. isnull maps a
                        ' missing flag to 0, and a result with no rows also leaves vnStop at 0, so
                        ' only a stored nonzero value blocks the sale.
                        If objclsBillHD.call_datset("Select isnull(nStop,0) as nStop from GenAGItemMaster where nItCode = " & OneItem.nItCode, " ", " ", 0) Then
                            If objclsBillHD.TempDataset.Tables(0).Rows.Count > 0 Then
                                vnStop = objclsBillHD.TempDataset.Tables(0).Rows(0).Item("nStop")
                            End If
                        End If
                        If vnStop = 0 Then
                            ' When stock is checked, a line is written to Gen_AG_CurrentSaleEntry
                            ' only when a day-close stock row came back for the item.
                            If GlbUnerStock <> 0 OrElse pobjStockDS.Gen_DayClose.Count > 0 Then
                                cmdSave.Enabled = True
                                If pobjStockDS.Gen_DayClose.Count > 0 Then grdItem(2, e.RowIndex).Value = pobjStockDS.Gen_DayClose(0).nCloseQty
                                Fill_StoreStock(OneItem.nItCode)
                                ' Reaching here with GlbUnerStock 0 means the condition above
                                ' required at least one day-close row, so index 0 exists.
                                ' Appending an empty string before Val turns a Nothing quantity
                                ' into 0 in the inserted row.
                                If GlbUnerStock = 0 Then
                                    If pobjStockDS.Gen_DayClose(0).nCloseQty < grdItem(0, e.RowIndex).Value Then
                                        cmdSave.Enabled = False
                                        MsgBox("Stock is not Present")
                                    Else
                                        pobjclsTestDataSet.ExecuteCommand("Insert into  Gen_AG_CurrentSaleEntry(nItCode, " & _
                                                                          " nQty, nUserID) values(" & OneItem.nItCode & "," & Val(grdItem(0, e.RowIndex).Value & "") & "," & GlbUserCode & ")", " ", " ", 0)
                                    End If
                                Else
                                    ' Without the stock check, the line is recorded and save is
                                    ' enabled whatever the quantity.
                                    pobjclsTestDataSet.ExecuteCommand("Insert into  Gen_AG_CurrentSaleEntry(nItCode, " & _
                                                                          " nQty, nUserID) values(" & OneItem.nItCode & "," & Val(grdItem(0, e.RowIndex).Value & "") & "," & GlbUserCode & ")", " ", " ", 0)
                                    cmdSave.Enabled = True
                                End If
                            End If
                        Else
                            ' Any nonzero nStop blocks the item: save is disabled and nothing is
                            ' written.
                            cmdSave.Enabled = False
                            MsgBox("Item has stop Sell")
                        End If
                        Calcualte_tota()
                        Refresh()
                        Exit For
                    End If
                Next
                ' No master row matched the typed code. For example, typing 999 when no item has
                ' that code blanks the name and HSN code, zeroes the price, tax rates and column
                ' 2, and reports it.
                If vlProceed = 0 Then
                    grdItem(3, e.RowIndex).Value = ""
                    grdItem(4, e.RowIndex).Value = 0
                    grdItem(6, e.RowIndex).Value = ""
                    grdItem(7, e.RowIndex).Value = 0
                    grdItem(8, e.RowIndex).Value = 0
                    grdItem(9, e.RowIndex).Value = 0
                    grdItem(10, e.RowIndex).Value = 0
                    grdItem(2, e.RowIndex).Value = 0
                    MsgBox("Item Not Found")
                End If
            End If
            If grdItem(1, e.RowIndex).Value.ToString.Trim.Length >= 0 And e.ColumnIndex = 1 Then
                ' Code 0 with a positive quantity means no item was chosen. SearchItem supplies
                ' one and fills the same columns as the typed path, plus the rates in columns 11
                ' to 13. No stop-sell check runs on this path.
                If grdItem(1, e.RowIndex).Value = 0 And grdItem(0, e.RowIndex).Value > 0 Then
                    Dim pfrmSearchItem As New SearchItem
                    Dim pfrmColor As New clsColor
                    pfrmColor.Set_Col(pfrmSearchItem)
                    pfrmSearchItem.ShowDialog()
                    For I As Int32 = 0 To DssoDetail1.GenAGItemMaster.Count - 1
                        Dim OneItem As ZenraLin.DSSODetail.GenAGItemMasterRow = DssoDetail1.GenAGItemMaster(I)
                        If OneItem.nItCode = pfrmSearchItem.pnItCode Then
                            grdItem(1, e.RowIndex).Value = pfrmSearchItem.pnItCode
                            grdItem(3, e.RowIndex).Value = OneItem.cItName
                            grdItem(4, e.RowIndex).Value = OneItem.nPrice
                            grdItem(6, e.RowIndex).Value = OneItem.cHSNCode
                            grdItem(7, e.RowIndex).Value = OneItem.nSGST
                            grdItem(8, e.RowIndex).Value = OneItem.nCGST
                            grdItem(9, e.RowIndex).Value = OneItem.nIGST
                            grdItem(10, e.RowIndex).Value = OneItem.nCess
                            grdItem(11, e.RowIndex).Value = OneItem.nACSGST
                            grdItem(12, e.RowIndex).Value = OneItem.nACCGST
                            grdItem(13, e.RowIndex).Value = OneItem.nACCess
                            grdItem(15, e.RowIndex).Value = OneItem.nDeposit

                            Dim pobjclsGetStockDetail As New clsGetStockDetail
                            Dim pobjStockDS As New DSMaterialManagement
                            ' With the stock check on, nothing is written when no day-close row
                            ' comes back. With it off, the line is written unconditionally.
                            If GlbUnerStock = 0 Then
                                pobjStockDS = pobjclsGetStockDetail.Get_StockTable(OneItem.nItCode, GlbPreviousDayClose, DateTimePicker1.Value, GlbSalesStore, pnCompCode, 1)
                                If pobjStockDS.Gen_DayClose.Count > 0 Then

                                    cmdSave.Enabled = True
                                    grdItem(2, e.RowIndex).Value = pobjStockDS.Gen_DayClose(0).nCloseQty
                                    Fill_StoreStock(OneItem.nItCode)
                                    If pobjStockDS.Gen_DayClose(0).nCloseQty < grdItem(0, e.RowIndex).Value Then
                                        cmdSave.Enabled = False
                                        MsgBox("Stock is not Present")
                                    Else
                                        pobjclsTestDataSet.ExecuteCommand("Insert into  Gen_AG_CurrentSaleEntry(nItCode, " & _
                                                                          " nQty, nUserID) values(" & OneItem.nItCode & "," & Val(grdItem(0, e.RowIndex).Value & "") & "," & GlbUserCode & ")", " ", " ", 0)
                                    End If
                                End If
                            Else
                                pobjclsTestDataSet.ExecuteCommand("Insert into  Gen_AG_CurrentSaleEntry(nItCode, " & _
                                                                  " nQty, nUserID) values(" & OneItem.nItCode & "," & Val(grdItem(0, e.RowIndex).Value & "") & "," & GlbUserCode & ")", " ", " ", 0)

                            End If
                            Exit For
                        End If

                    Next
                    pfrmSearchItem.Dispose()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Item Entry")
        End Try

    End Sub

    ''' <summary>
    ''' Stores the character whose code equals the pressed key's code in vcAC. For example, the A
    ''' key gives "A", while keys that are not letters or digits yield whatever character shares
    ''' their code.
    ''' </summary>
    Private Sub grdItem_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdItem.KeyDown
        vcAC = Chr(e.KeyValue).ToString

    End Sub

    ''' <summary>
    ''' Runs only when both the received and net amounts are non-blank. A blank box leaves the
    ''' balance as it was.
    ''' </summary>
    Private Sub txtReserved_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtReserved.Leave
        Try
            If txtReserved.Text.Trim.Length > 0 And txtNetAmount.Text.Trim.Length > 0 Then
                ' The balance is change due and is positive only when the amount received exceeds the
                ' net amount. For example, 500 received against a net of 420 gives 80. Otherwise
                ' the balance is 0. The TextChanged handler below repeats this
                ' calculation.
                If Val(txtReserved.Text) > Val(txtNetAmount.Text) Then
                    txtBalance.Text = Val(txtReserved.Text) - Val(txtNetAmount.Text)
                Else
                    txtBalance.Text = "0"
                End If

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Paymnet Received")
        End Try
    End Sub

    Private Sub txtReserved_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtReserved.TextChanged
        Try
            If txtReserved.Text.Trim.Length > 0 And txtNetAmount.Text.Trim.Length > 0 Then
                If Val(txtReserved.Text) > Val(txtNetAmount.Text) Then
                    txtBalance.Text = Val(txtReserved.Text) - Val(txtNetAmount.Text)
                Else
                    txtBalance.Text = "0"
                End If

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Paymnet Received")
        End Try
    End Sub

    ''' <summary>
    ''' When cash alone covers the net amount, for example cash 500 against 420, card and other are
    ''' disabled and focus goes to the received box. Otherwise card is enabled and takes focus for
    ''' the remainder.
    ''' </summary>
    Private Sub txtCash_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCash.Leave
        Try
            If Val(txtNetAmount.Text) <= Val(txtCash.Text) Then
                txtCard.Enabled = False
                txtOther.Enabled = False
                txtReserved.Focus()
            Else
                txtCard.Enabled = True
                txtOther.Enabled = True
                txtCard.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Paymnet Received")
        End Try
    End Sub

    Private Sub txtCash_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCash.TextChanged

    End Sub

    ''' <summary>
    ''' If cash plus card covers the net amount, other is disabled. Otherwise the shortfall goes to
    ''' other: for example, net 420 with cash 200 and card 150 puts 70 in txtOther, which then takes
    ''' focus.
    ''' </summary>
    Private Sub txtCard_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCard.Leave
        Try
            If Val(txtNetAmount.Text) <= Val(txtCash.Text) + Val(txtCard.Text) Then
                txtOther.Enabled = False
                txtReserved.Focus()
            Else
                txtOther.Text = Val(txtNetAmount.Text) - Val(txtCash.Text) - Val(txtCard.Text)
                txtCard.Enabled = True
                txtOther.Enabled = True
                txtOther.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Leave Card")
        End Try
    End Sub

    Private Sub txtCard_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCard.TextChanged

    End Sub

    Private Sub grdItem_CellValueChanged1(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdItem.CellValueChanged
        Try

        Catch ex As Exception

        End Try
    End Sub



    Private Sub grdItem_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdItem.KeyUp
        Try

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Appends a keypad digit to the quantity box as text, so pressing 1 then 2 gives "12". Nothing
    ''' is parsed here.
    ''' </summary>
    Private Sub Update_text(ByVal vcQty As String)
        Try


            txtQty.Text = txtQty.Text & vcQty.ToString()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "")
        End Try
    End Sub


    ''' <summary>
    ''' Each digit button passes its own caption, so the caption decides which digit is entered.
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
    ''' Removes the last character of the quantity box, so "125" becomes "12". A blank box shows
    ''' "Nothing" instead, and the length used is that of the trimmed text.
    ''' </summary>
    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        Try
            If txtQty.Text.Trim.Length > 0 Then
                txtQty.Text = txtQty.Text.Substring(0, txtQty.Text.Trim.Length - 1)
            Else
                MsgBox("Nothing")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


End Class
