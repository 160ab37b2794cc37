' Records material disposals for a chosen date and store. On load the form fills the store and
' item lists into the shared dataset and empties the disposal table behind the grid. Editing a
' quantity looks up that item's closing stock and turns saving off when stock is short. Save
' checks that the store is open and that each item's total quantity is covered, stamps every row
' with date, store and company code, writes the table through its adapter and reloads the form.
Imports System.Data.SqlClient
Public Class frmDisposeMaterial
    ''' <summary>
    ''' Company code passed to every stock lookup and written into each saved row; it stays 1 unless
    ''' a caller sets it before saving.
    ''' </summary>
    Public pnCompCode As Integer = 1
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Opens a new connection for each query and closes it in Finally, even when Fill fails; errors
    ''' are only shown, so callers carry on with whatever rows were loaded.
    ''' </summary>
    Private Sub Fill_Adp(ByVal Str As String, ByVal cTableName As String)
        Dim Business_conn As GeneralConnection = Nothing
        Try
            Dim Adp As SqlDataAdapter
            Business_conn = New GeneralConnection()
            Business_conn.cnn("OPEN")
            Adp = New SqlDataAdapter(Str, Business_conn.Business_conn)
            Adp.Fill(DsMaterialManagement1, cTableName)
        Catch ex As Exception
            MsgBox(ex.Message, , "Fill_Adp")
        Finally
            If Business_conn IsNot Nothing Then Business_conn.cnn("CLS")
        End Try
    End Sub
    Private Sub Fill_MaterialItem()
        Try
            Dim Str_get_Item As String = ""
            Str_get_Item = clsAllString.Get_Item_Detail(0, 1)
            ' The table is cleared first so the list holds only this query's rows.
            DsMaterialManagement1.GenAGItemMaster.Clear()
            Fill_Adp(Str_get_Item, DsMaterialManagement1.GenAGItemMaster.TableName)
        Catch ex As Exception
            MsgBox(ex.Message, , "Fill Material Item")
        End Try
    End Sub
    Private Sub fill_Store()
        Try
            ' Lists only stores whose nActive is null or 0; when GlbSalesStore is positive the
            ' list narrows to that store, e.g. 3 adds " and nSellStore = 3".
            Dim StrSql As String = "Select * from GenSalesStore " & _
                                    "where isnull(nActive,0) = 0 " & _
                                    IIf(GlbSalesStore > 0, " and nSellStore = " & GlbSalesStore, "") & _
                                    " Order by cSellStoreName "
            DsMaterialManagement1.GenSalesStore.Clear()
            DsMaterialManagement1.GenSalesStore.AcceptChanges()
            Fill_Adp(StrSql, DsMaterialManagement1.GenSalesStore.TableName)
            ' Marks the loaded rows unchanged so the dataset holds no pending changes for them.
            DsMaterialManagement1.GenSalesStore.AcceptChanges()
        Catch ex As Exception
            MsgBox(ex.Message, , "Fill Store")
        End Try
    End Sub
    Private Sub Refresh_Form()
        Try
            fill_Store()
            ' Clearing and then accepting leaves the grid empty with no deleted rows for a later
            ' Update to send.
            DsMaterialManagement1.GenTortaLio_MatDispo.Clear()
            DsMaterialManagement1.GenTortaLio_MatDispo.AcceptChanges()
            Fill_MaterialItem()
            DateTimePicker1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message, , "Refrehs Form")
        End Try
    End Sub
    Private Sub frmDisposeMaterial_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Refresh_Form()
    End Sub
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim Business_conn As GeneralConnection = Nothing
        Try
            ' The closed-store check runs first, so nothing is checked or written for a closed
            ' store.
            If Not clsAllString.Get_Close_Valid(DateTimePicker1.Value, cmbStore.SelectedValue) Then
                MsgBox("Store is Closed")
                Exit Sub
            End If
            ' Commits the grid's pending edit so the current row's quantity counts in the totals
            ' below.
            Me.BindingContext(DsMaterialManagement1, "GenTortaLio_MatDispo").EndCurrentEdit()
            Dim clsStock As New clsGetStockDetail
            Dim DsStock As New DSMaterialManagement
            For Each Row As DSMaterialManagement.GenTortaLio_MatDispoRow In DsMaterialManagement1.GenTortaLio_MatDispo
                DsStock = New DSMaterialManagement
                clsStock = New clsGetStockDetail
                DsStock = clsStock.Get_StockTable(Row.nItCode, DateTimePicker1.Value, DateTimePicker1.Value, cmbStore.SelectedValue, pnCompCode, 0)
                Dim nTotQty As Decimal = 0
                ' Sums every row with the same item, e.g. two rows of item 5 with 3 and 4 compare
                ' 7 against the closing quantity; duplicate rows repeat the same check.
                For Each OthRow As DSMaterialManagement.GenTortaLio_MatDispoRow In DsMaterialManagement1.GenTortaLio_MatDispo
                    If OthRow.nItCode = Row.nItCode Then nTotQty += OthRow.nQty
                Next
                ' An item with no day-close row skips the stock check.
                If DsStock.Gen_DayClose.Count > 0 Then
                    If DsStock.Gen_DayClose.Item(0).nCloseQty < nTotQty Then
                        cmdSave.Enabled = False
                        MsgBox("Stock is not Present")
                        Exit Sub
                    Else
                        cmdSave.Enabled = True
                    End If
                End If

            Next
            Business_conn = New GeneralConnection()
            Business_conn.cnn("OPEN")

            ' Date, store and company code are copied into each row so the saved rows match the
            ' date and store just checked.
            For i As Integer = 0 To DsMaterialManagement1.GenTortaLio_MatDispo.Count - 1
                DsMaterialManagement1.GenTortaLio_MatDispo.Item(i).dDisposeDate = DateTimePicker1.Value.Date
                DsMaterialManagement1.GenTortaLio_MatDispo.Item(i).nSellStore = cmbStore.SelectedValue
                DsMaterialManagement1.GenTortaLio_MatDispo.Item(i).nCompCode = pnCompCode
            Next
            ' The adapter uses the connection opened above; it is closed after Update here, or in
            ' Catch when saving fails.
            GenTortaLio_MatDispoTableAdapter1.Connection = Business_conn.Business_conn
            GenTortaLio_MatDispoTableAdapter1.Update(DsMaterialManagement1.GenTortaLio_MatDispo)
            Business_conn.cnn("CLS")
            MsgBox("Updated")
            ' Reloading empties the disposal table so the saved rows leave the grid.
            Refresh_Form()
        Catch ex As Exception
            MsgBox(ex.Message, , "Save Click")
            If Business_conn IsNot Nothing Then Business_conn.cnn("CLS")
        End Try

    End Sub

    Private Sub grdItem_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdItem.CellContentClick
    End Sub

    Private Sub grdItem_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdItem.CellEndEdit
    End Sub

    Private Sub grdItem_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdItem.CellValueChanged
        Try
            ' Reacts only to column 1 on data rows, reading the item from column 0 of the same
            ' row; this checks one row's quantity, while save checks totals per item.
            If e.ColumnIndex = 1 And e.RowIndex >= 0 Then
                Dim cellcombo As New DataGridViewComboBoxCell
                cellcombo = grdItem.Item(0, e.RowIndex)
                If Not IsDBNull(cellcombo.Value) AndAlso cellcombo.Value IsNot Nothing Then
                    If cellcombo.Value > 0 Then
                        Dim clsStock As New clsGetStockDetail
                        Dim DsStock As New DSMaterialManagement
                        DsStock = clsStock.Get_StockTable(cellcombo.Value, DateTimePicker1.Value, DateTimePicker1.Value, cmbStore.SelectedValue, pnCompCode, 0)
                        If DsStock.Gen_DayClose.Count > 0 Then
                            ' Save stays disabled until a later edit passes this check.
                            If DsStock.Gen_DayClose.Item(0).nCloseQty < grdItem.Item(1, e.RowIndex).Value Then
                                cmdSave.Enabled = False
                                MsgBox("Stock is not Present")
                            Else
                                cmdSave.Enabled = True
                            End If
                        End If
                    End If

                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Item Value change")
        End Try
    End Sub
End Class
