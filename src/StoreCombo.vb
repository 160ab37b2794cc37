' Fills the typed table GenSalesStore with active stores sorted by name. fill_Store builds the
' query, and Fill_Adp opens a GeneralConnection, fills the table and closes the connection.
Imports System.Data.SqlClient
Imports System.Windows.Forms

Public Class StoreCombo

    Private Sub fill_Store()
        Try

            Dim str As String
            ' An nActive of null counts as 0, so such stores are listed. A GlbSalesStore of 3 adds
            ' " and nSellStore = 3", while 0 or less lists every active store.
            str = "Select * from GenSalesStore where isnull(nActive,0) = 0 " & IIf(GlbSalesStore > 0, " and nSellStore = " & GlbSalesStore, "") & " Order by cSellStoreName "

            ' The old rows are cleared before the refill so stores aren't duplicated.
            DsStore1.GenSalesStore.Clear()
            DsStore1.GenSalesStore.AcceptChanges()
            Fill_Adp(str, DsStore1.GenSalesStore.TableName)
            ' AcceptChanges marks the loaded rows unchanged.
            DsStore1.GenSalesStore.AcceptChanges()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Fill Store")
        End Try
    End Sub

    Private Sub Fill_Adp(ByVal Str As String, ByVal cTableName As String)
        Try


            Dim GenCon As New GeneralConnection
            GenCon.cnn("OPEN")
            Dim adp1 As New SqlDataAdapter(Str, GenCon.Business_conn)
            adp1.Fill(DsStore1, cTableName)
            GenCon.cnn("CLS")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Fill_Adp")
        End Try
    End Sub


    Private Sub StoreCombo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        fill_Store()
        cmbStore.Font = New Font("GHANSHYAM", 10, FontStyle.Regular)
    End Sub
End Class
