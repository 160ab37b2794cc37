' Backs a purchase-quotation form: it loads item, tax, pay-mode, tax-group, party, contact and
' sales-executive lists into combo and list boxes, and builds a read-only grid of quotation lines.
' Refresh_Form runs on load and fixes the order of calls. It resets the shared flags ADDEDIT and
' PrtFill, binds the lookups, shows the first item through Set_item, and then builds the empty
' line grid with Set_QuatItem. Set_AllParty sets PrtFill to True before set_Cont_Person, so
' contacts load only once parties exist. Lines enter the shared DS_QuatItem table through Quat_Add
' or Quat_Upd, which copy the entry text boxes into a row.
Partial Public Class frmPurchaseQuatation1
    Inherits System.Windows.Forms.Form

#Region "Purchase Quotation Item Grid"

    ''' <summary>
    ''' Fills DS_QuatItem with the lines of quotation vnQuatNo, joined to the item master for unit
    ''' and name. Called with the default 0, as Refresh_Form does through Set_QuatItem, only rows
    ''' stored with nQuat_No = 0 are loaded. The four tax amount columns are not read from the
    ''' table; the query returns them as 0.00.
    ''' </summary>
    Private Sub Create_Item_Stru(Optional ByVal vnQuatNo As Double = 0)

        Dim Tsql As String
        Dim Dt_Obj As New clsTestDataSet

        Tsql = " SELECT Gen_PurchaseItem_Quat.nUcode, " & _
               " Gen_PurchaseItem_Quat.nQty, " & _
               "GenAGItemMaster.nItCode,Convert(varchar,GenAGItemMaster.nItCode) as cItemCode, " & _
               " Gen_PurchaseItem_Quat.cItDesc, " & _
               "GenAGItemMaster.cItName as cItComment, " & _
               "GenAGItemMaster.cItUnit, " & _
               " Gen_PurchaseItem_Quat.nDiscPerameter, " & _
               " isnull(Gen_PurchaseItem_Quat.nCGST,0) as nCGST, " & _
               " isnull(Gen_PurchaseItem_Quat.nSGST,0) as nSGST, " & _
               " isnull(Gen_PurchaseItem_Quat.nIGST,0) as nIGST, " & _
               " isnull(Gen_PurchaseItem_Quat.nCess,0) as nCess, " & _
               " 0.00 as nCGSTAMT, " & _
               " 0.00 as nSGSTAMT, " & _
               " 0.00 as nIGSTAMT, " & _
               " 0.00 as nCessAMT, " & _
               " Gen_PurchaseItem_Quat.nDiscAmt, " & _
               " Gen_PurchaseItem_Quat.nDiscPer," & _
                " Gen_PurchaseItem_Quat.nRate " & _
               " FROM Gen_PurchaseItem_Quat,GenAGItemMaster " & _
               " Where Gen_PurchaseItem_Quat.nItCode = GenAGItemMaster.nItCode " & _
               " and Gen_PurchaseItem_Quat.nQuat_No = " & vnQuatNo & ""

        DS_QuatItem = New DataSet

        Dt_Obj.call_datset(Tsql, "QuatItem", " ", 0)

        ' The extra DORN column drives the view filter below. Its default of 0 means rows added
        ' later by Quat_Add pass the filter without setting it.
        Dt_Obj.TempDataset.Tables(0).Columns.Add("DORN").DefaultValue = 0

        DS_QuatItem = Dt_Obj.TempDataset

        Dim i As Integer

        If DS_QuatItem.Tables(0).Rows.Count > 0 Then

            ' Marks every loaded row with 0 so that each one passes the "DORN = 0" filter. A row
            ' given any other DORN value would drop out of the grid but stay in the table.
            For i = 0 To DS_QuatItem.Tables(0).Rows.Count - 1

                DS_QuatItem.Tables(0).Rows(i).Item("DORN") = 0

            Next

        End If

        ' These defaults give rows created with NewRow a 0 in each tax rate and tax amount column,
        ' so Quat_Add only needs to set the rates.
        DS_QuatItem.Tables(0).Columns("DORN").DefaultValue = 0
        DS_QuatItem.Tables(0).Columns("nSGST").DefaultValue = 0
        DS_QuatItem.Tables(0).Columns("nCGST").DefaultValue = 0
        DS_QuatItem.Tables(0).Columns("nIGST").DefaultValue = 0
        DS_QuatItem.Tables(0).Columns("nCess").DefaultValue = 0
        DS_QuatItem.Tables(0).Columns("nSGSTAMT").DefaultValue = 0
        DS_QuatItem.Tables(0).Columns("nCGSTAMT").DefaultValue = 0
        DS_QuatItem.Tables(0).Columns("nIGSTAMT").DefaultValue = 0
        DS_QuatItem.Tables(0).Columns("nCessAMT").DefaultValue = 0

        DS_QuatItem.Tables(0).DefaultView.RowFilter = "DORN = 0"

        ' The view is locked. The grid can show lines but cannot add, edit or delete them; changes
        ' go through Quat_Add and Quat_Upd.
        With DS_QuatItem.Tables(0).DefaultView
            .AllowDelete = False
            .AllowEdit = False
            .AllowNew = False
        End With

    End Sub

    ''' <summary>
    ''' Reloads the line table for nQuat_No through Create_Item_Stru. It then binds grdItemDetail to
    ''' that table with a table style of 14 read-only text columns. The CS_ItemName array order, not
    ''' the order of declaration, sets the on-screen column order.
    ''' </summary>
    Private Sub Set_QuatItem(Optional ByVal nQuat_No As Double = 0)

        Create_Item_Stru(nQuat_No)
        Dim CS_ItemName(13) As Object, TS_PartCode As New DataGridTextBoxColumn
        Dim TS_Desc As New DataGridTextBoxColumn, TS_Unit As New DataGridTextBoxColumn, TS_Disc As New DataGridTextBoxColumn
        Dim TS_Rate As New DataGridTextBoxColumn, TS_CGSTAMT As New DataGridTextBoxColumn, tS_CGST As New DataGridTextBoxColumn
        Dim TS_Qty As New DataGridTextBoxColumn, TS_SGST As New DataGridTextBoxColumn, TS_SGSTAMT As New DataGridTextBoxColumn
        Dim TS_IGST As New DataGridTextBoxColumn, TS_IGSTAMT As New DataGridTextBoxColumn, tS_Cess As New DataGridTextBoxColumn
        Dim TS_CessAMT As New DataGridTextBoxColumn


        With TS_PartCode
            .HeaderText = "ItemCode"
            .MappingName = "cItemCode"
            ' A width of 0 hides the item code column, but the column stays mapped, so cItemCode
            ' remains part of the style.
            .Width = 0
            .ReadOnly = True
        End With

        With TS_Desc
            .HeaderText = "Description"
            .MappingName = "cItDesc"
            .Width = 385
            .ReadOnly = True
        End With

        With TS_Unit
            .HeaderText = "Unit"
            .MappingName = "cItUnit"
            .Width = 60
            .ReadOnly = True
        End With

        With TS_Disc
            .HeaderText = "Discount"
            ' Follows the same pItDisc_Para switch that Quat_Add and Quat_Upd use. When it is 0
            ' the percent column is shown; otherwise the amount column is shown. The writers fill
            ' the shown column and put 0 in the other.
            If pItDisc_Para = 0 Then
                .MappingName = "nDiscPer"
            Else
                .MappingName = "nDiscAmt"
            End If
            .Width = 60
            .ReadOnly = True
        End With

        With TS_Rate
            .HeaderText = "Rate"
            .MappingName = "nRate"
            .Width = 60
            .ReadOnly = True
        End With

        With TS_CGST
            .HeaderText = "CGST%"
            .MappingName = "nCGST"
            .Width = 60
            .ReadOnly = True
        End With

        With TS_CGSTAMT
            .HeaderText = "CGST"
            .MappingName = "nCGSTAMT"
            .Width = 60
            .ReadOnly = True
        End With
        With TS_SGST
            .HeaderText = "SGST%"
            .MappingName = "nSGST"
            .Width = 60
            .ReadOnly = True
        End With

        With TS_SGSTAMT
            .HeaderText = "SGST"
            .MappingName = "nSGSTAMT"
            .Width = 60
            .ReadOnly = True
        End With
        With TS_IGST
            .HeaderText = "IGST%"
            .MappingName = "nIGST"
            .Width = 60
            .ReadOnly = True
        End With

        With TS_IGSTAMT
            .HeaderText = "IGST"
            .MappingName = "nIGSTAMT"
            .Width = 60
            .ReadOnly = True
        End With

        With tS_Cess
            .HeaderText = "Cess%"
            .MappingName = "nCess"
            .Width = 60
            .ReadOnly = True
        End With

        With TS_CessAMT
            .HeaderText = "Cess"
            .MappingName = "nCessAMT"
            .Width = 60
            .ReadOnly = True
        End With

        With TS_Qty
            .HeaderText = "Quantity"
            .MappingName = "nQty"
            .Width = 75
            .ReadOnly = True
        End With

        ' Column order on screen: code, description, unit, discount, rate, quantity, then each tax
        ' rate followed by its amount (CGST, SGST, IGST, Cess).
        CS_ItemName = New Object() {TS_PartCode, TS_Desc, TS_Unit, TS_Disc, TS_Rate, TS_Qty, TS_CGST, TS_CGSTAMT, TS_SGST, TS_SGSTAMT, TS_IGST, TS_IGSTAMT, tS_Cess, TS_CessAMT}

        With Me.grdItemDetail
            .BackColor = Color.GhostWhite
            .BorderStyle = System.Windows.Forms.BorderStyle.None
            .Font = New Font("Tahoma", 10)
            .DataSource = DS_QuatItem.Tables(0)
        End With

        Dim CS_Item As New DataGridTableStyle

        With CS_Item

            .AlternatingBackColor = Color.GhostWhite
            .BackColor = Color.GhostWhite
            .ForeColor = Color.MidnightBlue
            .GridLineColor = Color.RoyalBlue
            .HeaderBackColor = Color.MidnightBlue
            .HeaderFont = New Font("Tahoma", 10, FontStyle.Bold)
            .HeaderForeColor = Color.Lavender
            .SelectionBackColor = Color.Teal
            .SelectionForeColor = Color.PaleGreen
            ' A DataGrid applies a table style only when its MappingName equals the name of the
            ' bound table, so it is taken from the table itself.
            .MappingName = DS_QuatItem.Tables(0).TableName
            .PreferredColumnWidth = 125
            .PreferredRowHeight = 15

        End With

        CS_Item.GridColumnStyles.AddRange(New DataGridColumnStyle() {CS_ItemName(0), CS_ItemName(1), CS_ItemName(2), CS_ItemName(3), _
                                                                     CS_ItemName(4), CS_ItemName(5), CS_ItemName(6), CS_ItemName(7), _
                                                                     CS_ItemName(8), CS_ItemName(9), CS_ItemName(10), CS_ItemName(11), _
                                                                     CS_ItemName(12), CS_ItemName(13)})

        With DS_QuatItem.Tables(0)
            .DefaultView.AllowNew = False
            .DefaultView.AllowDelete = False
            .DefaultView.AllowEdit = False
        End With

        grdItemDetail.TableStyles.Clear()
        grdItemDetail.TableStyles.Add(CS_Item)
        grdItemDetail.Text = "Item Detail"
        grdItemDetail.CaptionText = "Item Detail"

    End Sub

    ''' <summary>
    ''' Looks up vnItCode in DT_Item by a linear scan. On the first match it fills the stock,
    ''' description and unit boxes and stops. When no row matches, nothing on the form changes.
    ''' </summary>
    Private Sub Set_item(Optional ByVal vnItCode As Integer = 0)

        Dim vnRow As Integer = 0

        For vnRow = 0 To DT_Item.Rows.Count - 1

            If DT_Item.Rows(vnRow).Item("nItCode") = vnItCode Then

                Dim VO_Stock As New clsGetStockDetail, DS_Stock As New DSMaterialManagement, Dt_Obj As clsTestDataSet
                ' Stock is read for the quotation date and the sales store, starting from
                ' GlbPreviousDayClose. The box is reset to "0" first, so an item with no day-close
                ' row shows zero stock.
                DS_Stock = VO_Stock.Get_StockTable(vnItCode, GlbPreviousDayClose, txtQuatDate.Value, GlbSalesStore, nCompCode, 1)
                txtStock1.Text = "0"
                If DS_Stock.Gen_DayClose.Count > 0 Then
                    ' Save is enabled here only when a stock row exists; this method never
                    ' disables it.
                    cmdSave.Enabled = True
                    txtStock1.Text = DS_Stock.Gen_DayClose(0).nCloseQty
                End If

                txtItemDesc.Text = DT_Item.Rows(vnRow).Item("cItDesc")
                txtUnit.Text = DT_Item.Rows(vnRow).Item("cItUnit")

                Dt_Obj = New clsTestDataSet


                ' Takes the most recent stored quotation line for this item (highest nUcode) and
                ' uses its tax rates as defaults. If the query call does not return True, the loop
                ' simply ends with the rates untouched.
                If Dt_Obj.call_datset("SELECT Top 1 nUcode, nItCode, nQty, nDiscPerameter, " & _
                                   " nDiscAmt, nDiscPer, nRate, cItDesc, nQuat_No, nCompCode, " & _
                                   " nComp_Srno, nComplet, isnull(nSGST,0) as nSGST, " & _
                                   " isnull(nCGST,0) as nCGST, isnull(nIGST,0) as nIGST, isnull(nCess,0) as nCess" & _
                                   " FROM  Gen_PurchaseItem_Quat where nItCode = " & vnItCode & " order by nUCode desc", _
                                   " ", " ", 0) <> True Then
                    Exit For
                Else
                    ' The GST and cess boxes are prefilled only when ADDEDIT is False.
                    ' Refresh_Form clears ADDEDIT, so a fresh form takes the last used rates, and
                    ' the boxes are left alone otherwise.
                    If Dt_Obj.TempDataset.Tables(0).Rows.Count > 0 AndAlso Not ADDEDIT Then
                        txtCGST.Text = Dt_Obj.TempDataset.Tables(0).Rows(0).Item("nCGST")
                        txtSGST.Text = Dt_Obj.TempDataset.Tables(0).Rows(0).Item("nSGST")
                        txtIGST.Text = Dt_Obj.TempDataset.Tables(0).Rows(0).Item("nIGST")
                        txtCess.Text = Dt_Obj.TempDataset.Tables(0).Rows(0).Item("nCess")

                    End If

                End If

                Exit For
            End If

        Next

    End Sub

    ''' <summary>
    ''' Narrows the contact list to the party chosen in lstPrtName and selects its first contact. It
    ''' does nothing while the party table is empty. DT_Cont must already be loaded by
    ''' set_Cont_Person.
    ''' </summary>
    Private Sub Set_Cont_Filt()

        If DT_Name.Rows.Count > 0 Then
            DT_Cont.DefaultView.RowFilter = "nPartyCode = " & lstPrtName.SelectedValue
            If DT_Cont.DefaultView.Count > 0 Then
                lstContName.SelectedIndex = 0
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs only after Set_AllParty has set PrtFill. It loads every contact of every party once and
    ''' binds the list to the table's DefaultView, so Set_Cont_Filt can narrow the same view with a
    ''' RowFilter. If no contacts exist, DT_Cont and the list binding stay as they were.
    ''' </summary>
    Private Sub set_Cont_Person()

        If PrtFill Then

            Dim Dt_Obj As New clsTestDataSet

            Dt_Obj.call_datset("SELECT nPContCode, nPartyCode, cContName FROM GenPartyContact ", " ", " ", 0)

            If Dt_Obj.TempDataset.Tables(0).Rows.Count > 0 Then
                DT_Cont = Dt_Obj.TempDataset.Tables(0)
                With Me.lstContName
                    .DataSource = DT_Cont.DefaultView
                    .ValueMember = "nPContCode"
                    .DisplayMember = "cContName"
                End With
                Set_Cont_Filt()
            End If

        End If

    End Sub

#End Region
    ''' <summary>
    ''' Resets the form to a new, empty quotation and rebinds every lookup list from the database.
    ''' If no tax group exists, it shows a message and closes the form before any later step runs.
    ''' </summary>
    Private Sub Refresh_Form()

        ADDEDIT = False : PrtFill = False

        vnContcode = 0 : vnPrtCode = 0 : vnSalesExec = 0.0 : vnInq_Ucode = 0.0 : vnMediaCode = 0
        TabQuatCtrl.SelectedIndex = 0 : TBTaxandCharges.SelectedIndex = 0

        ' chkALL is checked just before the item query is built, so the IIf always yields the
        ' branch with no WHERE clause here, and all items are listed by name.
        chkALL.Checked = True

        Dim TSql As String, Dt_Obj As clsTestDataSet

        TSql = ""
        Dt_Obj = New clsTestDataSet
        TSql = "SELECT nItCode, cItName as cItDesc, cItUnit FROM GenAGItemMaster  " & _
                         "" & IIf(chkALL.Checked, " ", " where isnull(nRaw,0) = 1 ") & " Order By cItName"

        Dt_Obj.call_datset((TSql), "DT_ITem", " ", 0)

        DT_Item = Dt_Obj.TempDataset.Tables(0)
        DV_Item = DT_Item.DefaultView

        Dim i As Integer

        With cmbItemName
            .DataSource = DV_Item
            .ValueMember = "nItCode"
            .DisplayMember = "cItDesc"
        End With

        TSql = "SELECT ntaxcode, cTaxName, fTaxRate FROM GenTaxMast"

        Dt_Obj.call_datset((TSql), "TaxName", " ", 0)

        ' The tax and pay-mode tables are read back by the names passed to call_datset, while the
        ' tax-group table that follows is read by index 0 from a fresh object.
        DT_Tax = Dt_Obj.TempDataset.Tables("TaxName")
        DV_Tax = DT_Tax.DefaultView

        With cmbTax
            .DataSource = DV_Tax
            .ValueMember = "ntaxcode"
            .DisplayMember = "cTaxName"
        End With

        TSql = "SELECT nUcode, cPayMode FROM Gen_PayMode"

        Dt_Obj.call_datset((TSql), "PayMode", " ", 0)

        DT_PayMode = Dt_Obj.TempDataset.Tables("PayMode")
        DV_PayMode = DT_PayMode.DefaultView

        With cmbPayMode
            .DataSource = DV_PayMode
            .ValueMember = "nUcode"
            .DisplayMember = "cPayMode"
        End With

        cmbPayMode.SelectedIndex = 0

        RdDays.Checked = True
        RdOther.Checked = False

        Dt_Obj = New clsTestDataSet

        TSql = "SELECT cGroupName, nDefPur, nDefSal, nDefSub, nUCode FROM GenTaxGroupMaster"

        Dt_Obj.call_datset((TSql), " ", " ", 0)

        DT_TaxGroup = New DataTable

        DT_TaxGroup = Dt_Obj.TempDataset.Tables(0)
        DV_TaxGroup = DT_TaxGroup.DefaultView

        With cmbTaxGroup
            .DataSource = DV_TaxGroup
            .DisplayMember = "cGroupName"
            .ValueMember = "nUCode"
        End With

        ' The first group is selected, then replaced by the first group whose nDefSal is 1,
        ' matched by name. With two groups, say A (nDefSal 0) and B (nDefSal 1), B ends up
        ' selected. vbTaxGroupBound is set True before the selection changes.
        If DT_TaxGroup.Rows.Count > 0 Then
            vbTaxGroupBound = True

            cmbTaxGroup.SelectedIndex = 0

            For i = 0 To DT_TaxGroup.Rows.Count - 1
                If DT_TaxGroup.Rows(i).Item("nDefSal") = 1 Then

                    ' FindStringExact matches the first entry with exactly this name, ignoring case.
                    cmbTaxGroup.SelectedIndex = cmbTaxGroup.FindStringExact(DT_TaxGroup.Rows(i).Item("cGroupName"))
                    Exit For
                End If
            Next

        Else
            MsgBox("Please First Create The Taxgroup")
            Me.Close()
            Exit Sub
        End If

        ' Builds the tax-group grid for whichever group was selected above.
        Create_TaxGroupGrd_Stru(cmbTaxGroup.SelectedValue)

        ' Each p*_Para setting chooses how a charge is entered: 0 labels the box as a percentage,
        ' and any other value labels it as an amount in rupees.
        If pSale_Para = 0 Then
            LblTax.Text = "%"
        Else
            LblTax.Text = "Rs."
        End If

        If pDisc_Para = 0 Then
            LblDisc.Text = "%"
        Else
            LblDisc.Text = "Rs."
        End If

        If pItDisc_Para = 0 Then
            lblItemDisc.Text = "Discount %"
        Else
            lblItemDisc.Text = "Discount(Rs.)"
        End If


        If pExcis_Para = 0 Then
            LblExcise.Text = "%"
        Else
            LblExcise.Text = "Rs."
        End If
        If pTrn_Para = 0 Then
            LblTransportion.Text = "%"
        Else
            LblTransportion.Text = "Rs."
        End If
        If pSur_Para = 0 Then
            lblSurcharge.Text = "%"
        Else
            lblSurcharge.Text = "Rs."
        End If

        If pPkg_Para = 0 Then
            LblPkg.Text = "%"
        Else
            LblPkg.Text = "Rs."
        End If

        txtComment.Text = "" : txtRefNo.Text = "" : TxtInqNo.Text = ""
        txtpacking.Text = "" : txtDisc.Text = "" : txtExcise.Text = ""
        txtTaxper.Text = "" : TxtSurcharge.Text = "" : txtTransport.Text = ""
        TxtTransportThrough.Text = "" : Txtvalidity.Text = "" : txtLoadingPlace.Text = ""
        txtComment.Text = ""

        ' Shows the first item's details. Set_QuatItem is then called with no number, giving the
        ' empty grid for quotation 0, before the party, executive and currency lists load.
        If cmbItemName.Items.Count > 0 Then
            cmbItemName.SelectedIndex = 0
            Set_item(cmbItemName.SelectedValue)
        End If

        Set_QuatItem() : Set_AllParty()
        Call Set_AllSalesExec()
        Set_Currency()
        txtQuatDate.Focus()

        cmdSave.Text = "&Save"

        txtGrossAmt.Text = "" : txtNetAmt.Text = ""
        txtCharges.Text = "" : txtDiscAmt.Text = ""
        Text = "Purchase Order"

    End Sub
    ''' <summary>
    ''' Binds every sales executive to LstSalesExe and selects the first. When the table is empty,
    ''' the list keeps its previous binding and selection.
    ''' </summary>
    Private Sub Set_AllSalesExec()

        Dim Dt_Obj As New clsTestDataSet
        Dt_Obj = New clsTestDataSet

        Dt_Obj.call_datset("SELECT nUcode, cExecutiveName FROM Gen_SalesExecutive", " ", " ", 0)

        If Dt_Obj.TempDataset.Tables(0).Rows.Count > 0 Then

            DT_SalesExec = New DataTable
            DT_SalesExec = Dt_Obj.TempDataset.Tables(0)
            DV_SalesExec = DT_SalesExec.DefaultView

            With LstSalesExe
                .DataSource = DV_SalesExec
                .ValueMember = "nUcode"
                .DisplayMember = "cExecutiveName"
                .SelectedIndex = 0
            End With

        End If

        Dt_Obj = Nothing

    End Sub
    ''' <summary>
    ''' Loads all parties, shows only active ones in lstPrtName, and binds the address boxes to the
    ''' same view. A null nDeact is read as 0, so such parties count as active.
    ''' </summary>
    Private Sub Set_AllParty()


        Dim Dt_Obj As New clsTestDataSet
        Dt_Obj = New clsTestDataSet

        Dt_Obj.call_datset("SELECT nPartyCode, cPartyName, cPartyAdd1, cPartyAdd2, " & _
                           "cPartyAdd3, cPartyCity, " & _
                           " cPartyState, cPartyNation, cPartyPin, cPartyCST, cPartyGST, cPartySTD, " & _
                           " cPartyTel1, cPartyTel2, cPartyTelR1, cPartyTelR2, cPartyMob1, cPartyMob2, " & _
                           " cPartyFax, cPartyFax2, nPartyType, nPartyGrp1, nPartyGrp2, cPartyWeb, " & _
                           " cPartyMail , nPartyCast, cPartycomment, isnull(nDeact,0) as nDeact FROM GenPartyInfo Order by cPartyName", " ", " ", 0)
        DT_Name = New DataTable
        DT_Name = Dt_Obj.TempDataset.Tables(0)
        If DT_Name.Rows.Count > 0 Then
            DV_Name = DT_Name.DefaultView
            ' The filter is set on the view the list and text boxes share. Hiding deactivated
            ' parties therefore also keeps their addresses from being shown.
            DT_Name.DefaultView.RowFilter = "nDeact = 0"

            With lstPrtName
                .DataSource = DT_Name.DefaultView
                .ValueMember = "nPartyCode"
                .DisplayMember = "cPartyName"

            End With
            ' PrtFill must be True before set_Cont_Person runs below, or the contact list would
            ' not load.
            PrtFill = True
            lstPrtName.SelectedIndex = 0

            ' The address boxes bind to the same DefaultView as lstPrtName, so they share its
            ' position. Choosing another party in the list updates these boxes without extra code.
            txtAdd1.DataBindings.Clear() : txtAdd1.DataBindings.Add("TEXT", DT_Name.DefaultView, "cPartyAdd1")

            txtAdd2.DataBindings.Clear() : txtAdd2.DataBindings.Add("TEXT", DT_Name.DefaultView, "cPartyAdd2")

            txtAdd3.DataBindings.Clear() : txtAdd3.DataBindings.Add("TEXT", DT_Name.DefaultView, "cPartyAdd3")
            txtCity.DataBindings.Clear() : txtCity.DataBindings.Add("TEXT", DT_Name.DefaultView, "cPartyCity")
            txtState.DataBindings.Clear() : txtState.DataBindings.Add("TEXT", DT_Name.DefaultView, "cPartyState")

            set_Cont_Person()

            cmdSave.Enabled = True
        Else
            ' With no parties at all, the contact list is not loaded and Save is disabled.
            MsgBox("Please Enter Party Name")
            cmdSave.Enabled = False
        End If
        Dt_Obj = Nothing
    End Sub


    Private Sub frmPurchaseQuatation1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Refresh_Form()
        Dim ocolor As New clsColor
        ocolor.Set_Col(Me)

    End Sub


    ''' <summary>
    ''' SelectedValue can be something other than a number, for example while the data source is
    ''' being bound. The IsNumeric check keeps Set_item from being called with such a value.
    ''' </summary>
    Private Sub cmbItemName_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbItemName.SelectedIndexChanged

        If IsNumeric(cmbItemName.SelectedValue) Then
            Set_item(cmbItemName.SelectedValue)
        End If

    End Sub

    ''' <summary>
    ''' Returns the first item description, in DT_Item order (sorted by name), that starts with the
    ''' combo text, ignoring case. For example, typed text "bol" matches "Bolt M6" because
    ''' Left("Bolt M6", 3) gives "Bol". Blank text matches the first row, since both sides become
    ''' "". If no row matches, the function returns Nothing.
    ''' </summary>
    Private Function GetItemName() As String
        Dim i As Integer
        Dim STR As String
        For i = 0 To DT_Item.Rows.Count - 1
            STR = Strings.Left(DT_Item.Rows(i).Item("cItDesc"), cmbItemName.Text.Trim.Length)
            If UCase(STR) = UCase(cmbItemName.Text.Trim) Then
                GetItemName = DT_Item.Rows(i).Item("cItDesc")
                Exit For
            End If
        Next
    End Function


    Private Sub cmbItemName_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbItemName.Leave
    End Sub



    ''' <summary>
    ''' Overwrites line nRows of DS_QuatItem with the entry boxes. The item code columns are not
    ''' changed, so the line keeps its item. Val reads only the leading number, so "12kg" gives 12
    ''' and blank text gives 0.
    ''' </summary>
    Private Sub Quat_Upd(Optional ByVal nRows As Integer = 0)
        With DS_QuatItem
            ' DORN is set back to 0 so that the edited line still passes the grid's "DORN = 0"
            ' filter.
            .Tables(0).Rows(nRows).Item("DORN") = 0

            .Tables(0).Rows(nRows).Item("cItDesc") = txtItemDesc.Text

            .Tables(0).Rows(nRows).Item("cItUnit") = txtUnit.Text

            .Tables(0).Rows(nRows).Item("nQty") = Val(TxtQty.Text)

            .Tables(0).Rows(nRows).Item("nRate") = Val(TxtRate.Text)
            .Tables(0).Rows(nRows).Item("nCGST") = IIf(txtCGST.Text.Trim.Length > 0, Val(txtCGST.Text), 0)
            .Tables(0).Rows(nRows).Item("nSGST") = IIf(txtSGST.Text.Trim.Length > 0, Val(txtSGST.Text), 0)
            .Tables(0).Rows(nRows).Item("nIGST") = IIf(txtIGST.Text.Trim.Length > 0, Val(txtIGST.Text), 0)
            .Tables(0).Rows(nRows).Item("nCess") = IIf(txtCess.Text.Trim.Length > 0, Val(txtCess.Text), 0)

            If pItDisc_Para = 0 Then
                .Tables(0).Rows(nRows).Item("nDiscPer") = Val(TxtDiscItem.Text)
                .Tables(0).Rows(nRows).Item("nDiscAmt") = 0
            Else
                .Tables(0).Rows(nRows).Item("nDiscPer") = 0
                .Tables(0).Rows(nRows).Item("nDiscAmt") = Val(TxtDiscItem.Text)
            End If

        End With
    End Sub

    ''' <summary>
    ''' Appends a new line built from the selected item and the entry boxes. The tax amount columns
    ''' and DORN take the defaults set in Create_Item_Stru, so the row shows in the filtered grid at
    ''' once.
    ''' </summary>
    Private Sub Quat_Add()

        ' The view is opened for the add and locked again afterwards, which returns the grid to
        ' the read-only state that Create_Item_Stru and Set_QuatItem set up.
        With DS_QuatItem.Tables(0).DefaultView
            .AllowDelete = True
            .AllowEdit = True
            .AllowNew = True
        End With

        Dim RC As DataRow

        RC = DS_QuatItem.Tables(0).NewRow

        ' New lines get nUcode 0 and carry the item code both as a number and as the text used by
        ' the hidden grid column.
        RC.Item("nUcode") = 0
        RC.Item("nItCode") = cmbItemName.SelectedValue
        RC.Item("cItDesc") = txtItemDesc.Text
        RC.Item("nQty") = Val(TxtQty.Text)
        RC.Item("cItemCode") = Convert.ToString(cmbItemName.SelectedValue)
        RC.Item("cItUnit") = txtUnit.Text
        RC.Item("nRate") = Val(TxtRate.Text)

        RC.Item("nCGST") = IIf(txtCGST.Text.Trim.Length > 0, Val(txtCGST.Text), 0)
        RC.Item("nSGST") = IIf(txtSGST.Text.Trim.Length > 0, Val(txtSGST.Text), 0)
        RC.Item("nIGST") = IIf(txtIGST.Text.Trim.Length > 0, Val(txtIGST.Text), 0)
        RC.Item("nCess") = IIf(txtCess.Text.Trim.Length > 0, Val(txtCess.Text), 0)

        If pItDisc_Para = 0 Then
            RC.Item("nDiscPer") = Val(TxtDiscItem.Text)
            RC.Item("nDiscAmt") = 0
        Else
            RC.Item("nDiscPer") = 0
            RC.Item("nDiscAmt") = Val(TxtDiscItem.Text)
        End If
        DS_QuatItem.Tables(0).Rows.Add(RC)

        With DS_QuatItem.Tables(0).DefaultView
            .AllowDelete = False
            .AllowEdit = False
            .AllowNew = False
        End With


    End Sub
End Class
