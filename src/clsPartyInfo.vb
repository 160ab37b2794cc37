' Holds one party's details in public fields and moves party and contact records between those
' fields, DataTables and SQL Server stored procedures. Writes use a connection and transaction
' supplied by the caller. Party_Update sends each write to Add_Party or Edit_Party. Contect_Update
' sends contacts to Cont_Add or Cont_Edit, which pass each contact row to an insert, update or
' delete helper. None of these methods commits or rolls back. Reads open and close their own
' connection: Get_PartyInfo fills the fields, List_Party lets the user pick a party and then calls
' Get_PartyInfo, and the Get_* name functions return lookup tables. cmdTemp and dsTemp are shared
' fields that many methods overwrite, and SQL failures are shown in a message box and returned as
' False, or as Nothing for the lookups.
Imports System.Data.SqlClient
''' <summary>
''' An instance holds the last party it read, picked or inserted. A read that finds no record, or
''' fails, leaves every field as it was, so the values can belong to an earlier party.
''' </summary>
Public Class clsPartyInfo

    ''' <summary>
    ''' Set in two places: Add_Party stores the code the insert procedure returns, and List_Party
    ''' stores the picked row's code. Get_PartyInfo fills the other fields but never changes this
    ''' one.
    ''' </summary>
    Public pnPartyCode As Double

    Public pcPartyName As String
    Public pcAdd1 As String
    Public pcAdd2 As String
    Public pcAdd3 As String
    Public pcCity As String
    Public pcState As String
    Public pcPinCode As String
    Public pcPhO1 As String
    Public pcPhO2 As String
    Public pcPhH1 As String
    Public pcPhH2 As String
    Public pcMob1 As String
    Public pcMob2 As String
    ''' <summary>
    ''' The type, the Cast value (stored as Tran) and the two groups each come as a numeric code
    ''' plus display text, and Get_PartyInfo fills each pair together. A database null becomes 0 or
    ''' an empty string, except pnType, which is assigned directly.
    ''' </summary>
    Public pnType As Integer
    Public pcType As String
    Public pnTran As Integer
    Public pcTran As String
    Public pnGrp1 As Integer
    Public pcGrp1 As String
    Public pnGrp2 As Integer
    Public pcGrp2 As String
    Public pcComment As String

    Public pcNation As String
    Public pcCST As String
    ''' <summary>
    ''' Get_PartyInfo fills pcSST from the GST output and pcExcis from the STD output, so these
    ''' names differ from the parameters that feed them.
    ''' </summary>
    Public pcSST As String
    Public pcExcis As String
    Public pcFax1 As String
    Public pcFax2 As String
    Public pcWeb As String
    Public pcMail As String

    'Party Contect Variables For Multi Contect
    Public cmdContect As SqlCommand
    Public dsContect As DataSet

    'Temp. Varaiable

    Public cmdTemp As SqlCommand
    Public dsTemp As DataSet
    Public pcComm As String
    Public pcRange As String

#Region " Add Contect "
    'This Function Present or not 
    Public Function Get_contect_Present(ByVal DT_Table As DataTable, ByVal vcContName As String) As Integer
        ' Searches DT_Table's cContName column in order and returns the index of the first row
        ' whose name matches vcContName, or -1 when none does. The match ignores case and
        ' surrounding spaces. For example, a row holding "  Sales Desk " matches "SALES DESK", and
        ' that row's index is returned.
        Dim v_str As String
        ' -1 is the not-found result. It stays when the loop finds no match, and also when the
        ' table has no rows, so the loop never runs.
        Get_contect_Present = -1
        For lp_i As Integer = 0 To DT_Table.Rows.Count - 1 Step 1
            v_str = DT_Table.Rows(lp_i)("cContName")
            ' Both sides are upper-cased and trimmed, so names that differ only in case or in
            ' leading and trailing spaces still count as the same contact.
            If v_str.ToUpper().Trim() = vcContName.ToUpper().Trim() Then
                Get_contect_Present = lp_i
                ' Leaving the loop at once means that when a name appears twice, the lower index
                ' is returned.
                Exit For
            End If
        Next
    End Function

    ' This Function For Contect Add and Update and Del and Edit Process
    Public Function Contect_Update(ByVal Sqlconn As SqlConnection, ByVal SqlTrn As SqlTransaction, ByVal AD As Integer, _
                                   ByVal DT_cont As DataTable, Optional ByVal vnPrt_code As Integer = 0) As Boolean

        ' All writes below run on SqlTrn, so the caller decides from the returned Boolean whether
        ' to commit or roll back. Nothing here ends the transaction.
        Try
            ' AD = 0 sends the whole table to Cont_Add, which inserts only rows whose DORN is 0.
            ' Any other AD value, not only 1, goes to Cont_Edit, where DORN then chooses update or
            ' delete for each row.
            If AD = 0 Then  ' Insert 
                Contect_Update = Cont_Add(Sqlconn, SqlTrn, DT_cont, vnPrt_code)
            Else ' Update 
                Contect_Update = Cont_Edit(Sqlconn, SqlTrn, DT_cont, vnPrt_code)
            End If
        Catch ex As Exception
            ' Both helpers catch their own exceptions and return False, so this handler only sees
            ' failures raised outside them.
            MsgBox(ex.Message)
            Contect_Update = False
        End Try
        Return Contect_Update
    End Function
    ''' <summary>
    ''' Inserts only the rows with DORN = 0 and stops at the first failed insert. Earlier inserts
    ''' stay in the transaction. With an empty table, or no DORN = 0 row, there is nothing to
    ''' insert and the function returns True.
    ''' </summary>
    Private Function Cont_Add(ByVal Sqlconn As SqlConnection, ByVal SqlTrn As SqlTransaction, _
                ByVal DT_cont As DataTable, Optional ByVal vnPrt_Code As Integer = 0) As Boolean
        Cont_Add = True
        Try
            For lp As Integer = 0 To DT_cont.Rows.Count - 1 Step 1
                ' Rows whose DORN is anything other than 0 are skipped here. They are handled only
                ' when the table goes through Cont_Edit.
                If DT_cont.Rows(lp)("DORN") = 0 Then
                    ' Each inserted contact is linked to the vnPrt_Code passed in, not to any
                    ' party code stored in the row.
                    Cont_Add = Cont_ADD_Proc(Sqlconn, SqlTrn, DT_cont.Rows(lp), vnPrt_Code)
                    If Cont_Add = False Then
                        Exit For
                    End If
                End If

            Next
        Catch ex As Exception
            MsgBox(ex.Message)
            Cont_Add = False
        End Try
    End Function
    ''' <summary>
    ''' Handles every row in the table: rows with DORN = 0 are updated by their nPContCode, and all
    ''' other rows are deleted through a lookup by name. Unlike Cont_Add, it does not stop at a
    ''' failed row. Later rows are still written in the same transaction, and the final result is
    ''' False if any row failed. An empty table returns True.
    ''' </summary>
    Private Function Cont_Edit(ByVal SqlConn As SqlConnection, ByVal SqlTrn As SqlTransaction, ByVal DT_cont As DataTable, Optional ByVal vnPrt_code As Integer = 0) As Boolean
        ' vbAllOk collects the outcome across all rows. It is needed because each row's result
        ' overwrites the Cont_Edit return value, which would otherwise only reflect the last row.
        Dim vbAllOk As Boolean = True
        Try
            For lp As Integer = 0 To DT_cont.Rows.Count - 1 Step 1
                If DT_cont.Rows(lp)("DORN") = 0 Then 'status  =0 -> update 
                    Cont_Edit = Cont_Edit_Proc(SqlConn, SqlTrn, DT_cont.Rows(lp), vnPrt_code)
                Else ' Status = 1 -> Del 
                    Cont_Edit = Cont_Del_Proc(SqlConn, SqlTrn, DT_cont.Rows(lp), vnPrt_code)
                End If
                If Not Cont_Edit Then vbAllOk = False
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
            ' An exception thrown part way through returns False at once, and the remaining rows
            ' are not processed.
            Return False
        End Try
        Return vbAllOk
    End Function

    Private Function Cont_Del_Proc(ByVal SqlConn As SqlConnection, ByVal SqlTrn As SqlTransaction, ByVal DR_Cont As DataRow, _
                                   ByVal vnPrt_code As Integer) As Boolean
        Dim vnFound As Integer
        Dim vnContCode As Double
        Try
            vnFound = 0
            vnContCode = 0.0
            ' Uses the shared cmdTemp field. After this method it holds the delete command, or the
            ' lookup command if no contact matched.
            cmdTemp = New SqlCommand
            cmdTemp.Connection = SqlConn
            ' The command must carry SqlTrn because its connection has an open transaction.
            ' SqlClient refuses to run a command on such a connection without it.
            cmdTemp.Transaction = SqlTrn
            cmdTemp.CommandType = CommandType.StoredProcedure
            cmdTemp.CommandText = "[Party_ContGetName]"
            With cmdTemp.Parameters
                .Add(New SqlParameter("@vcContName", SqlDbType.VarChar, 50)).Value = DR_Cont("cContName")
                .Add(New SqlParameter("@AP", SqlDbType.Int)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnContCode_out", SqlDbType.Float)).Direction = ParameterDirection.Output
                .Add(New SqlParameter("@vnPartyCode", SqlDbType.Float)).Value = DR_Cont("nPartyCode")
            End With
            Try
                cmdTemp.ExecuteNonQuery()
            Catch ex As SqlException
                ' Returns False and leaves the transaction open, so the caller decides whether to
                ' roll it back.
                MessageBox.Show(ex.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End Try
            ' Output values exist only after ExecuteNonQuery has run. @AP greater than zero counts
            ' as found, and the code from @vnContCode_out is used only in that case.
            vnFound = cmdTemp.Parameters("@AP").Value
            vnContCode = cmdTemp.Parameters("@vnContCode_out").Value
            If vnFound > 0 Then
                ' A new command is created because the lookup command still holds its four
                ' parameters, which the delete procedure does not take.
                cmdTemp = New SqlCommand
                cmdTemp.Connection = SqlConn
                cmdTemp.Transaction = SqlTrn
                cmdTemp.CommandType = CommandType.StoredProcedure
                cmdTemp.CommandText = "[Party_ContDel]"
                With cmdTemp.Parameters
                    .Add(New SqlParameter("@vnContCode", SqlDbType.Float)).Value = vnContCode
                End With
                Try
                    cmdTemp.ExecuteNonQuery()
                Catch ex As SqlException
                    MessageBox.Show(ex.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End Try


            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
        ' This line is also reached when no contact matched, so True does not prove that a row was
        ' deleted.
        Return True
    End Function

    ' For Update Data Filed Online Process
    Private Function Cont_Edit_Proc(ByVal SqlConn As SqlConnection, ByVal SqlTrn As SqlTransaction, ByVal DR_Cont As DataRow, _
                       ByVal vnPrt_code As Integer) As Boolean
        ' Rewrites an existing contact through Party_ContUpdate with @AD = 1. The record is
        ' identified by the row's nPContCode, and its party is set to vnPrt_code. The address,
        ' phone, designation and email values are copied from the row unchanged. If the row lacks
        ' any listed column, indexing it throws, and the outer handler returns False.
        Dim cmdcommand As SqlCommand

        Try
            cmdcommand = New SqlCommand
            cmdcommand.Connection = SqlConn
            cmdcommand.Transaction = SqlTrn
            cmdcommand.CommandText = "[Party_ContUpdate]"
            cmdcommand.CommandType = CommandType.StoredProcedure
            With cmdcommand.Parameters
                ' This is the same procedure that Cont_ADD_Proc calls. Only this flag and the
                ' contact code tell the procedure to update rather than insert.
                .Add(New SqlParameter("@AD", SqlDbType.Int)).Value = 1 ' for update record 
                .Add(New SqlParameter("@vnPContCode", SqlDbType.Float)).Value = DR_Cont("nPContCode")
                .Add(New SqlParameter("@vnPartyCode", SqlDbType.Float)).Value = vnPrt_code
                .Add(New SqlParameter("@vcContPrefix", SqlDbType.VarChar, 10)).Value = DR_Cont("cContPrefix")
                .Add(New SqlParameter("@vcContName", SqlDbType.VarChar, 50)).Value = DR_Cont("cContName")
                .Add(New SqlParameter("@vcContAdd1", SqlDbType.VarChar, 50)).Value = DR_Cont("cContAdd1")
                .Add(New SqlParameter("@vcContAdd2", SqlDbType.VarChar, 50)).Value = DR_Cont("cContAdd2")
                .Add(New SqlParameter("@vcContAdd3", SqlDbType.VarChar, 50)).Value = DR_Cont("cContAdd3")
                .Add(New SqlParameter("@vcContCity", SqlDbType.VarChar, 50)).Value = DR_Cont("cContCity")
                .Add(New SqlParameter("@vcContStat", SqlDbType.VarChar, 50)).Value = DR_Cont("cContStat")
                .Add(New SqlParameter("@vccontNametion", SqlDbType.VarChar, 50)).Value = DR_Cont("cContNametion")
                .Add(New SqlParameter("@vcContPin", SqlDbType.VarChar, 50)).Value = DR_Cont("cContPin")
                .Add(New SqlParameter("@vcContDesign", SqlDbType.VarChar, 50)).Value = DR_Cont("cContDesign")
                .Add(New SqlParameter("@vcContPger", SqlDbType.VarChar, 50)).Value = ""
                .Add(New SqlParameter("@vcContMobile", SqlDbType.VarChar, 50)).Value = DR_Cont("cContMobile")
                .Add(New SqlParameter("@vcContHomeno", SqlDbType.VarChar, 50)).Value = DR_Cont("cContHomeno")
                .Add(New SqlParameter("@vcContofficeNo", SqlDbType.VarChar, 50)).Value = DR_Cont("cContofficeNo")
                .Add(New SqlParameter("@vcContFaxNo", SqlDbType.VarChar, 50)).Value = DR_Cont("cContFaxNo")
                .Add(New SqlParameter("@vcContEmail", SqlDbType.VarChar, 50)).Value = DR_Cont("cContEmail")
            End With
            Try
                ' Any SQL error, such as a value longer than its declared parameter size, is shown
                ' here. The method then returns False without executing anything further.
                cmdcommand.ExecuteNonQuery()
            Catch ex As SqlException
                MessageBox.Show(ex.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End Try

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
        Return True
    End Function

    Private Function Cont_ADD_Proc(ByVal SqlConn As SqlConnection, ByVal SqlTrn As SqlTransaction, ByVal DR_Cont As DataRow, _
                                       ByVal vnPrt_Code As Integer) As Boolean
        Dim cmdcommand As SqlCommand
        Try

            cmdcommand = New SqlCommand
            cmdcommand.Connection = SqlConn
            ' Runs in the caller's transaction, so a later failure in the same save can still undo
            ' this insert if the caller rolls back.
            cmdcommand.Transaction = SqlTrn
            cmdcommand.CommandType = CommandType.StoredProcedure
            cmdcommand.CommandText = "[Party_ContUpdate]"
            With cmdcommand.Parameters
                .Add(New SqlParameter("@AD", SqlDbType.Int)).Value = 0 ' for insert record 
                .Add(New SqlParameter("@vnPContCode", SqlDbType.Float)).Value = 0 '(Auto)
                .Add(New SqlParameter("@vnPartyCode", SqlDbType.Float)).Value = vnPrt_Code
                .Add(New SqlParameter("@vcContPrefix", SqlDbType.VarChar, 10)).Value = DR_Cont("cContPrefix")
                .Add(New SqlParameter("@vcContName", SqlDbType.VarChar, 50)).Value = DR_Cont("cContName")
                .Add(New SqlParameter("@vcContAdd1", SqlDbType.VarChar, 50)).Value = DR_Cont("cContAdd1")
                .Add(New SqlParameter("@vcContAdd2", SqlDbType.VarChar, 50)).Value = DR_Cont("cContAdd2")
                .Add(New SqlParameter("@vcContAdd3", SqlDbType.VarChar, 50)).Value = DR_Cont("cContAdd3")
                .Add(New SqlParameter("@vcContCity", SqlDbType.VarChar, 50)).Value = DR_Cont("cContCity")
                .Add(New SqlParameter("@vcContStat", SqlDbType.VarChar, 50)).Value = DR_Cont("cContStat")
                .Add(New SqlParameter("@vccontNametion", SqlDbType.VarChar, 50)).Value = DR_Cont("cContNametion")
                .Add(New SqlParameter("@vcContPin", SqlDbType.VarChar, 50)).Value = DR_Cont("cContPin")
                .Add(New SqlParameter("@vcContDesign", SqlDbType.VarChar, 50)).Value = DR_Cont("cContDesign")
                .Add(New SqlParameter("@vcContPger", SqlDbType.VarChar, 50)).Value = " "
                .Add(New SqlParameter("@vcContMobile", SqlDbType.VarChar, 50)).Value = DR_Cont("cContMobile")
                .Add(New SqlParameter("@vcContHomeno", SqlDbType.VarChar, 50)).Value = DR_Cont("cContHomeno")
                .Add(New SqlParameter("@vcContofficeNo", SqlDbType.VarChar, 50)).Value = DR_Cont("cContofficeNo")
                .Add(New SqlParameter("@vcContFaxNo", SqlDbType.VarChar, 50)).Value = DR_Cont("cContFaxNo")
                .Add(New SqlParameter("@vcContEmail", SqlDbType.VarChar, 50)).Value = DR_Cont("cContEmail")
            End With
            Try
                cmdcommand.ExecuteNonQuery()
            Catch ex As SqlException
                MessageBox.Show(ex.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End Try
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
        Return True
    End Function

#End Region


    'This Function Update Data Filed Online 
    Public Function Party_Update(ByVal SqlConn As SqlConnection, ByVal SqlTrn As SqlTransaction, ByVal AD As Integer, Optional ByVal vnPartyCode As Integer = 0, Optional ByVal vcPartyName As String = "", Optional ByVal vcPartyAdd1 As String = "", _
                                Optional ByVal vcPartyAdd2 As String = "", Optional ByVal vcPartyAdd3 As String = "", Optional ByVal vcPartyCity As String = "", Optional ByVal vcPartyState As String = "", Optional ByVal vcPartyNation As String = "", Optional ByVal vcPartyPin As String = "", Optional ByVal vcPartyCST As String = "", _
                                Optional ByVal vcPartyGST As String = "", Optional ByVal vcPartySTD As String = "", Optional ByVal vcPartyTel1 As String = "", Optional ByVal vcPartyTel2 As String = "", Optional ByVal vcPartyTelR1 As String = "", Optional ByVal vcPartyTelR2 As String = "", Optional ByVal vcPartyMob1 As String = "", Optional ByVal vcPartyMob2 As String = "", _
                                Optional ByVal vcPartyFax As String = "", Optional ByVal vnPartyType As Integer = 0, Optional ByVal vnPartyGrp1 As Integer = 0, Optional ByVal vnPartyGrp2 As Integer = 0, Optional ByVal vcPartyWeb As String = "", Optional ByVal vcPartyMail As String = "", _
                                Optional ByVal vnPartyCast As Integer = 0, Optional ByVal vcPartycomment As String = "", Optional ByVal vcPartyFax2 As String = "") As Boolean
        ' AD selects the action: 0 inserts through Add_Party, 1 updates through Edit_Party, and 2
        ' opens the party pick list. The parameters are passed on in this order into a ParamArray,
        ' so position is what counts. ary(0) is the party code, ary(1) the name, and so on up to
        ' ary(26) for the second fax. For AD = 2, or any AD other than 0 or 1, no result is set
        ' and the function returns False.
        Select Case AD
            Case 0   ' Insert
                Return Add_Party(SqlConn, SqlTrn, vnPartyCode, vcPartyName, vcPartyAdd1, vcPartyAdd2, vcPartyAdd3, vcPartyCity, vcPartyState, vcPartyNation, vcPartyPin, vcPartyCST, _
                                  vcPartyGST, vcPartySTD, vcPartyTel1, vcPartyTel2, vcPartyTelR1, vcPartyTelR2, vcPartyMob1, vcPartyMob2, _
                                  vcPartyFax, vnPartyType, vnPartyGrp1, vnPartyGrp2, vcPartyWeb, vcPartyMail, vnPartyCast, vcPartycomment, vcPartyFax2)
            Case 1   ' Update
                Return Edit_Party(SqlConn, SqlTrn, vnPartyCode, vcPartyName, vcPartyAdd1, vcPartyAdd2, vcPartyAdd3, vcPartyCity, vcPartyState, vcPartyNation, vcPartyPin, vcPartyCST, _
                                  vcPartyGST, vcPartySTD, vcPartyTel1, vcPartyTel2, vcPartyTelR1, vcPartyTelR2, vcPartyMob1, vcPartyMob2, _
                                  vcPartyFax, vnPartyType, vnPartyGrp1, vnPartyGrp2, vcPartyWeb, vcPartyMail, vnPartyCast, vcPartycomment, vcPartyFax2)
            Case 2   'This Select Avilable Name Set 
                ' The party picked in the list is reported through pnPartyCode and the other
                ' fields, not through this function's return value.
                List_Party()
        End Select

    End Function

    ' This Function Update All Data Filed Online 
    Public Function Edit_Party(ByVal SqlConn As SqlConnection, ByVal SqlTrn As SqlTransaction, ByVal ParamArray ary() As Object) As Boolean
        ' Sends 27 values to the Party_Update procedure with @AD = 1, using ary(0) as the code of
        ' the party to change. Each array slot maps to one fixed parameter. A caller that calls
        ' this method directly must pass at least 27 values in the same order as Party_Update.
        ' Fewer raise an index error, which is caught and returns False.
        Dim cmdcommand As SqlCommand
        Try

            cmdcommand = New SqlCommand
            cmdcommand.Connection = SqlConn
            ' Enlisted in the caller's transaction like the contact writes, so a party update and
            ' its contact changes commit or roll back together.
            cmdcommand.Transaction = SqlTrn
            cmdcommand.CommandType = CommandType.StoredProcedure
            cmdcommand.CommandText = "[Party_Update]" 'for Update 
            With cmdcommand.Parameters
                .Add(New SqlParameter("@AD", SqlDbType.Int)).Value = 1 ' for Updationrrecord 
                .Add(New SqlParameter("@vnPartyCode", SqlDbType.Float)).Value = ary(0)
                .Add(New SqlParameter("@vcPartyName", SqlDbType.VarChar, 50)).Value = ary(1)
                .Add(New SqlParameter("@vcPartyAdd1", SqlDbType.VarChar, 50)).Value = ary(2)
                .Add(New SqlParameter("@vcPartyAdd2", SqlDbType.VarChar, 50)).Value = ary(3)
                .Add(New SqlParameter("@vcPartyAdd3", SqlDbType.VarChar, 50)).Value = ary(4)
                .Add(New SqlParameter("@vcPartyCity", SqlDbType.VarChar, 50)).Value = ary(5)
                .Add(New SqlParameter("@vcPartyState", SqlDbType.VarChar, 50)).Value = ary(6)
                .Add(New SqlParameter("@vcPartyNation", SqlDbType.VarChar, 50)).Value = ary(7)
                .Add(New SqlParameter("@vcPartyPin", SqlDbType.VarChar, 50)).Value = ary(8)
                .Add(New SqlParameter("@vcPartyCST", SqlDbType.VarChar, 50)).Value = ary(9)
                .Add(New SqlParameter("@vcPartyGST", SqlDbType.VarChar, 50)).Value = ary(10)
                .Add(New SqlParameter("@vcPartySTD", SqlDbType.VarChar, 50)).Value = ary(11)
                .Add(New SqlParameter("@vcPartyTel1", SqlDbType.VarChar, 50)).Value = ary(12)
                .Add(New SqlParameter("@vcPartyTel2", SqlDbType.VarChar, 50)).Value = ary(13)
                .Add(New SqlParameter("@vcPartyTelR1", SqlDbType.VarChar, 50)).Value = ary(14)
                .Add(New SqlParameter("@vcPartyTelR2", SqlDbType.VarChar, 50)).Value = ary(15)
                .Add(New SqlParameter("@vcPartyMob1", SqlDbType.VarChar, 50)).Value = ary(16)
                .Add(New SqlParameter("@vcPartyMob2", SqlDbType.VarChar, 50)).Value = ary(17)
                .Add(New SqlParameter("@vcPartyFax", SqlDbType.VarChar, 50)).Value = ary(18)
                ' Slots 19 to 21 and 24 go to Int parameters, so they must hold values that
                ' convert to integers when the command runs.
                .Add(New SqlParameter("@vnPartyType", SqlDbType.Int)).Value = ary(19)
                .Add(New SqlParameter("@vnPartyGrp1", SqlDbType.Int)).Value = ary(20)
                .Add(New SqlParameter("@vnPartyGrp2", SqlDbType.Int)).Value = ary(21)
                .Add(New SqlParameter("@vcPartyWeb", SqlDbType.VarChar, 50)).Value = ary(22)
                .Add(New SqlParameter("@vcPartyMail", SqlDbType.VarChar, 50)).Value = ary(23)
                .Add(New SqlParameter("@vnPartyCast", SqlDbType.Int)).Value = ary(24)
                .Add(New SqlParameter("@vcPartycomment", SqlDbType.VarChar, 50)).Value = ary(25)
                .Add(New SqlParameter("@vcPartyFax2", SqlDbType.VarChar, 50)).Value = ary(26)
                .Add(New SqlParameter("@vnPrt_Code_out", SqlDbType.Float)).Direction = ParameterDirection.Output
            End With
            Try
                cmdcommand.ExecuteNonQuery()
            Catch ex As SqlException
                MessageBox.Show(ex.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End Try

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try


        Return True
    End Function


    'This Function Insert All Data Filed 
    Public Function Add_Party(ByVal SqlConn As SqlConnection, ByVal SqlTrn As SqlTransaction, ByVal ParamArray ary() As Object) As Boolean
        ' Inserts a party through the same Party_Update procedure with @AD = 0. The procedure
        ' assigns the party code and returns it in @vnPrt_Code_out. That value is stored in
        ' pnPartyCode once the command has run.
        Dim cmdcommand As SqlCommand
        Try


            cmdcommand = New SqlCommand
            cmdcommand.Connection = SqlConn
            cmdcommand.Transaction = SqlTrn
            cmdcommand.CommandType = CommandType.StoredProcedure
            cmdcommand.CommandText = "[Party_Update]" 'for insert record
            With cmdcommand.Parameters
                .Add(New SqlParameter("@AD", SqlDbType.Int)).Value = 0 ' for insert record 
                ' ary(0) is not read, and 0 is sent instead. Callers still have to fill slot 0 so
                ' that the remaining values keep their positions.
                .Add(New SqlParameter("@vnPartyCode", SqlDbType.Float)).Value = 0 '(Auto)
                .Add(New SqlParameter("@vcPartyName", SqlDbType.VarChar, 50)).Value = ary(1)
                .Add(New SqlParameter("@vcPartyAdd1", SqlDbType.VarChar, 50)).Value = ary(2)
                .Add(New SqlParameter("@vcPartyAdd2", SqlDbType.VarChar, 50)).Value = ary(3)
                .Add(New SqlParameter("@vcPartyAdd3", SqlDbType.VarChar, 50)).Value = ary(4)
                .Add(New SqlParameter("@vcPartyCity", SqlDbType.VarChar, 50)).Value = ary(5)
                .Add(New SqlParameter("@vcPartyState", SqlDbType.VarChar, 50)).Value = ary(6)
                .Add(New SqlParameter("@vcPartyNation", SqlDbType.VarChar, 50)).Value = ary(7)
                .Add(New SqlParameter("@vcPartyPin", SqlDbType.VarChar, 50)).Value = ary(8)
                .Add(New SqlParameter("@vcPartyCST", SqlDbType.VarChar, 50)).Value = ary(9)
                .Add(New SqlParameter("@vcPartyGST", SqlDbType.VarChar, 50)).Value = ary(10)
                .Add(New SqlParameter("@vcPartySTD", SqlDbType.VarChar, 50)).Value = ary(11)
                .Add(New SqlParameter("@vcPartyTel1", SqlDbType.VarChar, 50)).Value = ary(12)
                .Add(New SqlParameter("@vcPartyTel2", SqlDbType.VarChar, 50)).Value = ary(13)
                .Add(New SqlParameter("@vcPartyTelR1", SqlDbType.VarChar, 50)).Value = ary(14)
                .Add(New SqlParameter("@vcPartyTelR2", SqlDbType.VarChar, 50)).Value = ary(15)
                .Add(New SqlParameter("@vcPartyMob1", SqlDbType.VarChar, 50)).Value = ary(16)
                .Add(New SqlParameter("@vcPartyMob2", SqlDbType.VarChar, 50)).Value = ary(17)
                .Add(New SqlParameter("@vcPartyFax", SqlDbType.VarChar, 50)).Value = ary(18)
                .Add(New SqlParameter("@vnPartyType", SqlDbType.Int)).Value = ary(19)
                .Add(New SqlParameter("@vnPartyGrp1", SqlDbType.Int)).Value = ary(20)
                .Add(New SqlParameter("@vnPartyGrp2", SqlDbType.Int)).Value = ary(21)
                .Add(New SqlParameter("@vcPartyWeb", SqlDbType.VarChar, 50)).Value = ary(22)
                .Add(New SqlParameter("@vcPartyMail", SqlDbType.VarChar, 50)).Value = ary(23)
                .Add(New SqlParameter("@vnPartyCast", SqlDbType.Int)).Value = ary(24)
                .Add(New SqlParameter("@vcPartycomment", SqlDbType.VarChar, 50)).Value = ary(25)
                .Add(New SqlParameter("@vcPartyFax2", SqlDbType.VarChar, 50)).Value = ary(26)
                .Add(New SqlParameter("@vnPrt_Code_out", SqlDbType.Float)).Direction = ParameterDirection.Output
            End With
            Try
                cmdcommand.ExecuteNonQuery()
            Catch ex As SqlException
                MessageBox.Show(ex.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End Try
            ' Read only after a successful execute. If the insert fails, pnPartyCode keeps its
            ' previous value, and the Float output is stored as a Double.
            Me.pnPartyCode = cmdcommand.Parameters("@vnPrt_Code_out").Value
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try

        Return True
    End Function

    'This Function Display Avilbale Name And Selecet 
    Public Sub List_Party()
        ' Shows every party in GenPartyInfo, ordered by name, in a pick list built by clsList with
        ' columns for code, name and city. If the list then reports a positive code in nUcode,
        ' that party becomes current: pnPartyCode is set and Get_PartyInfo loads the remaining
        ' fields. Zero or a negative code leaves all fields unchanged.
        Dim clslst As New clsList
        ' Three slots, indexes 0 to 2, one for each grid column, passed to List_call in the same
        ' order.
        Dim dgtxtcol(2) As Object
        Dim _colcode As New DataGridTextBoxColumn
        With _colcode
            .HeaderText = "nItcode"
            .MappingName = "nPartyCode"
            ' A width of 2 makes the code column almost invisible while it still maps nPartyCode
            ' into the grid.
            .Width = 2
            .ReadOnly = True
        End With
        Dim dgcolnam As New DataGridTextBoxColumn
        With dgcolnam
            .HeaderText = "Party Name"
            .MappingName = "cPartyName"
            .Width = 300
            .ReadOnly = True
        End With
        Dim _colcity As New DataGridTextBoxColumn
        With _colcity
            .HeaderText = "City"
            .MappingName = "cPartyCity"
            .Width = 100
            .ReadOnly = True
        End With
        dgtxtcol(0) = _colcode
        dgtxtcol(1) = dgcolnam
        dgtxtcol(2) = _colcity
        With clslst
            ' The MappingName values nPartyCode, cPartyName and cPartyCity match the column names
            ' in this query. Renaming a column here means changing its MappingName too.
            .List_call("SELECT cPartyName, nPartyCode, cPartyCity FROM GenPartyInfo " & _
            "Order By cPartyName", "Avilable Party", dgtxtcol(0), dgtxtcol(1), dgtxtcol(2))
        End With
        If clslst.nUcode > 0 Then
            Me.pnPartyCode = clslst.nUcode
            ' Passes the code from the list rather than the new field value. The two are the same
            ' here.
            Me.Get_PartyInfo(clslst.nUcode)
        End If
    End Sub

    'This Function Get Part Info On Party Code
    Public Sub Get_PartyInfo(Optional ByVal vnPartyCode As Double = 0)
        ' Reads one party by code through the output parameters of Party_Info and copies them into
        ' the public fields. It opens its own connection and closes it on both the success path
        ' and the SqlException path. Because of this, it runs outside any caller transaction and
        ' cannot see rows that another connection has not yet committed.
        Dim cn As New GeneralConnection
        cn.cnn("OPEN")

        cmdTemp = New SqlCommand
        ' The connection comes from cn.cnn("OPEN"), and no transaction is attached to this
        ' command.
        cmdTemp.Connection = cn.Business_conn
        cmdTemp.CommandType = CommandType.StoredProcedure
        cmdTemp.CommandText = "[Party_Info]"
        With cmdTemp.Parameters
            .Add(New SqlParameter("@vnPartyCode", SqlDbType.Float)).Value = vnPartyCode
            .Add(New SqlParameter("@vcPartyName_out", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New SqlParameter("@vcPartyAdd1_out", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New SqlParameter("@vcPartyAdd2_out", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New SqlParameter("@vcPartyAdd3_out", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New SqlParameter("@vcPartyCity_out", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New SqlParameter("@vcPartyState_out", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New SqlParameter("@vcPartyNation_out", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New SqlParameter("@vcPartyPin_out", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New SqlParameter("@vcPartyCST_out", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New SqlParameter("@vcPartyGST_out", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New SqlParameter("@vcPartySTD_out", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New SqlParameter("@vcPartyTel1_out", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New SqlParameter("@vcPartyTel2_out", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New SqlParameter("@vcPartyTelR1_out", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New SqlParameter("@vcPartyTelR2_out", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New SqlParameter("@vcPartyMob1_out", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New SqlParameter("@vcPartyMob2_out", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New SqlParameter("@vcPartyFax_out", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New SqlParameter("@vnPartyType_out", SqlDbType.Int)).Direction = ParameterDirection.Output
            .Add(New SqlParameter("@vcPartyType_out", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New SqlParameter("@vnPartyGrp1_out", SqlDbType.Int)).Direction = ParameterDirection.Output
            .Add(New SqlParameter("@vcPartyGrp1_out", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New SqlParameter("@vnPartyGrp2_out", SqlDbType.Int)).Direction = ParameterDirection.Output
            .Add(New SqlParameter("@vcPartyGrp2_out", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New SqlParameter("@vcPartyWeb_out", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New SqlParameter("@vcPartyMail_out", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New SqlParameter("@vnPartyCast_out", SqlDbType.Int)).Direction = ParameterDirection.Output
            .Add(New SqlParameter("@vcPartyCast_out", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New SqlParameter("@vcPartycomment_out", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New SqlParameter("@nRecn", SqlDbType.Float)).Direction = ParameterDirection.Output
            .Add(New SqlParameter("@vcPartyFax2", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
        End With
        Try
            cmdTemp.ExecuteNonQuery()
            ' Output values stay on the command after the connection closes, which lets the checks
            ' below read them after the close.
            cn.cnn("CLS")
        Catch ex As SqlException
            MessageBox.Show(ex.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.cnn("CLS")
            ' After an SQL error the fields are not touched, so they still describe the previous
            ' party.
            Exit Sub
        End Try
        ' Only this branch writes the fields. When @nRecn is not above zero, the object keeps the
        ' values from before the call.
        If cmdTemp.Parameters("@nRecn").Value > 0 Then
            ' Only the type text, the groups and the Cast values go through IsDBNull checks, which
            ' turn a null into 0 or an empty string. Every other field is assigned directly and
            ' expects a value that is not null.
            Me.pcPartyName = cmdTemp.Parameters("@vcPartyName_out").Value
            Me.pcAdd1 = cmdTemp.Parameters("@vcPartyAdd1_out").Value
            Me.pcAdd2 = cmdTemp.Parameters("@vcPartyAdd2_out").Value
            Me.pcAdd3 = cmdTemp.Parameters("@vcPartyAdd3_out").Value
            Me.pcCity = cmdTemp.Parameters("@vcPartyCity_out").Value
            Me.pcState = cmdTemp.Parameters("@vcPartyState_out").Value
            Me.pcNation = cmdTemp.Parameters("@vcPartyNation_out").Value
            Me.pcPinCode = cmdTemp.Parameters("@vcPartyPin_out").Value
            Me.pcCST = cmdTemp.Parameters("@vcPartyCST_out").Value
            Me.pcSST = cmdTemp.Parameters("@vcPartyGST_out").Value
            Me.pcExcis = cmdTemp.Parameters("@vcPartySTD_out").Value
            Me.pcPhO1 = cmdTemp.Parameters("@vcPartyTel1_out").Value
            Me.pcPhO2 = cmdTemp.Parameters("@vcPartyTel2_out").Value
            Me.pcPhH1 = cmdTemp.Parameters("@vcPartyTelR1_out").Value
            Me.pcPhH2 = cmdTemp.Parameters("@vcPartyTelR2_out").Value
            Me.pcMob1 = cmdTemp.Parameters("@vcPartyMob1_out").Value
            Me.pcMob2 = cmdTemp.Parameters("@vcPartyMob2_out").Value
            Me.pcFax1 = cmdTemp.Parameters("@vcPartyFax_out").Value
            Me.pnType = cmdTemp.Parameters("@vnPartyType_out").Value
            If IsDBNull(cmdTemp.Parameters("@vcPartyType_out").Value) Then
                Me.pcType = ""
            Else
                Me.pcType = cmdTemp.Parameters("@vcPartyType_out").Value
            End If
            If IsDBNull(cmdTemp.Parameters("@vnPartyGrp1_out").Value) Then
                Me.pnGrp1 = 0
            Else
                Me.pnGrp1 = cmdTemp.Parameters("@vnPartyGrp1_out").Value
            End If
            If IsDBNull(cmdTemp.Parameters("@vcPartyGrp1_out").Value) Then
                Me.pcGrp1 = ""
            Else
                Me.pcGrp1 = cmdTemp.Parameters("@vcPartyGrp1_out").Value
            End If
            If IsDBNull(cmdTemp.Parameters("@vnPartyGrp2_out").Value) Then
                Me.pnGrp2 = 0
            Else
                Me.pnGrp2 = cmdTemp.Parameters("@vnPartyGrp2_out").Value
            End If
            If IsDBNull(cmdTemp.Parameters("@vcPartyGrp2_out").Value) Then
                Me.pcGrp2 = ""
            Else
                Me.pcGrp2 = cmdTemp.Parameters("@vcPartyGrp2_out").Value
            End If
            If IsDBNull(cmdTemp.Parameters("@vnPartyCast_out").Value) Then
                Me.pnTran = 0
            Else
                Me.pnTran = cmdTemp.Parameters("@vnPartyCast_out").Value
            End If
            If IsDBNull(cmdTemp.Parameters("@vcPartyCast_out").Value) Then
                Me.pcTran = ""
            Else
                Me.pcTran = cmdTemp.Parameters("@vcPartyCast_out").Value
            End If
            Me.pcWeb = cmdTemp.Parameters("@vcPartyWeb_out").Value
            Me.pcMail = cmdTemp.Parameters("@vcPartyMail_out").Value
            Me.pcComment = cmdTemp.Parameters("@vcPartycomment_out").Value
            ' The second fax comes from @vcPartyFax2, the only output here without the _out
            ' suffix.
            Me.pcFax2 = cmdTemp.Parameters("@vcPartyFax2").Value
        End If
    End Sub


    'This Function For Get Contect Name
    Public Function Get_contName(Optional ByVal vcContName As String = "", Optional ByVal vnPrtCode As Double = 0) As DataTable
        ' Fills a new DataSet from Party_GetContName, filtered by the trimmed contact name and the
        ' party code, and returns its CONTNAM table. On an SqlException the error is shown and the
        ' function returns Nothing, so callers must check for it. Each call replaces the shared
        ' dsTemp, so a table returned earlier belongs to the old DataSet and is not refreshed.
        Dim cn As New GeneralConnection
        cn.cnn("OPEN")

        dsTemp = New DataSet
        cmdTemp = New SqlCommand
        cmdTemp.CommandText = "[Party_GetContName]"
        cmdTemp.Connection = cn.Business_conn
        cmdTemp.CommandType = CommandType.StoredProcedure
        With cmdTemp.Parameters
            ' vcContName must not be Nothing. Trim would throw here, before the Try, and this
            ' method does not catch that exception.
            .Add(New SqlParameter("@vcContName", SqlDbType.VarChar, 50)).Value = vcContName.Trim
            .Add(New SqlParameter("@vnPartyCode", SqlDbType.Float)).Value = vnPrtCode
        End With
        Dim adpPrtNam As New SqlDataAdapter(cmdTemp)
        Try
            adpPrtNam.Fill(dsTemp, "CONTNAM")
            cn.cnn("CLS")
        Catch ex As SqlException
            MessageBox.Show(ex.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.cnn("CLS")
            Exit Function
        End Try
        Get_contName = dsTemp.Tables("CONTNAM")
    End Function

    'This Function For Get All Sales Executive Name
    Public Function Get_SalesExec(Optional ByVal vcSalesExec As String = "") As DataTable
        ' Follows the same pattern as Get_contName for sales executives. The trimmed name goes to
        ' SalesExec_GetName, and the rows come back in a table named PRTNAM, or Nothing after an
        ' SqlException. Calling Trim on a Nothing argument throws before the Try.
        Dim cn As New GeneralConnection
        cn.cnn("OPEN")
        dsTemp = New DataSet
        cmdTemp = New SqlCommand
        cmdTemp.CommandText = "[SalesExec_GetName]"
        cmdTemp.Connection = cn.Business_conn
        cmdTemp.CommandType = CommandType.StoredProcedure
        With cmdTemp.Parameters
            .Add(New SqlParameter("@vcExecName", SqlDbType.VarChar, 50)).Value = vcSalesExec.Trim
            .Add(New SqlParameter("@vcExecName_out", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New SqlParameter("@vnExecCode_out", SqlDbType.Float)).Direction = ParameterDirection.Output
        End With
        Dim adpPrtNam As New SqlDataAdapter(cmdTemp)
        Try
            ' PRTNAM is also used as the table name by the supplier, media and party lookups. Each
            ' lookup fills its own new DataSet, so their results do not mix.
            adpPrtNam.Fill(dsTemp, "PRTNAM")
            cn.cnn("CLS")
        Catch ex As SqlException
            MessageBox.Show(ex.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.cnn("CLS")
            Exit Function
        End Try
        Get_SalesExec = dsTemp.Tables("PRTNAM")
    End Function


    'This Function For Get All Type Supplier Name
    Public Function Get_Supplier(Optional ByVal vcSupplier As String = "") As DataTable
        ' Returns the rows from Supplier_GetName for the trimmed supplier name as a PRTNAM table.
        ' After an SqlException it shows the error, closes the connection and returns Nothing.
        Dim cn As New GeneralConnection
        cn.cnn("OPEN")
        dsTemp = New DataSet
        cmdTemp = New SqlCommand
        cmdTemp.CommandText = "[Supplier_GetName]"
        cmdTemp.Connection = cn.Business_conn
        cmdTemp.CommandType = CommandType.StoredProcedure
        With cmdTemp.Parameters
            .Add(New SqlParameter("@vcSuppName", SqlDbType.VarChar, 50)).Value = vcSupplier.Trim
            .Add(New SqlParameter("@vcSuppName_out", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New SqlParameter("@vnSuppCode_out", SqlDbType.Float)).Direction = ParameterDirection.Output
        End With
        Dim adpPrtNam As New SqlDataAdapter(cmdTemp)
        Try
            adpPrtNam.Fill(dsTemp, "PRTNAM")
            cn.cnn("CLS")
        Catch ex As SqlException
            MessageBox.Show(ex.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.cnn("CLS")
            Exit Function
        End Try
        Get_Supplier = dsTemp.Tables("PRTNAM")
    End Function

    'This Function For Get All Type Media Name
    Public Function Get_mediaName(Optional ByVal vcMediaName As String = "") As DataTable
        ' Returns the rows from Media_GetName for the trimmed media name as a PRTNAM table. After
        ' an SqlException it returns Nothing, and cmdTemp and dsTemp are left holding this call's
        ' objects.
        Dim cn As New GeneralConnection
        cn.cnn("OPEN")

        dsTemp = New DataSet
        cmdTemp = New SqlCommand
        cmdTemp.CommandText = "[Media_GetName]"
        cmdTemp.Connection = cn.Business_conn
        cmdTemp.CommandType = CommandType.StoredProcedure
        With cmdTemp.Parameters
            .Add(New SqlParameter("@vcMediaName", SqlDbType.VarChar, 50)).Value = vcMediaName.Trim
            .Add(New SqlParameter("@vcMediaName_out", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New SqlParameter("@vnMediaCode_out", SqlDbType.Float)).Direction = ParameterDirection.Output
        End With
        Dim adpPrtNam As New SqlDataAdapter(cmdTemp)
        Try
            adpPrtNam.Fill(dsTemp, "PRTNAM")
            cn.cnn("CLS")
        Catch ex As SqlException
            MessageBox.Show(ex.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.cnn("CLS")
            Exit Function
        End Try
        Get_mediaName = dsTemp.Tables("PRTNAM")
    End Function

    'This Function For Get All Type Party Name
    Public Function Get_PartyName(Optional ByVal vcPartyName As String = "") As DataTable
        ' Returns the rows from Party_GetName for the trimmed party name as a PRTNAM table, or
        ' Nothing after an SqlException. Unlike List_Party, it shows no list and does not change
        ' the party fields.
        Dim cn As New GeneralConnection
        cn.cnn("OPEN")

        dsTemp = New DataSet
        cmdTemp = New SqlCommand
        cmdTemp.CommandText = "[Party_GetName]"
        cmdTemp.Connection = cn.Business_conn
        cmdTemp.CommandType = CommandType.StoredProcedure
        With cmdTemp.Parameters
            .Add(New SqlParameter("@vcPartyName", SqlDbType.VarChar, 50)).Value = vcPartyName.Trim
            .Add(New SqlParameter("@vcPartyName_out", SqlDbType.VarChar, 50)).Direction = ParameterDirection.Output
            .Add(New SqlParameter("@vnPartyCode_out", SqlDbType.Float)).Direction = ParameterDirection.Output
        End With
        Dim adpPrtNam As New SqlDataAdapter(cmdTemp)
        Try
            adpPrtNam.Fill(dsTemp, "PRTNAM")
            cn.cnn("CLS")
        Catch ex As SqlException
            MessageBox.Show(ex.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.cnn("CLS")
            Exit Function
        End Try
        Get_PartyName = dsTemp.Tables("PRTNAM")
    End Function

End Class
