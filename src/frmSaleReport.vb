''' <summary>
''' Pairs with the designer partial, which declares and lays out every control.
''' Sales report (frmMain "Sale Report"): "Generate Sales" lists the bill lines of the date range
''' (Get_Print_Bill) with their total, "Hot Sale Item(ALL)" the quantity and value sold per item
''' (Get_Sale_ItemWise).
''' </summary>
Public Class frmSaleReport
    Public pdST_DT, pdED_DT As Date
    Public pnCompCode As Integer = 1

    Private Sub frmSaleReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.dtpFromDate.Value = Convert.ToDateTime(Now.Date.Year & "-" & Now.Date.Month & "-1")
            Me.dtpToDate.Value = Now.Date
            Dim vlItem As New clsTestDataSet
            ' The "ALL" row carries code 0, for which the builders add no item filter.
            If vlItem.call_datset(clsAllString.Get_AllItemMaster_CodeItem(0), "GenAGItemMaster", "Fill Item") Then
                Dim vrAll As DataRow = vlItem.TempDataset.Tables("GenAGItemMaster").NewRow
                vrAll("cItName") = "ALL"
                vrAll("nItCode") = 0
                vlItem.TempDataset.Tables("GenAGItemMaster").Rows.InsertAt(vrAll, 0)
                ' Bound to the table itself: Mono's ComboBox does not follow a "Table.Column"
                ' member through a DataSet.
                cmbItem.DisplayMember = "cItName"
                cmbItem.ValueMember = "nItCode"
                cmbItem.DataSource = vlItem.TempDataset.Tables("GenAGItemMaster")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Sale Report Load")
        End Try
    End Sub

    Private Sub cmdGenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGenerate.Click
        Try
            Dim vlSale As New clsTestDataSet
            If vlSale.call_datset(clsAllString.Get_Print_Bill(dtpFromDate.Value, dtpToDate.Value, pnCompCode, cmbItem.SelectedValue, 0, 0, 0, 0), "Rpt_PrintBill", "Generate Sales") Then
                ' Bound to the table itself: Mono's grid shows no rows for a DataMember given
                ' before its DataSource.
                grdSale.DataMember = ""
                grdSale.DataSource = vlSale.TempDataset.Tables("Rpt_PrintBill")
                Dim dblTotal As Double = 0
                For Each vrSale As DataRow In vlSale.TempDataset.Tables("Rpt_PrintBill").Rows
                    dblTotal = dblTotal + (vrSale("nQty") * vrSale("nRate"))
                Next
                txtTotal.Text = dblTotal.ToString
                TabControl1.SelectedTab = TabPage2
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Generate Sales")
        End Try
    End Sub

    Private Sub cmdHotSale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHotSale.Click
        Try
            Dim vlHot As New clsTestDataSet
            If vlHot.call_datset(clsAllString.Get_Sale_ItemWise(dtpFromDate.Value, dtpToDate.Value, pnCompCode, 0, 0, pnCompCode), "GenAGItemMaster1", "Hot Sale Item") Then
                DataGridView1.DataMember = ""
                DataGridView1.DataSource = vlHot.TempDataset.Tables("GenAGItemMaster1")
                TabControl1.SelectedTab = TabPage3
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Hot Sale Item")
        End Try
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub

End Class
