''' <summary>
''' Records sales inquiries and their item lines through SQL Server stored procedures, and reads one
''' stored inquiry back into public fields. Update_Inq is the entry point for writes: from Ad it
''' picks adding, editing or the vnDropDown/vnDropDownReson update, and hands positional arguments
''' to Add_Inq or Edit_Inq, which call SalesMast_Inq and then Add_Inq_Item for the item rows. All
''' writes run on the caller's connection and transaction and report failure as False after showing
''' a message, so commit or rollback stays with the caller. Get_Inq_Detail opens its own connection,
''' and both it and List_Inq_Reson leave their results in public fields that callers read
''' afterwards. InqItem finds a row in an item table by code or by name.
''' </summary>
Public Class clsSalesInq
    Public Ds_inqItem As DataTable
    Public pcCustName As String
    Public pcContName As String
    Public pnComp_srno As Double
    Public pdInq_Date As Date
    Public pcRef_No As String
    Public pcRefrence As String
    Public pcRemark As String
    ''' <summary>
    ''' Set only by List_Inq_Reson, and only when the selection yields an nUcode above 0; otherwise
    ''' it keeps its earlier value.
    ''' </summary>
    Public pnInq_Code As Double
    Public pnCustCode As Double
    Public pnContCode As Double
    Public pcComp_srno As String
    Public pcMedia As String
    Public pnMedia As Integer
    Public pnSalesExec As Double
    ''' <summary>
    ''' Of all the fields Get_Inq_Detail fills, only this one is guarded against DBNull; a missing
    ''' name becomes "".
    ''' </summary>
    Public pcSalesExec As String
    Public pcDele_Place As String
    Public pnComp_Code As Integer
    Public nList_Year As Integer = 0
    Public dED_Date As Date
    Public dST_date As Date
    Public cYear_Name As String
    ''' <summary>
    ''' pnDropDown and pnDropDownReson are read back by Get_Inq_Detail; List_Inq_Reson lists only
    ''' inquiries whose nDropDown is 1.
    ''' </summary>
    Public pnDropDown As Integer
    Public pnDropDownReson As Double
    Public Function Update_Inq(ByVal SqlConn As Data.SqlClient.SqlConnection, ByVal SqlTrn As Data.SqlClient.SqlTransaction, _
                            ByVal Ad As Integer, ByVal DT_InqItem As DataTable, ByVal dSt_date As Date, _
                            ByVal dEd_date As Date, Optional ByVal vnSale_Exec As Double = 0, _
                            Optional ByVal vnMedia As Integer = 0, Optional ByVal vnCompCode As Integer = 0, _
                            Optional ByVal vnPrtCode As Integer = 0, Optional ByVal vnContCode As Integer = 0, _
                            Optional ByVal vdInqDate As Date = #12/12/2001#, Optional ByVal vcRefNo As String = "", _
                            Optional ByVal vcRefrence As String = "", Optional ByVal vcComment As String = "", _
                            Optional ByVal vnUcode As Double = 0, Optional ByVal vnDropDown As Integer = 0, _
                            Optional ByVal vnDropDownReson As Double = 0) As Boolean
        Select Case Ad
            Case 0
                ' This argument order fixes the ary indexes in Add_Inq: 0 the item table, 1 and 2
                ' the start and end dates, 3 company, 4 party, 5 sales executive, 6 media, 7
                ' contact, 8 inquiry date, 9 to 11 reference number, reference and comment, 12 and
                ' 13 vnDropDown and vnDropDownReson. .Date drops the time, so a value at 17:30 is
                ' sent as midnight of the same day; the end date goes over as text through
                ' ToString.
                Return Add_Inq(SqlConn, SqlTrn, DT_InqItem, dSt_date.Date, dEd_date.Date.ToString, _
                               vnCompCode, vnPrtCode, vnSale_Exec, vnMedia, vnContCode, vdInqDate.Date, _
                               vcRefNo, vcRefrence, vcComment, vnDropDown, vnDropDownReson)
            Case 1
                ' Edit_Inq uses the same indexes up to 11, then takes vnUcode at 12, which shifts
                ' vnDropDown and vnDropDownReson to 13 and 14; reordering these arguments sends
                ' values to the wrong parameters with no error.
                Return Edit_Inq(SqlConn, SqlTrn, DT_InqItem, dSt_date.Date, dEd_date.Date, vnCompCode, _
                                vnPrtCode, vnSale_Exec, vnMedia, vnContCode, vdInqDate.Date, vcRefNo, _
                                vcRefrence, vcComment, vnUcode, vnDropDown, vnDropDownReson)
            Case 2
                ' The item table and the dates are not used on this path; vnUcode is passed as the
                ' inquiry number.
                Return Edit_Inq_Reson(SqlConn, SqlTrn, vnDropDown, vnDropDownReson, vnUcode)
            Case 3

        End Select
    End Function
    Public Function Edit_Inq_Reson(ByVal SqlConn As Data.SqlClient.SqlConnection, ByVal SqlTrn As Data.SqlClient.SqlTransaction, ByVal vnDropDown As Integer, ByVal vnDropDownReson As Double, ByVal vnInqNo As Double) As Boolean
        Try
            Dim SqlCmd As New Data.SqlClient.SqlCommand
            SqlCmd.Connection = SqlConn
            SqlCmd.Transaction = SqlTrn
            SqlCmd.CommandType = CommandType.StoredProcedure
            SqlCmd.CommandText = "[SalesMast_Inq]"
            With SqlCmd.Parameters
                .Add(New Data.SqlClient.SqlParameter("@AD", SqlDbType.Int)).Value = 2
                .Add(New Data.SqlClient.SqlParameter("@ED_YR", SqlDbType.DateTime)).Value = Now.Date
                .Add(New Data.SqlClient.SqlParameter("@ST_YR", SqlDbType.DateTime)).Value = Now.Date
                .Add(New Data.SqlClient.SqlParameter("@vnCompCode", SqlDbType.Int)).Value = 0
                .Add(New Data.SqlClient.SqlParameter("@vnPartyCode", SqlDbType.Float)).Value = 0
                .Add(New Data.SqlClient.SqlParameter("@vnSale_Exec", SqlDbType.Float)).Value = 0
                .Add(New Data.SqlClient.SqlParameter("@vnMedia", SqlDbType.Int)).Value = 0
                .Add(New Data.SqlClient.SqlParameter("@vnContCode", SqlDbType.Float)).Value = 0
                .Add(New Data.SqlClient.SqlParameter("@vdDate", SqlDbType.DateTime)).Value = Now.Date
                .Add(New Data.SqlClient.SqlParameter("@vcRef_no", SqlDbType.VarChar, 50)).Value = 0
                .Add(New Data.SqlClient.SqlParameter("@vcRefrence", SqlDbType.VarChar, 50)).Value = 0
                .Add(New Data.SqlClient.SqlParameter("@vcComment", SqlDbType.VarChar, 50)).Value = 0
                .Add(New Data.SqlClient.SqlParameter("@vnUcode", SqlDbType.Float)).Value = vnInqNo
                .Add(New Data.SqlClient.SqlParameter("@vnComp_Srno", SqlDbType.Float)).Value = 0
                .Add(New Data.SqlClient.SqlParameter("@vcComp_srno", SqlDbType.VarChar, 50)).Value = 0
                .Add(New Data.SqlClient.SqlParameter("@vcDele_Place", SqlDbType.VarChar, 50)).Value = ""
                .Add(New Data.SqlClient.SqlParameter("@vnUcode_OUT", SqlDbType.Float)).Direction = ParameterDirection.Output
                .Add(New Data.SqlClient.SqlParameter("@vnComp_srno_OUT", SqlDbType.Float)).Direction = ParameterDirection.Output
                .Add(New Data.SqlClient.SqlParameter("@vnDropDown", SqlDbType.Int)).Value = vnDropDown
                .Add(New Data.SqlClient.SqlParameter("@vnDropDownReson", SqlDbType.Float)).Value = vnDropDownReson
            End With
            ' A SqlException shows the full exception text in a dialog and returns False; any
            ' other exception falls to the outer Catch, which shows only its message.
            Try
                SqlCmd.ExecuteNonQuery()
            Catch ex As Data.SqlClient.SqlException
                MessageBox.Show(ex.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End Try

        Catch ex As Exception

            MsgBox(ex.Message)
            Return False
        End Try
        Return True
    End Function
    Public Function Get_Inq_Detail(ByVal Inq_no As Double)
        Dim Gencon As New GeneralConnection
        Gencon.cnn("OPEN")
        Dim SqlCmd As New Data.SqlClient.SqlCommand
        SqlCmd.CommandType = CommandType.StoredProcedure
        SqlCmd.Connection = Gencon.Business_conn
        SqlCmd.CommandText = "[Send_SalesMast_Inq]"
        With SqlCmd.Parameters
            .Add(New Data.SqlClient.SqlParameter("@vnUcode", SqlDbType.Float)).Value = Inq_no
            .Add(New Data.SqlClient.SqlParameter("@vnComp_Srno", SqlDbType.Float)).Direction = ParameterDirection.Output
            .Add(New Data.SqlClient.SqlParameter("@vcComp_srno", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New Data.SqlClient.SqlParameter("@vdDate", SqlDbType.DateTime)).Direction = ParameterDirection.Output
            .Add(New Data.SqlClient.SqlParameter("@vcRef_no", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New Data.SqlClient.SqlParameter("@vnPartyCode", SqlDbType.Float)).Direction = ParameterDirection.Output
            .Add(New Data.SqlClient.SqlParameter("@vnContCode", SqlDbType.Float)).Direction = ParameterDirection.Output
            .Add(New Data.SqlClient.SqlParameter("@vcComment", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New Data.SqlClient.SqlParameter("@vcDele_Place", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New Data.SqlClient.SqlParameter("@vcRefrence", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New Data.SqlClient.SqlParameter("@vnCompCode", SqlDbType.Float)).Direction = ParameterDirection.Output
            .Add(New Data.SqlClient.SqlParameter("@vnMedia_Code", SqlDbType.Int)).Direction = ParameterDirection.Output
            .Add(New Data.SqlClient.SqlParameter("@vnSales_exec", SqlDbType.Float)).Direction = ParameterDirection.Output
            .Add(New Data.SqlClient.SqlParameter("@vcPartyName", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New Data.SqlClient.SqlParameter("@vcContPerson", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New Data.SqlClient.SqlParameter("@vcMedia", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New Data.SqlClient.SqlParameter("@vcSaleExec", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New Data.SqlClient.SqlParameter("@vnDropDown", SqlDbType.Int)).Direction = ParameterDirection.Output
            .Add(New Data.SqlClient.SqlParameter("@vnDropDownReson", SqlDbType.Float)).Direction = ParameterDirection.Output
        End With
        Try
            SqlCmd.ExecuteNonQuery()
        Catch ex As Data.SqlClient.SqlException
            MessageBox.Show(ex.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            SqlCmd.Connection.Close()
            Exit Function
        End Try
        ' The fields are filled only after a successful execute, each straight from its output
        ' parameter's Value.
        pnComp_srno = SqlCmd.Parameters("@vnComp_Srno").Value
        pcComp_srno = SqlCmd.Parameters("@vcComp_srno").Value
        pdInq_Date = SqlCmd.Parameters("@vdDate").Value
        pcRef_No = SqlCmd.Parameters("@vcRef_no").Value
        pnCustCode = SqlCmd.Parameters("@vnPartyCode").Value
        pnContCode = SqlCmd.Parameters("@vnContCode").Value
        pcCustName = SqlCmd.Parameters("@vcPartyName").Value
        pcContName = SqlCmd.Parameters("@vcContPerson").Value
        pcRemark = SqlCmd.Parameters("@vcComment").Value
        pcDele_Place = SqlCmd.Parameters("@vcDele_Place").Value
        pcRefrence = SqlCmd.Parameters("@vcRefrence").Value
        pcMedia = SqlCmd.Parameters("@vcMedia").Value
        pcSalesExec = IIf(IsDBNull(SqlCmd.Parameters("@vcSaleExec").Value), "", SqlCmd.Parameters("@vcSaleExec").Value)
        pnSalesExec = SqlCmd.Parameters("@vnSales_exec").Value
        pnDropDown = SqlCmd.Parameters("@vnDropDown").Value
        pnDropDownReson = SqlCmd.Parameters("@vnDropDownReson").Value
        SqlCmd.Connection.Close()
    End Function
    Private Function Add_Inq(ByVal SqlConn As Data.SqlClient.SqlConnection, ByVal SqlTrn As Data.SqlClient.SqlTransaction, _
                            ByVal ParamArray ary() As Object) As Boolean
        Try
            Dim SqlCmd As New Data.SqlClient.SqlCommand
            SqlCmd.Connection = SqlConn
            SqlCmd.Transaction = SqlTrn
            SqlCmd.CommandType = CommandType.StoredProcedure
            SqlCmd.CommandText = "[SalesMast_Inq]"
            With SqlCmd.Parameters
                .Add(New Data.SqlClient.SqlParameter("@AD", SqlDbType.Int)).Value = 0
                .Add(New Data.SqlClient.SqlParameter("@ED_YR", SqlDbType.DateTime)).Value = ary(2)
                .Add(New Data.SqlClient.SqlParameter("@ST_YR", SqlDbType.DateTime)).Value = ary(1)
                .Add(New Data.SqlClient.SqlParameter("@vnCompCode", SqlDbType.Int)).Value = ary(3)
                .Add(New Data.SqlClient.SqlParameter("@vnPartyCode", SqlDbType.Float)).Value = ary(4)
                .Add(New Data.SqlClient.SqlParameter("@vnSale_Exec", SqlDbType.Float)).Value = ary(5)
                .Add(New Data.SqlClient.SqlParameter("@vnMedia", SqlDbType.Int)).Value = ary(6)
                .Add(New Data.SqlClient.SqlParameter("@vnContCode", SqlDbType.Float)).Value = ary(7)
                .Add(New Data.SqlClient.SqlParameter("@vdDate", SqlDbType.DateTime)).Value = ary(8)
                .Add(New Data.SqlClient.SqlParameter("@vcRef_no", SqlDbType.VarChar, 50)).Value = ary(9)
                .Add(New Data.SqlClient.SqlParameter("@vcRefrence", SqlDbType.VarChar, 50)).Value = ary(10)
                .Add(New Data.SqlClient.SqlParameter("@vcComment", SqlDbType.VarChar, 1000)).Value = ary(11)
                .Add(New Data.SqlClient.SqlParameter("@vnUcode", SqlDbType.Float)).Value = 0
                .Add(New Data.SqlClient.SqlParameter("@vnComp_Srno", SqlDbType.Float)).Value = 0
                .Add(New Data.SqlClient.SqlParameter("@vcComp_srno", SqlDbType.VarChar, 50)).Value = 0
                .Add(New Data.SqlClient.SqlParameter("@vcDele_Place", SqlDbType.VarChar, 50)).Value = ""
                .Add(New Data.SqlClient.SqlParameter("@vnUcode_OUT", SqlDbType.Float)).Direction = ParameterDirection.Output
                .Add(New Data.SqlClient.SqlParameter("@vnComp_srno_OUT", SqlDbType.Float)).Direction = ParameterDirection.Output
                .Add(New Data.SqlClient.SqlParameter("@vnDropDown", SqlDbType.Int)).Value = ary(12)
                .Add(New Data.SqlClient.SqlParameter("@vnDropDownReson", SqlDbType.Float)).Value = ary(13)
            End With
            Try
                SqlCmd.ExecuteNonQuery()
            Catch ex As Data.SqlClient.SqlException
                MessageBox.Show(ex.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End Try
            ' Items are written only when the header call returned a positive number. A zero or
            ' negative number, or a failed Add_Inq_Item, throws "Try Again", which the outer Catch
            ' turns into a message box and False; the header call has already run in SqlTrn by
            ' then. The company code is read back from the @vnCompCode input parameter, so it
            ' equals ary(3).
            If SqlCmd.Parameters("@vnUcode_OUT").Value > 0 Then
                If Not Add_Inq_Item(SqlConn, SqlTrn, ary(0), SqlCmd.Parameters("@vnUcode_OUT").Value, SqlCmd.Parameters("@vnCompCode").Value) = True Then
                    Throw New Exception("Try Again")
                End If
            Else
                Throw New Exception("Try Again")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Builds one command with all its parameters once, then overwrites their values for each row,
    ''' so the same SqlCommand runs once per item. Only rows whose DORN column is 0 are sent. An
    ''' empty table gives cnt = -1, the loop body never runs and the result is True. Example: rows
    ''' with DORN 0, 1, 0 produce two SalesItem_Inq calls, for rows 0 and 2.
    ''' </summary>
    Private Function Add_Inq_Item(ByVal SqlConn As Data.SqlClient.SqlConnection, ByVal SqlTrn As Data.SqlClient.SqlTransaction, _
                                 ByVal DT_Item As DataTable, ByVal vnUcode As Double, ByVal vnCompCode As Double) As Boolean
        Try
            Dim i As Integer = 0
            Dim cnt As Integer = DT_Item.Rows.Count - 1
            Dim SqlCmd As New Data.SqlClient.SqlCommand
            SqlCmd.Connection = SqlConn
            SqlCmd.Transaction = SqlTrn
            SqlCmd.CommandType = CommandType.StoredProcedure
            SqlCmd.CommandText = "[SalesItem_Inq]"
            With SqlCmd.Parameters
                ' The starting values are placeholders; the loop sets all seven parameters before
                ' every execute.
                .Add(New Data.SqlClient.SqlParameter("@AD", SqlDbType.Int)).Value = 0
                .Add(New Data.SqlClient.SqlParameter("@vnIt_Code", SqlDbType.Float)).Value = 0
                .Add(New Data.SqlClient.SqlParameter("@vcIt_Desc", SqlDbType.VarChar, 500)).Value = 0
                .Add(New Data.SqlClient.SqlParameter("@vnIt_Qty", SqlDbType.Float)).Value = 0
                .Add(New Data.SqlClient.SqlParameter("@vnCompCode", SqlDbType.Int)).Value = 0
                .Add(New Data.SqlClient.SqlParameter("@vnInqNo", SqlDbType.Float)).Value = 0
                .Add(New Data.SqlClient.SqlParameter("@vnUcode", SqlDbType.Float)).Value = 0
            End With
            For i = 0 To cnt
                If DT_Item.Rows(i)("DORN") = 0 Then
                    SqlCmd.Parameters("@AD").Value = 0
                    SqlCmd.Parameters("@vnIt_Code").Value = DT_Item.Rows(i)("nIt_Code")
                    SqlCmd.Parameters("@vcIt_Desc").Value = DT_Item.Rows(i)("cIt_Desc")
                    SqlCmd.Parameters("@vnIt_Qty").Value = DT_Item.Rows(i)("nIt_Qty")
                    SqlCmd.Parameters("@vnCompCode").Value = vnCompCode
                    SqlCmd.Parameters("@vnInqNo").Value = vnUcode
                    SqlCmd.Parameters("@vnUcode").Value = 0
                    ' The first failing row stops the loop and returns False; rows sent before it
                    ' stay in SqlTrn, so the caller's transaction decides whether they are kept.
                    Try
                        SqlCmd.ExecuteNonQuery()
                    Catch ex As Data.SqlClient.SqlException
                        MessageBox.Show(ex.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End Try
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
        Return True
    End Function
    Private Function Edit_Inq(ByVal Sqlconn As Data.SqlClient.SqlConnection, ByVal SqlTrn As Data.SqlClient.SqlTransaction, _
                                        ByVal ParamArray ary() As Object) As Boolean
        Try
            Dim SqlCmd As New Data.SqlClient.SqlCommand
            SqlCmd.Connection = Sqlconn
            SqlCmd.Transaction = SqlTrn
            SqlCmd.CommandType = CommandType.StoredProcedure
            SqlCmd.CommandText = "[SalesMast_Inq]"
            With SqlCmd.Parameters
                .Add(New Data.SqlClient.SqlParameter("@AD", SqlDbType.Int)).Value = 1
                .Add(New Data.SqlClient.SqlParameter("@ED_YR", SqlDbType.DateTime)).Value = ary(2)
                .Add(New Data.SqlClient.SqlParameter("@ST_YR", SqlDbType.DateTime)).Value = ary(1)
                .Add(New Data.SqlClient.SqlParameter("@vnCompCode", SqlDbType.Int)).Value = ary(3)
                .Add(New Data.SqlClient.SqlParameter("@vnPartyCode", SqlDbType.Float)).Value = ary(4)
                .Add(New Data.SqlClient.SqlParameter("@vnSale_Exec", SqlDbType.Float)).Value = ary(5)
                .Add(New Data.SqlClient.SqlParameter("@vnMedia", SqlDbType.Int)).Value = ary(6)
                .Add(New Data.SqlClient.SqlParameter("@vnContCode", SqlDbType.Float)).Value = ary(7)
                .Add(New Data.SqlClient.SqlParameter("@vdDate", SqlDbType.DateTime)).Value = ary(8)
                .Add(New Data.SqlClient.SqlParameter("@vcRef_no", SqlDbType.VarChar, 50)).Value = ary(9)
                .Add(New Data.SqlClient.SqlParameter("@vcRefrence", SqlDbType.VarChar, 50)).Value = ary(10)
                .Add(New Data.SqlClient.SqlParameter("@vcComment", SqlDbType.VarChar, 1000)).Value = ary(11)
                .Add(New Data.SqlClient.SqlParameter("@vnUcode", SqlDbType.Float)).Value = ary(12)
                .Add(New Data.SqlClient.SqlParameter("@vnComp_Srno", SqlDbType.Float)).Value = 0
                .Add(New Data.SqlClient.SqlParameter("@vcComp_srno", SqlDbType.VarChar, 50)).Value = 0
                .Add(New Data.SqlClient.SqlParameter("@vcDele_Place", SqlDbType.VarChar, 50)).Value = ""
                .Add(New Data.SqlClient.SqlParameter("@vnUcode_OUT", SqlDbType.Float)).Direction = ParameterDirection.Output
                .Add(New Data.SqlClient.SqlParameter("@vnComp_srno_OUT", SqlDbType.Float)).Direction = ParameterDirection.Output
                .Add(New Data.SqlClient.SqlParameter("@vnDropDown", SqlDbType.Int)).Value = ary(13)
                .Add(New Data.SqlClient.SqlParameter("@vnDropDownReson", SqlDbType.Float)).Value = ary(14)
            End With
            Try
                SqlCmd.ExecuteNonQuery()
            Catch ex As Data.SqlClient.SqlException
                MessageBox.Show(ex.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End Try
            ' A new command is built for the delete so the header's twenty parameters do not carry
            ' over; this call takes only @vnUcode.
            SqlCmd = New Data.SqlClient.SqlCommand
            SqlCmd.Connection = Sqlconn
            SqlCmd.Transaction = SqlTrn
            SqlCmd.CommandType = CommandType.StoredProcedure
            SqlCmd.CommandText = "[Delete_SalesItem_Inq]"
            SqlCmd.Parameters.Add(New Data.SqlClient.SqlParameter("@vnUcode", SqlDbType.Float)).Value = ary(12)
            Try
                SqlCmd.ExecuteNonQuery()
            Catch ex As Data.SqlClient.SqlException
                MessageBox.Show(ex.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End Try
            ' This check comes after both procedure calls, so with ary(12) at 0 or below they have
            ' already run in SqlTrn when the exception is thrown, and undoing them rests with the
            ' caller's transaction. The company code passed on is ary(3) as given.
            If ary(12) > 0 Then
                If Not Add_Inq_Item(Sqlconn, SqlTrn, ary(0), ary(12), ary(3)) = True Then
                    Throw New Exception("Edit Item Fail, Try again")
                End If
            Else
                Throw New Exception("Inqiry No. not present, Try again")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Linear search returning the index of the first row whose cItemCode equals vcIt_Name, or -1
    ''' when nothing matches or the table is empty.
    ''' </summary>
    Private Function Get_Item_Row_ByName(ByVal DT_Inq As DataTable, Optional ByVal vcIt_Name As String = "") As Integer
        Dim i As Integer = 0
        Dim cnt As Integer = DT_Inq.Rows.Count - 1
        Dim rw As Integer = -1
        For i = 0 To cnt
            If DT_Inq.Rows(i)("cItemCode") = vcIt_Name Then
                rw = i
                Exit For
            End If
        Next
        Return rw
    End Function
    ''' <summary>
    ''' The same search over nIt_Code; left at its default, vnIt_Code 0 finds the first row whose
    ''' code is 0.
    ''' </summary>
    Private Function Get_Item_Row_Bycode(ByVal DT_Inq As DataTable, Optional ByVal vnIt_Code As Integer = 0) As Integer
        Dim i As Integer = 0
        Dim cnt As Integer = DT_Inq.Rows.Count - 1
        Dim rw As Integer = -1
        For i = 0 To cnt
            If DT_Inq.Rows(i)("nIt_Code") = vnIt_Code Then
                rw = i
                Exit For
            End If
        Next
        Return rw
    End Function
    ''' <summary>
    ''' vnName_Code = 0 searches by nIt_Code; any other value searches by cItemCode. Example:
    ''' vnName_Code 0 and vnIt_Code 15 over nIt_Code values 7, 15, 15 return 1, the first match;
    ''' vnName_Code 1 with a name absent from the table returns -1.
    ''' </summary>
    Public Function InqItem(ByVal vnName_Code As Integer, ByVal DT_Inq As DataTable, Optional ByVal vcIt_Name As String = "", _
                            Optional ByVal vnIt_Code As Integer = 0) As Integer
        Dim vnRw As Integer = -1
        If vnName_Code = 0 Then
            vnRw = Get_Item_Row_Bycode(DT_Inq, vnIt_Code)
        Else
            vnRw = Get_Item_Row_ByName(DT_Inq, vcIt_Name)
        End If
        Return vnRw
    End Function
    ''' <summary>
    ''' Selects one company's inquiries whose nDropDown is 1, joined to GenDropDownReson on the
    ''' reason code, and passes the query with two read-only grid columns to clsList.List_call. The
    ''' company code is an Integer concatenated into the SQL text, so the default 0 queries company
    ''' 0 rather than every company. Afterwards lst.nUcode is copied into pnInq_Code when it is
    ''' positive.
    ''' </summary>
    Public Sub List_Inq_Reson(Optional ByVal vnCompCode As Integer = 0)
        Dim sqlstr As String
        sqlstr = "SELECT Gen_SalesMast_Inq.nUcode , GenDropDownReson.nDropCode , GenDropDownReson.cResons " & _
                "FROM Gen_SalesMast_Inq , GenDropDownReson " & _
                "WHERE Gen_SalesMast_Inq.nDropDownReson = GenDropDownReson.nDropCode and " & _
                "Gen_SalesMast_Inq.nDropDown = 1 and Gen_SalesMast_Inq.nCompCode = " & vnCompCode.ToString

        Dim lst As New clsList
        Dim ColDef As Object()

        ' Each MappingName must equal a column name in the SELECT, nUcode here and cResons below,
        ' for the grid column to bind to it.
        Dim GridCol1 As New DataGridTextBoxColumn
        With GridCol1
            .HeaderText = "Inquery No."
            .MappingName = "nUcode"
            .Width = 70
            .ReadOnly = True
        End With
        Dim GridCol2 As New DataGridTextBoxColumn
        With GridCol2
            .HeaderText = "Drop Down Reson"
            .MappingName = "cResons"
            .Width = 250
            .ReadOnly = True
        End With
        ' ColDef(0) and ColDef(1) are passed to List_call as separate arguments, in the order the
        ' columns are built.
        ColDef = {GridCol1, GridCol2}
        lst.List_call(sqlstr, "Avilable Inquery", ColDef(0), ColDef(1))
        If lst.nUcode > 0 Then
            pnInq_Code = lst.nUcode
        End If
    End Sub
End Class
