' Stores and retrieves purchase quotations in the database through stored procedures, and lets the
' user pick a quotation from a list dialog. Update_Quat is the write entry point: it hands a
' header, an item table and a tax table to Add_Quat or Edit_Quat, or passes only a drop-down flag
' and reason to Edit_Quat_Reson. Add_Quat and Edit_Quat write the header first, then the items
' through Add_Quat_Item, then the tax rows through Update_Tax. All of these run on the connection
' and transaction the caller supplies, and none of them commits or rolls back. Get_Quat_Detail
' opens its own connection and copies one quotation's output parameters into the public fields,
' while List_Quat and List_Quat_Reson leave the chosen quotation's key in pnQuat_No.
Imports System.Data.SqlClient
Public Class clsPurchaseQuatation1
    Public Ds_QuatItem As DataTable
#Region "Property`s"
    ''' <summary>
    ''' The pn/pc fields below are filled by Get_Quat_Detail from the stored procedure's output
    ''' parameters. The write methods never read them; every value they save comes in through
    ''' Update_Quat's arguments.
    ''' </summary>
    Public pnPartycode As Double = 0
    Public pnContcode As Double = 0
    Public pnInq_no As Double = 0
    Public pdDate As Date
    Public pnSalesExec As Double = 0
    Public pcRef_no As String
    Public pnExciseAmt As Double = 0
    Public pnExciseper As Double = 0
    Public pnSalesTaxNo As Double
    Public pnSalesTaxPer As Double
    Public pnSalesTaxAmt As Double
    Public pnDiscPer As Double
    Public pnDiscAmt As Double
    Public pnPackingAmt As Double
    Public pnPackingPer As Double
    Public pnSurcharge As Double
    Public pnSurchargeAmt As Double
    Public pnTransportAmt As Double
    Public pnTransportPer As Double
    Public pcDel_Place As String
    Public pnValidity As Integer
    Public pcComment As String
    Public pnCompCode As Integer
    Public pnComp_Srno As Double
    Public pcComp_srno As String
    ''' <summary>
    ''' Key of the current quotation. List_Quat and List_Quat_Reson set it when the user picks a row
    ''' with a positive key. Add_Quat sets it only after the header, items and taxes have all been
    ''' written.
    ''' </summary>
    Public pnQuat_No As Double
    Public pcSalesExec As String
    Public pcContName As String
    Public pcPartyName As String
    Public pnSalesTaxPara As Integer
    Public pnExcisePara As Integer
    Public pnItDiscPara As Integer
    Public pnDiscPara As Integer
    Public pnSurPara As Integer
    Public pnPkgPara As Integer
    Public pnTrnPara As Integer
    Public pcTrnMode As String
    ''' <summary>
    ''' Get_Quat_Detail sets this to 0 when the procedure returns a database null.
    ''' </summary>
    Public pnInq_Compsrno As Double
    Public pnPayDays As Integer
    Public pnPayMode As Integer
    Public pcPayMode As String
    ''' <summary>
    ''' List_Quat checks this field: the value 1 leaves its query string empty, and any other value
    ''' builds the date-range query.
    ''' </summary>
    Public nList_Year As Integer = 0
    Public pnCurrency As Integer = 0
    Public dED_Date As Date
    Public dST_date As Date
    Public cYear_Name As String
    Public pnDropDown As Integer
    Public pnDropDownReson As Double
#End Region
    Public Function Update_Quat(ByVal SqlConn As SqlConnection, _
                                 ByVal SqlTrn As SqlTransaction, _
                                 ByVal Ad As Integer, _
                                 ByVal DT_InqItem As DataTable, _
                                 ByVal DT_TaxTabl As DataTable, _
                                 ByVal dSt_date As Date, _
                                 ByVal dEd_date As Date, _
                                 Optional ByVal vnSale_Exec As Double = 0, _
                                 Optional ByVal vnCompCode As Integer = 0, _
                                 Optional ByVal vnPrtCode As Integer = 0, _
                                 Optional ByVal vnContCode As Integer = 0, _
                                 Optional ByVal vdQuatDate As Date = #12/12/2001#, _
                                 Optional ByVal vcRefNo As String = "", _
                                 Optional ByVal vcComment As String = "", _
                                 Optional ByVal vnExciseAmt As Double = 0, _
                                 Optional ByVal vnExciseper As Double = 0, _
                                 Optional ByVal vnSalesTaxNo As Double = 0, _
                                 Optional ByVal vnSalesTaxPer As Double = 0, _
                                 Optional ByVal vnSalesTaxAmt As Double = 0, _
                                 Optional ByVal vnDiscPer As Double = 0, _
                                 Optional ByVal vnDiscAmt As Double = 0, _
                                 Optional ByVal vnPackingAmt As Double = 0, _
                                 Optional ByVal vnPackingPer As Double = 0, _
                                 Optional ByVal vnSurcharge As Double = 0, _
                                 Optional ByVal vnSurchargeAmt As Double = 0, _
                                 Optional ByVal vnTransportAmt As Double = 0, _
                                 Optional ByVal vnTransportPer As Double = 0, _
                                 Optional ByVal vcDel_Place As String = "", _
                                 Optional ByVal vnValidity As Integer = 0, _
                                 Optional ByVal vnInq_No As Double = 0, _
                                 Optional ByVal vnUcode As Double = 0, _
                                 Optional ByVal vnExcisePerameter As Integer = 0, _
                                 Optional ByVal vnSalesTaxPerameter As Integer = 0, _
                                 Optional ByVal vnDiscPerameter As Integer = 0, _
                                 Optional ByVal vnPackingPerameter As Integer = 0, _
                                 Optional ByVal vnSurchargePerameter As Integer = 0, _
                                 Optional ByVal vnTransportParameter As Integer = 0, _
                                 Optional ByVal vnItDisc As Integer = 0, _
                                 Optional ByVal vcTrnThrough As String = "", _
                                 Optional ByVal vnPayDays As Integer = 0, _
                                 Optional ByVal vnPayMode As Integer = 0, _
                                 Optional ByVal vnDropDown As Integer = 0, _
                                 Optional ByVal vnDropDownReson As Double = 0, _
                                 Optional ByVal ADD_EDIT_TAX As Boolean = False, _
                                 Optional ByVal vnCurrency As Integer = 0 _
                                 ) As Boolean
        ' Case 3 has no body, and any Ad outside 0 to 2 ends the Select without a Return. The
        ' Function then yields the Boolean default, False, and nothing is written.
        Select Case Ad
            Case 0
                ' Add_Quat receives everything after SqlTrn as one ParamArray, so it reads values
                ' purely by position. ary(0) is the item table, ary(1) and ary(2) are the year
                ' dates, ary(4) is the company code, ary(25) is the inquiry number, ary(26) is the
                ' key, ary(33) is vnItDisc, ary(39) is the tax table and ary(40) is the currency.
                ' Adding, removing or reordering any argument here shifts every index that
                ' follows.
                Return Add_Quat(SqlConn, _
                                SqlTrn, _
                                DT_InqItem, _
                                dSt_date, _
                                dEd_date, _
                                vnSale_Exec, _
                                vnCompCode, _
                                vnPrtCode, _
                                vnContCode, _
                                vdQuatDate, _
                                vcRefNo, _
                                vcComment, _
                                vnExciseAmt, _
                                vnExciseper, _
                                vnSalesTaxNo, _
                                vnSalesTaxPer, _
                                vnSalesTaxAmt, _
                                vnDiscPer, _
                                vnDiscAmt, _
                                vnPackingAmt, _
                                vnPackingPer, _
                                vnSurcharge, _
                                vnSurchargeAmt, _
                                vnTransportAmt, _
                                vnTransportPer, _
                                vcDel_Place, _
                                vnValidity, _
                                vnInq_No, _
                                vnUcode, _
                                vnExcisePerameter, _
                                vnSalesTaxPerameter, _
                                vnDiscPerameter, _
                                vnPackingPerameter, _
                                vnSurchargePerameter, _
                                vnTransportParameter, _
                                vnItDisc, _
                                vcTrnThrough, _
                                vnPayDays, _
                                vnPayMode, _
                                vnDropDown, _
                                vnDropDownReson, _
                                DT_TaxTabl, _
                                vnCurrency)
            Case 1
                ' This list matches the add call except that ADD_EDIT_TAX is inserted before
                ' vnCurrency. The currency therefore lands at ary(41) in Edit_Quat instead of
                ' ary(40), and Edit_Quat's index for it must move if either list changes.
                Return Edit_Quat(SqlConn, _
                                 SqlTrn, _
                                 DT_InqItem, _
                                 dSt_date, _
                                 dEd_date, _
                                 vnSale_Exec, _
                                 vnCompCode, _
                                 vnPrtCode, _
                                 vnContCode, _
                                 vdQuatDate, _
                                 vcRefNo, _
                                 vcComment, _
                                 vnExciseAmt, _
                                 vnExciseper, _
                                 vnSalesTaxNo, _
                                 vnSalesTaxPer, _
                                 vnSalesTaxAmt, _
                                 vnDiscPer, _
                                 vnDiscAmt, _
                                 vnPackingAmt, _
                                 vnPackingPer, _
                                 vnSurcharge, _
                                 vnSurchargeAmt, _
                                 vnTransportAmt, _
                                 vnTransportPer, _
                                 vcDel_Place, _
                                 vnValidity, _
                                 vnInq_No, _
                                 vnUcode, _
                                 vnExcisePerameter, _
                                 vnSalesTaxPerameter, _
                                 vnDiscPerameter, _
                                 vnPackingPerameter, _
                                 vnSurchargePerameter, _
                                 vnTransportParameter, _
                                 vnItDisc, _
                                 vcTrnThrough, _
                                 vnPayDays, _
                                 vnPayMode, _
                                 vnDropDown, _
                                 vnDropDownReson, _
                                 DT_TaxTabl, _
                                 ADD_EDIT_TAX, _
                                 vnCurrency)
            Case 2
                ' Only the drop-down flag, the reason and vnUcode, used as the quotation key, are
                ' passed on. All other arguments are ignored for Ad = 2.
                Return Edit_Quat_Reson(SqlConn, _
                                       SqlTrn, _
                                       vnDropDown, _
                                       vnDropDownReson, _
                                       vnUcode)
            Case 3
        End Select
    End Function
    ''' <summary>
    ''' Builds a query of quotations for one company whose date lies in the given range, both ends
    ''' included, sorted by company serial number. It then shows that query in a clsList pick list.
    ''' The chosen key is left in pnQuat_No; if nothing with a positive key comes back, pnQuat_No
    ''' keeps its previous value.
    ''' </summary>
    Public Sub List_Quat(Optional ByVal vdST_Date As Date = #12/12/2004#, _
                         Optional ByVal vdED_Date As Date = #12/12/2005#, _
                         Optional ByVal vnCompCode As Integer = 0)
        Dim vcColumns() As Object
        Dim vcList As clsList

        Dim vcTextBox0 As DataGridTextBoxColumn
        Dim vcTextBox1 As DataGridTextBoxColumn
        Dim vcTextBox2 As DataGridTextBoxColumn
        Dim vcTextBox3 As DataGridTextBoxColumn
        Dim vcTextBox4 As DataGridTextBoxColumn
        Dim Quer As String

        If (nList_Year = 1) Then
            Quer = ""
        Else
            ' Each range bound is written into the SQL text as month/day/year without zero
            ' padding. For example, 5 March 2024 becomes '3/5/2024'. The inner Convert parses that
            ' string with the session's date-format setting, so the server must read it
            ' month-first for the range to mean what the caller passed. The inner joins drop any
            ' quotation whose party or contact row is missing.
            Quer = "SELECT Gen_PurchaseMast_Quat.nUcode as nUcode,Gen_PurchaseMast_Quat.dDate as dDate, Gen_PurchaseMast_Quat.nComp_Srno as nComp_Srno, Gen_PurchaseMast_Quat.cComp_srno as cComp_srno,Gen_PurchaseMast_Quat.cRef_no as cRefno,GenPartyInfo.cPartyName as  cPartyName,GenPartyContact.cContName as cContName FROM Gen_PurchaseMast_Quat,  GenPartyInfo,GenPartyContact where  Gen_PurchaseMast_Quat.nPartyCode = GenPartyInfo.nPartyCode  And  GenPartyContact.nPContCode = Gen_PurchaseMast_Quat.nContCode And  Convert(Datetime,Gen_PurchaseMast_Quat.dDate,103) >=  Convert(Datetime,Convert(Datetime,'" & vdST_Date.Date.Month & "/" & vdST_Date.Date.Day & "/" & vdST_Date.Date.Year & "'),103) And  Convert(Datetime,Gen_PurchaseMast_Quat.dDate,103) <=  Convert(Datetime,Convert(Datetime,'" & vdED_Date.Date.Month & "/" & vdED_Date.Date.Day & "/" & vdED_Date.Date.Year & "'),103) And  Gen_PurchaseMast_Quat.nCompCode = " & vnCompCode & " Order by Gen_PurchaseMast_Quat.nComp_Srno"
        End If
        vcList = New clsList()

        vcTextBox0 = New DataGridTextBoxColumn()
        With vcTextBox0
            ' This column carries the key nUcode that the list reports back. Its width of 2 keeps
            ' it practically invisible in the grid.
            .HeaderText = "nUcode"
            .MappingName = "nUcode"
            .Width = 2
            .ReadOnly = True
        End With
        vcTextBox1 = New DataGridTextBoxColumn()
        With vcTextBox1
            .HeaderText = "Quat. No"
            .MappingName = "nComp_Srno"
            .Width = 50
            .ReadOnly = True
        End With
        vcTextBox2 = New DataGridTextBoxColumn()
        With vcTextBox2
            .HeaderText = "Date"
            .MappingName = "dDate"
            .Width = 70
            .ReadOnly = True
        End With
        vcTextBox3 = New DataGridTextBoxColumn()
        With vcTextBox3
            .HeaderText = "Party Name"
            .MappingName = "cPartyName"
            .Width = 175
            .ReadOnly = True
        End With
        vcTextBox4 = New DataGridTextBoxColumn()
        With vcTextBox4
            .HeaderText = "Contect Person"
            .MappingName = "cContName"
            .Width = 175
            .ReadOnly = True
        End With

        ' ReDim with an upper bound of 4 gives five slots, indexes 0 to 4, one for each column
        ' built above.
        ReDim vcColumns(4)
        vcColumns(0) = vcTextBox0
        vcColumns(1) = vcTextBox1
        vcColumns(2) = vcTextBox2
        vcColumns(3) = vcTextBox3
        vcColumns(4) = vcTextBox4

        ' The columns go to List_call in display order, after the query and the dialog title.
        vcList.List_call(Quer, "Avilable Purchase Order", vcColumns(0), vcColumns(1), vcColumns(2), vcColumns(3), vcColumns(4))

        ' The selection is copied only when it is positive, so a 0 or negative result leaves the
        ' previously chosen quotation in place.
        If (vcList.nUcode > 0) Then
            pnQuat_No = vcList.nUcode
        End If

    End Sub
    ''' <summary>
    ''' Loads one quotation by key through Send_PurchaseMast_Quat and copies each output parameter
    ''' into the matching public field. It runs on a fresh GeneralConnection opened here rather than
    ''' on any caller transaction. The Function declares no return type and returns nothing useful,
    ''' so callers read the fields afterwards.
    ''' </summary>
    Function Get_Quat_Detail(ByVal Quat_no As Double)
        Dim Conn As New GeneralConnection
        Conn.cnn("OPEN")
        Dim com As SqlCommand
        com = New SqlCommand
        With com
            .CommandType = CommandType.StoredProcedure
            .Connection = Conn.Business_conn
            .CommandText = "[Send_PurchaseMast_Quat]"

            With .Parameters
                ' The company code is always sent as 0, so only Quat_no selects the quotation as
                ' far as this call is concerned.
                .Add(New SqlParameter("@vnCompCode", SqlDbType.Int)).Value = 0
                .Add(New SqlParameter("@vnUcode", SqlDbType.Float)).Value = Quat_no
                .Add(New SqlParameter("@vnComp_Srno", SqlDbType.Float)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vcComp_srno", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vdDate", SqlDbType.DateTime)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vcRef_no", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnPartyCode", SqlDbType.Float)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnContCode", SqlDbType.Float)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vcComment", SqlDbType.VarChar, 500)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vcDel_Place", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnValidity", SqlDbType.Int)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnSalesExec", SqlDbType.Float)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnExciseAmt", SqlDbType.Float)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnExciseper", SqlDbType.Float)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnSalesTaxNo", SqlDbType.Float)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnSalesTaxPer", SqlDbType.Float)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnSalesTaxAmt", SqlDbType.Float)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnDiscPer", SqlDbType.Float)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnDiscAmt", SqlDbType.Float)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnPackingAmt", SqlDbType.Float)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnPackingPer", SqlDbType.Float)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnSurcharge", SqlDbType.Float)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnSurchargeAmt", SqlDbType.Float)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnTransportAmt", SqlDbType.Float)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnTransportPer", SqlDbType.Float)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnInq_No", SqlDbType.Float)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vcPartyName", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vcContPerson", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vcSaleExec", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnExcisePerameter", SqlDbType.Int)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnSalesTaxPerameter", SqlDbType.Int)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnDiscPerameter", SqlDbType.Int)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnPackingPerameter", SqlDbType.Int)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnSurchargePerameter", SqlDbType.Int)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnTransportParameter", SqlDbType.Int)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vcTrnThrough", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnInq_CompSrno", SqlDbType.Float)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnPayDays", SqlDbType.Int)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnPayMode", SqlDbType.Int)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vcPayMode", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnDropDown", SqlDbType.Int)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnDropDownReson", SqlDbType.Float)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnCurrency", SqlDbType.Int)).Direction = ParameterDirection.Output
            End With
            ' On a SqlException the error text is shown and control jumps to quitpath. None of the
            ' fields below are assigned, so they keep whatever values they held before the call.
            Try
                .ExecuteNonQuery()
            Catch sExc As SqlException
                MessageBox.Show(sExc.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                GoTo quitpath
            End Try

            ' These outputs are assigned without a DBNull check and must come back non-null. A
            ' database null converted into a Double, Date or String field raises an exception
            ' here, and this method does not catch it.
            pnComp_Srno = .Parameters("@vnComp_Srno").Value
            pcComp_srno = .Parameters("@vcComp_srno").Value
            pdDate = .Parameters("@vdDate").Value
            pcRef_no = .Parameters("@vcRef_no").Value
            pnPartycode = .Parameters("@vnPartyCode").Value
            pnContcode = .Parameters("@vnContCode").Value
            pcPartyName = .Parameters("@vcPartyName").Value
            pcContName = .Parameters("@vcContPerson").Value
            pcComment = .Parameters("@vcComment").Value
            pcDel_Place = .Parameters("@vcDel_Place").Value
            ' A null sales-executive name becomes a single space, not an empty string.
            pcSalesExec = IIf(IsDBNull(.Parameters("@vcSaleExec").Value), " ", .Parameters("@vcSaleExec").Value)
            pnExciseAmt = .Parameters("@vnExciseAmt").Value
            pnExciseper = .Parameters("@vnExciseper").Value
            pnSalesTaxNo = .Parameters("@vnSalesTaxNo").Value
            pnSalesTaxPer = .Parameters("@vnSalesTaxPer").Value
            pnSalesTaxAmt = .Parameters("@vnSalesTaxAmt").Value
            pnDiscPer = .Parameters("@vnDiscPer").Value
            pnDiscAmt = .Parameters("@vnDiscAmt").Value
            pnPackingAmt = .Parameters("@vnPackingAmt").Value
            pnPackingPer = .Parameters("@vnPackingPer").Value
            pnSurcharge = .Parameters("@vnSurcharge").Value
            pnSurchargeAmt = .Parameters("@vnSurchargeAmt").Value
            pnTransportAmt = .Parameters("@vnTransportAmt").Value
            pnTransportPer = .Parameters("@vnTransportPer").Value
            pnValidity = .Parameters("@vnValidity").Value
            pnSalesTaxPara = .Parameters("@vnSalesTaxPerameter").Value
            pnExcisePara = .Parameters("@vnExcisePerameter").Value
            pnDiscPara = .Parameters("@vnDiscPerameter").Value
            pnSurPara = .Parameters("@vnSurchargePerameter").Value
            pnPkgPara = .Parameters("@vnPackingPerameter").Value
            pnTrnPara = .Parameters("@vnTransportParameter").Value
            pcTrnMode = .Parameters("@vcTrnThrough").Value
            pnInq_no = .Parameters("@vnInq_no").Value
            ' A null inquiry company serial becomes 0, as does a null @vnInq_CompSrno.
            pnInq_Compsrno = IIf(IsDBNull(.Parameters("@vnInq_CompSrno").Value), 0, .Parameters("@vnInq_CompSrno").Value)
            pnValidity = .Parameters("@vnValidity").Value
            pnSalesExec = .Parameters("@vnSalesExec").Value
            pnPayDays = .Parameters("@vnPayDays").Value
            pnPayMode = .Parameters("@vnPayMode").Value
            ' A null pay-mode name becomes an empty string, unlike the single space used for the
            ' sales executive above.
            If Not IsDBNull(.Parameters("@vcPayMode").Value) Then
                pcPayMode = .Parameters("@vcPayMode").Value
            Else
                pcPayMode = ""
            End If
            pnDropDown = .Parameters("@vnDropDown").Value
            pnDropDownReson = .Parameters("@vnDropDownReson").Value
            pnCurrency = .Parameters("@vnCurrency").Value
        End With
quitpath:
    End Function
    Private Function Add_Quat(ByVal SqlConn As SqlConnection, _
                              ByVal SqlTrn As SqlTransaction, _
                              ByVal ParamArray ary() As Object) As Boolean

        Try
            Dim com As SqlCommand
            com = New SqlCommand
            With com
                .Connection = SqlConn
                .Transaction = SqlTrn
                .CommandType = CommandType.StoredProcedure
                .CommandText = "[PurchaseMast_Quat]"

                With .Parameters
                    ' @AD tells [PurchaseMast_Quat] which operation to perform: 0 here, 1 in
                    ' Edit_Quat and 2 in Edit_Quat_Reson.
                    .Add(New SqlParameter("@AD", SqlDbType.Int)).Value = 0
                    .Add(New SqlParameter("@ST_YR", SqlDbType.DateTime)).Value = ary(1)
                    .Add(New SqlParameter("@ED_YR", SqlDbType.DateTime)).Value = ary(2)
                    .Add(New SqlParameter("@vnSalesExec", SqlDbType.Float)).Value = ary(3)
                    .Add(New SqlParameter("@vnCompCode", SqlDbType.Int)).Value = ary(4)
                    .Add(New SqlParameter("@vnPartyCode", SqlDbType.Float)).Value = ary(5)
                    .Add(New SqlParameter("@vnContCode", SqlDbType.Float)).Value = ary(6)
                    .Add(New SqlParameter("@vdDate", SqlDbType.DateTime)).Value = ary(7)
                    .Add(New SqlParameter("@vcRef_no", SqlDbType.VarChar, 50)).Value = ary(8)
                    .Add(New SqlParameter("@vcComment", SqlDbType.VarChar, 500)).Value = ary(9)
                    .Add(New SqlParameter("@vnExciseAmt", SqlDbType.Float)).Value = ary(10)
                    .Add(New SqlParameter("@vnExciseper", SqlDbType.Float)).Value = ary(11)
                    .Add(New SqlParameter("@vnSalesTaxNo", SqlDbType.Float)).Value = ary(12)
                    .Add(New SqlParameter("@vnSalesTaxPer", SqlDbType.Float)).Value = ary(13)
                    .Add(New SqlParameter("@vnSalesTaxAmt", SqlDbType.Float)).Value = ary(14)
                    .Add(New SqlParameter("@vnDiscPer", SqlDbType.Float)).Value = ary(15)
                    .Add(New SqlParameter("@vnDiscAmt", SqlDbType.Float)).Value = ary(16)
                    .Add(New SqlParameter("@vnPackingAmt", SqlDbType.Float)).Value = ary(17)
                    .Add(New SqlParameter("@vnPackingPer", SqlDbType.Float)).Value = ary(18)
                    .Add(New SqlParameter("@vnSurcharge", SqlDbType.Float)).Value = ary(19)
                    .Add(New SqlParameter("@vnSurchargeAmt", SqlDbType.Float)).Value = ary(20)
                    .Add(New SqlParameter("@vnTransportAmt", SqlDbType.Float)).Value = ary(21)
                    .Add(New SqlParameter("@vnTransportPer", SqlDbType.Float)).Value = ary(22)
                    .Add(New SqlParameter("@vcDel_Place", SqlDbType.VarChar, 50)).Value = ary(23)
                    .Add(New SqlParameter("@vnValidity", SqlDbType.Int)).Value = ary(24)

                    ' A new quotation has no key yet, so 0 is sent. The key the procedure assigns
                    ' comes back in @vnUcode_OUT, and the serial in @vnComp_srno_OUT.
                    .Add(New SqlParameter("@vnUcode", SqlDbType.Float)).Value = 0
                    .Add(New SqlParameter("@vnMedia", SqlDbType.Int)).Value = 0
                    .Add(New SqlParameter("@vnInq_No", SqlDbType.Float)).Value = ary(25)
                    .Add(New SqlParameter("@vnComp_Srno", SqlDbType.Float)).Value = 0
                    .Add(New SqlParameter("@vcComp_srno", SqlDbType.VarChar, 50)).Value = 0
                    .Add(New SqlParameter("@vnUcode_OUT", SqlDbType.Float)).Direction = ParameterDirection.Output
                    .Add(New SqlParameter("@vnComp_srno_OUT", SqlDbType.Float)).Direction = ParameterDirection.Output
                    .Add(New SqlParameter("@vnExcisePerameter", SqlDbType.Int)).Value = ary(27)
                    .Add(New SqlParameter("@vnSalesTaxPerameter", SqlDbType.Int)).Value = ary(28)
                    .Add(New SqlParameter("@vnDiscPerameter", SqlDbType.Int)).Value = ary(29)
                    .Add(New SqlParameter("@vnPackingPerameter", SqlDbType.Int)).Value = ary(30)
                    .Add(New SqlParameter("@vnSurchargePerameter", SqlDbType.Int)).Value = ary(31)
                    .Add(New SqlParameter("@vnTransportParameter", SqlDbType.Int)).Value = ary(32)
                    .Add(New SqlParameter("@vcTrnThrough", SqlDbType.VarChar, 50)).Value = ary(34)
                    .Add(New SqlParameter("@vnPayDays", SqlDbType.Int)).Value = ary(35)
                    .Add(New SqlParameter("@vnPayMode", SqlDbType.Int)).Value = ary(36)
                    .Add(New SqlParameter("@vnDropDown", SqlDbType.Int)).Value = ary(37)
                    .Add(New SqlParameter("@vnDropDownReson", SqlDbType.Float)).Value = ary(38)
                    .Add(New SqlParameter("@vnCurrency", SqlDbType.Int)).Value = ary(40)
                End With
                Try
                    .ExecuteNonQuery()
                Catch sExc As SqlException
                    MessageBox.Show(sExc.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error) : Return False
                End Try
                ' Items and taxes are written only when the returned key is positive. A
                ' non-positive key skips them, leaves pnQuat_No unchanged, and still returns True.
                If .Parameters("@vnUcode_OUT").Value > 0 Then
                    ' The company code is read back from the @vnCompCode parameter, which still
                    ' holds ary(4). ary(0) supplies the item rows and ary(33) is passed as
                    ' vnItDisc.
                    If Not Add_Quat_Item(SqlTrn, ary(0), .Parameters("@vnUcode_OUT").Value, .Parameters("@vnCompCode").Value, SqlConn, ary(33)) Then
                        ' Add_Quat_Item has already shown its own error text before returning
                        ' False. This throw adds a second message from the outer Catch, and the
                        ' method then returns False.
                        Throw New Exception(GlbMsgItemFail)
                    End If
                    If Not Update_Tax(SqlConn, SqlTrn, ary(39), .Parameters("@vnUcode_OUT").Value) Then
                        Throw New Exception(GlbMsgTaxFail)
                    End If
                    ' pnQuat_No is reached only after both the item insert and the tax insert have
                    ' succeeded. Any earlier failure leaves it at its old value.
                    pnQuat_No = .Parameters("@vnUcode_OUT").Value

                End If
            End With
        Catch oExc As Exception
            MsgBox(oExc.Message)
            Return False
        End Try
        Return True
    End Function
    Private Function Add_Quat_Item(ByVal SqlTrn As SqlTransaction, _
                                   ByVal DT_Item As DataTable, _
                                   ByVal vnUcode As Double, _
                                   ByVal vnCompCode As Double, _
                                   ByVal Conn1 As SqlConnection, _
                                   Optional ByVal vnItDisc As Integer = 0) As Boolean
        Try
            Dim i As Integer = 0
            Dim Last As Integer = DT_Item.Rows.Count - 1

            ' One command and one set of parameters is built once and reused for every row. Only
            ' the values are overwritten before each ExecuteNonQuery, so every parameter must be
            ' assigned inside the loop or the previous row's value would be sent again.
            Dim com As New SqlCommand
            With com
                .Connection = Conn1
                .Transaction = SqlTrn
                .CommandType = CommandType.StoredProcedure
                .CommandText = "[PurchaseItem_Quat]"
                With .Parameters
                    ' These zero values are placeholders. The loop replaces each one before any
                    ' execution.
                    .Add(New SqlParameter("@AD", SqlDbType.Int)).Value = 0
                    .Add(New SqlParameter("@vnItCode", SqlDbType.Float)).Value = 0
                    .Add(New SqlParameter("@vcItDesc", SqlDbType.VarChar, 50)).Value = 0
                    .Add(New SqlParameter("@vnQty", SqlDbType.Float)).Value = 0
                    .Add(New SqlParameter("@vnCompCode", SqlDbType.Int)).Value = 0
                    .Add(New SqlParameter("@vnQuat_No", SqlDbType.Float)).Value = 0
                    .Add(New SqlParameter("@vnUcode", SqlDbType.Float)).Value = 0
                    .Add(New SqlParameter("@vnDiscAmt", SqlDbType.Float)).Value = 0
                    .Add(New SqlParameter("@vnDiscPer", SqlDbType.Float)).Value = 0
                    .Add(New SqlParameter("@vnRate", SqlDbType.Float)).Value = 0
                    .Add(New SqlParameter("@vnDiscPerameter", SqlDbType.Int)).Value = 0
                    .Add(New SqlParameter("@vnSGST", SqlDbType.Float)).Value = 0
                    .Add(New SqlParameter("@vnCGST", SqlDbType.Float)).Value = 0
                    .Add(New SqlParameter("@vnIGST", SqlDbType.Float)).Value = 0
                    .Add(New SqlParameter("@vnCess", SqlDbType.Float)).Value = 0
                End With
                For i = 0 To Last
                    ' Only rows whose DORN column equals 0 are sent. DT_Item must contain DORN,
                    ' nItCode, cItDesc, nQty, nDiscAmt, nDiscPer, nRate, nDiscPerameter, nSGST,
                    ' nCGST, nIGST and nCess, or the row lookup throws and the outer Catch returns
                    ' False.
                    If DT_Item.Rows(i).Item("DORN") = 0 Then
                        .Parameters("@AD").Value = 0
                        .Parameters("@vnItCode").Value = DT_Item.Rows(i).Item("nItCode")
                        .Parameters("@vcItDesc").Value = DT_Item.Rows(i).Item("cItDesc")
                        .Parameters("@vnQty").Value = DT_Item.Rows(i).Item("nQty")
                        .Parameters("@vnCompCode").Value = vnCompCode
                        .Parameters("@vnQuat_No").Value = vnUcode
                        ' @vnUcode is 0 on every row, so no row is tied to an existing item key.
                        ' In Edit_Quat this means every item is inserted fresh, after the old ones
                        ' have been deleted.
                        .Parameters("@vnUcode").Value = 0
                        .Parameters("@vnDiscAmt").Value = DT_Item.Rows(i).Item("nDiscAmt")
                        .Parameters("@vnDiscPer").Value = DT_Item.Rows(i).Item("nDiscPer")
                        .Parameters("@vnRate").Value = DT_Item.Rows(i).Item("nRate")
                        .Parameters("@vnDiscPerameter").Value = DT_Item.Rows(i).Item("nDiscPerameter")
                        .Parameters("@vnSGST").Value = DT_Item.Rows(i).Item("nSGST")
                        .Parameters("@vnCGST").Value = DT_Item.Rows(i).Item("nCGST")
                        .Parameters("@vnIGST").Value = DT_Item.Rows(i).Item("nIGST")
                        .Parameters("@vnCess").Value = DT_Item.Rows(i).Item("nCess")
                        Try
                            ' The first failing row shows its error and returns False at once.
                            ' Later rows are not attempted, and earlier rows remain pending in
                            ' SqlTrn.
                            .ExecuteNonQuery()
                        Catch sExc As SqlException
                            MessageBox.Show(sExc.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error) : Return False
                        End Try
                    End If
                Next
            End With

        Catch oExc As Exception
            MsgBox(oExc.Message)
            Return False
        End Try
        Return True
    End Function
    Private Function Edit_Quat(ByVal SqlConn As SqlConnection, _
                               ByVal SqlTrn As SqlTransaction, _
                               ByVal ParamArray ary() As Object) As Boolean

        Try

            Dim com As SqlCommand
            com = New SqlCommand
            With com
                .Connection = SqlConn
                .Transaction = SqlTrn
                .CommandType = CommandType.StoredProcedure
                .CommandText = "[PurchaseMast_Quat]"

                With .Parameters
                    .Add(New SqlParameter("@AD", SqlDbType.Int)).Value = 1
                    .Add(New SqlParameter("@ST_YR", SqlDbType.DateTime)).Value = ary(1)
                    .Add(New SqlParameter("@ED_YR", SqlDbType.DateTime)).Value = ary(2)
                    .Add(New SqlParameter("@vnSalesExec", SqlDbType.Float)).Value = ary(3)
                    .Add(New SqlParameter("@vnCompCode", SqlDbType.Int)).Value = ary(4)
                    .Add(New SqlParameter("@vnPartyCode", SqlDbType.Float)).Value = ary(5)
                    .Add(New SqlParameter("@vnContCode", SqlDbType.Float)).Value = ary(6)
                    .Add(New SqlParameter("@vdDate", SqlDbType.DateTime)).Value = ary(7)
                    .Add(New SqlParameter("@vcRef_no", SqlDbType.VarChar, 50)).Value = ary(8)
                    .Add(New SqlParameter("@vcComment", SqlDbType.VarChar, 500)).Value = ary(9)
                    .Add(New SqlParameter("@vnExciseAmt", SqlDbType.Float)).Value = ary(10)
                    .Add(New SqlParameter("@vnExciseper", SqlDbType.Float)).Value = ary(11)
                    .Add(New SqlParameter("@vnSalesTaxNo", SqlDbType.Float)).Value = ary(12)
                    .Add(New SqlParameter("@vnSalesTaxPer", SqlDbType.Float)).Value = ary(13)
                    .Add(New SqlParameter("@vnSalesTaxAmt", SqlDbType.Float)).Value = ary(14)
                    .Add(New SqlParameter("@vnDiscPer", SqlDbType.Float)).Value = ary(15)
                    .Add(New SqlParameter("@vnDiscAmt", SqlDbType.Float)).Value = ary(16)
                    .Add(New SqlParameter("@vnPackingAmt", SqlDbType.Float)).Value = ary(17)
                    .Add(New SqlParameter("@vnPackingPer", SqlDbType.Float)).Value = ary(18)
                    .Add(New SqlParameter("@vnSurcharge", SqlDbType.Float)).Value = ary(19)
                    .Add(New SqlParameter("@vnSurchargeAmt", SqlDbType.Float)).Value = ary(20)
                    .Add(New SqlParameter("@vnTransportAmt", SqlDbType.Float)).Value = ary(21)
                    .Add(New SqlParameter("@vnTransportPer", SqlDbType.Float)).Value = ary(22)
                    .Add(New SqlParameter("@vcDel_Place", SqlDbType.VarChar, 50)).Value = ary(23)
                    .Add(New SqlParameter("@vnValidity", SqlDbType.Int)).Value = ary(24)

                    ' Unlike the add path, the existing key is sent so the procedure knows which
                    ' header to update.
                    .Add(New SqlParameter("@vnUcode", SqlDbType.Float)).Value = ary(26)
                    .Add(New SqlParameter("@vnMedia", SqlDbType.Int)).Value = 0
                    .Add(New SqlParameter("@vnInq_No", SqlDbType.Float)).Value = ary(25)
                    .Add(New SqlParameter("@vnComp_Srno", SqlDbType.Float)).Value = 0
                    .Add(New SqlParameter("@vcComp_srno", SqlDbType.VarChar, 50)).Value = 0
                    .Add(New SqlParameter("@vnUcode_OUT", SqlDbType.Float)).Direction = ParameterDirection.Output
                    .Add(New SqlParameter("@vnComp_srno_OUT", SqlDbType.Float)).Direction = ParameterDirection.Output
                    .Add(New SqlParameter("@vnExcisePerameter", SqlDbType.Int)).Value = ary(27)
                    .Add(New SqlParameter("@vnSalesTaxPerameter", SqlDbType.Int)).Value = ary(28)
                    .Add(New SqlParameter("@vnDiscPerameter", SqlDbType.Int)).Value = ary(29)
                    .Add(New SqlParameter("@vnPackingPerameter", SqlDbType.Int)).Value = ary(30)
                    .Add(New SqlParameter("@vnSurchargePerameter", SqlDbType.Int)).Value = ary(31)
                    .Add(New SqlParameter("@vnTransportParameter", SqlDbType.Int)).Value = ary(32)
                    .Add(New SqlParameter("@vcTrnThrough", SqlDbType.VarChar, 50)).Value = ary(34)
                    .Add(New SqlParameter("@vnPayDays", SqlDbType.Int)).Value = ary(35)
                    .Add(New SqlParameter("@vnPayMode", SqlDbType.Int)).Value = ary(36)
                    .Add(New SqlParameter("@vnDropDown", SqlDbType.Int)).Value = ary(37)
                    .Add(New SqlParameter("@vnDropDownReson", SqlDbType.Float)).Value = ary(38)
                    ' The currency is read from index 41 because ADD_EDIT_TAX occupies index 40 in
                    ' the edit argument list.
                    .Add(New SqlParameter("@vnCurrency", SqlDbType.Int)).Value = ary(41)
                End With
                Try
                    .ExecuteNonQuery()
                Catch sExc As SqlException
                    MessageBox.Show(sExc.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error) : Return False
                End Try

                ' A new command object replaces com for the delete. The outer With block still
                ' refers to the header command, but only the inner With is used from here on.
                com = New SqlCommand
                With com
                    .Connection = SqlConn
                    .Transaction = SqlTrn
                    .CommandType = CommandType.StoredProcedure
                    ' The delete must run before Add_Quat_Item. Otherwise the re-sent items would
                    ' sit alongside the old ones and every line would appear twice.
                    .CommandText = "[Delete_PurchaseItem_Quat]"
                    With .Parameters
                        .Add(New SqlParameter("@vnUcode", SqlDbType.Float)).Value = ary(26)
                    End With
                    Try
                        .ExecuteNonQuery()
                    Catch sExc As SqlException
                        MessageBox.Show(sExc.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error) : Return False
                    End Try
                End With

                ' The items are deleted for any ary(26), but they are re-inserted, and the taxes
                ' re-written, only when ary(26) is positive.
                If ary(26) > 0 Then
                    If Not Add_Quat_Item(SqlTrn, ary(0), ary(26), ary(4), SqlConn, ary(33)) Then
                        Throw New Exception(GlbMsgItemFail)
                    End If
                    If Not Update_Tax(SqlConn, SqlTrn, ary(39), ary(26)) Then
                        Throw New Exception(GlbMsgTaxFail)
                    End If
                End If
            End With
        Catch oExc As Exception
            MsgBox(oExc.Message)
            Return False
        End Try
        Return True
    End Function
    Function Edit_Quat_Reson(ByVal SqlConn As SqlConnection, _
                             ByVal SqlTrn As SqlTransaction, _
                             ByVal vnDropDown As Integer, _
                             ByVal vnDropDownReson As Double, _
                             ByVal vnQuatNo As Double) As Boolean
        Try

            Dim com As SqlCommand
            com = New SqlCommand
            With com
                .Connection = SqlConn
                .Transaction = SqlTrn
                .CommandType = CommandType.StoredProcedure
                .CommandText = "[PurchaseMast_Quat]"

                With .Parameters
                    ' The procedure takes the full parameter list for every @AD value, so all of
                    ' it must be sent even though only @vnUcode, @vnDropDown and @vnDropDownReson
                    ' carry real data.
                    .Add(New SqlParameter("@AD", SqlDbType.Int)).Value = 2
                    .Add(New SqlParameter("@ST_YR", SqlDbType.DateTime)).Value = Now.Date
                    .Add(New SqlParameter("@ED_YR", SqlDbType.DateTime)).Value = Now.Date
                    .Add(New SqlParameter("@vnSalesExec", SqlDbType.Float)).Value = 0
                    .Add(New SqlParameter("@vnCompCode", SqlDbType.Int)).Value = 0
                    .Add(New SqlParameter("@vnPartyCode", SqlDbType.Float)).Value = 0
                    .Add(New SqlParameter("@vnContCode", SqlDbType.Float)).Value = 0
                    .Add(New SqlParameter("@vdDate", SqlDbType.DateTime)).Value = Now.Date
                    .Add(New SqlParameter("@vcRef_no", SqlDbType.VarChar, 50)).Value = ""
                    .Add(New SqlParameter("@vcComment", SqlDbType.VarChar, 50)).Value = ""
                    .Add(New SqlParameter("@vnExciseAmt", SqlDbType.Float)).Value = 0
                    .Add(New SqlParameter("@vnExciseper", SqlDbType.Float)).Value = 0
                    .Add(New SqlParameter("@vnSalesTaxNo", SqlDbType.Float)).Value = 0
                    .Add(New SqlParameter("@vnSalesTaxPer", SqlDbType.Float)).Value = 0
                    .Add(New SqlParameter("@vnSalesTaxAmt", SqlDbType.Float)).Value = 0
                    .Add(New SqlParameter("@vnDiscPer", SqlDbType.Float)).Value = 0
                    .Add(New SqlParameter("@vnDiscAmt", SqlDbType.Float)).Value = 0
                    .Add(New SqlParameter("@vnPackingAmt", SqlDbType.Float)).Value = 0
                    .Add(New SqlParameter("@vnPackingPer", SqlDbType.Float)).Value = 0
                    .Add(New SqlParameter("@vnSurcharge", SqlDbType.Float)).Value = 0
                    .Add(New SqlParameter("@vnSurchargeAmt", SqlDbType.Float)).Value = 0
                    .Add(New SqlParameter("@vnTransportAmt", SqlDbType.Float)).Value = 0
                    .Add(New SqlParameter("@vnTransportPer", SqlDbType.Float)).Value = 0
                    .Add(New SqlParameter("@vcDel_Place", SqlDbType.VarChar, 50)).Value = 0
                    .Add(New SqlParameter("@vnValidity", SqlDbType.Int)).Value = 0

                    .Add(New SqlParameter("@vnUcode", SqlDbType.Float)).Value = vnQuatNo
                    .Add(New SqlParameter("@vnMedia", SqlDbType.Int)).Value = 0
                    .Add(New SqlParameter("@vnInq_No", SqlDbType.Float)).Value = 0
                    .Add(New SqlParameter("@vnComp_Srno", SqlDbType.Float)).Value = 0
                    .Add(New SqlParameter("@vcComp_srno", SqlDbType.VarChar, 50)).Value = 0
                    .Add(New SqlParameter("@vnUcode_OUT", SqlDbType.Float)).Direction = ParameterDirection.Output
                    .Add(New SqlParameter("@vnComp_srno_OUT", SqlDbType.Float)).Direction = ParameterDirection.Output
                    .Add(New SqlParameter("@vnExcisePerameter", SqlDbType.Int)).Value = 0
                    .Add(New SqlParameter("@vnSalesTaxPerameter", SqlDbType.Int)).Value = 0
                    .Add(New SqlParameter("@vnDiscPerameter", SqlDbType.Int)).Value = 0
                    .Add(New SqlParameter("@vnPackingPerameter", SqlDbType.Int)).Value = 0
                    .Add(New SqlParameter("@vnSurchargePerameter", SqlDbType.Int)).Value = 0
                    .Add(New SqlParameter("@vnTransportParameter", SqlDbType.Int)).Value = 0
                    .Add(New SqlParameter("@vcTrnThrough", SqlDbType.VarChar, 50)).Value = 0
                    .Add(New SqlParameter("@vnPayDays", SqlDbType.Int)).Value = 0
                    .Add(New SqlParameter("@vnPayMode", SqlDbType.Int)).Value = 0
                    .Add(New SqlParameter("@vnDropDown", SqlDbType.Int)).Value = vnDropDown
                    .Add(New SqlParameter("@vnDropDownReson", SqlDbType.Float)).Value = vnDropDownReson
                    .Add(New SqlParameter("@vnCurrency", SqlDbType.Int)).Value = 0
                End With
                Try
                    .ExecuteNonQuery()
                Catch sExc As SqlException
                    MessageBox.Show(sExc.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error) : Return False
                End Try
            End With
        Catch oExc As Exception
            MsgBox(oExc.Message)
            Return False
        End Try
        Return True
    End Function
#Region "Function Declare For Quat Item"
    ''' <summary>
    ''' Returns the index of the first row whose cItemCode column equals vcIt_Name, or -1 if no row
    ''' matches or the table is empty. For example, if the match sits at rows 2 and 5, the result is
    ''' 2.
    ''' </summary>
    Private Function Get_Item_Row_ByName(ByVal DT_Inq As DataTable, _
                                         Optional ByVal vcIt_Name As String = "") As Integer
        Dim i As Integer = 0
        Dim last As Integer = DT_Inq.Rows.Count - 1
        Get_Item_Row_ByName = -1
        For i = 0 To last
            ' The first match wins and ends the loop, so duplicate codes further down the table
            ' are never found.
            If DT_Inq.Rows(i).Item("cItemCode") = vcIt_Name Then
                Get_Item_Row_ByName = i
                Exit For
            End If
        Next
    End Function
    ''' <summary>
    ''' Returns the index of the first row whose nIt_Code column equals vnIt_Code, or -1 if there is
    ''' none. An empty table gives -1.
    ''' </summary>
    Private Function Get_Item_Row_Bycode(ByVal DT_Inq As DataTable, _
                                         Optional ByVal vnIt_Code As Integer = 0) As Integer
        Dim i As Integer = 0
        Dim last As Integer = DT_Inq.Rows.Count - 1
        Get_Item_Row_Bycode = -1
        For i = 0 To last
            If DT_Inq.Rows(i).Item("nIt_Code") = vnIt_Code Then
                Get_Item_Row_Bycode = i
                Exit For
            End If
        Next
    End Function
    ''' <summary>
    ''' Finds the row for an item in DT_Inq. vnName_Code = 0 searches nIt_Code by vnIt_Code. Any
    ''' other value searches cItemCode by vcIt_Name, and the other argument is then ignored.
    ''' </summary>
    Function QuatItem(ByVal vnName_Code As Integer, _
                      ByVal DT_Inq As DataTable, _
                      Optional ByVal vcIt_Name As String = "", _
                      Optional ByVal vnIt_Code As Integer = 0) As Integer
        QuatItem = -1

        ' For example, QuatItem(0, dt, , 17) looks for nIt_Code = 17, while QuatItem(1, dt, "A10")
        ' looks for cItemCode = "A10".
        If vnName_Code = 0 Then
            QuatItem = Get_Item_Row_Bycode(DT_Inq, vnIt_Code)
        Else
            QuatItem = Get_Item_Row_ByName(DT_Inq, vcIt_Name)
        End If
    End Function
#End Region
    ''' <summary>
    ''' Lists the company's quotations whose nDropDown is 1, each with the reason text joined from
    ''' GenDropDownReson, and lets the user pick one. A positive chosen key is stored in pnQuat_No.
    ''' </summary>
    Public Sub List_Quat_Reson(Optional ByVal vnCompCode As Integer = 0)
        Dim Quer As String

        ' The inner join keeps only dropped quotations whose nDropDownReson matches a reason code.
        ' A dropped quotation without a matching reason does not appear.
        Quer = "SELECT Gen_PurchaseMast_Quat.nUcode , GenDropDownReson.nDropCode , GenDropDownReson.cResons " & _
                "FROM Gen_PurchaseMast_Quat , " & _
                "GenDropDownReson " & _
                "WHERE Gen_PurchaseMast_Quat.nDropDownReson = GenDropDownReson.nDropCode " & _
                "and Gen_PurchaseMast_Quat.nDropDown = 1 and Gen_PurchaseMast_Quat.nCompCode = " + _
                vnCompCode.ToString

        Dim vcColumns() As Object
        Dim vcList As clsList

        Dim vcTextBox0 As DataGridTextBoxColumn
        Dim vcTextBox1 As DataGridTextBoxColumn

        vcList = New clsList()

        vcTextBox0 = New DataGridTextBoxColumn()
        With vcTextBox0
            .HeaderText = "Quatation No."
            .MappingName = "nUcode"
            .Width = 70
            .ReadOnly = True
        End With
        vcTextBox1 = New DataGridTextBoxColumn()
        With vcTextBox1
            .HeaderText = "Drop Down Reson"
            .MappingName = "cResons"
            .Width = 250
            .ReadOnly = True
        End With

        ReDim vcColumns(1)
        vcColumns(0) = vcTextBox0
        vcColumns(1) = vcTextBox1

        vcList.List_call(Quer, "Avilable Quatation", vcColumns(0), vcColumns(1))

        ' As in List_Quat, a non-positive result keeps the previously selected quotation number.
        If (vcList.nUcode > 0) Then
            pnQuat_No = vcList.nUcode
        End If
    End Sub
    ''' <summary>
    ''' Sends each row of DT_TaxTable to [PurchaseMast_Quat_Tax] under the quotation key vnSalOrdNo,
    ''' reusing one command for all rows. An empty table sends nothing and returns True. The first
    ''' failing row shows its message and returns False, and the rows already sent stay in the
    ''' caller's transaction.
    ''' </summary>
    Function Update_Tax(ByVal SqlConn As SqlConnection, _
                        ByVal SqlTrn As SqlTransaction, _
                        ByVal DT_TaxTable As DataTable, _
                        Optional ByVal vnSalOrdNo As Double = 0 _
                        ) As Boolean
        Try
            Dim i As Integer = 0
            Dim com As New SqlCommand
            With com
                .Connection = SqlConn
                .Transaction = SqlTrn
                .CommandText = "[PurchaseMast_Quat_Tax]"
                .CommandType = CommandType.StoredProcedure
                With .Parameters
                    .Add(New SqlParameter("@vnUCode", SqlDbType.Float)).Value = 0
                    .Add(New SqlParameter("@vnSalOrdNo", SqlDbType.Float)).Value = 0
                    .Add(New SqlParameter("@vnTaxCode", SqlDbType.Float)).Value = 0
                    .Add(New SqlParameter("@vnTaxPer", SqlDbType.Float)).Value = 0
                    .Add(New SqlParameter("@vntaxamt", SqlDbType.Float)).Value = 0
                    ' This value is overwritten for every row in the loop below.
                    .Add(New SqlParameter("@AD", SqlDbType.Int)).Value = 0
                    .Add(New SqlParameter("@vnSrNo", SqlDbType.Int)).Value = 0
                    .Add(New SqlParameter("@nNotConsider", SqlDbType.Int)).Value = 0
                End With
                For i = 0 To DT_TaxTable.Rows.Count - 1
                    ' The first row goes with @AD = 0 and every later row with @AD = 1. For
                    ' example, three tax rows are sent as 0, 1, 1. Row order therefore decides
                    ' which tax row the procedure treats as the first.
                    If i = 0 Then
                        .Parameters("@AD").Value = 0
                    Else
                        .Parameters("@AD").Value = 1
                    End If
                    ' @vnUCode is reset to 0 for each row, so every tax row is sent without an
                    ' existing tax key.
                    .Parameters("@vnUCode").Value = 0
                    ' The quotation's key travels in the parameter named @vnSalOrdNo. Both
                    ' Add_Quat and Edit_Quat pass the header key here.
                    .Parameters("@vnSalOrdNo").Value = vnSalOrdNo
                    ' DT_TaxTable must contain nTaxCode, fTaxRate, nTaxTotal, nSrNo and
                    ' nNotConsider, or the row lookup throws and the outer Catch returns False.
                    .Parameters("@vnTaxCode").Value = DT_TaxTable.Rows(i).Item("nTaxCode")
                    .Parameters("@vnTaxPer").Value = DT_TaxTable.Rows(i).Item("fTaxRate")
                    .Parameters("@vntaxamt").Value = DT_TaxTable.Rows(i).Item("nTaxTotal")
                    .Parameters("@vnSrNo").Value = DT_TaxTable.Rows(i).Item("nSrNo")
                    .Parameters("@nNotConsider").Value = DT_TaxTable.Rows(i).Item("nNotConsider")
                    ' This Catch takes any exception, not only SqlException, so every failure on
                    ' this execute ends the loop with a message and False.
                    Try
                        .ExecuteNonQuery()
                    Catch oExc1 As Exception
                        MsgBox(oExc1.Message)
                        Return False
                    End Try
                Next
            End With
        Catch oExc As Exception
            MsgBox(oExc.Message)
            Return False
        End Try
        Return True
    End Function
End Class
