' Windows form for editing the bill of materials of one product. Every load goes through Fill_Adp,
' which opens a GeneralConnection, fills one named table of the shared DsMaterialManagement1
' DataSet and closes the connection. Products are items with nRaw 0 or null. Materials are items
' with nRaw 1, or all items when chkALL is checked. BOM rows are loaded for the selected product.
' Save stamps the BOM rows with that product and pushes them through the table adapter, while
' Cancel drops pending edits; both then reload everything.
Imports System.Data.sqlClient
Public Class frmBOM

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Fill appends to the table, so callers clear it first or rows would pile up. Errors appear in
    ''' a message box and are swallowed, so the caller carries on.
    ''' </summary>
    Private Sub Fill_Adp(ByVal Str As String, ByVal cTableName As String)
        Try
            Dim cnn As New GeneralConnection
            cnn.cnn("OPEN")

            Dim dataadapter As New SqlDataAdapter(Str, cnn.Business_conn)
            dataadapter.Fill(DsMaterialManagement1, cTableName)
            cnn.cnn("CLS")

        Catch ex As Exception
            MsgBox(ex.Message, , "Fill_Adp")
        End Try
    End Sub
    Private Sub Fill_material()
        Try

            'GenAGItemMaster

            DsMaterialManagement1.GenAGItemMaster1.Clear()
            ' With chkALL unchecked, items whose nRaw is null count as 0 and are left out of the
            ' material list.
            Fill_Adp("SELECT nItCode, cItName, cItDesc, nItPrimaryCode, " & _
                    " cItImage, cItImageBig, nPrice, nLanding, cItUnit " & _
                    " FROM GenAGItemMaster " & _
                     IIf(chkALL.Checked, "", " where isnull(nRaw,0) = 1 ") & _
                    " Order by cItName", DsMaterialManagement1.GenAGItemMaster1.TableName)

        Catch ex As Exception
            MsgBox(ex.Message, , "Fill Material")
        End Try
    End Sub
    Private Sub Fill_ItemMaster()
        Try

            'GenAGItemMaster

            DsMaterialManagement1.GenAGItemMaster.Clear()
            ' Products are the complement of the filtered material list: nRaw is 0 or null.
            Fill_Adp("SELECT nItCode, cItName, cItDesc, nItPrimaryCode, " & _
                    "cItImage,  cItImageBig, nPrice, nLanding, cItUnit  " & _
                    " FROM GenAGItemMaster where " & _
                    " isnull(nRaw,0) = 0 " & _
                    " Order by cItName", DsMaterialManagement1.GenAGItemMaster.TableName)

            'fill Combo 

            If cmbProduct.Items.Count > 0 Then
                cmbProduct.SelectedIndex = 0
            End If

        Catch ex As Exception
            MsgBox(ex.Message, , "Fill Item Master")
        End Try
    End Sub
    Private Sub Refresh_Form()
        Try

            ' Products load first so a selection exists before Fill_BOM is considered.
            Fill_ItemMaster()
            Fill_material()

            If cmbProduct.SelectedIndex >= 0 Then
                'Fill BOM 
                Fill_BOM()


            End If

        Catch ex As Exception
            MsgBox(ex.Message, , "Refresh Form")
        End Try
    End Sub

    Private Sub frmBOM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Refresh_Form()
        Catch ex As Exception
            MsgBox(ex.Message, , "Refrehs Form")
        End Try
    End Sub

    Private Sub Fill_BOM()
        Try
            ' When SelectedValue is not numeric the load is skipped and the previous BOM rows
            ' stay. The value is pasted straight into the query text.
            If IsNumeric(cmbProduct.SelectedValue) Then
                'nGenBOMCode	nItCode	nItMCode	nQty

                DsMaterialManagement1.GenTortaLioBOM.Clear()
                Fill_Adp("SELECT nGenBOMCode, nItCode, nItMCode, nQty " & _
                         "FROM GenTortaLioBOM where nItCode = " & cmbProduct.SelectedValue, DsMaterialManagement1.GenTortaLioBOM.TableName)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, , "Fill BOM")
        End Try
    End Sub

    Private Sub cmbProduct_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbProduct.SelectedIndexChanged

        Fill_BOM()

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Try
            ' Refresh_Form reloads from the database, so all unsaved BOM changes are lost, not
            ' just the current edit.
            Me.BindingContext(DsMaterialManagement1, "GenTortaLioBOM").CancelCurrentEdit()
            Refresh_Form()
        Catch ex As Exception
            MsgBox(ex.Message, , "Cancel Click")
        End Try
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Try
            ' Commits the row still being edited so the loop and Update both see it.
            Me.BindingContext(DsMaterialManagement1, "GenTortaLioBOM").EndCurrentEdit()

            ' The grid does not show nItCode, so new rows get the product code here; every row not
            ' deleted in the grid is stamped with the product selected at save time.
            For i = 0 To DsMaterialManagement1.GenTortaLioBOM.Count - 1

                ' Deleted rows are skipped because reading or writing a field of a deleted DataRow
                ' throws.
                If DsMaterialManagement1.GenTortaLioBOM(i).RowState <> System.Data.DataRowState.Deleted Then
                    DsMaterialManagement1.GenTortaLioBOM(i).nItCode = cmbProduct.SelectedValue
                End If

            Next


            Dim cnn As New GeneralConnection
            cnn.cnn("OPEN")

            ' Update sends inserts, updates and deletes according to each row's RowState.
            GenTortaLioBOMTableAdapter1.Connection = cnn.Business_conn
            GenTortaLioBOMTableAdapter1.Update(DsMaterialManagement1.GenTortaLioBOM)
            cnn.cnn("CLS")

            MsgBox("Updated")
            Refresh_Form()


        Catch ex As Exception
            MsgBox(ex.Message, , "Save Click")
        End Try
    End Sub

    Private Sub chkALL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkALL.CheckedChanged
        ' Only the material list is refetched; products and BOM rows stay as they are.
        Fill_material()
    End Sub
End Class
