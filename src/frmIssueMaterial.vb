' Issues stock from a sales store to another store: the load path fills the store lists and item
' list into DsMaterialManagement1 and clears the issue lines bound to grdItem. Each quantity edit
' checks the stock for that item at the chosen store and date, and turns the Save button on or
' off. Save checks again that the store is open and that every line passes the stock check. It
' then stamps the header values onto each issue row, writes the rows through the table adapter,
' and reloads the form empty.
Imports System.Data.SqlClient
Public Class frmIssueMaterial
    ''' <summary>
    ''' Company code written onto every saved issue row; it is also passed to the stock lookup.
    ''' </summary>
    Public pnCompCode As Integer = 1
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Shared loader for the dataset tables: it opens a new connection and fills the named table,
    ''' appending rows to what is there. Errors are shown rather than thrown, so callers carry on
    ''' with whatever was loaded.
    ''' </summary>
    Private Sub Fill_Adp(ByVal Str As String, ByVal cTableName As String)
        Dim ObjGLConn As GeneralConnection = Nothing
        Try

            ObjGLConn = New GeneralConnection
            ObjGLConn.cnn("OPEN")
            Dim adp As New SqlDataAdapter(Str, ObjGLConn.Business_conn)
            adp.Fill(DsMaterialManagement1, cTableName)
        Catch ex As Exception
            MsgBox(ex.Message, , "Fill_Adp")
        Finally
            If ObjGLConn IsNot Nothing Then ObjGLConn.cnn("CLS")
        End Try
    End Sub
    Private Sub Fill_MaterialItem()
        Try
            Dim STR As String = ""
            ' The item query text comes from Get_Item_Detail; the table is cleared first so a
            ' reload does not append duplicates.
            STR = Get_Item_Detail(0, 1)
            DsMaterialManagement1.GenAGItemMaster.Clear()
            Fill_Adp(STR, DsMaterialManagement1.GenAGItemMaster.TableName)

        Catch ex As Exception
            MsgBox(ex.Message, , "Fill Material Item")
        End Try
    End Sub
    Private Sub fill_Store()
        Try
            ' The source list is narrowed to one store when GlbSalesStore is set, e.g. 3 adds "
            ' and nSellStore = 3"; at 0 every active store is listed.
            Dim Str As String = "Select * from GenSalesStore where isnull(nActive,0) = 0 " & IIf(GlbSalesStore > 0, " and nSellStore = " & GlbSalesStore, "") & " Order by cSellStoreName "


            DsMaterialManagement1.GenSalesStore.Clear()
            ' AcceptChanges after Clear leaves the table with no pending changes before the new
            ' rows arrive.
            DsMaterialManagement1.GenSalesStore.AcceptChanges()
            Fill_Adp(Str, DsMaterialManagement1.GenSalesStore.TableName)
            DsMaterialManagement1.GenSalesStore.AcceptChanges()


            ' The destination list (GenSalesStore1) always holds every active store, whatever
            ' GlbSalesStore is.
            Str = "Select * from GenSalesStore where isnull(nActive,0) = 0  Order by cSellStoreName "

            DsMaterialManagement1.GenSalesStore1.Clear()
            DsMaterialManagement1.GenSalesStore1.AcceptChanges()
            Fill_Adp(Str, DsMaterialManagement1.GenSalesStore1.TableName)
            DsMaterialManagement1.GenSalesStore1.AcceptChanges()
        Catch ex As Exception
            MsgBox(ex.Message, , "Fill Store")
        End Try
    End Sub
    Private Sub Refresh_Form()
        Try
            fill_Store()

            ' Dropping the issue lines and accepting the change gives an empty grid, so saved rows
            ' are not inserted a second time.
            DsMaterialManagement1.GenTortaLio_MatIssue.Clear()
            DsMaterialManagement1.GenTortaLio_MatIssue.AcceptChanges()
            Fill_MaterialItem()
            DateTimePicker1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message, , "Refrehs Form")
        End Try
    End Sub
    Private Sub frmIssueMaterial_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Refresh_Form()

    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim ObjGLConn As GeneralConnection = Nothing
        Try

            ' Nothing is saved for a store the close check rejects on the chosen date.
            If Get_Close_Valid(DateTimePicker1.Value, cmbStore.SelectedValue) = False Then
                MsgBox("Store is Closed")
                Exit Sub
            End If


            ' Commits the grid cell still being edited into its data row, so the checks below and
            ' the update see it.
            Me.BindingContext(DsMaterialManagement1, "GenTortaLio_MatIssue").EndCurrentEdit()

            ' Every line's quantity check runs again, so a line found short is not saved because a
            ' later line had enough stock and turned Save back on. A line with no quantity yet (the
            ' new line) is passed over, as Get_Item_Qty_Total does.
            For Each r As DataGridViewRow In grdItem.Rows
                If Not r.IsNewRow AndAlso Not IsDBNull(r.Cells(2).Value) Then grdItem_CellEndEdit(grdItem, New DataGridViewCellEventArgs(2, r.Index))
                If cmdSave.Enabled = False Then Exit Sub
            Next

            ObjGLConn = New GeneralConnection
            ObjGLConn.cnn("OPEN")

            ' The date and store pickers apply to all lines, so they are copied onto each row only
            ' at save time.
            For i = 0 To DsMaterialManagement1.GenTortaLio_MatIssue.Count - 1
                DsMaterialManagement1.GenTortaLio_MatIssue(i).dIssueDate = DateTimePicker1.Value.Date
                DsMaterialManagement1.GenTortaLio_MatIssue(i).nSellStore = cmbStore.SelectedValue
                DsMaterialManagement1.GenTortaLio_MatIssue(i).nForStore = cmbForStore.SelectedValue
                DsMaterialManagement1.GenTortaLio_MatIssue(i).nCompCode = pnCompCode
                DsMaterialManagement1.GenTortaLio_MatIssue(i).nUserID = GlbUserCode
            Next

            GenTortaLio_MatIssueTableAdapter1.Connection = ObjGLConn.Business_conn
            ' Update sends the pending row changes as database commands, using the connection
            ' opened above.
            GenTortaLio_MatIssueTableAdapter1.Update(DsMaterialManagement1.GenTortaLio_MatIssue)

            ObjGLConn.cnn("CLS")

            MsgBox("Updated")
            ' Reloading clears the lines, so the grid is empty after a successful save.
            Refresh_Form()

        Catch ex As Exception
            MsgBox(ex.Message, , "Save Click")
            ' The connection is closed here as well as on success, because there is no Finally
            ' block.
            If ObjGLConn IsNot Nothing Then ObjGLConn.cnn("CLS")
        End Try
    End Sub
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged

    End Sub

    Private Sub grdItem_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdItem.CellContentClick


    End Sub

    ''' <summary>
    ''' Runs only for the quantity column (2). It is also called directly from Save to recheck each
    ''' line.
    ''' </summary>
    Private Sub grdItem_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdItem.CellEndEdit
        Try
            If e.ColumnIndex = 2 Then
                ' A negative quantity turns Save off at once and skips the stock lookup.
                If grdItem.Item(2, e.RowIndex).Value < 0 Then
                    cmdSave.Enabled = False
                    Exit Sub
                End If
                Dim HelpK As Integer = 0
                Dim nItCode As Object = grdItem.Item(0, e.RowIndex).Value
                HelpK = 1
                Dim ClsGetStock As New clsGetStockDetail
                Dim dsGetStock As New DSMaterialManagement
                ' The stock table is fetched only when GlbUnerStock is 0; otherwise dsGetStock
                ' stays empty, so the branch below shows no message and leaves Save as it was.
                If GlbUnerStock = 0 Then
                    dsGetStock = ClsGetStock.Get_StockTable(nItCode, DateTimePicker1.Value, DateTimePicker1.Value, cmbStore.SelectedValue, pnCompCode, 0)
                End If


                Dim ObjTestDs As New clsTestDataSet
                Select Case 0
                    Case 0
                        If dsGetStock.Gen_DayClose.Count > 0 Then
                            cmdSave.Enabled = True
                            If GlbUnerStock = 0 Then
                                ' The check uses the item's total over all grid lines, not just
                                ' this line. For example, a closing stock of 10 with two lines of
                                ' 6 and 5 gives 11, so Save is turned off.
                                If dsGetStock.Gen_DayClose(0).nCloseQty < Get_Item_Qty_Total(nItCode) Then
                                    cmdSave.Enabled = False
                                    MsgBox("Stock is not Present")
                                End If
                            Else
                                cmdSave.Enabled = True
                            End If
                        Else
                            If GlbUnerStock = 0 Then
                                MsgBox("Stock data not Found")
                            End If
                        End If
                    Case Else
                        cmdSave.Enabled = False
                        MsgBox("Item has stop Sell")
                End Select

                Me.Refresh()

            End If
        Catch ex As Exception
            ' Any failure during the check leaves Save off.
            cmdSave.Enabled = False
            MsgBox(ex.Message, , "Item End Edit")
        End Try
    End Sub

    ''' <summary>
    ''' Adds up the quantity of every grid line whose item code equals nItCode, skipping the new row
    ''' and empty quantities; it returns 0 when nothing matches.
    ''' </summary>
    Private Function Get_Item_Qty_Total(ByVal nItCode As Object) As Decimal
        Dim nTotal As Decimal = 0
        For Each r As DataGridViewRow In grdItem.Rows
            ' Object.Equals compares the boxed cell values by type and value, so an item code
            ' stored as a different numeric type would not match.
            If Not r.IsNewRow AndAlso Object.Equals(r.Cells(0).Value, nItCode) AndAlso Not IsDBNull(r.Cells(2).Value) Then
                nTotal += CDec(r.Cells(2).Value)
            End If
        Next
        Return nTotal
    End Function

End Class
