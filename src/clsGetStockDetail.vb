''' <summary>
''' Builds a per-item stock movement table for one store and company over a date range.
''' Get_StockTable opens a connection and fills an untyped DataSet with separate tables from query
''' strings built by clsAllString: opening stock, sales, purchases, disposals, material issues,
''' production, transfers in and out, and differences. It fills the typed Gen_DayClose table with
''' the item rows. It then walks those rows, sums each movement table for the row's item with
''' DataTable.Compute, and writes the totals and the derived closing quantity back into the row. The
''' connection is closed in the Finally block whether or not a step fails.
''' </summary>
Public Class clsGetStockDetail

    ''' <summary>
    ''' A vnItCode above 0 narrows the work to one item and lets the method read or seed that item's
    ''' Gen_DayClose_t row. A vnFrom other than 0 skips the sales query and takes sales from the
    ''' saved nTodaySale instead.
    ''' </summary>
    Public Function Get_StockTable(ByVal vnItCode As Integer, ByVal vdST_DT As Date, ByVal vdED_DT As Date, ByVal vnStore As Integer, ByVal vnCompCode As Integer, Optional ByVal vnFrom As Integer = 0) As DSMaterialManagement
        Dim dsstk As New DataSet
        Dim dtstk As New DSMaterialManagement
        Dim strInsert As String = ""
        Dim Gen_Connect As GeneralConnection = Nothing
        Try
            strInsert = "1 :" & Now.ToString
            Dim cmdstr As String
            Dim sqlAdp As SqlClient.SqlDataAdapter
            Dim DT_Sales As String = "DTSALE"
            Dim DT_Opening As String = "DTOP"
            Dim DT_Purchase As String = "DTPUR"
            Dim DT_disp As String = "DTDISP"
            Dim DT_TrnIn As String = "DTINTRN"
            Dim DT_TrnOut As String = "DTOUTTRN"
            Dim DT_MatIss As String = "DTMATISSUE"
            Dim DT_Pro As String = "DTPRO"
            ' Every later Fill and Compute reaches its table inside dsstk through these variables,
            ' so the loading and summing code stay matched only while both use the same variable.
            Dim DT_Diff As String = "DTDIFFTRN"

            Dim nStk_Day As String
            ' The default opening query comes from clsAllString for the start date. It is replaced
            ' below when a saved day-close row exists.
            nStk_Day = clsAllString.Get_Opening_stk(vdST_DT, vnItCode, vnStore, vnCompCode)


            Gen_Connect = New GeneralConnection
            Gen_Connect.cnn("OPEN")
            Dim vbAvailInDayclose As Boolean = False

            ' Only a single item is checked. When Gen_DayClose_t already holds a row for this
            ' item, store and company, its saved nCloseQty becomes the opening quantity, and its
            ' nTodaySale is read as well for the vnFrom case.
            If vnItCode > 0 Then
                Dim vobjTestData As New clsTestDataSet
                If vobjTestData.call_datset("Select * from Gen_DayClose_t where nItCode = " & vnItCode & " and nSellStore = " & vnStore & " and nCompCode = " & vnCompCode, " ", " ", 0) = True Then
                    If vobjTestData.TempDataset.Tables(0).Rows.Count > 0 Then
                        nStk_Day = "Select Top 1 nItCode, nCloseQty as nQty,  isnull(nTodaySale,0) as nTodaySale from Gen_DayClose_t where nItCode = " & vnItCode & " and nSellStore = " & vnStore & " and nCompCode = " & vnCompCode
                        vbAvailInDayclose = True
                    End If
                End If
            End If

            ' Fills DT_Opening from whichever of the two opening queries was chosen above.
            sqlAdp = New SqlClient.SqlDataAdapter(nStk_Day, Gen_Connect.Business_conn)
            sqlAdp.Fill(dsstk, DT_Opening)

            ' For a single item with no saved row, one is inserted so the next call finds it.
            ' nCloseQty takes the first opening row's nQty, or 0 when the opening query returned
            ' nothing, and nTodaySale starts at 0. The insert runs on the open connection with no
            ' transaction.
            If vbAvailInDayclose = False And vnItCode > 0 Then
                Dim vobjCmd As New SqlClient.SqlCommand
                If dsstk.Tables(DT_Opening).Rows.Count > 0 Then
                    vobjCmd.CommandText = "Insert into Gen_DayClose_t(nItCode,nCloseQty,nSellStore,nCompCode,nTodaySale) values(" & vnItCode & "," & IIf(dsstk.Tables(DT_Opening).Rows.Count > 0, dsstk.Tables(DT_Opening).Rows(0).Item("nQty"), 0) & "," & vnStore & "," & vnCompCode & ",0)"
                Else
                    vobjCmd.CommandText = "Insert into Gen_DayClose_t(nItCode,nCloseQty,nSellStore,nCompCode,nTodaySale) values(" & vnItCode & ",0," & vnStore & "," & vnCompCode & ",0)"
                End If
                vobjCmd.Connection = Gen_Connect.Business_conn
                vobjCmd.ExecuteNonQuery()
            End If
            strInsert &= " ||2|| " & Now.ToString
            ' The item rows land directly in the typed Gen_DayClose table. A zero or negative item
            ' code is passed on as 0.
            cmdstr = clsAllString.Get_Item_Detail("", IIf(vnItCode > 0, vnItCode, 0), 1, 0)

            sqlAdp = New SqlClient.SqlDataAdapter(cmdstr, Gen_Connect.Business_conn)
            sqlAdp.Fill(dtstk.Gen_DayClose)

            strInsert &= " ||3|| " & Now.ToString

            ' When vnFrom is not 0 the DT_Sales table is never created, so the loop must read
            ' nTodaySale from DT_Opening in that case and never touch DT_Sales.
            If vnFrom = 0 Then
                cmdstr = clsAllString.Get_Sales_Only(vdST_DT, vdED_DT, vnStore, vnCompCode, vnItCode)
                sqlAdp = New SqlClient.SqlDataAdapter(cmdstr, Gen_Connect.Business_conn)
                sqlAdp.Fill(dsstk, DT_Sales)
            End If

            strInsert &= " ||4|| " & Now.ToString

            cmdstr = clsAllString.Get_Purchase(vdST_DT, vdED_DT, vnStore, vnCompCode, vnItCode)
            sqlAdp = New SqlClient.SqlDataAdapter(cmdstr, Gen_Connect.Business_conn)
            sqlAdp.Fill(dsstk, DT_Purchase)


            strInsert &= " ||5|| " & Now.ToString
            cmdstr = clsAllString.Get_Dispose_Mat(vdST_DT, vdED_DT, vnStore, vnCompCode, vnItCode)
            sqlAdp = New SqlClient.SqlDataAdapter(cmdstr, Gen_Connect.Business_conn)
            sqlAdp.Fill(dsstk, DT_disp)

            strInsert &= " ||6|| " & Now.ToString

            cmdstr = clsAllString.Get_Issue_Mat(vdST_DT, vdED_DT, vnStore, vnCompCode, vnItCode)
            sqlAdp = New SqlClient.SqlDataAdapter(cmdstr, Gen_Connect.Business_conn)
            sqlAdp.Fill(dsstk, DT_MatIss)
            strInsert &= " ||7|| " & Now.ToString
            cmdstr = clsAllString.Get_Production(vdST_DT, vdED_DT, vnStore, vnCompCode, vnItCode)
            sqlAdp = New SqlClient.SqlDataAdapter(cmdstr, Gen_Connect.Business_conn)
            sqlAdp.Fill(dsstk, DT_Pro)
            strInsert &= " ||8|| " & Now.ToString

            ' Get_Transfer is called twice. Its last argument 1 fills the inbound transfer table
            ' and 2 fills the outbound one.
            cmdstr = clsAllString.Get_Transfer(vdST_DT, vdED_DT, vnStore, vnCompCode, vnItCode, 1)
            sqlAdp = New SqlClient.SqlDataAdapter(cmdstr, Gen_Connect.Business_conn)
            sqlAdp.Fill(dsstk, DT_TrnIn)

            cmdstr = clsAllString.Get_Transfer(vdST_DT, vdED_DT, vnStore, vnCompCode, vnItCode, 2)
            sqlAdp = New SqlClient.SqlDataAdapter(cmdstr, Gen_Connect.Business_conn)
            sqlAdp.Fill(dsstk, DT_TrnOut)
            strInsert &= " ||9|| " & Now.ToString

            strInsert &= " ||10|| " & Now.ToString

            cmdstr = clsAllString.Get_Diff(vdST_DT, vdED_DT, vnStore, vnCompCode, vnItCode)
            sqlAdp = New SqlClient.SqlDataAdapter(cmdstr, Gen_Connect.Business_conn)
            sqlAdp.Fill(dsstk, DT_Diff)

            Dim dDispQty, dSalesQty, dOpening, dSaleValue As Double
            Dim dPurchaseQty, dTrnIn, dpro, dTrnOut, dMatIssue, dDiff As Double
            Dim vQty, vOpQty, vSaleValue, vPur, vTrnIn, vPro, vTrnOut, vMatIss, vdiff, vSale As Object

            ' Each item row restarts its totals at 0, because Compute returns DBNull when no row
            ' matches the item, and the checks below then leave the 0 in place.
            For i As Integer = 0 To dtstk.Gen_DayClose.Count - 1

                dpro = 0
                dTrnIn = 0
                dDiff = 0
                dSalesQty = 0
                dDispQty = 0
                dOpening = 0
                dMatIssue = 0

                dPurchaseQty = 0
                dSaleValue = 0
                dTrnOut = 0
                vPur = dsstk.Tables(DT_Purchase).Compute("SUM(nQty)", "nItCode = " & dtstk.Gen_DayClose(i).nItCode)
                ' With vnFrom set, the sales quantity is the saved nTodaySale and the sale value
                ' is forced to 0.
                If vnFrom <> 0 Then
                    vSale = dsstk.Tables(DT_Opening).Compute("SUM(nTodaySale)", "nItCode = " & dtstk.Gen_DayClose(i).nItCode)
                    vSaleValue = 0
                Else
                    vSale = dsstk.Tables(DT_Sales).Compute("SUM(nQty)", "nItCode = " & dtstk.Gen_DayClose(i).nItCode)
                    vSaleValue = dsstk.Tables(DT_Sales).Compute("sum(nTotSal)", "nItCode = " & dtstk.Gen_DayClose(i).nItCode)
                End If
                vQty = dsstk.Tables(DT_disp).Compute("SUM(nQty)", "nItCode = " & dtstk.Gen_DayClose(i).nItCode)
                vOpQty = dsstk.Tables(DT_Opening).Compute("SUM(nQty)", "nItCode = " & dtstk.Gen_DayClose(i).nItCode)
                vPro = dsstk.Tables(DT_Pro).Compute("SUM(nQty)", "nItCode = " & dtstk.Gen_DayClose(i).nItCode)
                vTrnIn = dsstk.Tables(DT_TrnIn).Compute("SUM(nQty)", "nItCode = " & dtstk.Gen_DayClose(i).nItCode)
                vTrnOut = dsstk.Tables(DT_TrnOut).Compute("SUM(nQty)", "nItCode = " & dtstk.Gen_DayClose(i).nItCode)
                vMatIss = dsstk.Tables(DT_MatIss).Compute("SUM(nQty)", "nItCode = " & dtstk.Gen_DayClose(i).nItCode)
                vdiff = dsstk.Tables(DT_Diff).Compute("SUM(nQty)", "nItCode = " & dtstk.Gen_DayClose(i).nItCode)

                ' nDayCloseCode is cleared on every returned row.
                dtstk.Gen_DayClose(i).nDayCloseCode = 0

                If IsDBNull(vdiff) = False Then
                    dDiff = Convert.ToDouble(vdiff)
                End If
                If IsDBNull(vMatIss) = False Then
                    dMatIssue = Convert.ToDouble(vMatIss)
                End If
                If IsDBNull(vPur) = False Then
                    dPurchaseQty = Convert.ToDouble(vPur)
                End If
                If IsDBNull(vSale) = False Then
                    dSalesQty = Convert.ToDouble(vSale)
                End If
                If IsDBNull(vQty) = False Then
                    dDispQty = Convert.ToDouble(vQty)
                End If
                If IsDBNull(vOpQty) = False Then
                    dOpening = Convert.ToDouble(vOpQty)
                End If
                If IsDBNull(vPro) = False Then
                    dpro = Convert.ToDouble(vPro)
                End If
                If IsDBNull(vTrnIn) = False Then
                    dTrnIn = Convert.ToDouble(vTrnIn)
                End If
                If IsDBNull(vSaleValue) = False Then
                    dSaleValue = Convert.ToDouble(vSaleValue)
                End If
                If IsDBNull(vTrnOut) = False Then
                    dTrnOut = Convert.ToDouble(vTrnOut)
                End If

                ' nOutQty mirrors the sales quantity and nInQty mirrors the purchase quantity.
                ' Transfers, production, issues and disposals appear only in their own columns.
                dtstk.Gen_DayClose(i).nDisposeQty = dDispQty
                dtstk.Gen_DayClose(i).nTotalSalAmt = dSaleValue
                dtstk.Gen_DayClose(i).nSales = dSalesQty
                dtstk.Gen_DayClose(i).nOp = dOpening
                dtstk.Gen_DayClose(i).nOutQty = dSalesQty
                dtstk.Gen_DayClose(i).nInQty = dPurchaseQty
                dtstk.Gen_DayClose(i).nTrnIn = dTrnIn
                dtstk.Gen_DayClose(i).nTrnOut = dTrnOut
                dtstk.Gen_DayClose(i).nPro = dpro

                dtstk.Gen_DayClose(i).nMatIssue = dMatIssue
                dtstk.Gen_DayClose(i).nDiff = dDiff

                ' Closing stock adds opening, purchases, transfers in and production, subtracts
                ' sales, disposals, transfers out and issues, then adds the difference, which may
                ' be negative. For example, opening 10, purchase 5, transfer in 2, production 3,
                ' sales 8, disposal 1, transfer out 2, issue 1 and difference 0.5 give 20 - 12 +
                ' 0.5 = 8.5.
                dtstk.Gen_DayClose(i).nCloseQty = (dOpening + dPurchaseQty + dTrnIn + dpro) - (dSalesQty + dDispQty + dTrnOut + dMatIssue) + dDiff

                ' nActual starts out equal to the computed closing quantity.
                dtstk.Gen_DayClose(i).nActual = dtstk.Gen_DayClose(i).nCloseQty

            Next

            strInsert &= " ||8|| " & Now.ToString
            Return dtstk


        Catch ex As Exception
            ' Any error is shown, and the table is returned as filled so far, so some rows may lack
            ' computed quantities.
            MsgBox(ex.Message, , "Get_StockTable")
            Return dtstk

        Finally
            ' The check is needed because Gen_Connect is created only after the opening-query
            ' call, so an exception there leaves it as Nothing.
            If Gen_Connect IsNot Nothing Then Gen_Connect.cnn("CLS")
        End Try

    End Function


End Class
