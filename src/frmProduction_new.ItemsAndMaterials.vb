' Turns a chosen finished item and quantity into item and material requirement rows on the
' production form. Item lines live in DSItemDetail. The cmdUPD button writes the item row, then
' Find_Material loads the item's bill of materials and, for each material, either adds a row to
' DSMItemDetail through MItem_Add or recomputes an existing row through Update_MaterialInf.
' Available stock comes from DT_MStock less what material rows already issue, and
' MdlParameter.GlbDeletStock decides whether Issue takes a quantity or stays zero. Shortfalls
' raise a message, set vnUnsufficient and add a Gen_MatInfo_Shortage row, which Bind_AlterNate
' shows in the alternate-material controls.
Partial Public Class frmProduction_new
    Inherits System.Windows.Forms.Form

    Private Sub txtIndent_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtIndent.KeyDown
        ' F3 opens the indent picker. Any other key, while Cnt is 0, clears the box and disables
        ' saving, so an indent can only come through Show_Indent.
        If e.KeyCode = Keys.F3 Then
            Show_Indent()
        Else
            If Cnt = 0 Then
                MsgBox("Please Select F3 ")
                txtIndent.Text = ""
                txtIndent.Focus()
                cmdSave.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Scans the item table for the first row whose cItemcode string equals the argument. The
    ''' result stays 0 when no row matches.
    ''' </summary>
    Private Function Find_Itemcode(ByVal vcItemName As String) As Double
        Dim nItCode As Double
        Dim n As Double
        For n = 0 To DSItemDetail.Tables(0).Rows.Count - 1
            If vcItemName = DSItemDetail.Tables(0).Rows(n).Item("cItemcode") Then
                nItCode = DSItemDetail.Tables(0).Rows(n).Item("nItcode")
                Exit For
            End If
        Next
        Return nItCode
    End Function
    ''' <summary>
    ''' Loads the edit controls from the grid's first row. The grid's DataSource must be a DataTable
    ''' for the cast to work.
    ''' </summary>
    Private Sub Get_FirstRow_Grid()
        Dim DTGridItem As DataTable
        DTGridItem = CType(grdItemDetail.DataSource, DataTable)
        If DTGridItem.Rows.Count > 0 Then
            ' Column 3 holds the item code string, which is mapped back to nItcode. The result is
            ' then converted to the type of DT_Item's nITCode column, because a boxed Double would
            ' not equal an item value of another numeric type and the selection would not change.
            cmbItemCode.SelectedValue = Convert.ChangeType(Find_Itemcode(DTGridItem.Rows(0).Item(3)), DT_Item.Columns("nITCode").DataType)
            txtDesc.Text = DTGridItem.Rows(0).Item(4)
            txtUnit.Text = DTGridItem.Rows(0).Item(5)
            txtQty.Text = DTGridItem.Rows(0).Item(1)
        End If
    End Sub

    ''' <summary>
    ''' Overwrites the given row, row 0 by default, with the combo and text box values.
    ''' </summary>
    Private Sub Item_Upd(Optional ByVal nRows As Integer = 0)
        With DSItemDetail
            .Tables(0).Rows(nRows).Item("nItCode") = cmbItemCode.SelectedValue
            .Tables(0).Rows(nRows).Item("cItUnit") = txtUnit.Text
            .Tables(0).Rows(nRows).Item("cItDesc") = txtDesc.Text
            .Tables(0).Rows(nRows).Item("nQty") = txtQty.Text
        End With
    End Sub


    ''' <summary>
    ''' Opens the default view for edits only around the add and locks it again afterwards, so
    ''' anything editing through that view stays read-only. Sent and round quantities start at 0,
    ''' and the factory comes from cmbFactory.
    ''' </summary>
    Private Sub Item_Add()
        Dim DrowItem As DataRow
        With DSItemDetail.Tables(0).DefaultView
            .AllowDelete = True
            .AllowEdit = True
            .AllowNew = True
        End With
        DrowItem = DSItemDetail.Tables(0).NewRow
        DrowItem.Item("nUcode") = 0
        DrowItem.Item("nQty") = txtQty.Text
        DrowItem.Item("nItCode") = cmbItemCode.SelectedValue
        DrowItem.Item("cItemCode") = cmbItemCode.Text
        DrowItem.Item("cItDesc") = txtDesc.Text
        DrowItem.Item("cItUnit") = txtUnit.Text
        DrowItem.Item("nSendQty") = 0
        DrowItem.Item("nRound") = 0
        DrowItem.Item("nFactCode") = cmbFactory.SelectedValue

        DSItemDetail.Tables(0).Rows.Add(DrowItem)
        With DSItemDetail.Tables(0).DefaultView
            .AllowDelete = False
            .AllowEdit = False
            .AllowNew = False
        End With
    End Sub

    ''' <summary>
    ''' Returns the index of the first item row whose nItCode equals the combo's current selection,
    ''' or -1 when none matches or the table is empty.
    ''' </summary>
    Private Function Get_Recn_no(Optional ByVal nItCode As Double = 0) As Double
        Dim n As Double
        Dim i As Integer
        Get_Recn_no = -1
        If DSItemDetail.Tables(0).Rows.Count > 0 Then
            For i = 0 To DSItemDetail.Tables(0).Rows.Count - 1
                If DSItemDetail.Tables(0).Rows(i).Item("nItCode") = cmbItemCode.SelectedValue Then
                    Get_Recn_no = i
                    Exit For
                End If
            Next
        Else
            Get_Recn_no = -1
        End If
    End Function

    Private Sub cmdUPD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUPD.Click
        Dim n As Double
        Dim nIndex As Integer
        Dim DRowItem() As DataRow
        Dim DrowTempItem As DataRow
        ' Val reads the leading number, so "5x" counts as 5, while blank or non-numeric text gives
        ' 0 and is rejected.
        If Val(txtQty.Text) > 0 Then
            nCheck = 1

            nIndex = 0
            n = cmbItemCode.SelectedValue

            DRowItem = DT_Item.Select("nItCode = " & n)
            For Each DrowTempItem In DRowItem
            Next
            nIndex = Get_Recn_no(cmbItemCode.SelectedValue)
            ' When the item table already has rows, nIndex is reset to 0, so the first row
            ' receives the values. Only an empty table gets a new row through Item_Add.
            If DSItemDetail.Tables(0).Rows.Count > 0 Then
                nIndex = 0
                If nIndex > -1 Then
                    Item_Upd(nIndex)
                Else
                    Item_Add()

                End If
            Else
                Item_Add()

            End If
            ' Material rows are built from the BOM before the grid is re-read and the requirement
            ' totals are recalculated, so those later steps see the new material rows.
            Find_Material(n, Val(txtQty.Text))
            Set_MaterialItem(0, n)
            Get_FirstRow_Grid()
            Calculate_Materila_Required()
        Else
            MsgBox("Please Enter Valid Value")
            txtQty.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Returns the index of the first material row whose nIt_Code equals the argument, or -1.
    ''' </summary>
    Private Function Get_Recn_no_Mat(Optional ByVal nItCode As Double = 0) As Double
        Dim i As Integer
        Get_Recn_no_Mat = -1
        If DSMItemDetail.Tables(0).Rows.Count > 0 Then
            For i = 0 To DSMItemDetail.Tables(0).Rows.Count - 1
                If DSMItemDetail.Tables(0).Rows(i).Item("nIt_Code") = nItCode Then
                    Get_Recn_no_Mat = i
                    Exit For
                End If
            Next
        Else
            Get_Recn_no_Mat = -1
        End If
    End Function

    ''' <summary>
    ''' Takes fStk from the first DT_MStock row for the code, ignoring any later matches. It then
    ''' subtracts the Issue of every material row whose nIt_code equals the code and clamps the
    ''' result at zero. Example: fStk 50 with issues of 20 and 40 gives -10, returned as 0.
    ''' </summary>
    Private Function Get_Stock(ByVal vnItCode As Double) As Double
        Dim nRows As Integer
        Dim n As Double = 0
        Dim vnStock As Double = 0
        Dim vnIssued As Double
        Dim i As Integer
        Get_Stock = 0
        ' pnVendorStock is zeroed on every call, and MItem_Add reads it right after this call.
        pnVendorStock = 0
        nRows = DT_MStock.Rows.Count - 1
        For n = 0 To nRows
            If DT_MStock.Rows(n).Item("nItCode") = vnItCode Then
                vnStock = vnStock + DT_MStock.Rows(n).Item("fStk")
                Exit For
            End If
        Next
        pnVendorStock = 0
        vnIssued = 0
        For i = 0 To DSMItemDetail.Tables(0).Rows.Count - 1
            If DSMItemDetail.Tables(0).Rows(i).Item("nIt_code") = vnItCode Then
                vnIssued = vnIssued + DSMItemDetail.Tables(0).Rows(i).Item("Issue")
            End If
        Next
        vnStock = vnStock - vnIssued
        If vnStock < 0 Then
            vnStock = 0
        End If
        Get_Stock = vnStock
    End Function

    ''' <summary>
    ''' Looks up the BOM of vnItCode and sends each material through Update_MaterialInf. Req in each
    ''' row is the BOM quantity times vnQty, for example 2.5 × 4 = 10. When the query returns no
    ''' rows, nothing is added and cmdSave is left as it was.
    ''' </summary>
    Private Sub Find_Material(Optional ByVal vnItCode As Double = 0, Optional ByVal vnQty As Double = 0)

        Dim vnIssue(0) As Double
        Dim vnReq As Double
        Dim n As Double
        Dim vcSqlstr As String
        Dim vcSqlstr1 As String
        Dim ConQty As Double

        Dim clsBom As New clsTestDataSet
        Dim vnItMaterial As String


        ' Both numbers are joined straight into the SQL text. Every row carries nProceeCode 1,
        ' 'Common Process' and zero alternate codes.
        vcSqlstr = "SELECT " _
                     & "GenBOM.nItMCode as nIt_MCode ," _
                     & "GenBOM.nItCode as nIt_code , " _
                     & "convert(varchar,GenItemMaster.nItCode) as cItemCode ,  " _
                     & "GenItemMaster.cItName as cItDesc , " _
                     & "0.00 as nAlterProcessCode ," _
                     & "0.00 as nAlterItemCode ," _
                        & "GenItemMaster.cItUnit as cItUnit ,  " _
                        & "GenBOM.nQty as fIt_qty ," _
                        & "(GenBOM.nQty* " & vnQty & ") As Req,  " _
                        & "1 as nProceeCode, " _
                        & "'Common Process' as cProcess  " _
                    & "FROM GenTortaLioBOM as GenBOM " _
                    & "INNER JOIN GenAGItemMaster as  GenItemMaster ON GenBOM.nItMCode = GenItemMaster.nItCode  " _
                    & "Where GenBOM.nItCode = " & vnItCode & " " _
                    & "ORDER BY GenItemMaster.cItName"


        vcSqlstr1 = "SELECT GenItemMaster.cItName as cItDesc, GenItemMaster.cItUnit,  " _
            & "GenBOM.nGenBOMCode as ncode,  GenBOM.nItCode , " _
            & "0.00 as nAlterProcessCode ," _
            & "0.00 as nAlterItemCode , " _
                & "GenBOM.nItMCode as nIt_MCode, " _
                & "GenBOM.nQty as nPerQty ,  " _
                & "0.00 AS Stk_Unclear," _
                & "(GenBOM.nQty* " & vnQty & ") As nReq, " _
                & "0.00 as nStk,  " _
                & "0.00 as nQtyFinal " _
            & "FROM GenTortaLioBOM as GenBOM " _
            & "INNER JOIN GenAGItemMaster as GenItemMaster ON  GenBOM.nItMCode = GenItemMaster.nItCode  " _
            & "Where GenBOM.nItCode = " & vnItCode & " " _
            & "ORDER BY GenItemMaster.cItName "
        ' The query result is read afterwards from clsBom.TempDataset.Tables(0).
        clsBom.call_datset(vcSqlstr, " ", " ", 0)
        ' Reset here so that any material below can raise the flag through Update_MaterialInf or
        ' MItem_Add.
        vnUnsufficient = 0
        If clsBom.TempDataset.Tables(0).Rows.Count > 0 Then
            ' Starting the list with "0" keeps it non-empty and free of a leading comma. Three
            ' materials give "0,12,15,20" before it goes to Get_stock_Info_para.
            vnItMaterial = "0"
            For n = 0 To clsBom.TempDataset.Tables(0).Rows.Count - 1
                vnItMaterial = vnItMaterial & "," & clsBom.TempDataset.Tables(0).Rows(n).Item("nIt_MCode")
            Next
            ' Runs once for the whole list, before any material row is added or updated.
            Get_stock_Info_para(vnItMaterial)
            For n = 0 To clsBom.TempDataset.Tables(0).Rows.Count - 1

                Update_MaterialInf(clsBom.TempDataset.Tables(0).Rows(n).Item("nIt_MCode"), _
                                clsBom.TempDataset.Tables(0).Rows(n).Item("cItemCode"), _
                        clsBom.TempDataset.Tables(0).Rows(n).Item("cItDesc"), _
                                clsBom.TempDataset.Tables(0).Rows(n).Item("cItUnit"), clsBom.TempDataset.Tables(0).Rows(n).Item("fIt_Qty"), clsBom.TempDataset.Tables(0).Rows(n).Item("Req"),
                        clsBom.TempDataset.Tables(0).Rows(n).Item("cProcess"), clsBom.TempDataset.Tables(0).Rows(n).Item("nProceeCode"), 0, 0)

            Next
            If vnUnsufficient = 0 Then
                cmdSave.Enabled = True
            Else
                cmdSave.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The lookup key is the selected finished item, the material and the process, with both
    ''' alternate codes fixed at 0. A new material goes to MItem_Add with fIt_Qty as both the
    ''' quantity and the per-unit quantity. Any exception is shown in a message box and stops the
    ''' update.
    ''' </summary>
    Private Sub Update_MaterialInf(Optional ByVal vnItCode As Double = 0, Optional ByVal cItemCode As String = "", Optional ByVal cItDesc As String = "", Optional ByVal cItUnit As String = "", Optional ByVal fIt_Qty As Double = 0, Optional ByVal Req As Double = 0, Optional ByVal vcProcess As String = "", Optional ByVal vnProcess As Integer = 0, Optional ByVal vnAltItCode As Double = 0, Optional ByVal vnAltProcessCode As Double = 0)
        Dim nIndex As Double
        Try
            nIndex = Get_Material_Recn(cmbItemCode.SelectedValue, vnItCode, vnProcess, 0, 0)
            If nIndex = -1 Then
                MItem_Add(cmbItemCode.SelectedValue, vnItCode, cItemCode, cItDesc, cItUnit, fIt_Qty, Req, fIt_Qty, vnProcess, vcProcess, vnAltItCode, vnAltProcessCode)
            Else
                ' Req is recomputed from the row's per-unit quantity and the current txtQty rather
                ' than from the Req argument. Example: 3 × 5 = 15. With Stk 12 the material is
                ' short, and Issue becomes 12 when GlbDeletStock is 0.
                DSMItemDetail.Tables(0).Rows(nIndex).Item("Req") = DSMItemDetail.Tables(0).Rows(nIndex).Item("fIt_Qty") * Val(txtQty.Text)
                If DSMItemDetail.Tables(0).Rows(nIndex).Item("Req") > DSMItemDetail.Tables(0).Rows(nIndex).Item("Stk") Then
                    ' GlbDeletStock 0 issues as much as the stock covers. Any other value leaves
                    ' Issue at 0.
                    If MdlParameter.GlbDeletStock = 0 Then
                        DSMItemDetail.Tables(0).Rows(nIndex).Item("Issue") = DSMItemDetail.Tables(0).Rows(nIndex).Item("Stk")
                    Else
                        DSMItemDetail.Tables(0).Rows(nIndex).Item("Issue") = 0
                    End If
                    cmdSave.Enabled = True
                    vnUnsufficient = 1
                    MsgBox(":: " & DSMItemDetail.Tables(0).Rows(nIndex).Item("cItDesc") & " :: has unsuffesient Stock")
                Else
                    If MdlParameter.GlbDeletStock = 0 Then
                        DSMItemDetail.Tables(0).Rows(nIndex).Item("Issue") = DSMItemDetail.Tables(0).Rows(nIndex).Item("Req")
                    Else
                        DSMItemDetail.Tables(0).Rows(nIndex).Item("Issue") = 0
                    End If

                    cmdSave.Enabled = True
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Update_MaterialInfo")
        End Try
    End Sub

    ''' <summary>
    ''' A material row matches only when all five key columns equal the arguments. The first match's
    ''' index is returned, or -1.
    ''' </summary>
    Private Function Get_Material_Recn(Optional ByVal vnItCode As Double = 0, Optional ByVal vnItMCode As Double = 0, Optional ByVal vnProcessCode As Integer = 0, Optional ByVal vnAltItCode As Double = 0, Optional ByVal vnAltProcessCode As Integer = 0) As Double
        Dim i As Double
        Get_Material_Recn = -1
        If DSMItemDetail.Tables(0).Rows.Count > 0 Then
            For i = 0 To DSMItemDetail.Tables(0).Rows.Count - 1
                If DSMItemDetail.Tables(0).Rows(i).Item("nIt_code") = vnItCode And DSMItemDetail.Tables(0).Rows(i).Item("nIt_MCode") = vnItMCode And DSMItemDetail.Tables(0).Rows(i).Item("nProceeCode") = vnProcessCode And DSMItemDetail.Tables(0).Rows(i).Item("nAlterProcessCode") = vnAltProcessCode And DSMItemDetail.Tables(0).Rows(i).Item("nAlterItemCode") = vnAltItCode Then
                    Get_Material_Recn = i
                    Exit For
                End If
            Next
        Else
            Get_Material_Recn = -1
        End If
    End Function

    ''' <summary>
    ''' Every control is bound to the same Gen_MatInfo_Shortage table, so they share one currency
    ''' manager. Picking a material in the combo moves all the text boxes to that shortage row.
    ''' </summary>
    Private Sub Bind_AlterNate()
        Try
            With cmbInAlterMaterial
                .DataSource = ProductionOrder1.Gen_MatInfo_Shortage
                .ValueMember = "nIt_MCode"
                .DisplayMember = "cItDesc"
            End With

            ' Clearing first is needed because WinForms throws when a second binding targets the
            ' same Text property. This method runs again after each new shortage row.
            txtInAltIssue.DataBindings.Clear()
            txtInAltIssue.DataBindings.Add("TEXT", ProductionOrder1.Gen_MatInfo_Shortage, "nIssue")

            txtInAlterUnit.DataBindings.Clear()
            txtInAlterUnit.DataBindings.Add("TEXT", ProductionOrder1.Gen_MatInfo_Shortage, "cItUnit")

            txtInAlteShortage.DataBindings.Clear()
            txtInAlteShortage.DataBindings.Add("TEXT", ProductionOrder1.Gen_MatInfo_Shortage, "nShortage")

            txtInPerUnit.DataBindings.Clear()
            txtInPerUnit.DataBindings.Add("TEXT", ProductionOrder1.Gen_MatInfo_Shortage, "nPerQty")

            txtInTotalReq.DataBindings.Clear()
            txtInTotalReq.DataBindings.Add("TEXT", ProductionOrder1.Gen_MatInfo_Shortage, "nReq")

            txtInAlterProcess.DataBindings.Clear()
            txtInAlterProcess.DataBindings.Add("TEXT", ProductionOrder1.Gen_MatInfo_Shortage, "cProcess")


            txtInAltShortageFor.DataBindings.Clear()
            txtInAltShortageFor.DataBindings.Add("TEXT", ProductionOrder1.Gen_MatInfo_Shortage, "nShortageFor")
        Catch ex As Exception
            MsgBox(ex.Message, , "Bind altername")
        End Try
    End Sub
    ''' <summary>
    ''' Builds one material row and checks it against stock before adding it. Get_Stock runs before
    ''' the row is in DSMItemDetail, so the row's own Issue is not subtracted from its stock. Every
    ''' row is also recorded in Gen_MatInfo, and short rows are also recorded in
    ''' Gen_MatInfo_Shortage.
    ''' </summary>
    Private Sub MItem_Add(Optional ByVal vnItCode As Double = 0, Optional ByVal vnItMCode As Double = 0, Optional ByVal vcItemCode As String = "", Optional ByVal vcItDesc As String = "", Optional ByVal vcItUnit As String = "", Optional ByVal vnQty As Double = 0, Optional ByVal vnReq As Double = 0, Optional ByVal vnPerQty As Double = 0, Optional ByVal vnProcess As Integer = 0, Optional ByVal vcProcess As String = "", Optional ByVal vnAlterItemCode As Double = 0, Optional ByVal vnAlterProcessCode As Double = 0)
        Dim DRowItem As DataRow
        Dim vnStock As Double = 0
        Dim vnIssue As Double = 0
        Dim vnShortage As Double = 0
        With DSMItemDetail.Tables(0).DefaultView
            .AllowDelete = True
            .AllowEdit = True
            .AllowNew = True
        End With
        DRowItem = DSMItemDetail.Tables(0).NewRow
        DRowItem.Item("nIt_MCode") = vnItMCode
        DRowItem.Item("nIt_code") = vnItCode
        DRowItem.Item("cItemCode") = vcItemCode
        DRowItem.Item("cItDesc") = vcItDesc
        DRowItem.Item("cItUnit") = vcItUnit
        DRowItem.Item("fIt_qty") = vnQty
        DRowItem.Item("Req") = vnReq
        DRowItem.Item("cProcess") = vcProcess
        DRowItem.Item("nProceeCode") = vnProcess
        DRowItem.Item("nJob") = 0
        DRowItem.Item("nAlterProcessCode") = vnAlterProcessCode
        DRowItem.Item("nAlterItemCode") = vnAlterItemCode

        vnStock = Get_Stock(vnItMCode)
        ' Vendor stock replaces the stock figure only for non-alternate rows, and it also marks
        ' the row with nJob 1.
        If pnVendorStock > 0 And vnAlterItemCode = 0 And vnAlterProcessCode = 0 Then
            DRowItem.Item("nJob") = 1
            vnStock = pnVendorStock
        End If
        If vnReq > vnStock Then
            vnUnsufficient = 1
            cmdSave.Enabled = True
            MsgBox(":: " & vcItemCode & " :: has unsuffesient Stock")
            If MdlParameter.GlbDeletStock = 0 Then
                DRowItem.Item("Issue") = vnStock
                vnIssue = vnStock
            Else
                DRowItem.Item("Issue") = 0
                vnIssue = 0
            End If
            ' Turns the issued material into finished units it covers, then subtracts them from
            ' the ordered quantity. Example: per-unit 2, Issue 7 and txtQty 5 give 3.5 covered and
            ' a shortage of 1.5 units.
            vnShortage = DRowItem.Item("Issue") / vnPerQty
            vnShortage = Val(txtQty.Text) - vnShortage
            ' The serial is Gen_MatInfo.Count + 1, taken before this material's Gen_MatInfo row is
            ' added below. The shortage amount is vnReq - vnStock.
            Me.ProductionOrder1.Gen_MatInfo_Shortage.AddGen_MatInfo_ShortageRow(Me.ProductionOrder1.Gen_MatInfo.Count + 1, 0, vnItCode, vnItMCode, vnQty, Now.Date, 0, DRowItem.Item("Issue"), vcItDesc, vcItUnit, vnPerQty, vnStock, vnReq, DRowItem.Item("Stk_Unclear"), 0, DRowItem.Item("nJob"), vnReq - vnStock, vcProcess, vnProcess, vnShortage)
            Bind_AlterNate()
        Else
            If MdlParameter.GlbDeletStock = 0 Then
                DRowItem.Item("Issue") = vnReq
                vnIssue = vnReq
            Else
                DRowItem.Item("Issue") = 0
                vnIssue = 0
            End If

            cmdSave.Enabled = True
        End If
        DRowItem.Item("Stk") = vnStock

        ' Any failure adding the Gen_MatInfo row is swallowed, and the material row is still added
        ' to DSMItemDetail.
        Try
            Me.ProductionOrder1.Gen_MatInfo.AddGen_MatInfoRow(Me.ProductionOrder1.Gen_MatInfo.Count + 1, 0, vnItCode, vnItMCode, vnQty, Now.Date, 0, vnIssue, vcItDesc, vcItUnit, vnPerQty, vnStock, vnReq, DRowItem.Item("Stk_Unclear"), 0, DRowItem.Item("nJob"))
        Catch ex As Exception

        End Try
        DSMItemDetail.Tables(0).Rows.Add(DRowItem)
        With DSMItemDetail.Tables(0).DefaultView
            .AllowDelete = False
            .AllowEdit = False
            .AllowNew = False
        End With
        If vnUnsufficient = 0 Then
            cmdSave.Enabled = True
        Else
            cmdSave.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' Skips non-numeric selections, so the lookups run only with an item code.
    ''' </summary>
    Private Sub cmbItemCode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbItemCode.SelectedIndexChanged
        If IsNumeric(cmbItemCode.SelectedValue) Then
            Try
                ' Prefers cItComment for the description. If reading it throws, for example on a
                ' null value, cItDesc is used instead.
                txtDesc.Text = DT_Item.Rows(Get_Rec_No(cmbItemCode.SelectedValue)).Item("cItComment")
            Catch ex As Exception
                txtDesc.Text = DT_Item.Rows(Get_Rec_No(cmbItemCode.SelectedValue)).Item("cItDesc")
            End Try
            txtUnit.Text = DT_Item.Rows(Get_Rec_No(cmbItemCode.SelectedValue)).Item("cItUnit")
            ' Proposes the quantity still to produce. Example: nQty 100 with nCompleted 40 gives
            ' 60.
            txtQty.Text = DT_Item.Rows(Get_Rec_No(cmbItemCode.SelectedValue)).Item("nQty") - DT_Item.Rows(Get_Rec_No(cmbItemCode.SelectedValue)).Item("nCompleted")
            ' Existing material rows for the item are reloaded through Set_MaterialItem. Otherwise
            ' nothing further happens until cmdUPD is pressed.
            If Get_Recn_no_Mat(cmbItemCode.SelectedValue) = -1 Then

            Else
                Set_MaterialItem(0, cmbItemCode.SelectedValue)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Appends one DT_Qty1 row for the given item, godown, rack and quantity, with nType 4. Old,
    ''' current and opening quantities are set to 0, name fields are left blank, and the company
    ''' code and date come from nCompCode and dtpDate.
    ''' </summary>
    Private Sub Add_God_Trn(Optional ByVal nItCode As Double = 0, Optional ByVal nGod_Cod As Double = 0, Optional ByVal nRack_Code As Double = 0, Optional ByVal nQty As Double = 0)

        Dim DRowItem As DataRow
        DRowItem = DT_Qty1.NewRow
        DRowItem.Item("nUcode") = 0
        DRowItem.Item("cGodownName") = ""
        DRowItem.Item("nQty") = nQty
        DRowItem.Item("nItCode") = nItCode
        DRowItem.Item("nType") = 4
        DRowItem.Item("nOrderNo") = 0
        DRowItem.Item("cRackName") = ""
        DRowItem.Item("nCompCode") = nCompCode
        DRowItem.Item("nGdCode") = nGod_Cod
        DRowItem.Item("nRackCode") = nRack_Code
        DRowItem.Item("fOldQty") = 0
        DRowItem.Item("fQty") = 0
        DRowItem.Item("fOpbal") = 0
        DRowItem.Item("dDate") = dtpDate.Value
        DT_Qty1.Rows.Add(DRowItem)
    End Sub

End Class
