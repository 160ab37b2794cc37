' Shows one invoice for editing: a positive pnOrderNo loads that stored bill and its item lines,
' while 0 starts a new master row seeded with VAT rates from the company info table. Load runs
' Refresh_form, which fills the type, discount and item-master tables in DssoDetail1 before the
' bill, because matching the stored type and pricing grid lines depend on them. Calcualte_tota
' derives gross, discount, service tax, VAT and net amount from the grid rows and text boxes, and
' is re-run on grid leave, VAT edits and discount choice. Saving writes the master, rebuilds BOM
' consumption rows for each line and writes the item lines in one transaction, then prints new
' bills.
Imports System.Data.SqlClient
Public Class frmInvoice
    ''' <summary>
    ''' Invoice code to open, set by the caller before the form loads; 0 means a new bill, and many
    ''' branches below test this value.
    ''' </summary>
    Public pnOrderNo As Double = 0D
    Public pnCompCode As Integer
    ''' <summary>
    ''' Passed with pnOrderNo and pnCompCode into Get_All_InvoiceList when a stored bill is loaded.
    ''' </summary>
    Public pdST_DT As Date
    Public pdED_DT As Date
    ''' <summary>
    ''' Discount mode: 0 means a percentage of the gross taken from txtDiscPer, and any other value
    ''' means txtDisc holds the discount amount itself. It is read from the stored master, changed
    ''' by cmbDisc and copied into a new master row on save.
    ''' </summary>
    Private nDiscType As Integer = 0
    ''' <summary>
    ''' Runs its own open, fill and close cycle into a named table of DssoDetail1. Errors only raise
    ''' a titled message box, so callers continue with whatever rows were loaded.
    ''' </summary>
    Private Sub Fill_Adp(ByVal Str As String, ByVal cTableName As String)
        Try

            Dim oGeneralConnection As New GeneralConnection
            Dim SqlDa As SqlDataAdapter
            oGeneralConnection.cnn("OPEN")
            SqlDa = New SqlDataAdapter(Str, oGeneralConnection.Business_conn)
            SqlDa.Fill(Me.DssoDetail1, cTableName)
            oGeneralConnection.cnn("CLS")

        Catch ex As Exception
            MsgBox(ex.Message, , "Fill_Adp")
        End Try
    End Sub
    ''' <summary>
    ''' Fills DsMaterialManagement1 on the caller's connection. The select command must carry the
    ''' transaction, because SqlClient refuses to run a command on a connection with a pending local
    ''' transaction unless the command is enlisted in it.
    ''' </summary>
    Private Sub Fill_Adp(ByVal SqlConn As SqlConnection, ByVal Trn As SqlTransaction, ByVal Str As String, ByVal cTableName As String)
        Try

            Dim SqlDa As New SqlDataAdapter(Str, SqlConn)
            SqlDa.SelectCommand.Transaction = Trn

            SqlDa.Fill(Me.DsMaterialManagement1, cTableName)
        Catch ex As Exception
            MsgBox(ex.Message, , "Fill_Adp")
        End Try
    End Sub
    Private Sub Fill_Master()
        Try
            Dim oclsDataset As clsTestDataSet
            Dim loop1 As Integer

            ' Stored bill: load its master row, then read service tax and payment flag separately,
            ' with isnull turning missing values into 0.
            If pnOrderNo > 0.0 Then
                Me.DssoDetail1.Gen_AGInvMast.Clear()
                Fill_Adp(clsAllString.Get_All_InvoiceList(pnOrderNo, pdST_DT, pdED_DT, pnCompCode, 0, 0, 0, 0, 0, 0), Me.DssoDetail1.Gen_AGInvMast.TableName)
                oclsDataset = New clsTestDataSet()
                oclsDataset = New clsTestDataSet
                If oclsDataset.call_datset("Select isnull(nStax,0) as nStax,isnull(nPayOn,0) as nPayOn from Gen_AGInvMast where nInvCode = " & pnOrderNo, " ", " ", 0) Then
                    If oclsDataset.TempDataset.Tables(0).Rows.Count > 0 Then
                        txtSTax.Text = oclsDataset.TempDataset.Tables(0).Rows(0).Item("nStax")
                        ' The clear-payment button is offered only when the stored nPayOn is 2;
                        ' cmdClear_Click checks this again before updating.
                        If oclsDataset.TempDataset.Tables(0).Rows(0).Item("nPayOn") = 2 Then
                            cmdClear.Visible = True
                            cmdClear.Enabled = True
                        Else
                            cmdClear.Visible = False
                            cmdClear.Enabled = False
                        End If

                    End If

                End If
                If Me.DssoDetail1.Gen_AGInvMast.Count > 0 Then
                    nDiscType = Me.DssoDetail1.Gen_AGInvMast(0).nDiscType
                    ' Only an amount-type discount (1) restores the stored nDisc; for type 0,
                    ' Calcualte_tota recomputes txtDisc from the percentage.
                    If nDiscType = 1 Then
                        txtDisc.Text = Me.DssoDetail1.Gen_AGInvMast(0).nDisc
                    End If
                    ' The combo is bound to Gen_TortaLioType, so a row's position in the table is
                    ' also its index in the combo.
                    For loop1 = 0 To Me.DssoDetail1.Gen_TortaLioType.Count - 1
                        ' If no type row matches, the combo keeps its current selection.
                        If Me.DssoDetail1.Gen_TortaLioType(loop1).nInvType = Me.DssoDetail1.Gen_AGInvMast(0).nInvType Then
                            cmbType.SelectedIndex = loop1
                            Exit For
                        End If
                    Next
                End If

                ' At form load Gen_AGInvItem is still empty here, so this total sees no lines;
                ' Refresh_form recomputes after Fill_Item.
                Calcualte_tota()
                grdItem.Focus()
            Else

                ' A new bill gets its master row through the binding, so the bound text boxes
                ' write into it. VAT rates and labels come from the first company info row, or 0
                ' when there is none.
                ' The new row starts on today, so the bound date picker gets a date (Mono's binding
                ' cannot show a null date).
                Me.DssoDetail1.Gen_AGInvMast.dDateColumn.DefaultValue = Now.Date
                ' Save later writes Item(0) of Gen_AGInvMast, so this added row is the one the new
                ' bill's values go into.
                Me.BindingContext(Me.DssoDetail1, "Gen_AGInvMast").AddNew()
                Dim oclsTestDataSet As New clsTestDataSet
                If (oclsTestDataSet.call_datset("Select * from GenTortaLioCompInfo", " ", " ", 0)) Then
                    If (oclsTestDataSet.TempDataset.Tables(0).Rows.Count > 0) Then
                        txtDiscPer.Text = "0"
                        ' Assigning txtVatPer and txtAVatPer fires their TextChanged handlers,
                        ' which recompute the totals.
                        txtVatPer.Text = oclsTestDataSet.TempDataset.Tables(0).Rows(0).Item("nVat")
                        txtAVatPer.Text = oclsTestDataSet.TempDataset.Tables(0).Rows(0).Item("nAVat")
                        lblvat.Text = oclsTestDataSet.TempDataset.Tables(0).Rows(0).Item("cVatName")
                        lblavat.Text = oclsTestDataSet.TempDataset.Tables(0).Rows(0).Item("cAVatName")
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
            MsgBox(ex.Message, , "Fill Master")
        End Try
    End Sub
    Private Sub Fill_Item()
        Try
            ' Cleared first so that reloading does not append a second copy of the lines; the same
            ' applies to each fill below.
            Me.DssoDetail1.Gen_AGInvItem.Clear()
            Fill_Adp(clsAllString.Get_All_Invoice_Item(pnOrderNo), Me.DssoDetail1.Gen_AGInvItem.TableName)
        Catch ex As Exception
            MsgBox(ex.Message, , "Fill Item")

        End Try
    End Sub
    Private Sub Fill_ItemMaster()
        Try
            ' These rows supply the prices that grdItem_CellValueChanged looks up by item code.
            Me.DssoDetail1.GenAGItemMaster.Clear()
            Fill_Adp(clsAllString.Get_AllItemMaster(0, 0), Me.DssoDetail1.GenAGItemMaster.TableName)
        Catch ex As Exception
            MsgBox(ex.Message, , "Fill Item Master")

        End Try
    End Sub
    Private Sub Fill_Invoice_Type()
        Try
            Me.DssoDetail1.Gen_TortaLioType.Clear()
            Fill_Adp("Select * from Gen_TortaLioType Order by nInvType", Me.DssoDetail1.Gen_TortaLioType.TableName)

            With Me.cmbType
                ' ValueMember is nInvType, so cmbType.SelectedValue, which save copies into a new
                ' master, is the type code rather than the text.
                Me.cmbType.DataSource = Me.DssoDetail1.Gen_TortaLioType
                Me.cmbType.ValueMember = "nInvType"
                Me.cmbType.DisplayMember = "cInvType"
            End With
        Catch ex As Exception
            MsgBox(ex.Message, , "Fill Invoice")
        End Try
    End Sub
    Private Sub Fill_disc()
        Try
            Me.DssoDetail1.GenAGDisc.Clear()
            ' The isnull defaults give every row a numeric nDiscPer and nDiscType, which
            ' cmbDisc_SelectedIndexChanged compares without null checks. That handler treats the
            ' row at index 0 as no discount.
            Fill_Adp("Select nDiscCode,cDiscName,isnull(nDiscPer,0) as nDiscPer,isnull(nDiscType,0) as nDiscType,isnull(nDiscAmt,0) as nDiscAmt from GenAGDisc", Me.DssoDetail1.GenAGDisc.TableName)
            With Me.cmbDisc
                Me.cmbDisc.DataSource = Me.DssoDetail1.GenAGDisc
                Me.cmbDisc.ValueMember = "nDiscCode"
                Me.cmbDisc.DisplayMember = "cDiscName"
            End With
        Catch ex As Exception
            MsgBox(ex.Message, , "Fill Disc")
        End Try
    End Sub
    Private Sub Refresh_form()
        Try

            ' The type, discount and item lists load before the bill, because Fill_Master matches
            ' the stored type against Gen_TortaLioType and the grid combo needs the item master.
            Fill_Invoice_Type()
            Fill_disc()
            Fill_ItemMaster()
            Fill_Master()
            Fill_Item()
            ' Stored bill: take the discount mode again and recompute now that the item lines are
            ' loaded.
            If pnOrderNo > 0.0 Then
                nDiscType = Me.DssoDetail1.Gen_AGInvMast(0).nDiscType
                Calcualte_tota()

            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Refresh Form")
        End Try
    End Sub

    Private Sub frmInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Refresh_form()
    End Sub


    ''' <summary>
    ''' Every database write in the save shares one transaction, so the master, consumption rows and
    ''' item lines are stored together or not at all.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim conn As New GeneralConnection
        conn.cnn("OPEN")
        Dim SqlTrn As SqlClient.SqlTransaction = conn.Business_conn.BeginTransaction

        Try

            Dim cmd As New SqlClient.SqlCommand

            ' Pushes edits pending in bound controls into their rows before totals are taken and
            ' adapters write them.
            Me.BindingContext(Me.DssoDetail1, "Gen_AGInvMast").EndCurrentEdit()
            Me.BindingContext(Me.DssoDetail1, "Gen_AGOrderItem").EndCurrentEdit()
            Calcualte_tota()
            ' A new bill gets date, type and discount mode copied from the controls into its
            ' master row directly.
            If pnOrderNo = 0 Then
                Me.DssoDetail1.Gen_AGInvMast.Item(0).dDate = Me.DateTimePicker1.Value
                Me.DssoDetail1.Gen_AGInvMast.Item(0).nInvType = Me.cmbType.SelectedValue
                Me.DssoDetail1.Gen_AGInvMast.Item(0).nDiscType = nDiscType
            End If
            ' All four adapters use the save's connection and transaction; an adapter left outside
            ' them would write outside the rollback.
            Gen_AGInvItemTableAdapter1.Connection = conn.Business_conn
            Gen_AGInvItemTableAdapter1.Transaction = SqlTrn
            Gen_AGInvMastTableAdapter1.Connection = conn.Business_conn
            Gen_AGInvMastTableAdapter1.Transaction = SqlTrn
            Gen_TortaLioConsumtionItemTableAdapter1.Connection = conn.Business_conn
            Gen_TortaLioConsumtionItemTableAdapter1.Transaction = SqlTrn
            Gen_TortaLioConsumtionMastTableAdapter1.Connection = conn.Business_conn
            Gen_TortaLioConsumtionMastTableAdapter1.Transaction = SqlTrn

            Gen_AGInvMastTableAdapter1.Update(Me.DssoDetail1.Gen_AGInvMast)
            Dim nInvCode As Integer = 0
            ' A reopened bill keeps its code, while a new one takes the key the master insert
            ' returned in its @vnOut output parameter.
            If pnOrderNo > 0 Then
                nInvCode = pnOrderNo
            Else
                nInvCode = Gen_AGInvMastTableAdapter1.Adapter.InsertCommand.Parameters("@vnOut").Value
            End If
            Dim SqlUpdate As New SqlClient.SqlCommand
            ' Service tax is written by its own update with txtSTax's text as a parameter after
            ' the master row exists.
            SqlUpdate.CommandText = "Update Gen_AGInvMast set nStax = @nStax Where nInvCode = " & nInvCode
            SqlUpdate.Parameters.AddWithValue("@nStax", txtSTax.Text)
            SqlUpdate.Connection = conn.Business_conn
            SqlUpdate.Transaction = SqlTrn
            SqlUpdate.ExecuteNonQuery()
            Dim l1 As Integer
            ' Consumption rows (masters and their ingredient rows) already stored for this invoice
            ' are removed first, so saving a reopened bill rebuilds them from the current lines
            ' instead of adding a second set.
            cmd.CommandText = "Delete from Gen_TortaLioConsumtionItem where nConsumtion in (Select nConsumtion from Gen_TortaLioConsumtionMast where nInvCode = " & nInvCode & " )"
            cmd.Connection = conn.Business_conn
            cmd.Transaction = SqlTrn
            cmd.ExecuteNonQuery()
            cmd.CommandText = "Delete from Gen_TortaLioConsumtionMast where nInvCode = @nInvCode"
            cmd.Parameters.AddWithValue("@nInvCode", nInvCode)
            cmd.ExecuteNonQuery()
            '  Call InvCode Based Delete Old Records
            Me.DsMaterialManagement1.Gen_TortaLioConsumtionItem.Clear()
            Me.DsMaterialManagement1.Gen_TortaLioConsumtionItem.AcceptChanges()
            Me.DsMaterialManagement1.Gen_TortaLioConsumtionMast.Clear()
            Me.DsMaterialManagement1.Gen_TortaLioConsumtionMast.AcceptChanges()
            Dim vnConsumtion As Double = 0D
            Dim l2 As Integer = 0
            Dim cQuery As String = ""
            Dim clsBom As New clsTestDataSet
            ' For each line, a consumption master row (invoice, item, quantity) is stored to get
            ' its key from @vnOut. BOM ingredient rows for the item are then scaled by the line
            ' quantity and stored under that key. Example: a BOM quantity of 0.25 for an item sold
            ' 4 times gives an ingredient quantity of 1.0.
            For l1 = 0 To Me.DssoDetail1.Gen_AGInvItem.Count - 1
                ' Deleted rows are skipped because reading their fields throws; they are still
                ' removed when the item adapter runs after the loop.
                If Me.DssoDetail1.Gen_AGInvItem(l1).RowState <> DataRowState.Deleted Then
                    ' Stamping nInvCode here gives new lines of a new bill the master key before
                    ' the item update after the loop.
                    Me.DssoDetail1.Gen_AGInvItem.Item(l1).nInvCode = nInvCode
                    Me.DsMaterialManagement1.Gen_TortaLioConsumtionMast.AddGen_TortaLioConsumtionMastRow(nInvCode, Me.DssoDetail1.Gen_AGInvItem(l1).nItCode, Me.DssoDetail1.Gen_AGInvItem(l1).nQty)
                    Gen_TortaLioConsumtionMastTableAdapter1.Update(Me.DsMaterialManagement1.Gen_TortaLioConsumtionMast)
                    vnConsumtion = Gen_TortaLioConsumtionMastTableAdapter1.Adapter.InsertCommand.Parameters("@vnOut").Value
                    cQuery = "SELECT " & vnConsumtion & " as nConsumtion, nItMCode as nItCode,(nQty *" & Me.DssoDetail1.Gen_AGInvItem(l1).nQty & " ) as nQty  FROM GenTortaLioBOM where nItCode = " & Me.DssoDetail1.Gen_AGInvItem(l1).nItCode
                    clsBom = New clsTestDataSet
                    If (clsBom.call_datset_withConn(conn.Business_conn, SqlTrn, cQuery, " ", " ", 0)) Then
                        For l2 = 0 To clsBom.TempDataset.Tables(0).Rows.Count - 1
                            Me.DsMaterialManagement1.Gen_TortaLioConsumtionItem.AddGen_TortaLioConsumtionItemRow(vnConsumtion, clsBom.TempDataset.Tables(0).Rows(l2).Item("nItCode"), clsBom.TempDataset.Tables(0).Rows(l2).Item("nQty"))
                        Next
                    Else
                        ' A failed BOM query raises the stored error message, sending control to
                        ' the catch block, which rolls back the whole save.
                        Throw New Exception(clsBom.cErr_msg)
                    End If

                    Gen_TortaLioConsumtionItemTableAdapter1.Update(Me.DsMaterialManagement1.Gen_TortaLioConsumtionItem)
                    ' Accepting after each line stops later iterations from sending the same rows
                    ' again.
                    Me.DsMaterialManagement1.Gen_TortaLioConsumtionItem.AcceptChanges()
                    Me.DsMaterialManagement1.Gen_TortaLioConsumtionMast.AcceptChanges()
                End If
            Next

            Gen_AGInvItemTableAdapter1.Update(Me.DssoDetail1.Gen_AGInvItem)

            ' Commit comes before the message and the printing. After Commit, SqlTrn.Connection is
            ' Nothing, so an error while printing skips the rollback in the catch.
            SqlTrn.Commit()
            MsgBox("Updated")
            ' Only new bills are printed. The report data is filled through Fill_Adp on a separate
            ' connection, after the commit has made the rows visible.
            If pnOrderNo = 0 Then
                Dim cSql1 As String = clsAllString.Get_Print_Bill(nInvCode)
                Me.DssoDetail1.Rpt_PrintBill.Clear()
                Fill_Adp(cSql1, Me.DssoDetail1.Rpt_PrintBill.TableName)

                Dim rpt As New RptPrintBill_Guj
                rpt.SetDataSource(Me.DssoDetail1)
                rpt.SetParameterValue("cCompName", MdlParameter.GlbBrandName)
                rpt.SetParameterValue("cAddress", IIf(MdlParameter.GlbManageBy.Trim.Length > 0, vbNewLine & MdlParameter.GlbManageBy, "") & IIf(MdlParameter.GlbCompName.Trim.Length > 0, vbNewLine & MdlParameter.GlbCompName, "") & vbNewLine & MdlParameter.GlbCompAdd1 & vbNewLine & IIf(MdlParameter.GlbCompAdd2.Trim.Length > 0, MdlParameter.GlbCompAdd2 & vbNewLine, "") & IIf(MdlParameter.GlbCompAdd3.Trim.Length > 0, MdlParameter.GlbCompAdd3 & vbNewLine, "") & MdlParameter.GlbCompCity & "" & "")
                rpt.SetParameterValue("cWeb", IIf(MdlParameter.GlbWebSite.Trim.Length > 0, vbNewLine & MdlParameter.GlbWebSite, ""))
                rpt.SetParameterValue("cSlogan", IIf(MdlParameter.GlbSlogan.Trim.Length > 0, vbNewLine & MdlParameter.GlbSlogan, ""))
                rpt.SetParameterValue("cEnterPrise", "")
                ' One copy, uncollated; start and end page 0 print all pages.
                rpt.PrintToPrinter(1, False, 0, 0)
            End If


            ' The form closes only after a successful save; on error it stays open with the
            ' entered data.
            Me.Close()

        Catch ex As Exception
            If SqlTrn.Connection IsNot Nothing Then SqlTrn.Rollback()
            MsgBox(ex.Message, , "Save Click")
        Finally
            conn.cnn("CLS")
        End Try
    End Sub

    ''' <summary>
    ''' Totals chain: gross is the sum of nTotal over non-deleted lines, then the discount, then net
    ''' after discount. Service tax, VAT and additional VAT are each a percentage of that net.
    ''' Example: gross 1000, discount 10% gives 100 and net 900; service tax 5% gives 45 and VAT
    ''' 12.5% gives 112.5, so the net amount is 1057.5.
    ''' </summary>
    Private Sub Calcualte_tota()
        Try
            Dim nGrossTot As Double
            Dim nDiscvalue As Double
            Dim nNetAmount As Double
            Dim nSTax As Double
            Dim nvalue As Double
            Dim nAvalue As Double
            Dim loop1 As Integer
            nGrossTot = 0
            For loop1 = 0 To Me.DssoDetail1.Gen_AGInvItem.Count - 1
                If Me.DssoDetail1.Gen_AGInvItem(loop1).RowState <> DataRowState.Deleted Then
                    nGrossTot = nGrossTot + Me.DssoDetail1.Gen_AGInvItem(loop1).nTotal
                End If
            Next
            txtGrossTotal.Text = nGrossTot
            nDiscvalue = 0
            ' In percent mode txtDisc is overwritten with the computed amount; in amount mode
            ' txtDisc is taken as typed.
            If nDiscType = 0 Then
                If IsNumeric(txtDiscPer.Text) Then
                    If Val(txtDiscPer.Text) > 0.0 Then
                        nDiscvalue = nGrossTot * Val(txtDiscPer.Text) / 100
                    End If
                End If
                txtDisc.Text = nDiscvalue
            Else
                nDiscvalue = Val(txtDisc.Text)
            End If
            nNetAmount = 0.0
            nNetAmount = nGrossTot - nDiscvalue
            txtAftDisc.Text = nNetAmount
            nSTax = 0D
            If txtSTax.Text.Trim.Length > 0 Then
                If Convert.ToDouble(txtSTax.Text) > 0 Then
                    nSTax = Val(txtAftDisc.Text) * Val(txtSTax.Text) / 100
                End If

            End If
            txtSTotal.Text = nSTax
            nvalue = 0.0
            nAvalue = 0.0
            If IsNumeric(txtVatPer.Text) Then
                If Val(txtVatPer.Text) > 0.0 Then
                    ' VAT uses the net after discount, not including the service tax.
                    nvalue = nNetAmount * Val(txtVatPer.Text) / 100

                End If
            End If
            If IsNumeric(txtAVatPer.Text) Then
                If Val(txtAVatPer.Text) > 0.0 Then
                    nAvalue = nNetAmount * Val(txtAVatPer.Text) / 100

                End If
            End If
            txtNetAmount.Text = nNetAmount + nvalue + nAvalue + nSTax
            ' Every recompute assumes full payment in cash: received and cash get the net amount
            ' and the balance resets to 0.
            txtReserved.Text = txtNetAmount.Text
            txtCash.Text = txtNetAmount.Text
            txtBalance.Text = 0

        Catch ex As Exception
            MsgBox(ex.Message, , "Calculate Total")
        End Try
    End Sub


    Private Sub txtDiscPer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDiscPer.TextChanged

    End Sub

    Private Sub grdItem_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdItem.CellContentClick

    End Sub
    Private Sub grdItem_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdItem.CellValueChanged
        Try
            ' Column 0 is the item combo; choosing a positive item code copies that item's nPrice
            ' into column 1. A code missing from the item master leaves the price unchanged.
            If e.ColumnIndex = 0 And e.RowIndex >= 0 Then
                Dim cmb As New DataGridViewComboBoxCell
                cmb = grdItem.Item(e.ColumnIndex, e.RowIndex)
                If Not IsDBNull(cmb) Then
                    If cmb.Value > 0 Then

                        Dim R1 As Integer
                        For R1 = 0 To Me.DssoDetail1.GenAGItemMaster.Count - 1
                            With Me.DssoDetail1.GenAGItemMaster(R1)
                                If .nItCode = Convert.ToDouble(cmb.Value) Then
                                    grdItem.Item(1, e.RowIndex).Value = .nPrice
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

    Private Sub grdItem_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdItem.Leave
        Calcualte_tota()
    End Sub

    ''' <summary>
    ''' Index 0 or a non-positive code clears the discount. A percentage discount up to 10 applies
    ''' directly; a larger percentage or any amount-type discount needs frmPassword to set pbValid.
    ''' Example: nDiscPer 5 with type 0 applies at once, while nDiscPer 15 opens the dialog.
    ''' </summary>
    Private Sub cmbDisc_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDisc.SelectedIndexChanged
        Try
            If IsNumeric(cmbDisc.SelectedValue) Then
                If cmbDisc.SelectedValue > 0 And cmbDisc.SelectedIndex > 0 Then
                    If Me.DssoDetail1.GenAGDisc(cmbDisc.SelectedIndex).nDiscPer <= 10 And Me.DssoDetail1.GenAGDisc(cmbDisc.SelectedIndex).nDiscType = 0 Then
                        nDiscType = 0
                        txtDiscPer.Text = Me.DssoDetail1.GenAGDisc(cmbDisc.SelectedIndex).nDiscPer
                        Calcualte_tota()
                        Exit Sub
                    Else

                        Dim ofrmPassword As New frmPassword
                        ofrmPassword.pnDisType = Me.DssoDetail1.GenAGDisc(cmbDisc.SelectedIndex).nDiscType

                        nDiscType = Me.DssoDetail1.GenAGDisc(cmbDisc.SelectedIndex).nDiscType
                        txtDiscPer.Text = Me.DssoDetail1.GenAGDisc(cmbDisc.SelectedIndex).nDiscPer
                        ofrmPassword.pnDisc = txtDiscPer.Text
                        ofrmPassword.txtDiscPer.Text = txtDiscPer.Text
                        ' The dialog receives the discount type and value and may return a changed
                        ' pnDisc, which is read back below.
                        ofrmPassword.pnPassFor = 1
                        ofrmPassword.ShowDialog()
                        ofrmPassword.Dispose()

                        If ofrmPassword.pbValid = False Then
                            MsgBox("No Right of Discount")
                            nDiscType = 0
                            ' Setting index 0 raises this handler again, which takes the clearing
                            ' branch and recomputes.
                            cmbDisc.SelectedIndex = 0
                            txtDiscPer.Text = "0"
                            Exit Sub
                        Else

                            txtDiscPer.Text = Me.DssoDetail1.GenAGDisc(cmbDisc.SelectedIndex).nDiscPer
                            ' A percentage result goes only into txtDiscPer; an amount result also
                            ' goes into txtDisc, which Calcualte_tota reads when nDiscType is not
                            ' 0.
                            If nDiscType = 0 Then
                                txtDiscPer.Text = ofrmPassword.pnDisc.ToString
                            Else
                                txtDiscPer.Text = ofrmPassword.pnDisc.ToString
                                txtDisc.Text = ofrmPassword.pnDisc.ToString
                            End If
                        End If
                    End If

                Else
                    nDiscType = 0
                    txtDiscPer.Text = "0"
                End If
                Calcualte_tota()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, , "Index Change")
        End Try

    End Sub

    Private Sub txtVatPer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVatPer.TextChanged
        Calcualte_tota()
    End Sub

    Private Sub txtAVatPer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAVatPer.TextChanged
        Calcualte_tota()
    End Sub

    ''' <summary>
    ''' A shortfall gives a negative balance: net 1057.5 with 1000 received shows -57.5; paying the
    ''' full amount or more shows 0.
    ''' </summary>
    Private Sub txtReserved_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtReserved.Leave
        Try
            If Val(txtReserved.Text) < Val(txtNetAmount.Text) Then
                txtBalance.Text = Val(txtReserved.Text) - Val(txtNetAmount.Text)
            Else
                txtBalance.Text = 0
            End If

        Catch ex As Exception
            MsgBox(ex.Message, , "Paymnet Received")

        End Try
    End Sub

    Private Sub txtReserved_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtReserved.TextChanged

    End Sub

    ''' <summary>
    ''' Cash covering the net amount disables card and other payment. Otherwise card is offered the
    ''' remainder: net 1057.5 with cash 1000 puts 57.5 in card.
    ''' </summary>
    Private Sub txtCash_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCash.Leave
        Try
            If Val(txtNetAmount.Text) <= Val(txtCash.Text) Then
                txtCard.Enabled = False
                txtOther.Enabled = False
                txtReserved.Focus()
            Else
                txtCard.Text = Val(txtNetAmount.Text) - Val(txtCash.Text)
                txtCard.Enabled = True
                txtOther.Enabled = True
                txtCard.Focus()
            End If


        Catch ex As Exception
            MsgBox(ex.Message, , "Paymnet Received")

        End Try
    End Sub

    Private Sub txtCash_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCash.TextChanged

    End Sub

    Private Sub txtCard_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCard.Leave
        Try
            ' The same split one step further: whatever cash and card leave unpaid goes into
            ' other.
            If Val(txtNetAmount.Text) <= (Val(txtCash.Text) + Val(txtCard.Text)) Then

                txtOther.Enabled = False
                txtReserved.Focus()
            Else
                txtOther.Text = Val(txtNetAmount.Text) - Val(txtCash.Text) - Val(txtCard.Text)
                txtCard.Enabled = True
                txtOther.Enabled = True

                txtOther.Focus()
            End If


        Catch ex As Exception
            MsgBox(ex.Message, , "Leave Card")

        End Try
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged

    End Sub

    ''' <summary>
    ''' Settles a bill whose stored nPayOn is 2 by setting it to 0 and stamping the payment date
    ''' with the server time, then closes the form.
    ''' </summary>
    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        Try
            Dim oGeneralConnection As New GeneralConnection
            oGeneralConnection.cnn("OPEN")


            Dim Sqlcmd As New SqlCommand
            Dim oclsDataset As clsTestDataSet
            oclsDataset = New clsTestDataSet
            If oclsDataset.call_datset("Select * from Gen_AGInvMast where nInvCode = " & pnOrderNo, " ", " ", 0) Then
                If oclsDataset.TempDataset.Tables(0).Rows.Count > 0 Then
                    If oclsDataset.TempDataset.Tables(0).Rows(0).Item("nPayOn") = 2 Then
                        Sqlcmd.CommandText = "Update Gen_AGInvMast set nPayOn = 0 ,dPaymentDate = getdate() where nInvCode = " & pnOrderNo

                    End If
                End If
            End If
            Sqlcmd.Connection = oGeneralConnection.Business_conn
            Sqlcmd.ExecuteNonQuery()
            oGeneralConnection.cnn("CLS")
            MsgBox("Thank you for your Payment")
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, , "Clear")
        End Try
    End Sub

    Private Sub cmbType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbType.SelectedIndexChanged

    End Sub
End Class
