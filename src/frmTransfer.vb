''' <summary>
''' Records moves of an item's stock from one store to another and lists past transfers for a chosen
''' date range. On load it fills four separate tables from the same store query and two from the
''' item query, then loads the transfer list. Every load goes through Fill_Adp, which fills a named
''' table of the shared dataset DsMaterialManagement1. Changes to the date range or the report
''' filters re-run Fill_Transfer. Saving checks the quantity, stock on hand and day-close state of
''' both stores, inserts one row, then refreshes the form.
''' </summary>
Public Class frmTransfer

    Private Sub fill_Store()
        Try
            ' Keeps store rows whose nActive is null or 0, since isnull turns a null into 0 before
            ' the comparison.
            Dim strSql As String = "Select * from GenSalesStore where isnull(nActive,0) = 0"

            ' Fill adds rows to what a table already holds, so each table is emptied first so a
            ' reload does not stack copies.
            DsMaterialManagement1.GenSalesStore.Clear()

            DsMaterialManagement1.GenSalesStore1.Clear()
            DsMaterialManagement1.GenSalesStore2.Clear()
            DsMaterialManagement1.GenSalesStore3.Clear()
            DsMaterialManagement1.GenSalesStore.AcceptChanges()

            ' The same query fills four tables, so each store list has its own copy of the rows.
            Fill_Adp(strSql, DsMaterialManagement1.GenSalesStore.TableName)
            Fill_Adp(strSql, DsMaterialManagement1.GenSalesStore1.TableName)
            Fill_Adp(strSql, DsMaterialManagement1.GenSalesStore2.TableName)
            Fill_Adp(strSql, DsMaterialManagement1.GenSalesStore3.TableName)
            ' Marks the loaded rows as unchanged so they do not count as pending edits.
            DsMaterialManagement1.GenSalesStore.AcceptChanges()
            DsMaterialManagement1.GenSalesStore1.AcceptChanges()
            DsMaterialManagement1.GenSalesStore2.AcceptChanges()
            DsMaterialManagement1.GenSalesStore3.AcceptChanges()
        Catch ex As Exception
            MsgBox(ex.Message, , "Fill Store")
        End Try
    End Sub

    ''' <summary>
    ''' Opens a new connection for each call, runs Str through a data adapter into the table named
    ''' cTableName, then closes it. Errors show in a message box and are not rethrown, so the caller
    ''' carries on with whatever the table holds.
    ''' </summary>
    Private Sub Fill_Adp(ByVal Str As String, ByVal cTableName As String)
        Try
            Dim obj_Adp_Stock As SqlClient.SqlDataAdapter
            Dim connection As New GeneralConnection
            connection.cnn("OPEN")

            obj_Adp_Stock = New SqlClient.SqlDataAdapter(Str, connection.Business_conn)
            obj_Adp_Stock.Fill(DsMaterialManagement1, cTableName)
            connection.cnn("CLS")
        Catch ex As Exception
            MsgBox(ex.Message, , "Fill_Adp")
        End Try
    End Sub

    Private Sub Fill_MaterialItem()
        Try
            Dim cSql As String = ""
            ' The item query text comes from clsAllString, and the same text fills both item
            ' tables.
            cSql = clsAllString.Get_Item_Detail()
            DsMaterialManagement1.GenAGItemMaster.Clear()
            Fill_Adp(cSql, DsMaterialManagement1.GenAGItemMaster.TableName)

            DsMaterialManagement1.GenAGItemMaster1.Clear()
            Fill_Adp(cSql, DsMaterialManagement1.GenAGItemMaster1.TableName)
        Catch ex As Exception
            MsgBox(ex.Message, , "Fill Material Item")
        End Try
    End Sub

    Private Sub Fill_Transfer()
        Try
            Dim cSql As String = ""
            ' Each report filter sends 0 when its checkbox is clear. For example, with only
            ' chkFrom ticked and store 3 chosen, the call gets item 0, from-store 3 and to-store
            ' 0.
            cSql = clsAllString.Get_Trnafer(dtpFrom.Value, dtpTo.Value, IIf(chkItem.Checked, cmbRptItem.SelectedValue, 0), IIf(chkFrom.Checked, cmbRptFromStore.SelectedValue, 0), IIf(chkToStore.Checked, cmbRptToStore.SelectedValue, 0))
            DsMaterialManagement1.Gen_StoreTransfer_View.Clear()
            Fill_Adp(cSql, DsMaterialManagement1.Gen_StoreTransfer_View.TableName)
            DsMaterialManagement1.Gen_StoreTransfer_View.AcceptChanges()
        Catch ex As Exception
            MsgBox(ex.Message, , "Fill Trnasfer")
        End Try
    End Sub

    Private Sub Refresh_Form()
        Try
            ' Empties the entry table after a load or a save.
            DsMaterialManagement1.Gen_StoreTransfer.Clear()
            DsMaterialManagement1.Gen_StoreTransfer.AcceptChanges()
            Call Fill_MaterialItem()
            Call Fill_Transfer()
            ' Returns the cursor to the entry date, ready for the next transfer.
            Me.dtpDate.Focus()
        Catch ex As Exception
            MsgBox(ex.Message, , "Refrehs Form")
        End Try
    End Sub

    Private Sub frmTransfer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Store lists are loaded only here. Refresh_Form reloads items and transfers but not
        ' stores.
        Call fill_Store()
        Call Refresh_Form()
    End Sub

    ''' <summary>
    ''' Runs its checks in order and stops at the first failure: numeric quantity, stock in the From
    ''' store on the entry date, From store not closed, To store not closed. Only then does it
    ''' insert.
    ''' </summary>
    Private Sub cmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click

        Dim clsStock As clsGetStockDetail = New clsGetStockDetail
        Dim dsStock As DSMaterialManagement = New DSMaterialManagement

        If Not IsNumeric(txtQty.Text) Then
            MsgBox("Enter a valid quantity")
            Exit Sub
        End If

        dsStock = clsStock.Get_StockTable(cmbItem.SelectedValue, dtpDate.Value, dtpDate.Value, cmbFromStore.SelectedValue, 1)
        If dsStock.Gen_DayClose.Count > 0 Then
            ' If the closing quantity is below the requested one, the save is refused and the
            ' button is disabled. For example, 40 on hand against 50 requested is refused. When no
            ' day-close row comes back, this check is skipped.
            If dsStock.Gen_DayClose(0).nCloseQty < txtQty.Text Then
                ' Transfer_Input_Changed enables the button again once the quantity, item, From
                ' store or date changes.
                cmdUpdate.Enabled = False
                MsgBox("Stock is not Present")
                Exit Sub
            Else
                cmdUpdate.Enabled = True
            End If
        End If

        ' Get_Close_Valid returning False for the entry date blocks the transfer.
        If clsAllString.Get_Close_Valid(dtpDate.Value, cmbFromStore.SelectedValue) = False Then
            MsgBox("From Store is Closed")
            Exit Sub
        End If

        If clsAllString.Get_Close_Valid(dtpDate.Value, cmbToStore.SelectedValue) = False Then
            MsgBox("To Store is Closed")
            Exit Sub
        End If
        Try
            Dim strSql As String
            ' Values go in as parameters. The date is sent as a yyyy-MM-dd string and converted on
            ' the server, so no time of day is stored.
            strSql = "Insert into Gen_StoreTransfer(nFromStore, nToStore, nItCode, nQty, dDate,nUserID) values (" & _
            "@nFromStore," & _
            "@nToStore," & _
            "@nItCode," & _
            "@nQty,Convert(datetime,@dDate),@nUserID)"

            Dim cmd As New SqlClient.SqlCommand
            Dim con As New GeneralConnection
            con.cnn("OPEN")

            cmd.Connection = con.Business_conn
            cmd.CommandType = CommandType.Text
            cmd.CommandText = strSql
            cmd.Parameters.AddWithValue("@nFromStore", cmbFromStore.SelectedValue)
            cmd.Parameters.AddWithValue("@nToStore", cmbToStore.SelectedValue)
            cmd.Parameters.AddWithValue("@nItCode", cmbItem.SelectedValue)
            cmd.Parameters.AddWithValue("@nQty", txtQty.Text)
            cmd.Parameters.AddWithValue("@dDate", dtpDate.Value.ToString("yyyy-MM-dd"))
            cmd.Parameters.AddWithValue("@nUserID", MdlParameter.GlbUserCode)
            cmd.ExecuteNonQuery()
            con.cnn("CLS")
            MsgBox("Updated")

            ' Reloads the transfer list, so the new row appears if its date falls in the shown
            ' range.
            Call Refresh_Form()

        Catch ex As Exception
            MsgBox(ex.Message, , "Update")
        End Try
    End Sub

    Private Sub dtpFrom_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpFrom.ValueChanged
        Call Fill_Transfer()
    End Sub

    Private Sub dtpTo_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpTo.ValueChanged
        Call Fill_Transfer()
    End Sub

    Private Sub Transfer_Input_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQty.TextChanged, cmbItem.SelectedIndexChanged, cmbFromStore.SelectedIndexChanged, dtpDate.ValueChanged
        cmdUpdate.Enabled = True
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Try
            Dim Rpt_Trnasfer As New rpt_Transfer

            ' Printer and paper are set only when a choice is made in the printer combo. Otherwise
            ' the report keeps its own settings.
            If PrinterCombo1.cmbPrinter.SelectedIndex > -1 Then
                Rpt_Trnasfer.PrintOptions.PrinterName = PrinterCombo1.cmbPrinter.Text
                If PrinterCombo1.cmbPages.SelectedIndex > -1 Then


                    Dim pdDocs As New System.Drawing.Printing.PrintDocument
                    pdDocs.PrinterSettings.PrinterName = Rpt_Trnasfer.PrintOptions.PrinterName

                    Dim num As Integer
                    For num = 0 To (pdDocs.PrinterSettings.PaperSizes.Count) - 1
                        ' Paper is matched by its name among the sizes the chosen printer offers.
                        ' The first match wins.
                        If (pdDocs.PrinterSettings.PaperSizes.Item(num).PaperName = PrinterCombo1.cmbPages.Text) Then
                            Dim rawKind As Integer
                            ' RawKind holds the driver's raw paper number, which the
                            ' Kind property reports as Custom when it is outside the known range.
                            rawKind = pdDocs.PrinterSettings.PaperSizes.Item(num).RawKind
                            Rpt_Trnasfer.PrintOptions.PaperSize = CType(rawKind, CrystalDecisions.Shared.PaperSize)
                            Exit For
                        End If
                    Next num
                End If
            End If

            Dim cTital As String
            ' The report title is the two range dates in dd-MMM-yyyy form, joined by " To ".
            cTital = dtpFrom.Value.ToString("dd-MMM-yyyy") + " To " + dtpTo.Value.ToString("dd-MMM-yyyy")

            ' The report reads the form's dataset, so it prints the transfers loaded by the last
            ' Fill_Transfer.
            Rpt_Trnasfer.SetDataSource(DsMaterialManagement1)
            Rpt_Trnasfer.SetParameterValue("cTital", cTital)


            ' Prints one uncollated copy. A start and end page of 0 prints all pages.
            Rpt_Trnasfer.PrintToPrinter(1, False, 0, 0)
        Catch ex As Exception
            MsgBox(ex.Message, , "Print")
        End Try
    End Sub

    Private Sub cmbItem_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbItem.SelectedIndexChanged
        Try
            Dim clsStock As clsGetStockDetail = New clsGetStockDetail
            Dim dsStock As DSMaterialManagement = New DSMaterialManagement

            ' Shows the closing stock of the chosen item in the From store on the entry date.
            ' txtStock keeps its old text when no row comes back.
            dsStock = clsStock.Get_StockTable(cmbItem.SelectedValue, dtpDate.Value, dtpDate.Value, cmbFromStore.SelectedValue, 1, 0)
            If dsStock.Gen_DayClose.Count > 0 Then
                txtStock.Text = dsStock.Gen_DayClose(0).nCloseQty
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Item Change")
        End Try
    End Sub

    Private Sub cmbRptFromStore_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbRptFromStore.SelectedIndexChanged
        ' Any change of a report store filter reloads the transfer list.
        Call Fill_Transfer()
    End Sub

    Private Sub cmbRptToStore_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbRptToStore.SelectedIndexChanged
        Call Fill_Transfer()
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbRptItem.SelectedIndexChanged
        ' Changing the report item filter also reloads the list.
        Call Fill_Transfer()
    End Sub
End Class
