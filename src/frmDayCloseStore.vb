' Runs a daily stock close for one sales store. For the chosen date and store it either loads a
' close that was already saved, adding per-item sales quantities, sales amounts and discounts, or
' builds a new close from stock movements for the user to count and save. Changing the store or
' the date reloads the grid through Fill_DayClose, which also records the time that cmdSave_Click
' checks before writing. Saving runs in one SQL transaction held in the Trn field and writes the
' header, the positive count differences, the per-item running close quantities and the detail
' rows, then reloads. Deleting (by button or F10) removes the close for the date and reopens the
' previous one, and two print handlers send the loaded dataset to Crystal reports.
Imports System.Data.SqlClient
Public Class frmDayCloseStore
    ''' <summary>
    ''' Company code passed to the sales and stock queries and stored on the new header row. It
    ''' stays 0 unless the caller sets it before the form loads, since Load already uses it.
    ''' </summary>
    Public pnCompCode As Integer = 0
    ''' <summary>
    ''' Set at the start of each Fill_DayClose. cmdSave_Click compares it with Now and offers to
    ''' close the form once more than 10 minutes have passed.
    ''' </summary>
    Dim vnDayCloseStart As Date
    ''' <summary>
    ''' Delete and save each begin their own transaction on a fresh connection and keep it here, so
    ''' their catch blocks can roll it back.
    ''' </summary>
    Dim Trn As SqlTransaction
    ''' <summary>
    ''' Built in Fill_DayClose from each discounted item's name and discounted quantity, and passed
    ''' to the sales report as cdiscString. Only a date change clears it, so reloading for another
    ''' store adds to the existing text.
    ''' </summary>
    Dim vcDisc_Str As String = ""
    ''' <summary>
    ''' Grid column indexes: column 11 holds the counted quantity, column 10 the system quantity,
    ''' and column 12 (vnDiff) gets counted minus system. These must match the grid's column order.
    ''' </summary>
    Dim vnActualCol As Integer = 11
    Dim vnSystemCol As Integer = 10
    Dim vnDiff As Integer = 12
    ''' <summary>
    ''' Any store change reloads the grid for the current date.
    ''' </summary>
    Private Sub cmbStore_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStore.SelectedIndexChanged
        Fill_DayClose()
    End Sub
    ''' <summary>
    ''' Runs a select on a new connection and fills the named table of DsMaterialManagement1.
    ''' Callers clear the table first so old rows don't stay alongside the new ones. Errors are
    ''' shown in a message box and are not raised to the caller.
    ''' </summary>
    Private Sub Fill_Adp(ByVal Str As String, ByVal cTableName As String)
        Try
            Dim ConPurchase As GeneralConnection = New GeneralConnection
            Dim Adp As SqlDataAdapter
            ConPurchase.cnn("OPEN")
            Adp = New SqlDataAdapter(Str, ConPurchase.Business_conn)
            Adp.Fill(Me.DsMaterialManagement1, cTableName)
            ConPurchase.cnn("CLS")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Fill_Adp")
        End Try
    End Sub
    Private Sub fill_Store()
        Try
            Dim Str As String
            ' Lists stores whose nActive is null or 0, sorted by name. When GlbSalesStore is above
            ' 0 only that store is listed, e.g. GlbSalesStore = 3 adds "and nSellStore = 3".
            Str = "Select * from GenSalesStore where isnull(nActive,0) = 0 " & IIf(GlbSalesStore > 0, " and nSellStore = " & GlbSalesStore, "") & " Order by cSellStoreName "
            Me.DsMaterialManagement1.GenSalesStore.Clear()
            Me.DsMaterialManagement1.GenSalesStore.AcceptChanges()
            Fill_Adp(Str, Me.DsMaterialManagement1.GenSalesStore.TableName)
            Me.DsMaterialManagement1.GenSalesStore.AcceptChanges()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Fill Store")
        End Try
    End Sub
    ''' <summary>
    ''' If a saved close exists for the date and store, its rows come from the database and Save is
    ''' disabled. Otherwise a new close is built from stock movements and Save is enabled.
    ''' nStockCount holds the index of the row being copied, so an error message can name it.
    ''' </summary>
    Private Sub Fill_DayClose()
        Dim Str As String, nStockCount As Integer = 0

        Try
            ' Restarts the age check made in cmdSave_Click.
            vnDayCloseStart = Now
            ' nOp and nActual use the same expression: closing stock plus outgoing quantities
            ' (dispose, transfer out, material issue, out), minus incoming ones (in, production,
            ' transfer in), then nDiff with its sign flipped. Example: 10+1+2+0+5 = 18, and 18 -
            ' (4+3+1) = 10; nDiff 2 gives 10-2 = 8, while nDiff -3 gives 10+3 = 13.
            Str = "SELECT Gen_DayClose_Main.nDayCloseCode, Gen_DayClose_Main.nUserID, " & _
                  " Gen_DayClose_Main.dDate, Gen_DayClose_Main.dEnterDate, Gen_DayClose_Main.nSellStore, " & _
                  " Gen_DayClose.nDisposeQty, Gen_DayClose.nActive, Gen_DayClose.nOutQty, Gen_DayClose.nInQty, " & _
                  " isnull(Gen_DayClose.nCloseQty,0) as nCloseQty,isnull(Gen_DayClose.nPro,0) as nPro ,Gen_DayClose.nCloseQty as nQty,Gen_DayClose.nTrnIn,Gen_DayClose.nTrnOut, " & _
                  " (((isnull(Gen_DayClose.nCloseQty,0) + isnull(Gen_DayClose.nDisposeQty,0) + " & _
                  " isnull(Gen_DayClose.nTrnOut,0) + isnull(Gen_DayClose.nMatIssue,0) + isnull(Gen_DayClose.nOutQty,0)) - " & _
                  " (isnull(Gen_DayClose.nInQty,0) + isnull(Gen_DayClose.nPro,0) + isnull(Gen_DayClose.nTrnIn,0))   )) + " & _
                  " (Case when isnull(Gen_DayClose.nDiff,0) > 0 then 0-isnull(Gen_DayClose.nDiff,0) else abs(isnull(Gen_DayClose.nDiff,0)) end ) as nOp, " & _
                  " (((isnull(Gen_DayClose.nCloseQty,0) + isnull(Gen_DayClose.nDisposeQty,0) + " & _
                  " isnull(Gen_DayClose.nTrnOut,0) + isnull(Gen_DayClose.nMatIssue,0) + isnull(Gen_DayClose.nOutQty,0)) - " & _
                  " (isnull(Gen_DayClose.nInQty,0) + isnull(Gen_DayClose.nPro,0) + isnull(Gen_DayClose.nTrnIn,0))   )) + " & _
                  " (Case when isnull(Gen_DayClose.nDiff,0) > 0 then 0-isnull(Gen_DayClose.nDiff,0) else abs(isnull(Gen_DayClose.nDiff,0)) end ) as nActual, " & _
                  " isnull(Gen_DayClose.nDiff,0) as nDiff,isnull(Gen_DayClose.nMatIssue,0) as nMatIssue,Gen_DayClose.nItCode, " & _
                  " Gen_DayClose.nDayClose, GenAGItemMaster.cItName,GenAGItemMaster.nPrice" & _
                  " FROM  Gen_DayClose_Main INNER JOIN " & _
                  " Gen_DayClose ON Gen_DayClose_Main.nDayCloseCode = Gen_DayClose.nDayCloseCode INNER JOIN " & _
                  " GenAGItemMaster ON Gen_DayClose.nItCode = GenAGItemMaster.nItCode " & _
                  " Where " & clsAllString.Get_Date_yyyyMMdd("Gen_DayClose_Main.dDate", "") & " = Convert(Datetime,'" & Me.dtpDate.Value.ToString("yyyy-MM-dd") & "') and " & _
                  " Gen_DayClose_Main.nSellStore = " & Me.cmbStore.SelectedValue
            ' Cleared first because Fill_Adp adds to the rows already in the table.
            Me.DsMaterialManagement1.Gen_DayClose.Clear()
            Fill_Adp(Str, Me.DsMaterialManagement1.Gen_DayClose.TableName)
            ' Rows found here mean a close was already saved for this date and store.
            If Me.DsMaterialManagement1.Gen_DayClose.Count > 0 Then
                Dim clsSaleData As clsTestDataSet
                ' Sales lines for the single day and store. Each close row's nSales and
                ' nTotalSalAmt are the sums of nQty and nTotSal over the lines with its item code,
                ' or 0 when there are none, because Compute then returns DBNull.
                Str = clsAllString.Get_Sales(Me.dtpDate.Value.Date, Me.dtpDate.Value.Date, CInt(cmbStore.SelectedValue), Me.pnCompCode, 0)
                clsSaleData = New clsTestDataSet
                Dim I As Integer
                Dim vnSales As Double, vnSaleAmt As Double
                Dim vnCount As Integer
                Dim dv As New DataView, vnDisc As Double, V1 As Double
                If clsSaleData.call_datset(Str, " ", " ", 0) = True Then
                    If clsSaleData.TempDataset.Tables(0).Rows.Count > 0 Then
                        dv = New DataView
                        dv = clsSaleData.TempDataset.Tables(0).DefaultView
                        For I = 0 To Me.DsMaterialManagement1.Gen_DayClose.Count - 1
                            With Me.DsMaterialManagement1.Gen_DayClose(I)
                                Dim vN As Object, vN1 As Object
                                vN = clsSaleData.TempDataset.Tables(0).Compute("SUM(nQty)", "nItCode = " & .nItCode)
                                vN1 = clsSaleData.TempDataset.Tables(0).Compute("sum(nTotSal)", "nItCode = " & .nItCode)
                                vnSaleAmt = 0
                                vnSales = 0
                                If Not IsDBNull(vN1) Then
                                    vnSaleAmt = Convert.ToDouble(vN1)
                                End If
                                If Not IsDBNull(vN) Then
                                    vnSales = Convert.ToDouble(vN)
                                End If
                                .nSales = vnSales
                                .nTotalSalAmt = vnSaleAmt
                                ' A second pass over the same sales lines, limited to this item's
                                ' discounted lines, to total the discount amount and the
                                ' discounted quantity.
                                dv.RowFilter = "nItCode = " & .nItCode & " And nDisc > 0 "
                                vnDisc = 0
                                V1 = 0
                                vnCount = 0
                                For J As Integer = 0 To dv.Count - 1
                                    V1 = 0
                                    ' With nDiscType 0, nDisc is a percent of quantity times rate,
                                    ' e.g. 2 × 50 × 10 / 100 = 10. Any other type takes nDisc as
                                    ' the amount itself.
                                    V1 = IIf(dv(J).Item("nDiscType") = 0, (dv(J).Item("nQty") * dv(J).Item("nRate")) * dv(J).Item("nDisc") / 100, dv(J).Item("nDisc"))
                                    If V1 > 0 Then
                                        vnDisc = V1 + vnDisc
                                    End If
                                    ' The quantity counts every discounted line, whether or not
                                    ' its computed discount was added.
                                    vnCount = vnCount + dv(J).Item("nQty")
                                Next
                                ' Each item with any discount adds its name and discounted
                                ' quantity to vcDisc_Str for the sales report.
                                If vnDisc > 0 Then
                                    vcDisc_Str = vcDisc_Str & .cItName & " {n>g:" & vnCount & "}"

                                End If
                                .nDiscAmt = vnDisc
                            End With
                        Next
                    End If
                End If
                ' A saved close can't be saved again from this form; it has to be deleted first.
                Me.cmdSave.Enabled = False
            Else
                Me.cmdSave.Enabled = True
                Dim clsStockClose As clsGetStockDetail
                Dim ds As DSMaterialManagement
                clsStockClose = New clsGetStockDetail
                ds = New DSMaterialManagement
                ' Get_StockTable returns a dataset whose Gen_DayClose rows are the computed close
                ' for the date and store. It replaces the empty dataset created just above.
                ds = clsStockClose.Get_StockTable(0, Me.dtpDate.Value, Me.dtpDate.Value, CInt(Me.cmbStore.SelectedValue), Me.pnCompCode, 0)

                ' The stock rows are copied in as new rows, which lets
                ' Gen_DayCloseTableAdapter1.Update insert them on save.
                Me.DsMaterialManagement1.Gen_DayClose.Clear()
                Me.DsMaterialManagement1.Gen_DayClose.AcceptChanges()
                For I As Integer = 0 To ds.Gen_DayClose.Count - 1
                    nStockCount = I
                    With ds.Gen_DayClose(I)
                        If I = 101 Then
                            nStockCount = I
                        End If
                        Dim cItUnit As String = ""
                        If Not .IscItUnitNull Then
                            cItUnit = .cItUnit
                        End If
                        ' Each stock row is copied with the store code from the combo box, an
                        ' empty string in place of a null unit, and an empty reason.
                        Me.DsMaterialManagement1.Gen_DayClose.AddGen_DayCloseRow(.nItCode, .nCloseQty, .nInQty, .nOutQty, .nDayCloseCode, .nDisposeQty, .cItName, cItUnit, 0, .nTrnIn, .nOp, .nTrnOut, .nMatIssue, .nSales, .nPrice, .nTotalSalAmt, CLng(Me.cmbStore.SelectedValue), .nPro, .nDiscAmt, .nActual, .nDiff, .nDiffCode, "")
                    End With
                Next I
            End If
        Catch ex As Exception
            ' nStockCount names the index of the stock row being copied when the error happened,
            ' or 0 for a saved close.
            MsgBox(ex.Message & " --- " & nStockCount, MsgBoxStyle.OkOnly, "Fill Day Close")
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the store list and then the grid. Filling the store list can also raise cmbStore's
    ''' SelectedIndexChanged, which calls Fill_DayClose too.
    ''' </summary>
    Private Sub Refresh_form()
        Try
            Dim Str As String = ""
            fill_Store()
            Fill_DayClose()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Refresh Form")
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the saved close for the chosen date and store after a Yes/No prompt. nCount is 1
    ''' from BeginTransaction until Commit, so the catch rolls back only a transaction that is still
    ''' open. Nothing is deleted when no header exists for that date.
    ''' </summary>
    Private Sub Del_DayClose()
        Dim nCount As Integer = 0
        Dim ConBusiness As New GeneralConnection
        Try
            If MsgBox("Want to Delete DayClose for : " & dtpDate.Value.ToString("dd-MMM-yyyy"), MsgBoxStyle.YesNo, "Conformation") = MsgBoxResult.Yes Then
                ConBusiness.cnn("OPEN")
                Trn = ConBusiness.Business_conn.BeginTransaction()
                nCount = 1
                Dim clsGenCode As New clsTestDataSet
                If clsGenCode.call_datset_withConn(ConBusiness.Business_conn, Trn, "Select * from Gen_DayClose_Main where " & clsAllString.Get_Date_yyyyMMdd("dDate", "") & " = Convert(Datetime,'" & Me.dtpDate.Value.ToString("yyyy-MM-dd") & "') and nSellStore = " & Me.cmbStore.SelectedValue, " ", " ", 0) = True Then
                    If clsGenCode.TempDataset.Tables(0).Rows.Count > 0 Then
                        Dim vnGen As Long
                        Dim vnLastDayclose As Long
                        Dim clsLastGen As clsTestDataSet
                        Dim Cmd As SqlCommand
                        Dim Str As String
                        ' Only the first header found for the date is deleted.
                        vnGen = CLng(clsGenCode.TempDataset.Tables(0).Rows(0)("nDayCloseCode"))
                        vnLastDayclose = 0
                        clsLastGen = New clsTestDataSet
                        ' Finds the latest header dated before the chosen date for this store. Its
                        ' code stays 0 when there is none.
                        If clsLastGen.call_datset_withConn(ConBusiness.Business_conn, Trn, "Select * from Gen_DayClose_Main where " & clsAllString.Get_Date_yyyyMMdd("dDate", "") & " < Convert(Datetime,'" & Me.dtpDate.Value.ToString("yyyy-MM-dd") & "') and nSellStore = " & Me.cmbStore.SelectedValue & " Order by dDate desc", " ", " ", 0) = True Then
                            If clsLastGen.TempDataset.Tables(0).Rows.Count > 0 Then
                                vnLastDayclose = clsLastGen.TempDataset.Tables(0).Rows(0)("nDayCloseCode")
                            End If
                        End If
                        ' A single batch drops the count differences for the date, sets nActive
                        ' back to 0 on the previous close's detail rows, and deletes this close's
                        ' detail rows. The header is deleted afterwards, in its own command.
                        Str = "Delete from Gen_CALDEZODiff where " & clsAllString.Get_Date_yyyyMMdd("dDate", "") & " = Convert(Datetime,'" & Me.dtpDate.Value.ToString("yyyy-MM-dd") & "') and nStoreCode = " & Me.cmbStore.SelectedValue & "  ; " & _
                            " Update Gen_DayClose set nActive = 0 where nDayCloseCode = " & vnLastDayclose & " ;" & _
                            "Delete from Gen_DayClose where nDayCloseCode = " & vnGen.ToString
                        Cmd = New SqlCommand
                        Cmd.Connection = ConBusiness.Business_conn
                        Cmd.Transaction = Trn
                        Cmd.CommandText = Str
                        Cmd.ExecuteNonQuery()
                        Cmd.CommandText = "Delete from Gen_DayClose_Main where nDayCloseCode = " & vnGen
                        Cmd.ExecuteNonQuery()
                        ' All three deletes and the update become permanent together.
                        Trn.Commit()
                        nCount = 0
                        MsgBox("Completed Sucessfully, please close the form and open again")
                    End If
                End If
            End If
        Catch ex As Exception
            If nCount = 1 Then
                Trn.Rollback()
            End If
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Del Day Close")
        End Try
    End Sub
    ''' <summary>
    ''' F10 is a keyboard shortcut for the delete routine.
    ''' </summary>
    Private Sub frmDayCloseStore_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F10 Then
            Del_DayClose()
        End If
    End Sub

    Private Sub frmDayCloseStore_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Call Refresh_form()
    End Sub

    ''' <summary>
    ''' Saves a new close. Before the transaction starts it checks how old the loaded data is and
    ''' whether the previous day was closed. After that, every write shares one connection and one
    ''' transaction.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        ' If the data is older than 10 minutes, answering Yes closes the form without saving and
        ' answering No saves anyway.
        If DateDiff(DateInterval.Minute, vnDayCloseStart, Now) > 10 Then
            If MsgBox("More Time Gap between Dayclose Generation and Savae Like to Regenerate again", MsgBoxStyle.YesNo, "Regeneration GAP") = MsgBoxResult.Yes Then
                Me.Close()

                Exit Sub
            End If

        End If
        Dim clsPrevDay As clsTestDataSet
        Try

            clsPrevDay = New clsTestDataSet
            ' A store with no close yet may save its first one. Once any close exists, the date
            ' one day before the chosen date must have a header, or the save stops.
            If clsPrevDay.call_datset("SELECT count(*) as M1 FROM Gen_DayClose_Main where nSellStore = " & Me.cmbStore.SelectedValue, " ", " ", 0) = True Then
                If clsPrevDay.TempDataset.Tables(0).Rows.Count > 0 Then
                    If clsPrevDay.TempDataset.Tables(0).Rows(0)("M1") > 0 Then
                        If clsPrevDay.call_datset("SELECT nDayCloseCode, nUserID,  dDate, dEnterDate, nSellStore, nCompCode FROM Gen_DayClose_Main  Where " & clsAllString.Get_Date_yyyyMMdd("dDate", "") & " = Convert(datetime,'" & Me.dtpDate.Value.AddDays(-1).ToString("yyyy-MM-dd") & "') and nSellStore = " & Me.cmbStore.SelectedValue, " ", " ", 0) = True Then
                            If clsPrevDay.TempDataset.Tables(0).Rows.Count <= 0 Then
                                MsgBox("No Previous Day close")
                                Exit Sub
                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            ' A failure in this check is only shown, and the save still goes on.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Previous Day Close")
        End Try
        Dim ConBusiness As New GeneralConnection
        ConBusiness.cnn("OPEN")
        Dim nCount As Integer = 0
        ' nCount = 1 tells the catch block that the transaction is open.
        Trn = ConBusiness.Business_conn.BeginTransaction
        nCount = 1
        Try
            ' Both table adapters use the same connection and transaction, so their inserts commit
            ' or roll back together with the hand-built commands.
            Me.Gen_DayClose_MainTableAdapter1.Connection = ConBusiness.Business_conn
            Me.Gen_DayClose_MainTableAdapter1.Transaction = Trn
            Me.Gen_DayCloseTableAdapter1.Connection = ConBusiness.Business_conn
            Me.Gen_DayCloseTableAdapter1.Transaction = Trn
            ' EndCurrentEdit pushes any pending grid edit into the dataset before its rows are
            ' read.
            Me.BindingContext(Me.DsMaterialManagement1, "Gen_DayClose").EndCurrentEdit()
            Me.BindingContext(Me.DsMaterialManagement1, "Gen_DayClose_Main").EndCurrentEdit()
            Dim vnDayCloseCode As Double
            ' The header row takes the user, the date (used for both dDate and dEnterDate), the
            ' store and the company. Its code is read back after the adapter inserts it.
            Me.DsMaterialManagement1.Gen_DayClose_Main.AddGen_DayClose_MainRow(GlbUserCode, Me.dtpDate.Value, Me.dtpDate.Value, Me.cmbStore.SelectedValue, Me.pnCompCode)
            Dim clsdayclose As New clsTestDataSet
            ' Existing differences for the date and store are deleted first, so saving again does
            ' not duplicate them.
            clsdayclose.ExecuteCommand(ConBusiness.Business_conn, Trn, "Delete from Gen_CALDEZODiff where " & clsAllString.Get_Date_yyyyMMdd("dDate", "") & " = Convert(Datetime,'" & Me.dtpDate.Value.ToString("yyyy-MM-dd") & "') and nStoreCode = " & Me.cmbStore.SelectedValue, " ", " ", 0)
            For I As Integer = 0 To Me.DsMaterialManagement1.Gen_DayClose.Count - 1
                With Me.DsMaterialManagement1.Gen_DayClose(I)
                    If Not .IsnDiffNull Then
                        ' Only positive differences, where the count is above system stock, are
                        ' written to Gen_CALDEZODiff. Quotes in the reason are doubled for the SQL
                        ' literal.
                        If .nDiff > 0 Then
                            clsdayclose.ExecuteCommand(ConBusiness.Business_conn, Trn, "Insert into  Gen_CALDEZODiff(nItCode,dDate,nQty,nStoreCode,nUserID,cReason) Values (" & .nItCode & ",Convert(datetime,'" & Me.dtpDate.Value.ToString("yyyy-MM-dd") & "')," & .nDiff & "," & Me.cmbStore.SelectedValue & "," & _
                            GlbUserCode & ",'" & .cReason.ToString.Replace("'", "''") & "' ) ", " ", " ", 0)
                        End If

                    End If
                End With
            Next
            ' Inserts the header, then reads the code it was given from the insert command's
            ' @vnOut output parameter.
            Me.Gen_DayClose_MainTableAdapter1.Update(Me.DsMaterialManagement1.Gen_DayClose_Main)
            vnDayCloseCode = Me.Gen_DayClose_MainTableAdapter1.Adapter.InsertCommand.Parameters("@vnOut").Value
            For I As Integer = 0 To Me.DsMaterialManagement1.Gen_DayClose.Count - 1
                With Me.DsMaterialManagement1.Gen_DayClose(I)
                    ' Every detail row gets the new header's code before the detail adapter
                    ' inserts them.
                    Me.DsMaterialManagement1.Gen_DayClose(I).nDayCloseCode = vnDayCloseCode
                    Dim clsGenCode As New clsTestDataSet
                    ' Gen_DayClose_t holds one row per item, store and company 1. If the row
                    ' exists, its nCloseQty is replaced and nTodaySale is set to the quantity sold
                    ' for that item and store on invoices dated after the close date, or 0.
                    ' Otherwise a row is inserted with nTodaySale 0.
                    If clsGenCode.call_datset_withConn(ConBusiness.Business_conn, Trn, "Select * from Gen_DayClose_t where nItCode = " & .nItCode & " and nSellStore = " & Me.cmbStore.SelectedValue & " and nCompCode = 1", " ", " ", 0) = True Then
                            Dim cmd As New SqlCommand
                            If clsGenCode.TempDataset.Tables(0).Rows.Count > 0 Then
                                cmd.CommandText = "Update Gen_DayClose_t set  nTodaySale=isnull((SELECT sum(B.nQty) " & _
                                              " FROM Gen_AGInvMast AS A INNER JOIN  Gen_AGInvItem AS B ON A.nInvCode =  B.nInvCode where" & clsAllString.Get_Date_yyyyMMdd("A.dDate", "") & " > Convert(datetime,'" & Me.dtpDate.Value.ToString("yyyy-MM-dd") & "') and B.nItCode = " & .nItCode & " and A.nSellStore = " & Me.cmbStore.SelectedValue & "),0) , nCloseQty = " & .nCloseQty & " Where nItCode = " & .nItCode & " and nSellStore = " & Me.cmbStore.SelectedValue & " and nCompCode =1 "
                            Else
                                cmd.CommandText = "Insert into Gen_DayClose_t(nItCode,nCloseQty,nSellStore,nCompCode,nTodaySale) values(" & .nItCode & "," & .nCloseQty & "," & Me.cmbStore.SelectedValue & ",1,0)"
                            End If
                            cmd.Connection = ConBusiness.Business_conn
                            cmd.Transaction = Trn
                            cmd.ExecuteNonQuery()

                    End If

                End With
            Next
            ' Inserts the detail rows now that each one carries the header code.
            Me.Gen_DayCloseTableAdapter1.Update(Me.DsMaterialManagement1.Gen_DayClose)
            clsdayclose = New clsTestDataSet
            ' Clears nStop on every item in GenAGItemMaster, inside the same transaction.
            clsdayclose.ExecuteCommand(ConBusiness.Business_conn, Trn, "Update GenAGItemMaster set nStop = 0", " ", " ", 0)
            Trn.Commit()
            MsgBox("Updated")
            ' The reload now finds the saved close, which disables Save.
            Call Refresh_form()
        Catch ex As Exception
            If nCount = 1 Then
                Trn.Rollback()
            End If
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' A new date starts a fresh discount text before the grid reloads.
    ''' </summary>
    Private Sub dtpDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpDate.ValueChanged
        vcDisc_Str = ""
        Call Fill_DayClose()
    End Sub

    ''' <summary>
    ''' Prints the stock report from the loaded dataset to the chosen printer and paper.
    ''' </summary>
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Dim vnPrint As rptDayClose_Stk

        Try
            vnPrint = New rptDayClose_Stk
            ' With no printer selected, the report keeps its own printer setting. The paper
            ' changes only when the chosen paper name matches one the printer lists.
            If PrinterCombo1.cmbPrinter.SelectedIndex > -1 Then
                vnPrint.PrintOptions.PrinterName = PrinterCombo1.cmbPrinter.Text
                If PrinterCombo1.cmbPages.SelectedIndex > -1 Then
                    Dim Doc As System.Drawing.Printing.PrintDocument
                    Dim J As Integer, val As Integer

                    Doc = New System.Drawing.Printing.PrintDocument
                    Doc.PrinterSettings.PrinterName = vnPrint.PrintOptions.PrinterName
                    For J = 0 To Doc.PrinterSettings.PaperSizes.Count - 1
                        If Doc.PrinterSettings.PaperSizes(J).PaperName = PrinterCombo1.cmbPages.Text Then
                            ' The PaperSize's RawKind is read to get its raw paper
                            ' kind number, which is then cast to the Crystal paper size.
                            val = Doc.PrinterSettings.PaperSizes(J).RawKind
                            vnPrint.PrintOptions.PaperSize = CType(val, CrystalDecisions.Shared.PaperSize)
                            Exit For
                        End If
                    Next

                End If
            End If
            vnPrint.SetDataSource(DsMaterialManagement1)
            ' When unchecked, only items with some movement or sale are printed; a close quantity
            ' alone does not include a row.
            If Not chkZeroMovement.Checked Then

                vnPrint.RecordSelectionFormula = "{Gen_DayClose.nInQty} >0 or {Gen_DayClose.nOutQty} > 0 or {Gen_DayClose.nDisposeQty} > 0 or {Gen_DayClose.nTrnIn} > 0 or {Gen_DayClose.nTrnOut} > 0 or {Gen_DayClose.nMatIssue} > 0 or {Gen_DayClose.nSales} > 0"

            End If
            ' The report title is the fixed text followed by the date as day-month-year.
            vnPrint.SetParameterValue("cTital", "Stock as one " & dtpDate.Value.ToString("dd-MM-yyyy"))
            ' Prints one copy, not collated; start and end page 0 print all pages.
            vnPrint.PrintToPrinter(1, False, 0, 0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Print")
        End Try
    End Sub

    ''' <summary>
    ''' Prints the sales report with the date, company name and discount text as parameters. Printer
    ''' and paper are chosen the same way as in cmdPrint_Click.
    ''' </summary>
    Private Sub cmdPrintSale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrintSale.Click
        Dim vnPrint As rptSalesWithStock
        Try
            vnPrint = New rptSalesWithStock
            If PrinterCombo1.cmbPrinter.SelectedIndex > -1 Then
                vnPrint.PrintOptions.PrinterName = PrinterCombo1.cmbPrinter.Text
                If PrinterCombo1.cmbPages.SelectedIndex > -1 Then
                    Dim Doc As System.Drawing.Printing.PrintDocument
                    Dim J As Integer, val As Integer

                    Doc = New System.Drawing.Printing.PrintDocument
                    Doc.PrinterSettings.PrinterName = vnPrint.PrintOptions.PrinterName
                    For J = 0 To Doc.PrinterSettings.PaperSizes.Count - 1
                        If Doc.PrinterSettings.PaperSizes(J).PaperName = PrinterCombo1.cmbPages.Text Then
                            val = Doc.PrinterSettings.PaperSizes(J).RawKind
                            vnPrint.PrintOptions.PaperSize = CType(val, CrystalDecisions.Shared.PaperSize)
                            Exit For
                        End If
                    Next

                End If
            End If
            vnPrint.SetDataSource(DsMaterialManagement1)
            vnPrint.SetParameterValue("cTital", dtpDate.Value.ToString("dd-MM-yyyy"))
            vnPrint.SetParameterValue("cComp", GlbCompName)

            vnPrint.SetParameterValue("cdiscString", vcDisc_Str)
            ' When unchecked, items with no sales are left out.
            If Not chkZeroSale.Checked Then
                vnPrint.RecordSelectionFormula = "{Gen_DayClose.nSales} > 0"
            End If

            vnPrint.PrintToPrinter(1, False, 0, 0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Print")
        End Try
    End Sub

    Private Sub cmdDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDel.Click
        Call Del_DayClose()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' When a counted cell changes, the difference is recomputed, e.g. counted 15 and system 12
    ''' give 3 in column 12. Writing column 12 raises this event again, but the column check stops
    ''' it from repeating. Errors, such as subtracting a blank cell, are ignored.
    ''' </summary>
    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        Try
            If e.ColumnIndex = vnActualCol And vnSystemCol <> vnActualCol Then
                DataGridView1.Item(vnDiff, e.RowIndex).Value = DataGridView1.Item(vnActualCol, e.RowIndex).Value - DataGridView1.Item(vnSystemCol, e.RowIndex).Value

            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Imports counted quantities from a CSV file. Each file row whose Code1 text equals an item
    ''' code sets that item's nCloseQty from its Qty column, and the last match wins. Items not in
    ''' the file keep their quantities. vcFileName is reused as a progress note shown in the error
    ''' title.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImport.Click

        Dim vcFileName As String = ""
        Try
            Dim clsRead_CSV As clsReadCSV
            clsRead_CSV = New clsReadCSV

            Me.OpenFileDialog1.Multiselect = False
            Me.OpenFileDialog1.DefaultExt = "CSV"
            Me.OpenFileDialog1.Filter = "CSV File (*.CSV)|*.csv"
            Me.OpenFileDialog1.ShowDialog()
            Dim DS As DataSet
            ' The import runs only when the dialog holds a selected file.
            If Me.OpenFileDialog1.FileNames.Length > 0 Then
                Dim vcFulllFileName As String
                vcFulllFileName = Me.OpenFileDialog1.FileName
                vcFileName = vcFulllFileName
                DS = New DataSet
                DS.Tables.Add(clsRead_CSV.Get_Datata(vcFulllFileName))
                ' Shows how many rows were read from the file.
                MsgBox(DS.Tables(0).Rows.Count)

                Dim J As Integer
                vcFileName = Me.DsMaterialManagement1.Gen_DayClose.Count
                For J = 0 To Me.DsMaterialManagement1.Gen_DayClose.Count - 1
                    vcFileName = J & " It Code = " & Me.DsMaterialManagement1.Gen_DayClose(J).nItCode
                    Dim vcStr As String
                    ' Code1 is compared as text, so the item code is quoted in the Select filter.
                    vcStr = "Code1='" & Me.DsMaterialManagement1.Gen_DayClose(J).nItCode & "'"
                    Dim Ary() As System.Data.DataRow

                    Ary = DS.Tables(0).Select(vcStr)
                    vcFileName = J & " ary Length " & Ary.Length
                    For Each vndata As DataRow In Ary

                        vcFileName = J & " In Arrya"
                        Me.DsMaterialManagement1.Gen_DayClose(J).nCloseQty = vndata.Item("Qty")
                    Next

                Next

                ' Recomputes column 12 as column 11 minus column 10 for every grid row after the
                ' import.
                For J = 0 To Me.DataGridView1.Rows.Count - 1
                    DataGridView1.Item(vnDiff, J).Value = (DataGridView1.Item(vnActualCol, J).Value) - (DataGridView1.Item(vnSystemCol, J).Value)

                Next
            End If


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Import Stock :- " & vcFileName)
        End Try
    End Sub
End Class
