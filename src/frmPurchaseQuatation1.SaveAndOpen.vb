' Manages a purchase quotation form's item list, saving, reloading and tax table. cmdUpdate merges
' the entered quantity into DS_QuatItem, MenuItem1 flags rows with DORN = 1, and cmdSave sends the
' item table and DT_TaxGroupDetail to clsPurchaseQuatation1.Update_Quat inside one SQL
' transaction. Pressing F2 loads a saved quotation into the controls and sets ADDEDIT,
' ADD_EDIT_TAX and pnQuat_No, so the next save takes the edit branch. The p*_Para flags decide
' whether each charge is read as a percent or an amount, both when loading and when saving.
' Create_TaxGroup_Stru rebuilds DT_TaxGroupDetail either from a tax group or from a quotation's
' saved taxes.
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class frmPurchaseQuatation1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Accepts the line only when Val(TxtQty) is positive. It updates the first DS_QuatItem row
    ''' whose nItCode matches the selected item, or adds a new row when there is no match. It then
    ''' disables the header discount if any line carries its own discount, and recalculates the
    ''' totals.
    ''' </summary>
    Private Sub cmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        Dim IRow As Integer
        Dim INRow As Integer
        Dim vnItRow As Integer
        ' Row count is taken before any add, so the search covers only existing rows. With an
        ' empty table INRow is -1, which is why that case goes to the Else branch instead.
        INRow = DS_QuatItem.Tables(0).Rows.Count - 1

        If Val(Me.TxtQty.Text) > 0 Then
            Dim vnFound As Integer
            vnFound = 0
            Dim vnPRow As Integer
            vnPRow = 0
            If DS_QuatItem.Tables(0).Rows.Count > 0 Then
                For IRow = 0 To INRow
                    ' Exit For means only the first matching row is updated; any later rows for
                    ' the same item are left unchanged.
                    If DS_QuatItem.Tables(0).Rows(IRow)("nItCode") = Me.cmbItemName.SelectedValue Then
                        vnFound = 1
                        Call Quat_Upd(IRow)
                        Exit For
                    End If
                Next
            Else
                ' Marking found here stops the vnFound = 0 check below from calling Quat_Add a
                ' second time.
                vnFound = 1
                Call Quat_Add()
            End If
            If vnFound = 0 Then
                Call Quat_Add()
            End If
            ' Rows.Count is re-read, so a row just added is included. Null discounts count as 0.
            ' Example: one row with nDiscPer 5 disables txtDisc and sets it to 0. Nothing in this
            ' loop re-enables txtDisc.
            For IRow = 0 To DS_QuatItem.Tables(0).Rows.Count - 1
                If IIf(IsDBNull(DS_QuatItem.Tables(0).Rows(IRow)("nDiscPer")) = True, 0, DS_QuatItem.Tables(0).Rows(IRow)("nDiscPer")) > 0 Or IIf(IsDBNull(DS_QuatItem.Tables(0).Rows(IRow)("nDiscAmt")) = True, 0, DS_QuatItem.Tables(0).Rows(IRow)("nDiscAmt")) > 0 Then
                    txtDisc.Enabled = False
                    txtDisc.Text = 0
                End If


            Next
            ' Runs after the header discount may have been zeroed, so the totals reflect that
            ' reset.
            Call Calculate_Tax_Total()
        Else
            ' Val returns 0 for text such as "abc" and a negative number for "-2", so both cases
            ' reach this message.
            MsgBox("Please Enter Valid Value")
            TxtQty.Focus()

        End If

    End Sub

    ''' <summary>
    ''' Removal is soft: the row stays in the table with DORN = 1, and cmdSave counts only DORN = 0
    ''' rows. Editing is allowed on the default view only for the length of this handler and is
    ''' turned off again on every path.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        DS_QuatItem.Tables(0).DefaultView.AllowEdit = True
        If DS_QuatItem.Tables(0).Rows.Count > 0 Then
            Dim vnSNO As String
            Dim iRow As Integer
            Dim obj As clsSalesInq
            ' The first grid column of the current row is the key looked up through
            ' clsSalesInq.InqItem. A negative result is treated as not found, and any other result
            ' is used as the row index.
            vnSNO = Me.grdItemDetail.Item(grdItemDetail.CurrentRowIndex, 0)
            obj = New clsSalesInq
            iRow = obj.InqItem(1, DS_QuatItem.Tables(0), vnSNO, 0)
            If iRow >= 0 Then
                If MsgBox("Remove Item " & Me.grdItemDetail.Item(grdItemDetail.CurrentRowIndex, 0) & " From Item List", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    DS_QuatItem.Tables(0).Rows(iRow)("DORN") = 1
                End If
            Else
                MsgBox("No Row for Delete")
            End If
        Else
            MsgBox("No Row for Delete")
        End If

        DS_QuatItem.Tables(0).DefaultView.AllowEdit = False
    End Sub

    Private Function Update_Trn(ByVal conn1 As SqlClient.SqlConnection, ByVal Trn As SqlClient.SqlTransaction) As Boolean

    End Function

    ''' <summary>
    ''' The connection is opened and the transaction is begun before any check, so every branch
    ''' either commits or rolls back, and Finally closes the connection.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim BusinessConnection As New GeneralConnection
        BusinessConnection.cnn("OPEN")
        Dim Business_trn As SqlClient.SqlTransaction = BusinessConnection.Business_conn.BeginTransaction
        Dim DS_Name As DataSet
        Dim vnValid As Integer
        Dim vnRows As Integer

        Dim vnCrow As Integer
        Dim vOrNRow As Integer
        Dim vnORow As Integer
        Dim vnNRow As Integer
        Dim obj As clsPurchaseQuatation1
        Try
            Dim result As Integer
            ' Only the "&Save" caption runs a save; any other caption rolls back, resets the form
            ' and restores the caption. result is set to 1 here, so both result tests pass and
            ' control goes on to the item count.
            If Me.cmdSave.Text.Trim = "&Save" Then
                result = 1
                If result > 0 Then
                    If result > 0 Then
                        vnCrow = 0
                        vOrNRow = 0
                        ' Counts rows not flagged for removal. Example: with three rows and one at
                        ' DORN = 1, vnCrow is 2 and the save goes ahead. If every row is flagged,
                        ' vnCrow is 0, so the user sees "Please Select Items" and Save is
                        ' disabled.
                        vnRows = DS_QuatItem.Tables(0).Rows.Count - 1
                        For vOrNRow = 0 To vnRows
                            If DS_QuatItem.Tables(0).Rows(vOrNRow)("DORN") = 0 Then
                                vnCrow = vnCrow + 1
                            End If
                        Next
                        If vnCrow > 0 Then
                            ' Only the date parts are compared, and both ends are inclusive, so a
                            ' quotation dated on dSt_date or on dEd_date passes.
                            If Me.txtQuatDate.Value.Date >= dSt_date.Date And Me.txtQuatDate.Value.Date <= dEd_date.Date Then
                                obj = New clsPurchaseQuatation1
                                ' A new quotation passes mode 0, quotation number 0 and False as
                                ' the tax flag. An edit passes mode 1, pnQuat_No and ADD_EDIT_TAX.
                                ' txtDisc goes to exactly one slot: with pDisc_Para 1 and "250"
                                ' the percent argument is 0 and the amount is 250. Payment days
                                ' are sent only when RdDays is checked, and the pay mode only when
                                ' RdOther is checked.
                                If ADDEDIT = False Then
                                    If obj.Update_Quat(BusinessConnection.Business_conn, Business_trn, 0,
                                                       DS_QuatItem.Tables(0), DT_TaxGroupDetail, dSt_date, dEd_date,
                                                       Me.LstSalesExe.SelectedValue, nCompCode, Me.lstPrtName.SelectedValue, Me.lstContName.SelectedValue,
                                                       Me.txtQuatDate.Value.Date, Me.txtRefNo.Text, Me.txtComment.Text.Trim,
                                                       0, 0,
                                                       Me.cmbTax.SelectedValue, 0, 0,
                                                       IIf(pDisc_Para = 0, Val(txtDisc.Text), 0), IIf(pDisc_Para = 1, Val(txtDisc.Text), 0),
                                                       0, 0, 0, 0, 0, 0, Me.txtLoadingPlace.Text.Trim, CInt(Val(Txtvalidity.Text)),
                                                       vnInq_Ucode, 0, pExcis_Para, pSale_Para, pDisc_Para,
                                                       pPkg_Para, pSur_Para, pTrn_Para, pItDisc_Para, Me.TxtTransportThrough.Text, IIf(RdDays.Checked = True, Val(TxtDays.Text), 0), IIf(RdOther.Checked = True, Me.cmbPayMode.SelectedValue, 0), vnDropDown, vnDropDownReson, False, cmbCurrency.SelectedValue) = False Then
                                        ' Throwing jumps to Catch, which shows the message and
                                        ' rolls back, so a failed update leaves nothing committed.
                                        Throw New Exception(GlbMsgQuatFail)
                                    End If
                                Else
                                    If obj.Update_Quat(BusinessConnection.Business_conn, Business_trn, 1,
                                                       DS_QuatItem.Tables(0), DT_TaxGroupDetail, dSt_date, dEd_date,
                                                       Me.LstSalesExe.SelectedValue, nCompCode, Me.lstPrtName.SelectedValue, Me.lstContName.SelectedValue,
                                                       Me.txtQuatDate.Value.Date, Me.txtRefNo.Text, Me.txtComment.Text.Trim,
                                                       0, 0,
                                                       Me.cmbTax.SelectedValue, 0, 0,
                                                       IIf(pDisc_Para = 0, Val(txtDisc.Text), 0), IIf(pDisc_Para = 1, Val(txtDisc.Text), 0),
                                                       0, 0, 0, 0, 0, 0, Me.txtLoadingPlace.Text.Trim, CInt(Val(Txtvalidity.Text)),
                                                       vnInq_Ucode, pnQuat_No, pExcis_Para, pSale_Para, pDisc_Para,
                                                        pPkg_Para, pSur_Para, pTrn_Para, pItDisc_Para, Me.TxtTransportThrough.Text, IIf(RdDays.Checked = True, Val(TxtDays.Text), 0), IIf(RdOther.Checked = True, Me.cmbPayMode.SelectedValue, 0), vnDropDown, vnDropDownReson, ADD_EDIT_TAX, cmbCurrency.SelectedValue) = False Then
                                        Throw New Exception(GlbMsgQuatFail)
                                    End If
                                End If

                                ' Commit is reached only after Update_Quat returns True.
                                ' Refresh_Form then clears the form for the next entry.
                                Business_trn.Commit()
                                MsgBox("Order Save Sucessfully")
                                Call Refresh_Form()


                            Else
                                Business_trn.Rollback()
                                MsgBox("Please Select Valid date")
                                Me.txtQuatDate.Focus()
                            End If
                        Else
                            Business_trn.Rollback()
                            MsgBox("Please Select Items")
                            cmdSave.Enabled = False
                        End If
                    Else
                        Business_trn.Rollback()
                        MsgBox("Please Select Contect Person")
                        cmdSave.Enabled = False
                    End If
                Else
                    Business_trn.Rollback()
                    MsgBox("Please Select Party Name")
                    cmdSave.Enabled = False
                End If
            Else
                Business_trn.Rollback()
                Call Refresh_Form()
                Me.cmdSave.Text = "&Save"
                txtQuatDate.Focus()
            End If
        Catch ex As Exception
            ' The message is shown before the rollback. Because Finally runs afterwards, the
            ' connection still gets closed.
            MsgBox(ex.Message)
            Business_trn.Rollback()
        Finally
            If BusinessConnection.Business_conn.State = ConnectionState.Open Then
                BusinessConnection.Business_conn.Close()
            End If
        End Try

    End Sub
    ''' <summary>
    ''' F2 opens the quotation list for the current date range and company. A positive pnQuat_No
    ''' means a quotation was chosen and is loaded into the form for editing; otherwise the form is
    ''' reset to add mode.
    ''' </summary>
    Private Sub frmPurchaseQuatation1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F2 Then
            Dim obj As New clsPurchaseQuatation1
            obj.nList_Year = 0
            obj.List_Quat(dSt_date.Date, dEd_date.Date, nCompCode)
            If obj.pnQuat_No > 0 Then
                obj.Get_Quat_Detail(obj.pnQuat_No)
                txtRefNo.Text = obj.pcRef_no
                ' Clears any row filter on DT_Name before the party is picked by name. If
                ' FindString finds nothing it returns -1, which leaves the list with no selection.
                DT_Name.DefaultView.RowFilter = ""
                lstPrtName.SelectedIndex = lstPrtName.FindString(obj.pcPartyName)
                txtComment.Text = obj.pcComment
                txtQuatDate.Value = obj.pdDate
                LstSalesExe.SelectedIndex = LstSalesExe.FindString(obj.pcSalesExec)
                TxtTransportThrough.Text = obj.pcTrnMode
                txtLoadingPlace.Text = obj.pcDel_Place
                ' Party and contact codes come back as numbers and are narrowed with CInt.
                vnPrtCode = CInt(obj.pnPartycode)
                vnContcode = CInt(obj.pnContcode)
                vnSalesExec = obj.pnSalesExec
                vnDropDown = obj.pnDropDown
                vnDropDownReson = obj.pnDropDownReson
                TxtInqNo.Text = obj.pnInq_Compsrno
                Txtvalidity.Text = obj.pnValidity
                ' Each charge follows the same rule: a _Para value of 0 shows "%" and loads the
                ' percent, and any other value shows "Rs." and loads the amount. The stored
                ' p*_Para flags are passed back to Update_Quat on save, so they must match what is
                ' shown here.
                If obj.pnDiscPara = 0 Then
                    Me.LblDisc.Text = "%"
                    pDisc_Para = 0
                    txtDisc.Text = obj.pnDiscPer
                Else
                    LblDisc.Text = "Rs."
                    pDisc_Para = 1
                    txtDisc.Text = obj.pnDiscAmt
                End If
                If obj.pnExcisePara = 0 Then
                    Me.LblExcise.Text = "%"
                    pExcis_Para = 0
                    txtExcise.Text = obj.pnExciseper
                Else
                    LblExcise.Text = "Rs."
                    pExcis_Para = 1
                    txtExcise.Text = obj.pnExciseAmt
                End If
                If obj.pnSalesTaxPara = 0 Then
                    Me.LblTax.Text = "%"
                    pSale_Para = 0
                    txtTaxper.Text = obj.pnSalesTaxPer
                Else
                    LblTax.Text = "Rs."
                    pSale_Para = 1
                    txtTaxper.Text = obj.pnSalesTaxAmt
                End If
                If obj.pnSurPara = 0 Then
                    Me.lblSurcharge.Text = "%"
                    pSur_Para = 0
                    TxtSurcharge.Text = obj.pnSurcharge
                Else
                    lblSurcharge.Text = "Rs."
                    pSur_Para = 1
                    TxtSurcharge.Text = obj.pnSurchargeAmt
                End If
                If obj.pnTrnPara = 0 Then
                    Me.LblTransportion.Text = "%"
                    pTrn_Para = 0
                    txtTransport.Text = obj.pnTransportPer
                Else
                    LblTransportion.Text = "Rs."
                    pTrn_Para = 1
                    txtTransport.Text = obj.pnTransportAmt
                End If
                If obj.pnPkgPara = 0 Then
                    Me.LblPkg.Text = "%"
                    pPkg_Para = 0
                    txtpacking.Text = obj.pnPackingPer
                Else
                    LblPkg.Text = "Rs."
                    pPkg_Para = 1
                    txtpacking.Text = obj.pnPackingAmt
                End If
                ' For item discount only the label and the flag are set; the per-line values come
                ' from the item rows.
                If obj.pnItDiscPara = 0 Then
                    lblItemDisc.Text = "Discount %"
                    pItDisc_Para = 0
                Else
                    lblItemDisc.Text = "Discount(Rs)"
                    pItDisc_Para = 1
                End If
                ' A positive pnPayDays selects the days option. Otherwise the pay mode is selected
                ' by name. This matches the two IIf payment arguments that cmdSave sends.
                If obj.pnPayDays > 0 Then
                    RdOther.Checked = False
                    RdDays.Checked = True
                    TxtDays.Text = obj.pnPayDays
                    TxtDays.Enabled = True
                    cmbPayMode.Enabled = False
                Else
                    RdOther.Checked = True
                    RdDays.Checked = False
                    TxtDays.Text = ""
                    TxtDays.Enabled = False
                    cmbPayMode.SelectedIndex = cmbPayMode.FindString(obj.pcPayMode)
                    cmbPayMode.Enabled = True
                End If
                Call Set_Currency_inCombo(obj.pnCurrency)
                ' cmdSave's edit branch reads pnQuat_No and ADD_EDIT_TAX, so both are set from the
                ' loaded quotation here.
                pnQuat_No = obj.pnQuat_No
                Me.ADD_EDIT_TAX = True
                vnInq_Ucode = obj.pnInq_no

                ' Item rows and tax rows are loaded for the chosen quotation number before the
                ' totals are recalculated below.
                Call Set_QuatItem(obj.pnQuat_No)
                Call Create_TaxGroupGrd_Stru(obj.pnQuat_No)
                Call Set_Names_All(obj.pcPartyName.Trim, obj.pcContName.Trim, obj.pcSalesExec.Trim)
                ' ADDEDIT = True sends the next save down the Update_Quat edit branch. The codes
                ' are assigned again after Set_Names_All, so they hold the loaded values when this
                ' handler ends.
                ADDEDIT = True
                vnPrtCode = CInt(obj.pnPartycode)
                vnContcode = CInt(obj.pnContcode)
                Me.cmdSave.Text = "&Save"
                Call Calculate_Tax_Total()
                ' The title uses pnComp_Srno, not the internal pnQuat_No.
                Me.Text = "Edit Purchase Order No.: " & obj.pnComp_Srno
            Else
                Refresh_Form()
                ADDEDIT = False

            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds DT_TaxGroupDetail. In add mode it lists the taxes of group vnUCode in nSrNo order,
    ''' with nNotConsider set to 0. In edit mode it starts from the group query with nMastcode 0,
    ''' then merges in the saved taxes of quotation vnUCode by nTaxCode. vnUCode defaults to 0.
    ''' </summary>
    Private Sub Create_TaxGroup_Stru(Optional ByVal vnUCode As Integer = 0)
        Dim vnsrno As Integer = 0
        Dim VnSQl As String
        Dim snTBL As clsTestDataSet
        Dim vnRow As Integer
        Dim vnRowI As Integer = 0
        If ADD_EDIT_TAX = False Then
            VnSQl = "SELECT GenTaxGroupItem.nUCode,GenTaxGroupItem.nSrNo ," _
                   & "GenTaxGroupItem.nMastcode, " _
                   & " GenTaxGroupItem.nTaxCode, 0 as nNotConsider ,GenTaxGroupItem.nPer, " _
                   & " GenTaxMast.cTaxName, GenTaxMast.fTaxRate, GenTaxMast.fTaxAmt, " _
                   & " GenTaxMast.cFormula FROM GenTaxGroupItem INNER JOIN " _
                              & " GenTaxMast ON GenTaxGroupItem.nTaxCode = GenTaxMast.ntaxcode Where " _
                              & " GenTaxGroupItem.nMastcode = " & vnUCode & " Order by GenTaxGroupItem.nSrNo "
        Else
            VnSQl = "SELECT GenTaxGroupItem.nUCode,GenTaxGroupItem.nSrNo ," _
                   & "GenTaxGroupItem.nMastcode, " _
                   & " GenTaxGroupItem.nTaxCode, 0 as nNotConsider ,GenTaxGroupItem.nPer, " _
                   & " GenTaxMast.cTaxName, GenTaxMast.fTaxRate, GenTaxMast.fTaxAmt, " _
                   & " GenTaxMast.cFormula FROM GenTaxGroupItem INNER JOIN " _
                              & " GenTaxMast ON GenTaxGroupItem.nTaxCode = GenTaxMast.ntaxcode Where " _
                              & " GenTaxGroupItem.nMastcode = 0 Order by GenTaxGroupItem.nSrNo"
        End If

        DT_TaxGroupDetail = New DataTable
        snTBL = New clsTestDataSet
        snTBL.call_datset(VnSQl, " ", " ", 0)
        ' The new nTaxTotal column defaults to 0 for rows added later, and the loop sets 0 on
        ' every row already fetched.
        snTBL.TempDataset.Tables(0).Columns.Add("nTaxTotal", GetType(Double)).DefaultValue = 0
        vnsrno = 0
        For vnRow = 0 To snTBL.TempDataset.Tables(0).Rows.Count - 1
            snTBL.TempDataset.Tables(0).Rows(vnRow)("nTaxTotal") = 0
        Next
        DT_TaxGroupDetail = snTBL.TempDataset.Tables(0)
        ' The default view is locked against edits, additions and deletions made through it; the
        ' merge below changes rows through clsRowFunctions instead.
        With DT_TaxGroupDetail.DefaultView
            .AllowDelete = False
            .AllowEdit = False
            .AllowNew = False
        End With
        If ADD_EDIT_TAX = True Then
            Dim objL As clsRowFunctions
            Dim VnQRecNo As Integer
            Dim vnTCRecNo As Integer
            Dim snTBL1 As clsTestDataSet
            snTBL1 = New clsTestDataSet
            VnSQl = "SELECT Gen_PurchaseTax_Quat.nUCode, " _
                & " Gen_PurchaseTax_Quat.nPurOrdNo, Gen_PurchaseTax_Quat.nNotConsider ,Gen_PurchaseTax_Quat.nTaxCode, " _
                & " Gen_PurchaseTax_Quat.nTaxPer, Gen_PurchaseTax_Quat.nTaxAmt, " _
                & " GenTaxMast.cTaxName,GenTaxMast.cFormula FROM Gen_PurchaseTax_Quat , " _
                & " GenTaxMast Where GenTaxMast.ntaxcode = " _
                & " Gen_PurchaseTax_Quat.nTaxCode AND Gen_PurchaseTax_Quat.nPurOrdNo = " _
                & vnUCode & " Order by Gen_PurchaseTax_Quat.nUCode"
            snTBL1.call_datset(VnSQl, " ", " ", 0)
            VnQRecNo = 0
            vnTCRecNo = 0
            ' For each saved tax, Get_Recno finds the matching nTaxCode row. A match is
            ' overwritten; otherwise a new row is appended with nSrNo one above the current
            ' maximum, counting null as 0. Example: with existing nSrNo values 1, 2 and 4, the new
            ' row gets 5.
            For VnQRecNo = 0 To snTBL1.TempDataset.Tables(0).Rows.Count - 1
                objL = New clsRowFunctions
                objL.DT_table = DT_TaxGroupDetail
                vnTCRecNo = CInt(objL.Get_Recno("nTaxCode", snTBL1.TempDataset.Tables(0).Rows(VnQRecNo)("nTaxCode")))
                If vnTCRecNo > -1 Then
                    ' fTaxAmt keeps the saved amount only for a fixed-amount tax, while nTaxTotal
                    ' always gets the saved amount. Example: nTaxPer 0 and nTaxAmt 150 give
                    ' fTaxAmt 150. nTaxPer 12.5 and nTaxAmt 300 give fTaxRate 12.5, fTaxAmt 0 and
                    ' nTaxTotal 300.
                    objL.Update_row(vnTCRecNo, "nUCode", snTBL1.TempDataset.Tables(0).Rows(VnQRecNo)("nUCode"), "nTaxCode", snTBL1.TempDataset.Tables(0).Rows(VnQRecNo)("nTaxCode"), "fTaxRate", snTBL1.TempDataset.Tables(0).Rows(VnQRecNo)("nTaxPer"), "cTaxName", snTBL1.TempDataset.Tables(0).Rows(VnQRecNo)("cTaxName"), _
                                    "fTaxAmt", IIf(snTBL1.TempDataset.Tables(0).Rows(VnQRecNo)("nTaxPer") = 0, snTBL1.TempDataset.Tables(0).Rows(VnQRecNo)("nTaxAmt"), 0), _
                                    "nTaxTotal", snTBL1.TempDataset.Tables(0).Rows(VnQRecNo)("nTaxAmt"), _
                                               "cFormula", snTBL1.TempDataset.Tables(0).Rows(VnQRecNo)("cFormula"), _
                                              "nNotConsider", snTBL1.TempDataset.Tables(0).Rows(VnQRecNo)("nNotConsider"))
                Else
                    vnsrno = 0
                    For vnRowI = 0 To DT_TaxGroupDetail.Rows.Count - 1
                        If IIf(IsDBNull(DT_TaxGroupDetail.Rows(vnRowI)("nSrNo")) = True, 0, DT_TaxGroupDetail.Rows(vnRowI)("nSrNo")) > vnsrno Then
                            vnsrno = IIf(IsDBNull(DT_TaxGroupDetail.Rows(vnRowI)("nSrNo")) = True, 0, DT_TaxGroupDetail.Rows(vnRowI)("nSrNo"))
                        End If
                    Next
                    vnsrno = vnsrno + 1
                    objL.Add_row("nUCode", snTBL1.TempDataset.Tables(0).Rows(VnQRecNo)("nUCode"), "nTaxCode", snTBL1.TempDataset.Tables(0).Rows(VnQRecNo)("nTaxCode"), "fTaxRate", snTBL1.TempDataset.Tables(0).Rows(VnQRecNo)("nTaxPer"), "cTaxName", snTBL1.TempDataset.Tables(0).Rows(VnQRecNo)("cTaxName"), _
                                "fTaxAmt", IIf(snTBL1.TempDataset.Tables(0).Rows(VnQRecNo)("nTaxPer") = 0, snTBL1.TempDataset.Tables(0).Rows(VnQRecNo)("nTaxAmt"), 0), _
                                "nTaxTotal", snTBL1.TempDataset.Tables(0).Rows(VnQRecNo)("nTaxAmt"), _
                                "cFormula", snTBL1.TempDataset.Tables(0).Rows(VnQRecNo)("cFormula"), "nSrNo", vnsrno, "nNotConsider", snTBL1.TempDataset.Tables(0).Rows(VnQRecNo)("nNotConsider"))
                End If
                ' A fresh clsRowFunctions is used for each saved row, and its table is copied back
                ' so the next lookup sees the rows already merged.
                DT_TaxGroupDetail = objL.DT_table
                objL = Nothing
            Next
            ' In edit mode the tax group combo is locked and the change-group button is shown; add
            ' mode does the opposite.
            cmbTaxGroup.Enabled = False
            cmdChgGrp.Visible = True
        Else
            cmbTaxGroup.Enabled = True
            cmdChgGrp.Visible = False
        End If
        ' DV_TaxGroupDetail is taken from the rebuilt table, so it does not keep pointing at the
        ' table this method replaced.
        DV_TaxGroupDetail = DT_TaxGroupDetail.DefaultView


    End Sub

End Class
