''' <summary>
''' Dispose report (frmMain "Dispose Reprot"): the disposed material of the date range
''' (Get_Dispose_Mat), for one store and item or for all.
''' </summary>
Public Class frmDisposeRerpot
    Public pnCompCode As Integer = 1

    ''' <summary>
    ''' Binds the combo to the query's rows under an "ALL" row of code 0, for which the builder adds
    ''' no filter.
    ''' </summary>
    Private Sub Fill_Combo(ByVal cmb As ComboBox, ByVal Str As String, ByVal cDisplay As String, ByVal cValue As String)
        Dim vlCombo As New clsTestDataSet
        If vlCombo.call_datset(Str, " ", "Fill " & cmb.Name) Then
            Dim vrAll As DataRow = vlCombo.TempDataset.Tables(0).NewRow
            vrAll(cDisplay) = "ALL"
            vrAll(cValue) = 0
            vlCombo.TempDataset.Tables(0).Rows.InsertAt(vrAll, 0)
            cmb.DisplayMember = cDisplay
            cmb.ValueMember = cValue
            cmb.DataSource = vlCombo.TempDataset.Tables(0)
        End If
    End Sub

    Private Sub frmDisposeRerpot_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.dtpFromDate.Value = Convert.ToDateTime(Now.Date.Year & "-" & Now.Date.Month & "-1")
            Me.dtpToDate.Value = Now.Date
            Fill_Combo(cmbStore, "Select * from GenSalesStore where isnull(nActive,0) = 0  Order by cSellStoreName ", "cSellStoreName", "nSellStore")
            Fill_Combo(cmbItem, clsAllString.Get_Item_Detail(0, 1), "cItName", "nItCode")
        Catch ex As Exception
            MsgBox(ex.Message, , "Dispose Report Load")
        End Try
    End Sub

    Private Sub cmdGenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGenerate.Click
        Try
            Dim vlDispose As New clsTestDataSet
            If vlDispose.call_datset(clsAllString.Get_Dispose_Mat(dtpFromDate.Value, dtpToDate.Value, cmbStore.SelectedValue, pnCompCode, cmbItem.SelectedValue), " ", "Generate") Then
                grdReport.DataSource = vlDispose.TempDataset.Tables(0)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Generate")
        End Try
    End Sub
End Class
