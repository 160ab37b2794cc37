' Fills the production form's item list from the BOM items when "All Item" is chosen, and turns
' indent entry back on when "Based on Indent" is chosen. The All Item handler runs one query, sets
' the indent and job controls, then binds the rows through DT_Item and DV_Item to cmbItemCode.
Partial Public Class frmProduction_new
    Inherits System.Windows.Forms.Form

    Private Sub rdAllItem_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdAllItem.CheckedChanged
        Try
            ' The event also comes when "Based on Indent" is chosen and this one is unchecked.
            If Not rdAllItem.Checked Then Exit Sub
            Dim oclsTestDataSet As New clsTestDataSet
            Dim cSqlString As String
            ' Lists each BOM item with zero quantity and completion placeholders. When pnPacking
            ' is 1, only items whose nProcessType, with null read as 0, equals 3 are kept.
            cSqlString = "SELECT cItName as cItDesc, Convert(varchar,nItCode) as cItemCode, " & _
            " nItCode, cItUnit, cItName as cItComment , 0 as fItMinOrd ,cItUnit as cItAltUnit, " & _
            " 0.00 as nQty, 0 as nBOMEdit ,0.00 as nCompleted  " & _
            " FROM GenAGItemMaster as GenItemMaster " & _
            "Where nItCode in (SELECT nItCode FROM GenTortaLioBOM) " & _
            IIf(pnPacking = 1, " and isnull(nProcessType,0) = 3 ", "") & _
            " Order by cItName"

            If oclsTestDataSet.call_datset(cSqlString, " ", " ", 0) = True Then
                cmdIndent.Enabled = False
                ' Items no longer come from an indent, so the indent number is fixed at "0" and
                ' job entry opens instead.
                txtIndent.Text = "0"
                txtIndent.Enabled = False
                cmdJob.Enabled = True
                txtJobNo.Enabled = True
                DT_Item = New DataTable()
                DT_Item = oclsTestDataSet.TempDataset.Tables(0)
                DV_Item = DT_Item.DefaultView

                ' An empty result leaves cmbItemCode's previous binding and enabled state
                ' untouched.
                If DT_Item.Rows.Count > 0 Then
                    cmbItemCode.Enabled = True
                    With cmbItemCode
                        .ValueMember = "nITCode"
                        .DataSource = DV_Item
                        .DisplayMember = "cItDesc"
                    End With
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "RdAll Item")
        End Try
    End Sub

    Private Sub rdBaseOnident_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdBaseOnident.CheckedChanged
        ' Based on Indent opens the indent entry again (F3), which All Item closed.
        txtIndent.Enabled = rdBaseOnident.Checked
        cmdIndent.Enabled = rdBaseOnident.Checked
        ' This runs on both checking and unchecking, so choosing All Item also triggers it.
        Refresh_Form()
    End Sub
End Class
