' Reads and writes production indents, production orders, their item lines, material lines and
' stock through SQL text queries and stored procedures, and shows pick lists for indents and
' orders. Lookups hand their results back through the public fields rather than through return
' values. Update_Production, Update_MatInfo and Update_Stock pick a private writer by the AD code.
' The add, material and stock writers run on the caller's connection and transaction and leave
' commit or rollback to it, while Edit_Pro and Edit_Pro_Round open their own connection.
' Edit_Pro_Round shares its transaction with Trnsfer_BOM through mRoundTrn.
Imports System.Data
Imports System.Data.SqlClient
Public Class clsProduction
    ''' <summary>
    ''' Set by List_Indent only when the user picks a row with a positive key; otherwise it keeps
    ''' its earlier value.
    ''' </summary>
    Public pnIndent_no As Double
    ''' <summary>
    ''' Written by Add_Pro with the key of the newly inserted order master, and by List_Pro with the
    ''' key of the picked order.
    ''' </summary>
    Public pnProOrder_No As Double
    ''' <summary>
    ''' This field and the ones down to pcComp_Srno are filled together by Get_ProOrder_Detail from
    ''' the output parameters of Send_ProductionMast_Pro.
    ''' </summary>
    Public pnInd_no As Double
    Public pnQuat_no As Double
    Public pdDate As Date
    Public pcRef_no As String
    Public pcDel_Place As String
    Public pcComment As String
    Public pnFactCode As Double
    Public pcFactName As String
    Public pnComp_Srno As Double
    Public pcComp_Srno As String

    ''' <summary>
    ''' Both are replaced on every Get_Factory_Detail call, so a table obtained from an earlier call
    ''' belongs to a DataSet that the next call no longer holds.
    ''' </summary>
    Public cmdTemp As SqlCommand
    Public dsTemp As DataSet
    ''' <summary>
    ''' Set by Add_Pro from the nComp_Srno of the just-inserted master row, read inside the same
    ''' transaction; it is left unchanged when that row is not found.
    ''' </summary>
    Public Disp_Comp_Srno As Double
    ''' <summary>
    ''' Set by Edit_Pro_Round before its item loop and read by Trnsfer_BOM, so both methods'
    ''' commands share one connection and one transaction; Trnsfer_BOM depends on this field being
    ''' set first.
    ''' </summary>
    Private mRoundTrn As SqlTransaction

    ''' <summary>
    ''' Shows a master-detail pick list of indents for one company that still have open work, and
    ''' stores the picked indent key in pnIndent_no. The default company code 0 lists only indents
    ''' stored with nCompCode 0.
    ''' </summary>
    Public Sub List_Indent(Optional ByVal vnCompCode As Double = 0)
        Try
            ' An indent is listed only when at least one of its item lines has nQty > nCompleted
            ' and nRound = 0. For example, a line with nQty 10 and nCompleted 7 keeps its indent
            ' in the list, while a line with 10 and 10 does not. The company code is placed into
            ' the SQL text as a number.
            Dim vcSql As String = "SELECT Gen_ProductionMast_Ind.nUcode ,   Gen_ProductionMast_Ind.nComp_Srno ,  Gen_ProductionMast_Ind.dDate " & _
                              " FROM Gen_ProductionMast_Ind  WHERE Gen_ProductionMast_Ind.nCompCode = " & vnCompCode & _
                              " and  Gen_ProductionMast_Ind.nUcode " & _
                              "In (Select Gen_ProductionItem_Ind.nIndNo  From Gen_ProductionItem_Ind where  Gen_ProductionItem_Ind.nQty > Gen_ProductionItem_Ind.nCompleted " & _
                              "and Gen_ProductionItem_Ind.nRound = 0  )  Order by Gen_ProductionMast_Ind.nUCode"
            ' The detail rows use the same open-line test as the master subquery (nRound = 0 and
            ' nQty > nCompleted) and are sorted by item description; this query itself filters by
            ' neither company nor indent.
            Dim vcDetSql As String = "SELECT Gen_ProductionItem_Ind.nUcode, Gen_ProductionItem_Ind.nIndNo,  Gen_ProductionItem_Ind.nITCode," & _
                              " Gen_ProductionItem_Ind.nQty,  Gen_ProductionItem_Ind.nCompleted, Gen_ProductionItem_Ind.nRound, " & _
                              " Gen_ProductionItem_Ind.nCompCode, GenItemMaster.cItDesc, GenItemMaster.cItUnit " & _
                              "FROM Gen_ProductionItem_Ind INNER JOIN  GenItemMaster ON Gen_ProductionItem_Ind.nITCode = GenItemMaster.nItCode " & _
                              " Where Gen_ProductionItem_Ind.nRound = 0 and Gen_ProductionItem_Ind.nQty > " & _
                              " Gen_ProductionItem_Ind.nCompleted Order by GenItemMaster.cItDesc"

            Dim obj As New clsList_Item
            Dim dgTxtOrderNo As New DataGridTextBoxColumn
            With dgTxtOrderNo
                ' Width 1 keeps the key column in the grid so the picked row's nUcode stays
                ' available, while leaving it almost invisible.
                .HeaderText = "Indent No." : .MappingName = "nUcode" : .Width = 1 : .ReadOnly = True
            End With
            Dim dgTxtComp_Srno As New DataGridTextBoxColumn
            With dgTxtComp_Srno
                .HeaderText = "Indent No"
                .MappingName = "nComp_Srno"
                .Width = 100
                .ReadOnly = True
            End With
            Dim dgTxtOrderDate As New DataGridTextBoxColumn
            With dgTxtOrderDate
                .HeaderText = "Date"
                .MappingName = "dDate"
                .Width = 100
                .ReadOnly = True
            End With
            Dim dgTxtItemName As New DataGridTextBoxColumn
            With dgTxtItemName
                .HeaderText = "Item Name "
                .MappingName = "cItDesc"
                .Width = 300
                .ReadOnly = True
            End With
            Dim dgTxtUnit As New DataGridTextBoxColumn
            With dgTxtUnit
                .HeaderText = "Unit"
                .MappingName = "cItUnit"
                .Width = 60
                .ReadOnly = True
            End With
            Dim dgTxtQty As New DataGridTextBoxColumn

            With dgTxtQty
                .HeaderText = "Qty"
                .MappingName = "nQty"
                .Width = 70
                .ReadOnly = True
            End With
            Dim dgTxtCompQty As New DataGridTextBoxColumn
            With dgTxtCompQty
                .HeaderText = "Completed Qty"
                .MappingName = "nCompleted"
                .Width = 70
                .ReadOnly = True
            End With


            ' The position in this array fixes the column order passed to List_call, from the key
            ' at index 0 to completed quantity at index 6.
            Dim aryTxtBoxes(6) As Object
            aryTxtBoxes(0) = dgTxtOrderNo
            aryTxtBoxes(1) = dgTxtComp_Srno
            aryTxtBoxes(2) = dgTxtOrderDate
            aryTxtBoxes(3) = dgTxtItemName
            aryTxtBoxes(4) = dgTxtUnit
            aryTxtBoxes(5) = dgTxtQty
            aryTxtBoxes(6) = dgTxtCompQty

            ' nIndNo is the detail column that holds the master's nUcode, as the IN subquery in
            ' vcSql shows.
            obj.cFiltCol = "nIndNo"
            obj.List_call(vcSql, vcDetSql, 3, "Avilable Production Indent", _
            aryTxtBoxes(0), aryTxtBoxes(1), aryTxtBoxes(2), _
          aryTxtBoxes(3), aryTxtBoxes(4), aryTxtBoxes(5), aryTxtBoxes(6))
            ' Only a positive pick replaces pnIndent_no, so closing the list without a choice
            ' leaves the previous indent in place.
            If obj.nUcode > 0 Then
                pnIndent_no = obj.nUcode
            End If
        Catch ex As Exception
            ' Errors are shown in a message box titled with a fixed tag and are not rethrown, so
            ' callers see no exception and pnIndent_no stays as it was.
            MsgBox(ex.Message, , "clsPro-List-Indent-00001")
        End Try

    End Sub
    ''' <summary>
    ''' Returns the open item lines (nQty &gt; nCompleted) of one indent in one company, joined with
    ''' item master data and the indent date. On an exception it shows a message and returns
    ''' Nothing, which is the default value of a DataTable function that ends without Return.
    ''' </summary>
    Public Function Get_Item(Optional ByVal vnIndNo As Double = 0, Optional ByVal vnCompCode As Double = 0) As DataTable
        Try
            Dim ObjData As New clsTestDataSet
            Dim vcSql As String = ""
            vcSql = "SELECT Gen_ProductionItem_Ind.nUcode , " & _
                     "Gen_ProductionItem_Ind.nITCode ,  " & _
                     "Gen_ProductionItem_Ind.nQty , " & _
                     "Gen_ProductionItem_Ind.nCompleted ,  " & _
                     "Gen_ProductionMast_Ind.dDate , " & _
                     "isnull(GenItemMaster.fItMinOrd,0) as fItMinOrd, " & _
                     "GenItemMaster.cItemCode , " & _
                     "GenItemMaster.cItDesc , " & _
                     "GenItemMaster.cItUnit " & _
                     " FROM Gen_ProductionItem_Ind , " & _
                     "GenItemMaster , " & _
                     "Gen_ProductionMast_Ind  WHERE " & _
                     "Gen_ProductionItem_Ind.nITCode = GenItemMaster.nItcode and " & _
                     " Gen_ProductionItem_Ind.nCompCode = " & vnCompCode.ToString & " and " & _
                     " Gen_ProductionMast_Ind.nUcode = " & vnIndNo.ToString & " and " & _
                     " Gen_ProductionMast_Ind.nCompCode = Gen_ProductionItem_Ind.nCompCode and " & _
                     " Gen_ProductionMast_Ind.nUcode = Gen_ProductionItem_Ind.nIndNo and" & _
                     " Gen_ProductionItem_Ind.nQty > Gen_ProductionItem_Ind.nCompleted "
            ' The rows are read back below under the table name "Item" given here.
            ObjData.call_datset(vcSql, "Item", " ", 0)
            Return (ObjData.TempDataset.Tables("Item"))

        Catch ex As Exception
            MsgBox(ex.Message, , "clsPro-Get-Item-00002")
        End Try
    End Function
    ''' <summary>
    ''' Calls Factory_GetName with a trimmed factory name and a company code and returns the rows it
    ''' selects, in the table "Factory". On a SqlException it shows the full exception text and
    ''' returns Nothing; other exceptions are shown with a tagged title and also return Nothing.
    ''' </summary>
    Public Function Get_Factory_Detail(Optional ByVal vcFactName As String = "", Optional ByVal vnCompCode As Double = 0) As DataTable
        Try
            Dim ObjCnn As New GeneralConnection
            ObjCnn.cnn("OPEN")
            ' A fresh DataSet and command per call keep rows and parameters from an earlier lookup
            ' out of this result.
            dsTemp = New DataSet
            cmdTemp = New SqlCommand
            cmdTemp.Connection = ObjCnn.Business_conn
            cmdTemp.CommandType = CommandType.StoredProcedure

            cmdTemp.CommandText = "[Factory_GetName]"
            With cmdTemp.Parameters
                .Add(New SqlParameter("@vcFactName", SqlDbType.VarChar, 50)).Value = vcFactName.Trim
                .Add(New SqlParameter("@vnCompCode", SqlDbType.Float)).Value = vnCompCode
                ' Two output parameters are registered so the procedure's call signature matches;
                ' the method returns only the filled table.
                .Add(New SqlParameter("@vcFactName_out", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnFactCode_out", SqlDbType.Float)).Direction = ParameterDirection.Output
            End With
            Dim cmdadp As SqlDataAdapter
            cmdadp = New SqlDataAdapter(cmdTemp)
            Try
                ' cnn("CLS") is called on the success path and on the SqlException path; an
                ' exception of another type skips both calls.
                cmdadp.Fill(dsTemp, "Factory")
                ObjCnn.cnn("CLS")
            Catch sq As SqlException
                MessageBox.Show(sq.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ObjCnn.cnn("CLS")
                Exit Function
            End Try
            Return (dsTemp.Tables("Factory"))
        Catch ex As Exception
            MsgBox(ex.Message, , "clsPro-Get-Item-00003")
        End Try
    End Function

    ''' <summary>
    ''' Dispatches on AD: 0 inserts a new order in the caller's transaction, 1 edits an order on its
    ''' own connection, 4 applies round-off to item lines in its own transaction, and 2 opens the
    ''' order pick list. For 2, for 3 and for any other value, the function ends without Return and
    ''' so yields False. The vdDate default is only used when a caller omits the date.
    ''' </summary>
    Public Function Update_Production(ByVal Sqlconn As SqlConnection, ByVal SqlTrn As SqlTransaction, ByVal AD As Integer, _
                                ByVal DT_ProItem As DataTable, _
                                ByVal ST_YR As DateTime, ByVal ED_YR As DateTime, _
                            Optional ByVal vnUcode As Double = 0, Optional ByVal vnQuat_no As Double = 0, _
                           Optional ByVal vnInd_no As Double = 0, Optional ByVal vdDate As DateTime = #12/12/2001#, _
                            Optional ByVal vcRef_no As String = "", Optional ByVal vcDel_Place As String = "", _
                            Optional ByVal vcComment As String = "", Optional ByVal vnCompCode As Double = 0, _
                            Optional ByVal vnFactCode As Double = 0, Optional ByVal vnComp_Srno As Double = 0, _
                            Optional ByVal vcComp_Srno As String = "") As Boolean

        Try
            Select Case AD
                Case 0

                    ' The argument order here fixes the ary indices read by Add_Pro and Edit_Pro:
                    ' 0 item table, 1 and 2 year start and end, 3 order key, 4 quotation, 5
                    ' indent, 6 date, 7 reference, 8 delivery place, 9 comment, 10 company, 11
                    ' factory, 12 numeric serial, 13 text serial. Reordering these breaks both
                    ' writers.
                    Return Me.Add_Pro(Sqlconn, SqlTrn, DT_ProItem, ST_YR, ED_YR, vnUcode, vnQuat_no, vnInd_no, vdDate, vcRef_no, vcDel_Place, vcComment, vnCompCode, vnFactCode, vnComp_Srno, vcComp_Srno)

                Case 1
                    ' No connection or transaction is passed on, so an edit is not part of the
                    ' caller's transaction.
                    Return Me.Edit_Pro(DT_ProItem, ST_YR, ED_YR, vnUcode, vnQuat_no, vnInd_no, vdDate, vcRef_no, vcDel_Place, vcComment, vnCompCode, vnFactCode, vnComp_Srno, vcComp_Srno)
                Case 2

                    ' List_Pro runs with its default date range and company code 0, and any pick
                    ' it makes ends up only in pnProOrder_No.
                    Me.List_Pro()

                Case 4
                    ' Only the item table and the company code are needed; the order number comes
                    ' from each row's nProOrd_No.
                    Return Me.Edit_Pro_Round(DT_ProItem, vnCompCode)

                Case 3


            End Select
        Catch ex As Exception
            ' Any exception is shown and the function then returns False.
            MsgBox(ex.Message, , "clsPro-Get-Item-00004")
        End Try

    End Function

    ''' <summary>
    ''' Cuts the issued material of one item on production order nProNo back to what the sent
    ''' quantity needs. It calls EDIT_MATINFO_FOR_ROUNDOFF once for each material line that was
    ''' issued beyond that need. Its read and command run in the SqlTrn of Edit_Pro_Round, held
    ''' in mRoundTrn.
    ''' </summary>
    Private Function Trnsfer_BOM(Optional ByVal nItCode As Double = 0, _
                        Optional ByVal nQty As Double = 0, Optional ByVal nProNo As Double = 0, _
                        Optional ByVal vnCompCode As Integer = 0, Optional ByVal vnQtyOrder As Double = 0) As Boolean
        Try
            Dim cmdProd As SqlCommand
            ' Qty serves as the row index of the loop below, not as a quantity.
            Dim Qty As Double = 0
            cmdProd = New SqlCommand
            Dim Cnn As New GeneralConnection
            Cnn.cnn("OPEN")
            cmdProd.CommandType = CommandType.StoredProcedure
            cmdProd.CommandText = "EDIT_MATINFO_FOR_ROUNDOFF"
            ' The command is bound to the transaction's own connection rather than to Cnn. ADO.NET
            ' rejects a command on a connection with a pending transaction unless its Transaction
            ' is that transaction.
            cmdProd.Connection = mRoundTrn.Connection
            cmdProd.Transaction = mRoundTrn
            With cmdProd.Parameters
                ' These zeros are placeholders; every execution below first overwrites the item,
                ' material and issue values.
                .Add(New SqlParameter("@vnItCode", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnIt_MCode", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnIssueMin", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnPRONO", SqlDbType.Float)).Value = nProNo
                .Add(New SqlParameter("@vnCompCode", SqlDbType.Int)).Value = vnCompCode
            End With
            Dim vcSql As String
            ' Complet is the material still needed for the quantity sent: the per-unit quantity
            ' (nPerQty, else a GenBom fIt_qty, else 0) times vnQtyOrder - nQty. Edit_Pro_Round
            ' passes nQty as ordered minus sent, so the factor is the sent quantity. Example:
            ' ordered 100, sent 60, so nQty 40 and the factor is 60; with nPerQty 2.5, Complet is
            ' 150.
            vcSql = " SELECT (isnull(Gen_MatInfo.nPerQty,isnull((Select top 1 fIt_qty from GenBom where nIt_code = Gen_MatInfo.nItCode and nIt_MCode = Gen_MatInfo.nIt_MCode),0))*" & (vnQtyOrder - nQty) & ") as Complet, Gen_MatInfo.nIssue, " & _
                    "Gen_MatInfo.nQtyFinal,  Gen_MatInfo.nQty, " & _
                    "Gen_MatInfo.nIt_MCode, Gen_MatInfo.nItCode FROM " & _
                    " Gen_MatInfo " & _
                    " WHERE Gen_MatInfo.nProNo = " & nProNo & " AND Gen_MatInfo.nItCode = " & nItCode
            Dim Dt As New DataTable
            Dim obj As New clsTestDataSet
            ' The read goes through the same connection and transaction, so it sees changes
            ' already made inside this round-off and is not blocked by them.
            obj.call_datset_withConn(mRoundTrn.Connection, mRoundTrn, vcSql, " ", " ", 0)
            Dt = obj.TempDataset.Tables(0)
            If Dt.Rows.Count > 0 Then
                For Qty = 0 To Dt.Rows.Count - 1
                    ' Only material lines issued beyond the need are changed; a line whose issue
                    ' equals or is below Complet is left untouched.
                    If Dt.Rows(Qty).Item("Complet") < Dt.Rows(Qty).Item("nIssue") Then
                        cmdProd.Parameters("@vnItCode").Value = Dt.Rows(Qty).Item("nItCode")
                        cmdProd.Parameters("@vnIt_MCode").Value = Dt.Rows(Qty).Item("nIt_MCode")
                        ' The excess is what gets passed: continuing the example, nIssue 180
                        ' against Complet 150 sends 30 as @vnIssueMin.
                        cmdProd.Parameters("@vnIssueMin").Value = Dt.Rows(Qty).Item("nIssue") - Dt.Rows(Qty).Item("Complet")
                        Try
                            cmdProd.ExecuteNonQuery()
                        Catch ex As Exception
                            ' A failing line shows its message and stops the adjustment, so the
                            ' caller can roll back.
                            MsgBox(ex.Message)
                            Cnn.cnn("CLS")
                            Return False
                        End Try


                    End If
                Next
            End If
            ' True is also returned when the order has no material line for the item, so round-off
            ' of that item goes on to its item update.
            Cnn.cnn("CLS")
            Return True
        Catch ex As Exception
            ' This path ends without Return, so the result is False and Edit_Pro_Round rolls back
            ' the whole round-off.
            MsgBox(ex.Message, , "clsPro-Get-Item-00005")
        End Try

    End Function

    ''' <summary>
    ''' Applies round-off to production item lines in one transaction of its own. Rows with nRound 0
    ''' are skipped. Rows with nRound 1, 2 or higher first have surplus material cut back by
    ''' Trnsfer_BOM, except rows with nRound 3, which skip that step; every processed row is then
    ''' updated through ProductionItem_Pro with AD 4. Only after all rows succeed is the transaction
    ''' committed; any failure rolls everything back and returns False.
    ''' </summary>
    Public Function Edit_Pro_Round(ByVal DT_Item As DataTable, ByVal vnCompCode As Double) As Boolean
        Dim Cnn As New GeneralConnection
        Cnn.cnn("OPEN")
        Dim SqlTrn As SqlTransaction
        SqlTrn = Cnn.Business_conn.BeginTransaction
        ' Must be set before the loop, because Trnsfer_BOM runs its read and its procedure through
        ' mRoundTrn.
        mRoundTrn = SqlTrn
        Try
            Dim Vn1 As Integer = 0
            ' For an empty table vn2 is -1, the loop does not run and the empty transaction is
            ' committed, returning True.
            Dim vn2 As Integer = DT_Item.Rows.Count - 1
            Dim cmdchal As New SqlCommand

            cmdchal.Connection = Cnn.Business_conn
            cmdchal.Transaction = SqlTrn
            cmdchal.CommandType = CommandType.StoredProcedure
            cmdchal.CommandText = "[ProductionItem_Pro]"
            ' The parameter set is built once and only its values change per row, so the names
            ' must match the ones ProductionItem_Pro declares.
            With cmdchal.Parameters
                .Add(New SqlParameter("@AD", SqlDbType.Int)).Value = 0
                .Add(New SqlParameter("@vnUcode", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnItCode", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnQty", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnSendQty", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vcItDesc", SqlDbType.VarChar, 50)).Value = 0
                .Add(New SqlParameter("@vnCompCode", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnFactCode", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnComp_Srno", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnRound", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnProOrd_No", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnInd_No", SqlDbType.Int)).Value = 0
            End With
            For Vn1 = 0 To vn2
                If DT_Item.Rows(Vn1).Item("nRound") >= 1 Then

                    If DT_Item.Rows(Vn1).Item("nRound") <> 3 Then
                        ' Arguments: the item, ordered minus sent quantity, the row's order
                        ' number, the company, and the ordered quantity. For a row with nQty 100
                        ' and nSendQty 60 this passes 40 and 100, so Trnsfer_BOM works with the 60
                        ' units actually sent.
                        If Trnsfer_BOM(DT_Item.Rows(Vn1).Item("nItCode"), (DT_Item.Rows(Vn1).Item("nQty") - DT_Item.Rows(Vn1).Item("nSendQty")), DT_Item.Rows(Vn1).Item("nProOrd_No"), vnCompCode, DT_Item.Rows(Vn1).Item("nQty")) = False Then
                            ' A failed material adjustment undoes every earlier row's changes too,
                            ' since all of them share this transaction.
                            SqlTrn.Rollback()
                            Cnn.cnn("CLS")
                            Return False
                        End If
                    End If
                    ' With AD 4 only the line key, item, company, nRound and order number carry
                    ' values; quantities, description, factory and indent are sent as zero or
                    ' empty.
                    cmdchal.Parameters("@AD").Value = 4
                    cmdchal.Parameters("@vnUcode").Value = DT_Item.Rows(Vn1).Item("nUcode")
                    cmdchal.Parameters("@vnItCode").Value = DT_Item.Rows(Vn1).Item("nItCode")
                    cmdchal.Parameters("@vnQty").Value = 0
                    cmdchal.Parameters("@vnSendQty").Value = 0
                    cmdchal.Parameters("@vcItDesc").Value = ""
                    cmdchal.Parameters("@vnCompCode").Value = vnCompCode
                    cmdchal.Parameters("@vnFactCode").Value = 0
                    cmdchal.Parameters("@vnComp_Srno").Value = 0
                    cmdchal.Parameters("@vnRound").Value = DT_Item.Rows(Vn1).Item("nRound")
                    cmdchal.Parameters("@vnProOrd_No").Value = DT_Item.Rows(Vn1).Item("nProOrd_No")
                    cmdchal.Parameters("@vnInd_No").Value = 0
                    Try
                        cmdchal.ExecuteNonQuery()
                    Catch sqlex As SqlException
                        SqlTrn.Rollback()
                        Cnn.cnn("CLS")
                        Return False
                    End Try
                End If
            Next
            ' Commit happens once, after every row has succeeded, so the round-off is all or
            ' nothing.
            SqlTrn.Commit()
            Cnn.cnn("CLS")
            Return True
        Catch ex As Exception
            ' Setting the function name gives the return value, since the handler has no Return
            ' statement.
            Edit_Pro_Round = False
            SqlTrn.Rollback()
            Cnn.cnn("CLS")
            MsgBox(ex.Message, , "clsPro-Get-Item-00006")
        End Try

    End Function
    ''' <summary>
    ''' Inserts an order master through ProductionMast_Pro with AD 0 inside the caller's
    ''' transaction, then inserts its item lines through Add_Pro_Item. It neither commits nor rolls
    ''' back; a False result tells the caller to roll back. Errors are not shown here. A
    ''' SqlException from the master insert returns False at once.
    ''' </summary>
    Private Function Add_Pro(ByVal SqlConn As SqlConnection, _
                             ByVal SqlTrn As SqlTransaction, ByVal ParamArray ary() As Object) As Boolean

        Try
            Dim cmdchal As New SqlCommand
            cmdchal.Connection = SqlConn
            cmdchal.Transaction = SqlTrn
            cmdchal.CommandType = CommandType.StoredProcedure
            cmdchal.CommandText = "[ProductionMast_Pro]"
            With cmdchal.Parameters
                .Add(New SqlParameter("@AD", SqlDbType.Int)).Value = 0
                .Add(New SqlParameter("@ST_YR", SqlDbType.DateTime)).Value = ary(1)
                .Add(New SqlParameter("@ED_YR", SqlDbType.DateTime)).Value = ary(2)
                ' The key is sent as 0 for an insert; the new key comes back in @vnUcode_OUT.
                .Add(New SqlParameter("@vnUcode", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnQuat_no", SqlDbType.Float)).Value = ary(4)
                .Add(New SqlParameter("@vnInd_no", SqlDbType.Float)).Value = ary(5)
                .Add(New SqlParameter("@vdDate", SqlDbType.DateTime)).Value = ary(6)
                .Add(New SqlParameter("@vcRef_no", SqlDbType.VarChar, 50)).Value = ary(7)
                .Add(New SqlParameter("@vcDel_Place", SqlDbType.VarChar, 50)).Value = ary(8)
                .Add(New SqlParameter("@vcComment", SqlDbType.VarChar, 1000)).Value = ary(9)
                .Add(New SqlParameter("@vnCompCode", SqlDbType.Float)).Value = ary(10)
                .Add(New SqlParameter("@vnFactCode", SqlDbType.Float)).Value = ary(11)
                .Add(New SqlParameter("@vnComp_Srno", SqlDbType.Float)).Value = ary(12)
                .Add(New SqlParameter("@vcComp_Srno", SqlDbType.VarChar, 50)).Value = ary(13)
                ' Output only; read after execution to link the item lines to the new master.
                .Add(New SqlParameter("@vnUcode_OUT", SqlDbType.Float)).Direction = ParameterDirection.Output
            End With

            Try
                cmdchal.ExecuteNonQuery()
                Add_Pro = True
            Catch sq As SqlException
                Add_Pro = False
                Exit Function
            End Try
            ' A key of 0 or below means no master row was created, so no item lines are written
            ' and False is returned.
            If cmdchal.Parameters("@vnUcode_OUT").Value > 0 Then
                Dim objchal As New clsTestDataSet
                ' This read runs on the same connection and transaction, so it can see the
                ' uncommitted master row just inserted.
                objchal.call_datset_withConn(SqlConn, SqlTrn, "SELECT nComp_Srno, nUcode FROM Gen_ProductionMast_Pro where nUcode = " & cmdchal.Parameters("@vnUcode_OUT").Value, " ", " ", 0)
                If objchal.TempDataset.Tables(0).Rows.Count > 0 Then
                    Disp_Comp_Srno = objchal.TempDataset.Tables(0).Rows(0).Item("nComp_Srno")
                End If
                ' pnProOrder_No is set before the items are written, so it holds the new key even
                ' when the item insert then fails and the caller rolls back.
                pnProOrder_No = cmdchal.Parameters("@vnUcode_OUT").Value
                ' Passes the item table (ary(0)), the new master key, the company code read back
                ' from its parameter, the connection twice, the indent (ary(5)) and the factory
                ' (ary(11)).
                If Me.Add_Pro_Item(SqlConn, SqlTrn, ary(0), cmdchal.Parameters("@vnUcode_OUT").Value, cmdchal.Parameters("@vnCompCode").Value, SqlConn, ary(5), ary(11)) = False Then
                    Add_Pro = False
                    Exit Function
                Else
                    Add_Pro = True
                End If
            Else
                Add_Pro = False
                Exit Function
            End If
            Add_Pro = True
        Catch ex As Exception
            ' Any other exception, such as a missing ary index or a bad cast, also returns False
            ' without a message.
            Add_Pro = False

        End Try

    End Function
    ''' <summary>
    ''' Inserts every row of DT_Item through ProductionItem_Pro with AD 0, linking each to the order
    ''' key vnUcode and giving all rows the order's indent and factory. It stops at the first
    ''' SqlException and returns False; rows already inserted stay pending in the caller's
    ''' transaction. An empty table returns True.
    ''' </summary>
    Private Function Add_Pro_Item(ByVal Sqlconn As SqlConnection, ByVal SqlTrn As SqlTransaction, ByVal DT_Item As DataTable, ByVal vnUcode As Double, ByVal vnCompCode As Double, ByVal Conn1 As SqlConnection, Optional ByVal vnIndNo As Double = 0, Optional ByVal vnFactCode As Double = 0) As Boolean
        Try
            Dim Vn1 As Integer = 0
            Dim vn2 As Integer = DT_Item.Rows.Count - 1

            Dim cmdchal As New SqlCommand

            cmdchal.Connection = Sqlconn
            cmdchal.Transaction = SqlTrn
            cmdchal.CommandType = CommandType.StoredProcedure
            cmdchal.CommandText = "[ProductionItem_Pro]"
            With cmdchal.Parameters
                ' The parameters are created once and their values replaced per row; the set
                ' matches the ones built by Edit_Pro_Round and Edit_Pro.
                .Add(New SqlParameter("@AD", SqlDbType.Int)).Value = 0
                .Add(New SqlParameter("@vnUcode", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnItCode", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnQty", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnSendQty", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vcItDesc", SqlDbType.VarChar, 50)).Value = 0
                .Add(New SqlParameter("@vnCompCode", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnFactCode", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnComp_Srno", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnRound", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnProOrd_No", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnInd_No", SqlDbType.Int)).Value = 0
            End With

            For Vn1 = 0 To vn2
                cmdchal.Parameters("@AD").Value = 0
                cmdchal.Parameters("@vnUcode").Value = 0
                ' DT_Item must have the columns nItCode, nQty, nSendQty, cItDesc and nRound; a
                ' missing column throws, and the outer handler turns that into False.
                cmdchal.Parameters("@vnItCode").Value = DT_Item.Rows(Vn1).Item("nItCode")
                cmdchal.Parameters("@vnQty").Value = DT_Item.Rows(Vn1).Item("nQty")
                cmdchal.Parameters("@vnSendQty").Value = DT_Item.Rows(Vn1).Item("nSendQty")
                cmdchal.Parameters("@vcItDesc").Value = DT_Item.Rows(Vn1).Item("cItDesc")
                cmdchal.Parameters("@vnCompCode").Value = vnCompCode
                cmdchal.Parameters("@vnFactCode").Value = vnFactCode
                ' The line serial is sent as 0 and the line key as 0 for every insert.
                cmdchal.Parameters("@vnComp_Srno").Value = 0
                cmdchal.Parameters("@vnRound").Value = DT_Item.Rows(Vn1).Item("nRound")
                cmdchal.Parameters("@vnProOrd_No").Value = vnUcode
                cmdchal.Parameters("@vnInd_No").Value = vnIndNo
                Try
                    cmdchal.ExecuteNonQuery()
                    Add_Pro_Item = True
                Catch sqlex As SqlException
                    Add_Pro_Item = False
                    Exit Function
                End Try
            Next
            Add_Pro_Item = True
        Catch ex As Exception
            Add_Pro_Item = False
        End Try

    End Function

    ''' <summary>
    ''' Updates an order master through ProductionMast_pro with AD 1, then writes each item line:
    ''' rows with nUcode &gt; 0 are updated with AD 1, the rest are inserted with AD 0. It opens its
    ''' own connection and uses no transaction, so statements already run stay applied when a later
    ''' one fails. A SqlException is shown and returns False; success returns True.
    ''' </summary>
    Private Function Edit_Pro(ByVal ParamArray ary() As Object) As Boolean
        Try
            Dim cmdProd As SqlCommand

            Dim ObjBConn As New GeneralConnection
            ObjBConn.cnn("OPEN")
            cmdProd = New SqlCommand
            cmdProd.Connection = ObjBConn.Business_conn
            cmdProd.CommandType = CommandType.StoredProcedure
            cmdProd.CommandText = "[ProductionMast_pro]"
            With cmdProd.Parameters
                .Add(New SqlParameter("@AD", SqlDbType.Int)).Value = 1
                .Add(New SqlParameter("@ST_YR", SqlDbType.DateTime)).Value = ary(1)
                .Add(New SqlParameter("@ED_YR", SqlDbType.DateTime)).Value = ary(2)
                ' Unlike Add_Pro, the existing order key ary(3) identifies the master row to
                ' update.
                .Add(New SqlParameter("@vnUcode", SqlDbType.Float)).Value = ary(3)
                .Add(New SqlParameter("@vnQuat_no", SqlDbType.Float)).Value = ary(4)
                .Add(New SqlParameter("@vnInd_no", SqlDbType.Float)).Value = ary(5)
                .Add(New SqlParameter("@vdDate", SqlDbType.DateTime)).Value = ary(6)
                .Add(New SqlParameter("@vcRef_no", SqlDbType.VarChar, 50)).Value = ary(7)
                .Add(New SqlParameter("@vcDel_Place", SqlDbType.VarChar, 50)).Value = ary(8)
                .Add(New SqlParameter("@vcComment", SqlDbType.VarChar, 1000)).Value = ary(9)
                .Add(New SqlParameter("@vnCompCode", SqlDbType.Float)).Value = ary(10)
                .Add(New SqlParameter("@vnFactCode", SqlDbType.Float)).Value = ary(11)
                .Add(New SqlParameter("@vnComp_Srno", SqlDbType.Float)).Value = ary(12)
                .Add(New SqlParameter("@vcComp_Srno", SqlDbType.VarChar, 50)).Value = ary(13)
                .Add(New SqlParameter("@vnUcode_OUT", SqlDbType.Float)).Direction = ParameterDirection.Output
            End With
            Try
                cmdProd.ExecuteNonQuery()

            Catch sq As SqlException
                MessageBox.Show(sq.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ObjBConn.cnn("CLS")
                Exit Function
            End Try
            Dim dtItem As DataTable
            ' ary(0) must be the DataTable of item lines; it is read only after the master update
            ' has already run.
            dtItem = ary(0)
            Dim Vn1 As Integer = 0
            Dim Vn2 As Integer = dtItem.Rows.Count - 1

            cmdProd = New SqlCommand
            cmdProd.Connection = ObjBConn.Business_conn
            cmdProd.CommandType = CommandType.StoredProcedure
            cmdProd.CommandText = "[ProductionItem_Pro]"
            With cmdProd.Parameters
                .Add(New SqlParameter("@AD", SqlDbType.Int)).Value = 0
                .Add(New SqlParameter("@vnUcode", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnItCode", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnQty", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnSendQty", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vcItDesc", SqlDbType.VarChar, 50)).Value = 0
                .Add(New SqlParameter("@vnCompCode", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnFactCode", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnComp_Srno", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnRound", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnProOrd_No", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnInd_No", SqlDbType.Int)).Value = 0
            End With

            For Vn1 = 0 To Vn2
                ' An existing line carries its own positive nUcode; a new line added on the form
                ' has 0 there. For example, a row with nUcode 57 is updated, a row with nUcode 0
                ' is inserted.
                If dtItem.Rows(Vn1).Item("nUcode") > 0 Then
                    cmdProd.Parameters("@AD").Value = 1
                    cmdProd.Parameters("@vnUcode").Value = dtItem.Rows(Vn1).Item("nUcode")
                    cmdProd.Parameters("@vnItCode").Value = dtItem.Rows(Vn1).Item("nItCode")
                    cmdProd.Parameters("@vnQty").Value = dtItem.Rows(Vn1).Item("nQty")
                    cmdProd.Parameters("@vnSendQty").Value = dtItem.Rows(Vn1).Item("nSendQty")
                    cmdProd.Parameters("@vcItDesc").Value = dtItem.Rows(Vn1).Item("cItDesc")
                    cmdProd.Parameters("@vnCompCode").Value = ary(10)
                    ' The factory is taken from each row's nFactCode column here, whereas
                    ' Add_Pro_Item gives every line the master's factory.
                    cmdProd.Parameters("@vnFactCode").Value = dtItem.Rows(Vn1).Item("nFactCode")
                    cmdProd.Parameters("@vnComp_Srno").Value = 0
                    cmdProd.Parameters("@vnRound").Value = dtItem.Rows(Vn1).Item("nRound")
                    ' Both branches link the line to order ary(3) and indent ary(5); apart from
                    ' the AD code, they send the same columns.
                    cmdProd.Parameters("@vnProOrd_No").Value = ary(3)
                    cmdProd.Parameters("@vnInd_No").Value = ary(5)
                Else
                    cmdProd.Parameters("@AD").Value = 0
                    cmdProd.Parameters("@vnUcode").Value = dtItem.Rows(Vn1).Item("nUcode")
                    cmdProd.Parameters("@vnItCode").Value = dtItem.Rows(Vn1).Item("nItCode")
                    cmdProd.Parameters("@vnQty").Value = dtItem.Rows(Vn1).Item("nQty")
                    cmdProd.Parameters("@vnSendQty").Value = dtItem.Rows(Vn1).Item("nSendQty")
                    cmdProd.Parameters("@vcItDesc").Value = dtItem.Rows(Vn1).Item("cItDesc")
                    cmdProd.Parameters("@vnCompCode").Value = ary(10)
                    cmdProd.Parameters("@vnFactCode").Value = dtItem.Rows(Vn1).Item("nFactCode")
                    cmdProd.Parameters("@vnComp_Srno").Value = 0
                    cmdProd.Parameters("@vnRound").Value = dtItem.Rows(Vn1).Item("nRound")
                    cmdProd.Parameters("@vnProOrd_No").Value = ary(3)
                    cmdProd.Parameters("@vnInd_No").Value = ary(5)

                End If

                Try
                    cmdProd.ExecuteNonQuery()
                Catch sq As SqlException
                    MessageBox.Show(sq.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ObjBConn.cnn("CLS")
                    Exit Function
                End Try
            Next
            ' Reached only when the master and every line succeeded.
            ObjBConn.cnn("CLS")
            Edit_Pro = True
        Catch ex As Exception
            ' Exceptions other than SqlException end here with a message, and the function returns
            ' False.
            MsgBox(ex.Message, , "clsPro-Get-Item-00008")

        End Try

    End Function

    ''' <summary>
    ''' Shows a pick list of production orders of one company whose date lies within the inclusive
    ''' range, each joined with its factory name, and puts the picked key in pnProOrder_No. It
    ''' returns True whether or not a row was picked and False on an exception. Orders whose
    ''' nFactCode has no GenFactoryMaster row are not listed.
    ''' </summary>
    Public Function List_Pro(Optional ByVal vdSt_Date As Date = #12/12/2004#, Optional ByVal vdEd_date As Date = #12/12/2005#, _
                      Optional ByVal nCompCode As Integer = 0) As Boolean
        Try
            Dim vcSql As String
            vcSql = "SELECT Gen_ProductionMast_Pro.nUcode," & _
                    "Gen_ProductionMast_Pro.dDate , " & _
                    " Gen_ProductionMast_Pro.nQuat_no ," & _
                    " Gen_ProductionMast_Pro.nInd_no , " & _
                    " Gen_ProductionMast_Pro.cDel_Place ," & _
                    " Gen_ProductionMast_Pro.cComment , " & _
                    " Gen_ProductionMast_Pro.nComp_Srno, Gen_ProductionMast_Pro.cComp_Srno  ," & _
                    " Gen_ProductionMast_Pro.cRef_no,GenFactoryMaster.cFactName  " & _
                    " FROM Gen_ProductionMast_Pro, GenFactoryMaster " & _
                    " WHERE Gen_ProductionMast_Pro.nFactCode = GenFactoryMaster.nUCode " & _
                    " and  Convert(Datetime,Gen_ProductionMast_Pro.dDate,103) >= Convert(Datetime,'" & vdSt_Date & "',103)" & _
                    " And  Convert(Datetime,Gen_ProductionMast_Pro.dDate,103) <= Convert(Datetime,'" & vdEd_date & "' ,103)" & _
                    " And  Gen_ProductionMast_Pro.nCompCode = " & nCompCode & " Order by Gen_ProductionMast_Pro.nUcode"
            Dim obj As New clsList
            Dim dgTxtOrderNo As New DataGridTextBoxColumn
            With dgTxtOrderNo
                ' Width 2 carries the key in the grid while keeping it nearly hidden.
                .HeaderText = "nUcode" : .MappingName = "nUcode" : .Width = 2 : .ReadOnly = True
            End With
            Dim dgTxtComp_Srno As New DataGridTextBoxColumn
            With dgTxtComp_Srno
                .HeaderText = "Production No"
                .MappingName = "nComp_Srno"
                .Width = 70
                .ReadOnly = True
            End With


            Dim dgTxtOrderDate As New DataGridTextBoxColumn
            With dgTxtOrderDate
                .HeaderText = "Date"
                .MappingName = "dDate"
                .Width = 70
                .ReadOnly = True
            End With

            Dim dgTxtFactNo As New DataGridTextBoxColumn
            With dgTxtFactNo
                .HeaderText = "Facoty Name"
                .MappingName = "cFactName"
                .Width = 175
                .ReadOnly = True
            End With
            Dim dgTxtIndNo As New DataGridTextBoxColumn
            With dgTxtIndNo
                .HeaderText = "Indent Number"
                .MappingName = "nInd_no"
                .Width = 100
                .ReadOnly = True
            End With
            ' Array order fixes the column order: key, serial number, date, factory name, indent
            ' number.
            Dim aryTxtBoxes(4) As Object
            aryTxtBoxes(0) = dgTxtOrderNo
            aryTxtBoxes(1) = dgTxtComp_Srno
            aryTxtBoxes(2) = dgTxtOrderDate
            aryTxtBoxes(3) = dgTxtFactNo
            aryTxtBoxes(4) = dgTxtIndNo
            ' clsList.List_call takes a single query and no detail query, unlike the master-detail
            ' clsList_Item used for indents.
            obj.List_call(vcSql, "Avilable Produnction Order ", _
           aryTxtBoxes(0), aryTxtBoxes(1), aryTxtBoxes(2), _
          aryTxtBoxes(3), aryTxtBoxes(4))
            ' Only a positive pick replaces pnProOrder_No.
            If obj.nUcode > 0 Then
                pnProOrder_No = obj.nUcode
            End If
            Return (True)
        Catch ex As Exception
            List_Pro = False
            MsgBox(ex.Message, , "clsPro-Get-Item-00009")
        End Try
    End Function

    ''' <summary>
    ''' Loads one order's master values through the output parameters of Send_ProductionMast_Pro
    ''' into the public fields, returning True. A SqlException is shown and returns False with no
    ''' field changed.
    ''' </summary>
    Public Function Get_ProOrder_Detail(ByVal vnProOrder_no As Double, _
                                        ByVal vnCompCode As Double) As Boolean
        Try
            Dim cmdProd As SqlCommand
            Dim ObjBConn As New GeneralConnection
            ObjBConn.cnn("OPEN")
            cmdProd = New SqlCommand
            cmdProd.CommandType = CommandType.StoredProcedure
            cmdProd.Connection = ObjBConn.Business_conn
            cmdProd.CommandText = "[Send_ProductionMast_Pro]"
            With cmdProd.Parameters
                .Add(New SqlParameter("@vnUcode", SqlDbType.Float)).Value = vnProOrder_no
                .Add(New SqlParameter("@vnCompCode", SqlDbType.Float)).Value = vnCompCode
                .Add(New SqlParameter("@vnQuat_no", SqlDbType.Float)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnInd_no", SqlDbType.Float)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vdDate", SqlDbType.DateTime)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vcRef_no", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vcDel_Place", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
                ' This output is sized 50, while Add_Pro and Edit_Pro send comments up to 1000
                ' characters, so pcComment holds at most 50 characters.
                .Add(New SqlParameter("@vcComment", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnFactCode", SqlDbType.Float)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnComp_Srno", SqlDbType.Float)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vcComp_Srno", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vcFactName", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            End With
            Try
                cmdProd.ExecuteNonQuery()
                ObjBConn.cnn("CLS")
            Catch sq As SqlException
                MessageBox.Show(sq.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ObjBConn.cnn("CLS")
                Exit Function
            End Try
            ' Fields are assigned one at a time; if a conversion throws, as when a numeric or date
            ' output comes back as DBNull, the fields assigned before it keep their new values and
            ' the function returns False.
            pnQuat_no = cmdProd.Parameters("@vnQuat_no").Value
            pnInd_no = cmdProd.Parameters("@vnInd_no").Value
            pdDate = cmdProd.Parameters("@vdDate").Value
            pcRef_no = cmdProd.Parameters("@vcRef_no").Value
            pcDel_Place = cmdProd.Parameters("@vcDel_Place").Value
            pcComment = cmdProd.Parameters("@vcComment").Value
            pnFactCode = cmdProd.Parameters("@vnFactCode").Value
            pnComp_Srno = cmdProd.Parameters("@vnComp_Srno").Value
            pcComp_Srno = cmdProd.Parameters("@vcComp_Srno").Value
            pcFactName = cmdProd.Parameters("@vcFactName").Value
            Return (True)
        Catch ex As Exception
            Get_ProOrder_Detail = False
            MsgBox(ex.Message, , "clsPro-Get-Item-00010")
        End Try
    End Function

    ''' <summary>
    ''' Dispatches material-line writes on AD: 0 inserts all lines, 1 updates or inserts them, and
    ''' any other AD writes nothing and returns True. Both writers use the caller's connection and
    ''' transaction.
    ''' </summary>
    Public Function Update_MatInfo(ByVal Sqlconn As SqlConnection, ByVal SqlTrn As SqlTransaction, ByVal AD As Integer, _
                               ByVal DT_MItem As DataTable, Optional ByVal vnUcode As Double = 0, Optional ByVal vnProNo As Double = 0, _
                            Optional ByVal vnItCode As Double = 0, _
                            Optional ByVal vdDate As DateTime = #12/12/2001#) As Boolean
        Try

            Select Case AD
                Case 0

                    ' The arguments after the transaction become ary in the writer: 0 the line
                    ' table, 1 vnUcode, 2 order number, 3 item code, 4 date.
                    If Me.Add_MatInfo(Sqlconn, SqlTrn, DT_MItem, vnUcode, vnProNo, vnItCode, vdDate) = False Then
                        Return False
                    End If
                Case 1
                    If Me.Edit_MatInfo(Sqlconn, SqlTrn, DT_MItem, vnUcode, vnProNo, vnItCode, vdDate) = False Then
                        Return False
                    End If
            End Select

            Return True
        Catch ex As Exception
            Update_MatInfo = False
            MsgBox(ex.Message, , "clsPro-Get-Item-00011")
        End Try
    End Function
    Private Function Add_MatInfo(ByVal SqlConn As SqlConnection, ByVal SqlTrn As SqlTransaction, ByVal ParamArray ary() As Object) As Boolean
        Try
            Dim cmdProd As New SqlCommand, cmdImage As SqlCommand
            cmdProd.Connection = SqlConn
            cmdProd.Transaction = SqlTrn
            cmdProd.CommandType = CommandType.StoredProcedure
            cmdProd.CommandText = "[Material_Information]"
            With cmdProd.Parameters
                .Add(New SqlParameter("@AD", SqlDbType.Int)).Value = 0
                .Add(New SqlParameter("@vnUcode", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnProNo", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnItCode", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnIt_MCode", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnQty", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnIssue", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vdDate", SqlDbType.DateTime)).Value = 0
                .Add(New SqlParameter("@nProceeCode", SqlDbType.BigInt)).Value = 0
                .Add(New SqlParameter("@nJob", SqlDbType.Int)).Value = 0
                .Add(New SqlParameter("@vnUcode_Out", SqlDbType.Float)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@nAlterProcessCode", SqlDbType.BigInt)).Value = 0
                .Add(New SqlParameter("@nAlterItemCode", SqlDbType.Float)).Value = 0

            End With
            Dim Vn1 As Double = 0
            cmdImage = New SqlCommand
            cmdImage.Connection = SqlConn
            cmdImage.Transaction = SqlTrn
            ' A second, text command does the nPerQty update, since the stored procedure call does
            ' not carry that value.
            cmdImage.CommandType = CommandType.Text

            Dim dt As DataTable
            dt = ary(0)
            ' With an empty table Vn2 is -1, the loop does not run and the function returns True.
            Dim Vn2 As Double = dt.Rows.Count - 1


            For Vn1 = 0 To Vn2

                cmdProd.Parameters("@AD").Value = 0
                cmdProd.Parameters("@vnUcode").Value = 0
                cmdProd.Parameters("@vnProNo").Value = ary(2)
                ' The item code comes from each row's nIt_code column, so one call can insert
                ' lines for several items.
                cmdProd.Parameters("@vnItCode").Value = dt.Rows(Vn1).Item("nIt_code")
                cmdProd.Parameters("@vnIt_MCode").Value = dt.Rows(Vn1).Item("nIt_Mcode")
                ' Required and issued quantities come from the Req and Issue columns.
                cmdProd.Parameters("@vnQty").Value = dt.Rows(Vn1).Item("Req")
                cmdProd.Parameters("@vnIssue").Value = dt.Rows(Vn1).Item("Issue")
                cmdProd.Parameters("@nProceeCode").Value = dt.Rows(Vn1).Item("nProceeCode")
                cmdProd.Parameters("@nJob").Value = dt.Rows(Vn1).Item("nJob")
                cmdProd.Parameters("@vdDate").Value = ary(4)
                cmdProd.Parameters("@vnUcode_Out").Direction = ParameterDirection.Output
                cmdProd.Parameters("@nAlterProcessCode").Value = dt.Rows(Vn1).Item("nAlterProcessCode")
                cmdProd.Parameters("@nAlterItemCode").Value = dt.Rows(Vn1).Item("nAlterItemCode")
                Try
                    cmdProd.ExecuteNonQuery()


                    cmdImage.CommandText = "Update Gen_MatInfo SET " & _
                            " nPerQty = @nPerQty" & _
                            " Where nUcode = @nUcode"
                    ' Parameters are cleared each row so the update sends exactly one @nPerQty and
                    ' one @nUcode carrying this row's values.
                    cmdImage.Parameters.Clear()
                    cmdImage.Parameters.AddWithValue("@nPerQty", dt.Rows(Vn1).Item("fIt_qty"))
                    ' The key produced by the insert just executed ties the nPerQty update to that
                    ' same line.
                    cmdImage.Parameters.AddWithValue("@nUcode", cmdProd.Parameters("@vnUcode_Out").Value)

                    cmdImage.ExecuteNonQuery()
                    Add_MatInfo = True
                Catch sqlIns As SqlException
                    ' Lines inserted before the failure remain pending in the caller's
                    ' transaction, which the caller decides to commit or roll back.
                    Add_MatInfo = False
                    MessageBox.Show(sqlIns.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Function
                End Try
            Next
            Add_MatInfo = True
        Catch ex As Exception
            Add_MatInfo = False
            MsgBox(ex.Message, , "clsPro-Get-Item-00012")
        End Try
    End Function
    ''' <summary>
    ''' Writes material lines through Material_Information: rows with nUcode &gt; 0 are updated with
    ''' AD 1 using Req and Issue, and other rows are inserted with AD 0 using the nQty column as
    ''' quantity. All lines get the item code ary(3), so one call covers one item. It stops at the
    ''' first SqlException with a message and returns False; no nPerQty update follows here.
    ''' </summary>
    Private Function Edit_MatInfo(ByVal Sqlconn As SqlConnection, ByVal SqlTrn As SqlTransaction, ByVal ParamArray ary() As Object) As Boolean
        Try
            Dim cmdProd As SqlCommand
            cmdProd = New SqlCommand
            cmdProd.Connection = Sqlconn
            cmdProd.Transaction = SqlTrn
            cmdProd.CommandType = CommandType.StoredProcedure
            cmdProd.CommandText = "[Material_Information]"
            With cmdProd.Parameters
                .Add(New SqlParameter("@AD", SqlDbType.Int)).Value = 0
                .Add(New SqlParameter("@vnUcode", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnProNo", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnItCode", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnIt_MCode", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnQty", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vdDate", SqlDbType.DateTime)).Value = 0
                .Add(New SqlParameter("@vnIssue", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@nProceeCode", SqlDbType.BigInt)).Value = 0
                .Add(New SqlParameter("@nJob", SqlDbType.Int)).Value = 0
                .Add(New SqlParameter("@vnUcode_Out", SqlDbType.Float)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@nAlterProcessCode", SqlDbType.BigInt)).Value = 0
                .Add(New SqlParameter("@nAlterItemCode", SqlDbType.Float)).Value = 0
            End With
            Dim Vn1 As Double = 0
            Dim dt As DataTable
            dt = ary(0)
            Dim Vn2 As Double = dt.Rows.Count - 1
            For Vn1 = 0 To Vn2
                ' A positive nUcode marks a line that already exists in Gen_MatInfo; 0 marks a new
                ' one.
                If dt.Rows(Vn1).Item("nUcode") > 0 Then
                    cmdProd.Parameters("@AD").Value = 1
                    cmdProd.Parameters("@vnUcode").Value = dt.Rows(Vn1).Item("nUcode")
                    cmdProd.Parameters("@vnProNo").Value = ary(2)
                    cmdProd.Parameters("@vnItCode").Value = ary(3)
                    cmdProd.Parameters("@vnIt_MCode").Value = dt.Rows(Vn1).Item("nIt_Mcode")
                    cmdProd.Parameters("@vnQty").Value = dt.Rows(Vn1).Item("Req")
                    cmdProd.Parameters("@vnIssue").Value = dt.Rows(Vn1).Item("Issue")
                    cmdProd.Parameters("@vdDate").Value = ary(4)
                    cmdProd.Parameters("@nProceeCode").Value = dt.Rows(Vn1).Item("nProceeCode")
                    cmdProd.Parameters("@nJob").Value = dt.Rows(Vn1).Item("nJob")
                    cmdProd.Parameters("@vnUcode_Out").Direction = ParameterDirection.Output
                    cmdProd.Parameters("@nAlterProcessCode").Value = dt.Rows(Vn1).Item("nAlterProcessCode")
                    cmdProd.Parameters("@nAlterItemCode").Value = dt.Rows(Vn1).Item("nAlterItemCode")

                    Try
                        cmdProd.ExecuteNonQuery()
                        Edit_MatInfo = True
                    Catch sqlIns As SqlException
                        Edit_MatInfo = False
                        MessageBox.Show(sqlIns.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Function
                    End Try
                Else
                    cmdProd.Parameters("@AD").Value = 0
                    cmdProd.Parameters("@vnUcode").Value = 0
                    cmdProd.Parameters("@vnProNo").Value = ary(2)
                    cmdProd.Parameters("@vnItCode").Value = ary(3)
                    cmdProd.Parameters("@vnIt_MCode").Value = dt.Rows(Vn1).Item("nIt_Mcode")
                    ' New lines take their quantity from the nQty column, whereas existing lines
                    ' take it from Req.
                    cmdProd.Parameters("@vnQty").Value = dt.Rows(Vn1).Item("nQty")
                    cmdProd.Parameters("@vdDate").Value = ary(4)
                    cmdProd.Parameters("@nProceeCode").Value = dt.Rows(Vn1).Item("nProceeCode")
                    cmdProd.Parameters("@nJob").Value = dt.Rows(Vn1).Item("nJob")
                    cmdProd.Parameters("@vnUcode_Out").Direction = ParameterDirection.Output
                    cmdProd.Parameters("@nAlterProcessCode").Value = dt.Rows(Vn1).Item("nAlterProcessCode")
                    cmdProd.Parameters("@nAlterItemCode").Value = dt.Rows(Vn1).Item("nAlterItemCode")
                    Try
                        cmdProd.ExecuteNonQuery()
                        Edit_MatInfo = True
                    Catch sqlIns As SqlException
                        Edit_MatInfo = False
                        MessageBox.Show(sqlIns.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Function
                    End Try
                End If
            Next
            Edit_MatInfo = True
        Catch ex As Exception
            Edit_MatInfo = False
            MsgBox(ex.Message, , "clsPro-Get-Item-00013")
        End Try
    End Function

    ''' <summary>
    ''' Both AD 0 and AD 1 go to Edit_Stock, which hands AD on to Update_Stock_Production; any other
    ''' value writes nothing and returns True. The writes join the caller's transaction.
    ''' </summary>
    Public Function Update_Stock(ByVal SqlConn As SqlConnection, ByVal SqlTrn As SqlTransaction, ByVal ad As Integer, ByVal DT_Stock As DataTable) As Boolean
        Try
            Select Case ad
                Case 0
                    If Me.Edit_Stock(SqlConn, SqlTrn, ad, DT_Stock) = False Then
                        Return (False)
                    End If
                Case 1
                    If Me.Edit_Stock(SqlConn, SqlTrn, ad, DT_Stock) = False Then
                        Return (False)
                    End If
            End Select
            Return (True)
        Catch ex As Exception
            MsgBox(ex.Message)
            Return (False)
        End Try

    End Function

    ''' <summary>
    ''' Sends each stock row whose nCount is 1 to Update_Stock_Production, using the material code
    ''' nIt_MCode as the item, nReq as the new quantity and fOldQty as the previous quantity, for
    ''' the row's company, godown and rack. It stops at the first SqlException with a message and
    ''' returns False; an empty table or one with no nCount = 1 rows returns True.
    ''' </summary>
    Private Function Edit_Stock(ByVal Sqlconn As SqlConnection, ByVal SqlTrn As SqlTransaction, ByVal AD As Integer, ByVal DT_Stock As DataTable) As Boolean
        Try
            Dim Var1 As Integer = 0
            Dim Var2 As Integer = DT_Stock.Rows.Count - 1

            Dim cmdProd As SqlCommand
            cmdProd = New SqlCommand
            cmdProd.Connection = Sqlconn
            cmdProd.Transaction = SqlTrn
            cmdProd.CommandType = CommandType.StoredProcedure


            cmdProd.CommandText = "[Update_Stock_Production]"



            With cmdProd.Parameters
                .Add(New SqlParameter("@AD", SqlDbType.Int)).Value = 0
                .Add(New SqlParameter("@vnItCode", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vnCompCode", SqlDbType.Int)).Value = 0
                .Add(New SqlParameter("@vnGodCode", SqlDbType.Int)).Value = 0
                .Add(New SqlParameter("@vnRackCode", SqlDbType.Int)).Value = 0
                .Add(New SqlParameter("@vfQty", SqlDbType.Float)).Value = 0
                .Add(New SqlParameter("@vfold_Qty", SqlDbType.Float)).Value = 0
            End With

            For Var1 = 0 To Var2
                ' Rows with any other nCount are skipped and leave stock unchanged.
                If DT_Stock.Rows(Var1).Item("nCount") = 1 Then
                    cmdProd.Parameters("@AD").Value = AD
                    ' The material code of the row, not the finished item, is the stock item
                    ' adjusted.
                    cmdProd.Parameters("@vnItCode").Value = DT_Stock.Rows(Var1).Item("nIt_MCode")
                    cmdProd.Parameters("@vnCompCode").Value = DT_Stock.Rows(Var1).Item("nCompCode")
                    cmdProd.Parameters("@vnGodCode").Value = DT_Stock.Rows(Var1).Item("nGodCode")
                    cmdProd.Parameters("@vnRackCode").Value = DT_Stock.Rows(Var1).Item("nRackCode")
                    cmdProd.Parameters("@vfQty").Value = DT_Stock.Rows(Var1).Item("nReq")
                    ' The old quantity is sent along with the new one, and AD is sent as given.
                    cmdProd.Parameters("@vfold_Qty").Value = DT_Stock.Rows(Var1).Item("fOldQty")
                    Try
                        cmdProd.ExecuteNonQuery()
                        Edit_Stock = True
                    Catch sqlIns As SqlException
                        Edit_Stock = False
                        MessageBox.Show(sqlIns.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Function
                    End Try
                End If
            Next
            ' Reached only when every selected row succeeded; earlier writes stay pending in the
            ' caller's transaction until it commits.
            Return (True)
        Catch ex As Exception
            Edit_Stock = False
            MsgBox(ex.Message)
        End Try
    End Function

End Class
