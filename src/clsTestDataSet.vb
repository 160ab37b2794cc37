' Wraps SqlCommand and SqlDataAdapter calls, so callers pass SQL text or a stored procedure name
' and get a Boolean back. Methods without a connection argument open a fresh GeneralConnection,
' run the command and close it again; most return False at once when vbFailConnection is set. The
' overloads taking a connection and transaction leave opening, closing and committing to the
' caller. Query results go into TempDataset, which most methods replace with a new DataSet on each
' call. Only SqlException is caught in these methods; other exception types reach the caller.
Imports System.Data.SqlClient

Public Class clsTestDataSet
  ''' <summary>
  ''' Holds the last result. A call that resets it discards the previous tables, so read them before
  ''' the next call on the same instance.
  ''' </summary>
  Public TempDataset As DataSet
    ''' <summary>
    ''' Set only by call_datset_withConn on a SqlException and never cleared on success, so it can
    ''' hold an older message.
    ''' </summary>
    Public cErr_msg As String
    'this function is used to call the dataset type..
    'example is
    'dim ds as dataset 
    'Call_Dataset_type("select * from salesman",ds)

    Public Function call_datset_Type(ByVal stsql As String, ByVal DT As DataTable, Optional ByVal vnStore As Integer = 0) As Boolean

        Dim Gcls As New GeneralConnection
        Dim DA As SqlDataAdapter
        Dim Cmd As New SqlCommand
        Gcls.cnn("OPEN")
        If vbFailConnection = True Then
            Return (False)
        End If
        Cmd.Connection = Gcls.Business_conn
        ' vnStore 0 runs stsql as plain SQL. Any other value treats stsql as a stored procedure
        ' name; the other methods follow the same rule.
        If vnStore = 0 Then
            Cmd.CommandType = CommandType.Text
        Else
            Cmd.CommandType = CommandType.StoredProcedure
        End If
        Cmd.CommandText = stsql
        DA = New SqlDataAdapter(Cmd)
        Try
            ' DataTable is a reference type, so the rows land in the caller's own table even
            ' though DT is passed ByVal.
            DA.Fill(DT)
        Catch ex As SqlException
            MsgBox(ex.Message)
            Gcls.cnn("CLS")
            Return (False)
        End Try
        Gcls.cnn("CLS")
        Return (True)
    End Function
    Public Function ExecuteCommand(ByVal stsql As String, Optional ByVal DT_name As String = " ", Optional ByVal Er_Msg As String = " ", Optional ByVal vnStore As Integer = 0) As Boolean
        TempDataset = New DataSet
        Dim Gcls As New GeneralConnection
        Dim Cmd As New SqlCommand


        Gcls.cnn("OPEN")

        If vbFailConnection = True Then
            Return (False)
        End If
        Cmd.Connection = Gcls.Business_conn

        If vnStore = 0 Then
            Cmd.CommandType = CommandType.Text
        Else
            Cmd.CommandType = CommandType.StoredProcedure
        End If
        Cmd.CommandText = stsql

        Try
            ' The count of affected rows is discarded. True means only that no SqlException
            ' occurred.
            Cmd.ExecuteNonQuery()
        Catch ex As SqlException
            MsgBox(ex.Message, , Er_Msg)
            Gcls.cnn("CLS")
            Return (False)
        End Try


        Gcls.cnn("CLS")
        Return (True)
    End Function
    Public Function ExecuteCommand(ByVal conn1 As Data.SqlClient.SqlConnection, ByVal Trn As Data.SqlClient.SqlTransaction, ByVal stsql As String, Optional ByVal DT_name As String = " ", Optional ByVal Er_Msg As String = " ", Optional ByVal vnStore As Integer = 0) As Boolean
        'Comman Function is use to put in database..
        TempDataset = New DataSet
        Dim Cmd As New SqlCommand

        ' With the flag set, the function ends with the default Boolean result, False, without
        ' touching conn1.
        If vbFailConnection = True Then

            Exit Function
        End If
        Cmd.Connection = conn1
        Cmd.Transaction = Trn
        If vnStore = 0 Then
            Cmd.CommandType = CommandType.Text
        Else
            Cmd.CommandType = CommandType.StoredProcedure
        End If
        Cmd.CommandText = stsql

        Try
            Cmd.ExecuteNonQuery()

        Catch ex As SqlException
            MsgBox(ex.Message, , Er_Msg)
            Return (False)
        End Try

        Return (True)

    End Function
    Public Function call_datset(ByVal stsql As String, Optional ByVal DT_name As String = " ", Optional ByVal Er_Msg As String = " ", Optional ByVal vnStore As Integer = 0) As Boolean
        'create a newtable in tempdatset 
        'stsql .. select code. 
        'Call_datset("select * from Brand", "Brand“,”Error in Brand")
        'then find the data ..
        'for dt as integer =0 ..to tempdatset.table(0).rows.count-1  
        'Txtcode.text=tempdatset.table("Brand").rows(dt)("brandcode")
        'next dt..
        'Before Calling that function.
        'Declare Tempdatset as dataset.
        TempDataset = New DataSet

        Dim Gcls As New GeneralConnection
        Dim DA As SqlDataAdapter
        Dim Cmd As New SqlCommand
        Gcls.cnn("OPEN")
        If vbFailConnection = True Then
            Return (False)
        End If
        Cmd.Connection = Gcls.Business_conn
        If vnStore = 0 Then
            Cmd.CommandType = CommandType.Text
        Else
            Cmd.CommandType = CommandType.StoredProcedure
        End If
        ' A CommandTimeout of 0 lets the command run with no time limit.
        Cmd.CommandTimeout = 0
        Cmd.CommandText = stsql
        DA = New SqlDataAdapter(Cmd)
        Try
            ' The default DT_name " " trims to empty, so Fill uses the adapter's default table
            ' name "Table". A given name lets callers read TempDataset.Tables by that name.
            If DT_name.Trim.Length < 1 Then
                DA.Fill(TempDataset)
            Else
                DA.Fill(TempDataset, DT_name.Trim)
            End If
        Catch ex As SqlException
            MsgBox(ex.Message, , Er_Msg)
            Gcls.cnn("CLS")
            Return (False)
        End Try
        Gcls.cnn("CLS")
        Return (True)
    End Function
    Public Function call_datset_withConn(ByVal Sqlconn As SqlClient.SqlConnection, ByVal SqlTrn As SqlClient.SqlTransaction, ByVal stsql As String, Optional ByVal DT_name As String = " ", Optional ByVal Er_Msg As String = " ", Optional ByVal vnStore As Integer = 0) As Boolean
        'create a newtable in tempdatset 
        'stsql .. select code. 
        'Call_datset("select * from Brand", "Brand“,”Error in Brand")
        'then find the data ..
        'for dt as integer =0 ..to tempdatset.table(0).rows.count-1  
        'Txtcode.text=tempdatset.table("Brand").rows(dt)("brandcode")
        'next dt..
        'Before Calling that function.
        'Declare Tempdatset as dataset.
        TempDataset = New DataSet

        Dim DA As SqlDataAdapter
        Dim Cmd As New SqlCommand
        Cmd.Connection = Sqlconn
        Cmd.Transaction = SqlTrn
        If vnStore = 0 Then
            Cmd.CommandType = CommandType.Text
        Else
            Cmd.CommandType = CommandType.StoredProcedure
        End If
        Cmd.CommandText = stsql
        Cmd.CommandTimeout = 0
        DA = New SqlDataAdapter(Cmd)
        Try
            If DT_name.Trim.Length < 1 Then
                DA.Fill(TempDataset)
            Else
                DA.Fill(TempDataset, DT_name.Trim)
            End If
        Catch ex As SqlException
            ' No message box is shown here. The message goes to cErr_msg, and SqlTrn is left for
            ' the caller to handle.
            cErr_msg = ex.Message

            Return (False)
        End Try
        Return (True)

    End Function
    ''' <summary>
    ''' ar1(0) is the procedure name, ar1(1) the result table name and ar1(2) the error caption.
    ''' From ar1(3) on, each parameter takes four slots: name, value, SqlDbType and size. If ar1(0)
    ''' is "NULL", the function returns False before any connection is made.
    ''' </summary>
    Public Function Call_SP_Table(ByVal ParamArray ar1() As Object) As Boolean
        'This rotin is very usefull.
        'This is very Valueble command.
        'Dont Change this rotin ..
        If ar1(0) = "NULL" Then
            Call_SP_Table = False
            Exit Function
        End If
        TempDataset = New DataSet
        Dim objParam As SqlParameter
        Dim Cls As New GeneralConnection
        objParam = New SqlParameter
        Cls.cnn("OPEN")
        Dim vnCnt1 As Integer
        Dim DA As SqlDataAdapter
        Dim Cmd As New SqlCommand
        Cmd.Connection = Cls.Business_conn
        Cmd.CommandType = CommandType.StoredProcedure
        Cmd.CommandText = ar1(0)

        ' Parameters are read only when there are more than four elements. With one group the
        ' array has 7 elements and UBound 6, so the loop runs 3 To 5 Step 4 and visits only 3,
        ' reading slots 3 to 6. Two groups give UBound 10 and visits at 3 and 7.
        If UBound(ar1) > 3 Then
            For vnCnt1 = 3 To UBound(ar1) - 1 Step 4
                objParam = New SqlParameter
                objParam.ParameterName = ar1(vnCnt1)
                objParam.Value = ar1(vnCnt1 + 1)
                objParam.SqlDbType = ar1(vnCnt1 + 2)
                ' A size of 0 or less leaves Size at its default.
                If ar1(vnCnt1 + 3) > 0 Then
                    objParam.Size = ar1(vnCnt1 + 3)
                End If
                Cmd.Parameters.Add(objParam)
            Next vnCnt1
        End If
       
        Cmd.CommandTimeout = 0
        DA = New SqlDataAdapter(Cmd)
        Try
            ' ar1(1) must be a String. A blank one fills the default "Table", as in call_datset.
            If ar1(1).Trim.Length < 1 Then
                DA.Fill(TempDataset)
            Else
                DA.Fill(TempDataset, ar1(1).Trim)
            End If
            Call_SP_Table = True
        Catch ex As SqlException
            MsgBox(ex.Message, , ar1(2))

            Call_SP_Table = False
            Cls.cnn("CLS")
            Exit Function
        End Try
        Cls.cnn("CLS")
    End Function
End Class
