' Saves a production order and runs the material-entry controls of the production form. The save
' button opens one connection and one transaction. In add mode it first spreads each material's
' issue quantity across that item's stock rows (Set_God_Trn). It then writes the production
' header, material info, stock and godown transactions in that order, and commits only after every
' step returns True; any False result or exception rolls the whole transaction back. The remaining
' handlers edit the in-memory material table DSMItemDetail and nearby text boxes: adding extra or
' alternate materials through Update_MaterialInf, deleting the selected material row, and deriving
' totals from per-unit quantities.
Imports System.data.SqlClient
Partial Public Class frmProduction_new
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' In add mode, builds the godown structure for order 0 and then, for each material row, passes
    ''' its Issue quantity to Add_God_Trn in slices taken from that item's rows in DT_MStock.
    ''' Returns False if the structure step fails or anything throws, and cmdSave_Click turns that
    ''' into a rollback.
    ''' </summary>
    Private Function Set_God_Trn(ByVal SqlConn As SqlClient.SqlConnection, ByVal SqlTrn As SqlClient.SqlTransaction) As Boolean
        Try
            If ADDEDIT = False Then     'Add Mode
                If create_God_Trn_Stru(SqlConn, SqlTrn, 0) = False Then
                    Return False
                End If
                Dim DS_G As New DataSet
                Dim Cnt As Double = 0
                Dim Cnt1 As Double = 0
                Dim tQty As Double = 0
                Dim totQty As Double = 0

                Dim DS_G1 As New DataSet
                Dim Com_G1 As New SqlClient.SqlCommand
                Dim DA1_G1 As New SqlClient.SqlDataAdapter(Com_G1)
                With DA1_G1.SelectCommand
                    .Connection = SqlConn
                    .Transaction = SqlTrn
                    .CommandType = CommandType.Text
                End With
                ' Inclusive upper index for the loop below; an empty material table gives -1, so
                ' no allocation happens.
                Dim T_Count As Double = DSMItemDetail.Tables(0).Rows.Count() - 1
                ' The query runs only to give DS_G1 the GenItemStock column layout; the table is
                ' cleared for each material before stock rows are copied in.
                Dim Strsql As String = " SELECT nItCode, nCompCode, nGodCode, nRackCode, fOpbal, isnull(fQty,0) as fQty   FROM GenItemStock Where nItCode = -1"
                DS_G1 = New DataSet
                DA1_G1.SelectCommand.CommandText = Strsql
                DA1_G1.Fill(DS_G1)
                For Inc As Double = 0 To T_Count
                    Dim PerUnitReq As Double = DSMItemDetail.Tables(0).Rows(Inc).Item("Req")
                    DS_G1.Tables(0).Clear()
                    tQty = DSMItemDetail.Tables(0).Rows(Inc).Item("Issue")

                    ' The filter is built by string concatenation from nIt_MCode, so it relies on
                    ' that value being numeric.
                    Dim SelRowGStock() As DataRow = DT_MStock.Select("nItCode = " & DSMItemDetail.Tables(0).Rows(Inc).Item("nIt_MCode") & " ")
                    Dim DRow As DataRow
                    For Each DRow In SelRowGStock
                        Dim newdrow As DataRow = DS_G1.Tables(0).NewRow()
                        ' Every copied row carries godown 0 and rack 0, so each Add_God_Trn call
                        ' below receives those codes and the stock quantity from fStk.
                        newdrow.Item("nGodCode") = 0
                        newdrow.Item("nRackCode") = 0
                        newdrow.Item("nCompCode") = nCompCode
                        newdrow.Item("nItCode") = DRow.Item("nItCode")
                        newdrow.Item("fQty") = DRow.Item("fStk")
                        DS_G1.Tables(0).Rows.Add(newdrow)

                    Next
                    ' Greedy allocation in row order. Issue 10 against stock rows 4 and 8 gives 4
                    ' from the first row (tQty drops to 6), then 6 from the second, and the loop
                    ' exits. If the rows hold less than the issue, the remainder is simply not
                    ' allocated. Nothing is allocated unless glbdeletstock is 0.
                    If DS_G1.Tables(0).Rows.Count > 0 Then
                        Cnt1 = DS_G1.Tables(0).Rows.Count - 1
                        For inc1 As Double = 0 To Cnt1
                            If glbdeletstock = 0 Then
                                If tQty > 0 Then
                                    ' The test is strict, so an issue exactly equal to a row's
                                    ' stock takes the Else branch, uses the whole row, and leaves
                                    ' tQty at 0, which skips the later rows.
                                    If tQty < DS_G1.Tables(0).Rows(inc1).Item("fQty") Then   'If Enter Qty is Less than Floor qty
                                        Call Add_God_Trn(DSMItemDetail.Tables(0).Rows(Inc).Item("nIt_MCode"), DS_G1.Tables(0).Rows(inc1).Item("nGodCode"), DS_G1.Tables(0).Rows(inc1).Item("nRackCode"), tQty)
                                        tQty = 0
                                        Exit For
                                    Else
                                        tQty = tQty - DS_G1.Tables(0).Rows(inc1).Item("fQty")
                                        Call Add_God_Trn(DSMItemDetail.Tables(0).Rows(Inc).Item("nIt_MCode"), DS_G1.Tables(0).Rows(inc1).Item("nGodCode"), DS_G1.Tables(0).Rows(inc1).Item("nRackCode"), DS_G1.Tables(0).Rows(inc1).Item("fQty"))
                                    End If
                                End If
                            End If
                        Next

                    End If
                Next

            Else        'Edit Mode
                ' In edit mode only the structure for the existing order is rebuilt; its return
                ' value is not tested, so this branch reaches Return True unless it throws.
                create_God_Trn_Stru(SqlConn, SqlTrn, vnProOrno)
            End If

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    Private Function Set_God_Trn_Pack(ByVal SqlConn As SqlClient.SqlConnection, ByVal SqlTrn As SqlClient.SqlTransaction) As Boolean
        Try
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function
    Private Function Generate_Allocation_Pur(ByVal SqlConn As SqlClient.SqlConnection, ByVal Trn As SqlClient.SqlTransaction, ByVal vnProNo As Double) As Boolean
        Try
            Generate_Allocation_Pur = False
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    Private Function Generate_Allocation_Packing(ByVal SqlConn As SqlClient.SqlConnection, ByVal Trn As SqlClient.SqlTransaction, ByVal vnProNo As Double) As Boolean
        Try
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    Private Function Update_PackSize(ByVal vnProNo As Double, ByVal conn1 As SqlConnection, ByVal Trn As SqlTransaction) As Boolean
        Try

        Catch ex As Exception
            MsgBox(ex.Message, , "Update Pack Size")
        End Try
    End Function
    ''' <summary>
    ''' Points all four commands of the three adapters at the given connection and transaction.
    ''' ADO.NET rejects a command run on a connection with a pending local transaction unless its
    ''' Transaction property matches, so this has to happen before those adapters Fill or Update
    ''' inside the transaction.
    ''' </summary>
    Private Function Get_Trn(ByVal conn1 As SqlConnection, ByVal Trn As SqlTransaction) As Boolean
        Try
            Get_Trn = False
            With adpPurConsum
                .SelectCommand.Connection = conn1
                .SelectCommand.Transaction = Trn
                .InsertCommand.Connection = conn1
                .InsertCommand.Transaction = Trn
                .DeleteCommand.Connection = conn1
                .DeleteCommand.Transaction = Trn
                .UpdateCommand.Connection = conn1
                .UpdateCommand.Transaction = Trn
            End With

            With adpProPackQty
                .SelectCommand.Connection = conn1
                .SelectCommand.Transaction = Trn
                .InsertCommand.Connection = conn1
                .InsertCommand.Transaction = Trn
                .DeleteCommand.Connection = conn1
                .DeleteCommand.Transaction = Trn
                .UpdateCommand.Connection = conn1
                .UpdateCommand.Transaction = Trn
            End With
            With adpMatinfo_pack
                .SelectCommand.Connection = conn1
                .SelectCommand.Transaction = Trn
                .InsertCommand.Connection = conn1
                .InsertCommand.Transaction = Trn
                .DeleteCommand.Connection = conn1
                .DeleteCommand.Transaction = Trn
                .UpdateCommand.Connection = conn1
                .UpdateCommand.Transaction = Trn
            End With
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Runs the whole save as a single transaction: each helper returns False on failure, and that
    ''' False is turned into an exception so that the Catch block reports it and rolls back.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim Business_conn As New GeneralConnection()
        Business_conn.cnn("OPEN")
        Dim SqlTrn As SqlClient.SqlTransaction
        SqlTrn = Business_conn.Business_conn.BeginTransaction
        Try
            Dim UpStock As New clsUpdateStock_Godown()

            ' The button's caption decides the action; any other caption rolls back the unused
            ' transaction and resets the form.
            If cmdSave.Text = "&Save" Then
                ' Both bounds are inclusive and compared as dates only, so times on the picker or
                ' the period limits are ignored.
                If dtpDate.Value.Date >= dST_Date.Date And dtpDate.Value.Date <= dED_Date.Date Then
                    Dim Production As New clsProduction
                    Dim clsGdn As New clsGodown
                    If ADDEDIT = False Then
                        ' Godown allocation runs first, and only in add mode, so its rows are in
                        ' place before the production and stock updates in the same transaction.
                        If Set_God_Trn(Business_conn.Business_conn, SqlTrn) = False Then Throw New Exception("Fail To Update Godown Structure")
                        If Production.Update_Production(Business_conn.Business_conn, SqlTrn, 0, DSItemDetail.Tables(0), dST_Date, dED_Date, 0, 0, Val(txtIndent.Text), dtpDate.Value.Date, txtOrderNo.Text, "", txtComment.Text, nCompCode, cmbFactory.SelectedValue, 0, "") = False Then Throw New Exception("Updation Fail")
                        ' Reads pnProOrder_No after Update_Production has run, so these calls must
                        ' keep this order.
                        If Production.Update_MatInfo(Business_conn.Business_conn, SqlTrn, 0, DSMItemDetail.Tables(0), 0, Production.pnProOrder_No, cmbItemCode.SelectedValue, dtpDate.Value) = False Then Throw New Exception("Material Updation Fail")
                        If UpStock.Update_Stock(Business_conn.Business_conn, SqlTrn, 0, DT_Qty1, 1, Production.pnProOrder_No, 1) = False Then Throw New Exception("Stock Updation of Material Fail")
                        If clsGdn.Update_Godown_Trn(Business_conn.Business_conn, SqlTrn, 0, DT_Qty1, nCompCode, Production.pnProOrder_No, 0, False) = False Then Throw New Exception("Godown Trnasction of Material Fail")
                        Dim Cmd As New SqlClient.SqlCommand
                        Cmd.Connection = Business_conn.Business_conn
                        Cmd.Transaction = SqlTrn
                        ' When no order number was typed, the new record's cRef_no is filled with
                        ' the display serial number, matched on nUcode.
                        If txtOrderNo.Text.Trim.Length <= 0 Then
                            Cmd.CommandText = "Update  Gen_ProductionMast_Pro set cRef_no = @cRef_no where nUcode = @nUcode"
                            Cmd.Parameters.AddWithValue("@cRef_no", If(CStr(Production.Disp_Comp_Srno), ""))
                            Cmd.Parameters.AddWithValue("@nUcode", Production.pnProOrder_No)
                            Cmd.ExecuteNonQuery()
                        End If

                        Dim DData As New clsTestDataSet

                        ' Commit happens before the success message, so the number shown belongs
                        ' to data already saved.
                        SqlTrn.Commit()
                        MsgBox("Your Production Order Sucessfully Saved with No.: " & Production.Disp_Comp_Srno)
                    Else
                        ' Edit mode passes 1 as the mode and the existing vnProOrno instead of 0;
                        ' the stock update below passes 0 where add mode passes 1.
                        If Production.Update_Production(Business_conn.Business_conn, SqlTrn, 1, DSItemDetail.Tables(0), dST_Date, dED_Date, vnProOrno, txtOrderNo.Text, Val(txtIndent.Text), dtpDate.Value.Date, "", "", txtComment.Text, nCompCode, cmbFactory.SelectedValue, 0, "") = False Then Throw New Exception("Updation Fail")


                        If Production.Update_MatInfo(Business_conn.Business_conn, SqlTrn, 1, DSMItemDetail.Tables(0), 0, vnProOrno, cmbItemCode.SelectedValue, dtpDate.Value.Date) = False Then Throw New Exception("Material Updation Fail")

                        If UpStock.Update_Stock(Business_conn.Business_conn, SqlTrn, 1, DT_Qty1, 0, Production.pnProOrder_No, 1) = False Then Throw New Exception("Stock Updation of Material Fail")
                        If clsGdn.Update_Godown_Trn(Business_conn.Business_conn, SqlTrn, 1, DT_Qty1, nCompCode, Production.pnProOrder_No, 0, False) = False Then Throw New Exception("Godown Trnasction of Material fail")
                        SqlTrn.Commit()

                    End If
                    ' The form is reset and the item combo locked only after a successful save; a
                    ' failed save leaves the entered data on screen.
                    Call Refresh_Form()
                    cmbItemCode.Enabled = False
                Else
                    MsgBox("Please Select Valid date")
                    ' The transaction is rolled back before focus returns to the date, so no open
                    ' transaction is held while the user corrects it.
                    SqlTrn.Rollback()
                    dtpDate.Focus()
                End If
            Else
                SqlTrn.Rollback()
                Call Refresh_Form()
            End If


        Catch ec As Exception
            MsgBox(ec.Message)
            ' Every thrown step, including the explicit "Fail" exceptions above, ends here and
            ' undoes all writes made so far.
            SqlTrn.Rollback()
        Finally
            ' The connection is closed on every path, including after commit or rollback.
            Business_conn.Business_conn.Close()
        End Try
    End Sub

    Private Sub txtIndent_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIndent.TextChanged

    End Sub

    Private Sub grdItemDetail_Navigate(ByVal sender As Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles grdItemDetail.Navigate

    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
    End Sub

    Private Sub txtFactory_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtFactory_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub lstFactory_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles lstFactory.Validating

    End Sub

    Private Sub txtFactory_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs)

    End Sub

    Private Sub frmProduction_new_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Dim clr As New clsColor.Set_cmdColor_Form
        clr.Lost_Form = Me
    End Sub

    Private Sub frmProduction_new_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Dim Clr As New clsColor.Set_cmdColor_Form
        ' Tag is set before the form is handed to the color helper, on every activation.
        Me.Tag = "23"
        Clr.Get_Form = Me
    End Sub

    Private Sub frmProduction_new_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Try
            Dim str As String
            ' The grid's current binding position indexes the table's DefaultView, so the
            ' description and the deleted row follow the grid's sort and filter.
            str = "Do you Want to Delete item : " & DSMItemDetail.Tables(0).DefaultView(BindingContext(grdMaterialItem.DataSource).Position)("cItDesc")
            Select Case MsgBox(str, vbYesNo, "Conformation")
                Case vbYes
                    ' Deletion is allowed on the view only for this one row and switched off again
                    ' afterwards. AcceptChanges removes the row outright instead of leaving it
                    ' marked Deleted, so a later adapter update would not see it as a deletion.
                    DSMItemDetail.Tables(0).DefaultView.AllowDelete = True
                    DSMItemDetail.Tables(0).DefaultView(BindingContext(grdMaterialItem.DataSource).Position).Delete()
                    DSMItemDetail.Tables(0).AcceptChanges()
                    DSMItemDetail.Tables(0).DefaultView.AllowDelete = False
                    Exit Sub
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddExtraMaterial.Click
        Try
            If Val(txtAddPerUnit.Text) > 0 Then
                ' The combo's SelectedIndex is used as a row index into DT_AdditionalMaterial, so
                ' the combo's order must match the table's. With nothing selected, index -1 throws
                ' and the message box shows the error.
                Dim Cnt As Double = cmbAddMaterialName.SelectedIndex
                Update_MaterialInf(cmbAddMaterialName.SelectedValue, DT_AdditionalMaterial.Rows(Cnt)("cItemCode"), cmbAddMaterialName.Text, DT_AdditionalMaterial.Rows(Cnt)("cItUnit"), Val(txtAddPerUnit.Text), Val(txtAddTotalMatReq.Text), "Common", 1, 0, 0)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtAddPerUnit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAddPerUnit.TextChanged

    End Sub

    Private Sub txtAddPerUnit_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAddPerUnit.Leave
        Try

            If IsNumeric(txtAddPerUnit.Text) Then
                ' Total required is per-unit times order quantity, for example 2.5 × 40 = 100. A
                ' non-numeric quantity counts as 0 through Val.
                txtAddTotalMatReq.Text = Val(txtAddPerUnit.Text) * Val(txtQty.Text)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "AddPerUnit_Leave")
        End Try
    End Sub

    Private Sub cmdIndent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIndent.Click
        Call Show_Indent()
    End Sub
    Private Sub Generate_Job()
        Try
            pnPartyCode = 0

        Catch ex As Exception
            MsgBox(ex.Message, , "Generate Job")
        End Try
    End Sub
    Private Sub cmdJob_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdJob.Click
        Try

        Catch ex As Exception
            MsgBox(ex.Message, , "Job Order")
        End Try
    End Sub
    Private Sub Calculate_Materila_Required()
        Try

        Catch ex As Exception
            MsgBox(ex.Message, , "Calculate Material _Required")
        End Try
    End Sub
    Private Sub cmdUpdatePackingMat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call Calculate_Materila_Required()
    End Sub
    Private Sub Calculate_PackSiez()
        Try

        Catch ex As Exception
            MsgBox(ex.Message, , "Calculate Pack Size")
        End Try
    End Sub
    Private Sub cmbPackSize_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Call Calculate_PackSiez()
    End Sub


    Private Sub cmdRemovePacking_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

        Catch ex As Exception
            MsgBox(ex.Message, , "Remove Packing Size")
        End Try
    End Sub

    Private Sub txtJobNo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJobNo.GotFocus
        Try
            ' cnt_Ind blocks re-entry while a job is being generated, and generation runs only
            ' when the job number is blank. Generate_Job catches its own errors, so the flag is
            ' always reset.
            If cnt_Ind = 0 And txtJobNo.Text.Trim.Length <= 0 Then
                cnt_Ind = 1
                Call Generate_Job()
                cnt_Ind = 0
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Job Got Focus")
        End Try
    End Sub

    Private Sub txtJobNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtJobNo.TextChanged

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlternateMaterial.Click
        Try

            ' Con starts as the shortage combo's index and is replaced by the position of the
            ' chosen alternate item in GenItemMaster_AlterName; if no nItCode matches, the
            ' shortage index is used as it stands.
            If Val(txtAlterPerUnit.Text) > 0 And Val(txtAlterIssue.Text) > 0 Then
                Dim Con As Double = cmbInAlterMaterial.SelectedIndex
                Dim Cnt As Integer

                For Cnt = 0 To ProductionOrder1.GenItemMaster_AlterName.Count - 1
                    If ProductionOrder1.GenItemMaster_AlterName.Item(Cnt).nItCode = cmbAlterNameItem.SelectedValue Then
                        Con = Cnt
                        Exit For
                    End If
                Next
                MsgBox(cmbInAlterMaterial.SelectedValue)

                With ProductionOrder1.GenItemMaster_AlterName.Item(Con)
                    ' CDbl on txtAlterTotalRequired throws if that box is empty or non-numeric,
                    ' and the error ends up in the message box below. The shortage row's
                    ' nProceeCode is passed in two argument positions.
                    Call Update_MaterialInf(cmbAlterNameItem.SelectedValue, .cItemCode, .cItDesc, .cItUnit, CDbl(txtAlterPerUnit.Text), _
                                            CDbl(txtAlterTotalRequired.Text), txtInAlterProcess.Text, _
                                            ProductionOrder1.Gen_MatInfo_Shortage.Item(cmbInAlterMaterial.SelectedIndex).nProceeCode, _
                                            cmbInAlterMaterial.SelectedValue, _
                                            ProductionOrder1.Gen_MatInfo_Shortage.Item(cmbInAlterMaterial.SelectedIndex).nProceeCode)
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmbAlterNameItem_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAlterNameItem.SelectedIndexChanged
        Try
            If cmbAlterNameItem.Items.Count > 0 Then
                If IsNumeric(cmbAlterNameItem.SelectedValue) Then
                    With ProductionOrder1.GenItemMaster_AlterName.Item(cmbAlterNameItem.SelectedIndex)
                        ' Stock is fetched once per alternate item and cached in nStk;
                        ' txtAlterNateStock is written only on that first lookup.
                        If .IsnStkNull = True Then
                            .nStk = Get_Stock(cmbAlterNameItem.SelectedValue)
                            txtAlterNateStock.Text = (.nStk)
                        End If
                    End With
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "item Name")
        End Try
    End Sub
    Private Sub IssueFor()
        Try
            If IsNumeric(txtAlterPerUnit.Text) And IsNumeric(txtAlterIssue.Text) Then

                ' Shortage covered equals issue divided by per-unit, rounded to 2 places. For
                ' example, 15 / 4 gives 3.75.
                txtAltShortageFor.Text = Math.Round(Val(txtAlterIssue.Text) / Val(txtAlterPerUnit.Text), 2)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Alter name Unit Change")
        End Try
    End Sub
    Private Sub txtAlterPerUnit_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAlterPerUnit.Leave
        Try
            ' Multiplies by txtInAltShortageFor, not by the txtAltShortageFor box that IssueFor
            ' fills.
            txtAlterTotalRequired.Text = Val(txtAlterPerUnit.Text) * Val(txtInAltShortageFor.Text)
        Catch ex As Exception
            MsgBox(ex.Message, , "Alter name Unit Change")
        End Try
    End Sub

    Private Sub txtAlterPerUnit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAlterPerUnit.TextChanged

    End Sub

    Private Sub txtAlterIssue_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAlterIssue.Leave
        Try

            If IsNumeric(txtAlterIssue.Text) And IsNumeric(txtAlterNateStock.Text) Then
                ' Issue may not exceed the alternate item's stock. For example, stock 10 with
                ' issue 12 shows the message and does not recompute the shortage.
                If Val(txtAlterNateStock.Text) >= Val(txtAlterIssue.Text) Then
                    IssueFor()
                Else
                    MsgBox("No Stock is present")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Alter name Unit Change")
        End Try
    End Sub

    Private Sub txtAlterIssue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAlterIssue.TextChanged

    End Sub
End Class
