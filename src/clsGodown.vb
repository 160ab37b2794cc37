' Writes the rows of a caller-supplied quantity table to the database through the
' AddEditGodown_Trn stored procedure, using a connection and transaction the caller owns.
' Update_Godown_Trn picks the add or edit path from AD and maps its arguments onto Add_Godown_Trn
' or Edit_Godown_Trn. Both paths declare every parameter once on a single command, then reuse it
' for each non-deleted row by setting values and executing. Each path reports failure by returning
' False and never commits or rolls back, so the caller decides the transaction's fate.
' Update_GodownDetail routes AD 0 and 1 to private routines without passing on its optional
' arguments.
Imports System.Data.SqlClient
Imports System.Math
Imports System.Windows.Forms.MessageBox

Public Class clsGodown

    Public Function Update_GodownDetail(ByVal AD As Integer, Optional ByVal nUcode As Double = 0, Optional ByVal nGDcode As Double = 0, Optional ByVal cGodownName As String = "", Optional ByVal nCompCode As Double = 0)
        Select Case AD
            Case 0
                Call Add_GodownDetail()

            Case 1
                Call Edit_GodownDetail()

        End Select
    End Function
    Private Sub Add_GodownDetail(ByVal ParamArray ary As Object())

    End Sub
    Private Sub Edit_GodownDetail(ByVal ParamArray ary As Object())

    End Sub
    Private Sub List_GodownDetail()

    End Sub


    ''' <summary>
    ''' AD 0 adds, passing vnType and vbAllowBelowZero through. AD 1 edits, always passing 0 as the
    ''' type, and a vnType of 1 turns on the mode that sends 0 as the unit code. Any other AD value
    ''' writes nothing and still returns True.
    ''' </summary>
    Public Function Update_Godown_Trn(ByVal SqlConn As SqlConnection, ByVal SqlTrn As SqlTransaction, ByVal AD As Integer, ByVal DT_Qty As DataTable, Optional ByVal vnCompCode As Double = 0, Optional ByVal vnOrderNo As Double = 0, Optional ByVal vnType As Integer = 0, Optional ByVal vbAllowBelowZero As Boolean = False) As Boolean
        Try
            Select Case AD
                Case 0
                    If Add_Godown_Trn(SqlConn, SqlTrn, DT_Qty, vnCompCode, vnOrderNo, vnType, vbAllowBelowZero) = False Then
                        Return False
                    End If
                Case 1
                    If vnType = 1 Then
                        If Edit_Godown_Trn(SqlConn, SqlTrn, DT_Qty, vnCompCode, vnOrderNo, 0, 1) = False Then
                            Return False
                        End If
                    Else
                        If Edit_Godown_Trn(SqlConn, SqlTrn, DT_Qty, vnCompCode, vnOrderNo, 0) = False Then
                            Return False
                        End If
                    End If

            End Select
            Return True
        Catch ex As Exception
            MsgBox(ex.Message, , "Cls-Update-Godown-Trn-00000")
            Return False
        End Try
    End Function
    Private Function Add_Godown_Trn(ByVal SqlConn As SqlConnection, ByVal SqlTrn As SqlTransaction, ByVal DT_Qty As DataTable, ByVal vnCompCode As Double, ByVal vnOrderNo As Double, Optional ByVal vnType As Integer = 0, Optional ByVal vbAllowBelowZero As Boolean = False) As Boolean
        Try
            Dim SqlCmd As SqlCommand
            Dim frm As Double
            Dim j As Double

            ' With an empty table j is -1, so the loop never runs and the function returns True.
            j = DT_Qty.Rows.Count - 1
            SqlCmd = New SqlCommand
            SqlCmd.Connection = SqlConn
            SqlCmd.Transaction = SqlTrn
            SqlCmd.CommandType = CommandType.StoredProcedure
            SqlCmd.CommandText = "[AddEditGodown_Trn]"
            ' The parameters are declared once with placeholder values so the loop only has to
            ' assign them. Their names must match the stored procedure's parameters.
            SqlCmd.Parameters.Add(New SqlParameter("@vnAD", SqlDbType.Int)).Value = 0
            SqlCmd.Parameters.Add(New SqlParameter("@vnUcode", SqlDbType.Float)).Value = 0
            SqlCmd.Parameters.Add(New SqlParameter("@vnGDCode", SqlDbType.Float)).Value = 0
            SqlCmd.Parameters.Add(New SqlParameter("@vnCompCode", SqlDbType.Float)).Value = 0
            SqlCmd.Parameters.Add(New SqlParameter("@vnQty", SqlDbType.Float)).Value = 0
            SqlCmd.Parameters.Add(New SqlParameter("@vnType", SqlDbType.Int)).Value = 0
            SqlCmd.Parameters.Add(New SqlParameter("@vnOrderNo", SqlDbType.Float)).Value = 0
            SqlCmd.Parameters.Add(New SqlParameter("@vnItCode", SqlDbType.Float)).Value = 0
            SqlCmd.Parameters.Add(New SqlParameter("@vnRackCode", SqlDbType.Float)).Value = 0
            ' @dDate has no value until the first qualifying row sets it.
            SqlCmd.Parameters.Add(New SqlParameter("@dDate", SqlDbType.DateTime))

            For frm = 0 To j
                ' Deleted rows are skipped because reading a field of a deleted DataRow throws.
                If DT_Qty.Rows(CInt(frm)).RowState <> DataRowState.Deleted Then
                    ' Rows with a quantity of 0 or less are left out unless vbAllowBelowZero is
                    ' set.
                    If DT_Qty.Rows(CInt(frm)).Item("nQty") > 0 Or vbAllowBelowZero = True Then

                        SqlCmd.Parameters("@vnAD").Value = 0
                        SqlCmd.Parameters("@vnUcode").Value = DT_Qty.Rows(CInt(frm)).Item("nUcode")
                        SqlCmd.Parameters("@vnGDCode").Value = DT_Qty.Rows(CInt(frm)).Item("nGDCode")
                        SqlCmd.Parameters("@vnCompCode").Value = vnCompCode
                        SqlCmd.Parameters("@vnQty").Value = DT_Qty.Rows(CInt(frm)).Item("nQty")
                        ' A vnType of 0 keeps each row's own nType. Any other value overrides it
                        ' for every row, so 3 sends 3 for all rows.
                        If vnType = 0 Then
                            SqlCmd.Parameters("@vnType").Value = DT_Qty.Rows(CInt(frm)).Item("nType")
                        Else
                            SqlCmd.Parameters("@vnType").Value = vnType
                        End If
                        SqlCmd.Parameters("@vnOrderNo").Value = vnOrderNo
                        SqlCmd.Parameters("@vnItCode").Value = DT_Qty.Rows(CInt(frm)).Item("nItCode")
                        SqlCmd.Parameters("@vnRackCode").Value = DT_Qty.Rows(CInt(frm)).Item("nRackCode")
                        SqlCmd.Parameters("@dDate").Value = DT_Qty.Rows(CInt(frm)).Item("dDate")
                        ' A database error stops at the current row, shows the full exception text
                        ' and returns False. Rows already executed remain in the caller's
                        ' transaction until it commits or rolls back.
                        Try
                            SqlCmd.ExecuteNonQuery()
                        Catch ex As SqlException
                            Show(ex.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End Try
                    End If
                End If
            Next
            Return True
        Catch ex As Exception
            MsgBox(ex.Message, , "Cls-Add-Godown-Trn-00001")
            Return False
        End Try
    End Function

    Private Function Edit_Godown_Trn(ByVal Sqlconn As SqlConnection, ByVal SqlTrn As SqlTransaction, ByVal DT_Qty As DataTable, ByVal vnCompCode As Double, ByVal vnOrderNo As Double, Optional ByVal vnType As Integer = 0, Optional ByVal vnInw As Integer = 0) As Boolean
        Try
            Dim SqlCmd As SqlCommand
            Dim frm As Double
            Dim j As Double

            j = DT_Qty.Rows.Count - 1
            SqlCmd = New SqlCommand
            SqlCmd.Connection = Sqlconn
            SqlCmd.CommandType = CommandType.StoredProcedure
            SqlCmd.Transaction = SqlTrn
            SqlCmd.CommandText = "[AddEditGodown_Trn]"
            SqlCmd.Parameters.Add(New SqlParameter("@vnAD", SqlDbType.Int)).Value = 0
            SqlCmd.Parameters.Add(New SqlParameter("@vnUcode", SqlDbType.Float)).Value = 0
            SqlCmd.Parameters.Add(New SqlParameter("@vnGDCode", SqlDbType.Float)).Value = 0
            SqlCmd.Parameters.Add(New SqlParameter("@vnCompCode", SqlDbType.Float)).Value = 0
            SqlCmd.Parameters.Add(New SqlParameter("@vnQty", SqlDbType.Float)).Value = 0
            SqlCmd.Parameters.Add(New SqlParameter("@vnType", SqlDbType.Int)).Value = 0
            SqlCmd.Parameters.Add(New SqlParameter("@vnOrderNo", SqlDbType.Float)).Value = 0
            SqlCmd.Parameters.Add(New SqlParameter("@vnItCode", SqlDbType.Float)).Value = 0
            SqlCmd.Parameters.Add(New SqlParameter("@vnRackCode", SqlDbType.Float)).Value = 0
            SqlCmd.Parameters.Add(New SqlParameter("@dDate", SqlDbType.DateTime))

            For frm = 0 To j
                If DT_Qty.Rows(CInt(frm)).RowState <> DataRowState.Deleted Then


                    SqlCmd.Parameters("@vnAD").Value = 1
                    ' A nonzero vnInw sends 0 for @vnUcode instead of the row's nUcode.
                    If vnInw = 0 Then
                        SqlCmd.Parameters("@vnUcode").Value = DT_Qty.Rows(CInt(frm)).Item("nUcode")
                    Else
                        SqlCmd.Parameters("@vnUcode").Value = 0
                    End If
                    SqlCmd.Parameters("@vnGDCode").Value = DT_Qty.Rows(CInt(frm)).Item("nGDCode")
                    SqlCmd.Parameters("@vnCompCode").Value = vnCompCode
                    SqlCmd.Parameters("@vnQty").Value = DT_Qty.Rows(CInt(frm)).Item("nQty")
                    SqlCmd.Parameters("@vnType").Value = DT_Qty.Rows(CInt(frm)).Item("nType")
                    SqlCmd.Parameters("@vnOrderNo").Value = vnOrderNo
                    SqlCmd.Parameters("@vnItCode").Value = DT_Qty.Rows(CInt(frm)).Item("nItCode")
                    SqlCmd.Parameters("@vnRackCode").Value = DT_Qty.Rows(CInt(frm)).Item("nRackCode")
                    SqlCmd.Parameters("@dDate").Value = DT_Qty.Rows(CInt(frm)).Item("dDate")
                    Try
                        SqlCmd.ExecuteNonQuery()
                    Catch ex As SqlException
                        Return False
                    End Try
                End If
            Next
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
End Class
