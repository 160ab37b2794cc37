''' <summary>
''' Pairs with the designer partial, whose WithEvents controls allow Handles clauses here.
''' Material issue report (frmMain "Issue Report"): "Generate Issue" lists the issues of the date
''' range (Get_Issue_Mat). Get_Issue_Mat filters on the issuing store (nSellStore) only, so the
''' From Store box is its store filter.
''' </summary>
Public Class frmIssueReport
    Public pnCompCode As Integer = 1

    Private Sub Fill_Adp(ByVal Str As String, ByVal cTableName As String)
        Try
            Dim ObjGLConn As New GeneralConnection
            ObjGLConn.cnn("OPEN")
            Dim adp As New SqlClient.SqlDataAdapter(Str, ObjGLConn.Business_conn)
            adp.Fill(DsMaterialManagement1, cTableName)
            ObjGLConn.cnn("CLS")
        Catch ex As Exception
            MsgBox(ex.Message, , "Fill_Adp")
        End Try
    End Sub

    ''' <summary>
    ''' Binds the combo to the table itself: Mono's ComboBox does not follow the designer's
    ''' "Table.Column" members through the DataSet.
    ''' </summary>
    Private Sub Bind_Combo(ByVal cmb As ComboBox, ByVal tbl As DataTable, ByVal cDisplay As String, ByVal cValue As String)
        cmb.DataSource = Nothing
        cmb.DisplayMember = cDisplay
        cmb.ValueMember = cValue
        cmb.DataSource = tbl
    End Sub

    Private Sub frmIssueReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.dtpFromDate.Value = Convert.ToDateTime(Now.Date.Year & "-" & Now.Date.Month & "-1")
            Me.dtpToDate.Value = Now.Date
            Dim Str As String = "Select * from GenSalesStore where isnull(nActive,0) = 0  Order by cSellStoreName "
            DsMaterialManagement1.GenSalesStore2.Clear()
            Fill_Adp(Str, DsMaterialManagement1.GenSalesStore2.TableName)
            DsMaterialManagement1.GenSalesStore3.Clear()
            Fill_Adp(Str, DsMaterialManagement1.GenSalesStore3.TableName)
            ' The "ALL" row goes in first and takes the negative automatic code, for which
            ' Get_Issue_Mat adds no item filter.
            DsMaterialManagement1.GenAGItemMaster.Clear()
            Dim vrAll As DataRow = DsMaterialManagement1.GenAGItemMaster.NewRow
            vrAll("cItName") = "ALL"
            DsMaterialManagement1.GenAGItemMaster.Rows.Add(vrAll)
            Fill_Adp(clsAllString.Get_Item_Detail(0, 1), DsMaterialManagement1.GenAGItemMaster.TableName)
            Bind_Combo(cmbRptFromStore, DsMaterialManagement1.GenSalesStore2, "cSellStoreName", "nSellStore")
            Bind_Combo(cmbRptToStore, DsMaterialManagement1.GenSalesStore3, "cSellStoreName", "nSellStore")
            Bind_Combo(cmbItem, DsMaterialManagement1.GenAGItemMaster, "cItName", "nItCode")
        Catch ex As Exception
            MsgBox(ex.Message, , "Issue Report Load")
        End Try
    End Sub

    Private Sub cmdGenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGenerate.Click
        Try
            Dim vlIssue As New clsTestDataSet
            If vlIssue.call_datset(clsAllString.Get_Issue_Mat(dtpFromDate.Value, dtpToDate.Value, IIf(chkFrom.Checked, cmbRptFromStore.SelectedValue, 0), pnCompCode, cmbItem.SelectedValue), "Gen_CALDEZODispose", "Generate Issue") Then
                ' Bound to the table itself: Mono's grid shows no rows for a DataMember given
                ' before its DataSource.
                grdSale.DataMember = ""
                grdSale.DataSource = vlIssue.TempDataset.Tables("Gen_CALDEZODispose")
                TabControl1.SelectedTab = TabPage2
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Generate Issue")
        End Try
    End Sub

End Class
