' Applies stock changes row by row from a DataTable by calling [Update_Stock] or
' [Update_Stock_Minus] inside a connection and transaction the caller already holds. ADD_MIN picks
' the procedure, and AD decides whether each row's old quantity is sent. Both commands are built
' once with the same eight parameters. Their values are overwritten for every row not marked
' deleted. On the first failure a message box is shown and False is returned, and the rows already
' sent stay inside the caller's transaction, which is neither committed nor rolled back here.
Imports System
Imports system.Data
Imports System.Data.SqlClient

Public Class clsUpdateStock_Godown
    Public DT_Trn_Old As DataTable
    ''' <summary>
    ''' DT_Stock must carry the nGDCode, nQty, nCompCode, nItCode and nRackCode columns, plus
    ''' fOldQty whenever AD is nonzero. A missing column throws an exception, which the outer
    ''' handler catches.
    ''' </summary>
    Public Function Update_Stock(ByVal SqlConn As SqlConnection, ByVal SqlTrn As SqlTransaction, ByVal AD As Integer, _
                                 ByVal DT_Stock As DataTable, ByVal ADD_MIN As Integer, _
                                 Optional ByVal vnORdNo As Double = 0, Optional ByVal vnType As Integer = 0) As Boolean

        'case no 1.. when you want insert stock ..
        'case no 2..when you want delete stock ..

        'AD = 0 then insert stock . 
        'AD = 1 then delete stock..

        'this rotin is very imp. in Stock Updation ..

        'Call the component 
        'Register the config file.
        'inherite the component
        'call the function of the component.

        'You are only requred to assign value in the dataset. 
        'and the rotin will be auto update your stock.

        Dim Cmd As SqlCommand
        Dim Cmd_Minus As SqlCommand
        ' Rowcnt is the last row index. An empty table gives -1, so every loop is skipped and the
        ' method returns True.
        Dim Rowcnt As Double
        Dim Col As Double
        Try
            Rowcnt = DT_Stock.Rows.Count - 1
            Cmd = New SqlCommand

            Cmd_Minus = New SqlCommand

            Cmd.CommandType = CommandType.StoredProcedure

            Cmd.CommandText = "[Update_Stock]"
            Cmd.Connection = SqlConn
            ' A command on a connection with a pending local transaction must carry that
            ' transaction, or SqlClient throws on ExecuteNonQuery.
            Cmd.Transaction = SqlTrn
            With Cmd.Parameters
                .Add(New SqlClient.SqlParameter("@AD", SqlDbType.Int))
                .Add(New SqlClient.SqlParameter("@vnItCode", SqlDbType.Float))
                .Add(New SqlClient.SqlParameter("@vnCompCode", SqlDbType.Int))
                .Add(New SqlClient.SqlParameter("@vnGodCode", SqlDbType.Int))
                .Add(New SqlClient.SqlParameter("@vnRackCode", SqlDbType.Float))
                .Add(New SqlClient.SqlParameter("@vnOpbal", SqlDbType.Float))
                .Add(New SqlClient.SqlParameter("@vfQty", SqlDbType.Float))
                .Add(New SqlClient.SqlParameter("@vfold_Qty", SqlDbType.Float))
                'add parameter in the stock_godown table.
            End With

            ' Set up exactly like Cmd apart from the procedure name, so the row loops can fill
            ' either command through the same parameter names.
            Cmd_Minus.CommandType = CommandType.StoredProcedure
            Cmd_Minus.CommandText = "[Update_Stock_Minus]"
            Cmd_Minus.Connection = SqlConn
            Cmd_Minus.Transaction = SqlTrn
            With Cmd_Minus.Parameters
                .Add(New SqlClient.SqlParameter("@AD", SqlDbType.Int))
                .Add(New SqlClient.SqlParameter("@vnItCode", SqlDbType.Float))
                .Add(New SqlClient.SqlParameter("@vnCompCode", SqlDbType.Int))
                .Add(New SqlClient.SqlParameter("@vnGodCode", SqlDbType.Int))
                .Add(New SqlClient.SqlParameter("@vnRackCode", SqlDbType.Float))
                .Add(New SqlClient.SqlParameter("@vnOpbal", SqlDbType.Float))
                .Add(New SqlClient.SqlParameter("@vfQty", SqlDbType.Float))
                .Add(New SqlClient.SqlParameter("@vfold_Qty", SqlDbType.Float))
            End With

            ' The four loops differ only in the command used and in what @AD and @vfold_Qty
            ' receive. AD 0 sends @AD 0 and @vfold_Qty 0, and any other AD sends @AD 1 with the
            ' row's fOldQty. ADD_MIN 0 uses [Update_Stock], and any other value uses
            ' [Update_Stock_Minus].
            If AD = 0 Then

                If ADD_MIN = 0 Then


                    For Col = 0 To Rowcnt
                        ' Rows marked deleted are skipped, because reading their current values
                        ' would throw DeletedRowInaccessibleException.
                        If DT_Stock.Rows(Col).RowState <> DataRowState.Deleted Then
                            ' Every parameter is reassigned for each row, so no value carries over
                            ' from the previous row. A parameter added to either command must be
                            ' set in all four loops.
                            Cmd.Parameters("@AD").Value = 0 'Insert data in the table
                            Cmd.Parameters("@vnGodCode").Value = DT_Stock.Rows(Col)("nGDCode")
                            Cmd.Parameters("@vfQty").Value = DT_Stock.Rows(Col)("nQty")
                            ' @vnOpbal is sent as 0 in all four branches.
                            Cmd.Parameters("@vnOpbal").Value = 0
                            Cmd.Parameters("@vnCompCode").Value = DT_Stock.Rows(Col)("nCompCode")
                            Cmd.Parameters("@vnItCode").Value = DT_Stock.Rows(Col)("nItCode")
                            Cmd.Parameters("@vnRackCode").Value = DT_Stock.Rows(Col)("nRackCode")
                            Cmd.Parameters("@vfold_Qty").Value = 0
                            Try
                                Cmd.ExecuteNonQuery()
                                Update_Stock = True
                            Catch ex As SqlClient.SqlException
                                ' A SqlException stops at this row: earlier rows have already run
                                ' in SqlTrn, and later rows are never sent.
                                Update_Stock = False
                                MessageBox.Show(ex.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                Exit Function
                            End Try
                        End If

                    Next Col
                Else
                    For Col = 0 To Rowcnt
                        If DT_Stock.Rows(Col).RowState <> DataRowState.Deleted Then
                            Cmd_Minus.Parameters("@AD").Value = 0 'Insert data in the table
                            Cmd_Minus.Parameters("@vnGodCode").Value = DT_Stock.Rows(Col)("nGDCode")
                            Cmd_Minus.Parameters("@vfQty").Value = DT_Stock.Rows(Col)("nQty")
                            Cmd_Minus.Parameters("@vnOpbal").Value = 0
                            Cmd_Minus.Parameters("@vnCompCode").Value = DT_Stock.Rows(Col)("nCompCode")
                            Cmd_Minus.Parameters("@vnItCode").Value = DT_Stock.Rows(Col)("nItCode")
                            Cmd_Minus.Parameters("@vnRackCode").Value = DT_Stock.Rows(Col)("nRackCode")
                            Cmd_Minus.Parameters("@vfold_Qty").Value = 0
                            Try
                                Cmd_Minus.ExecuteNonQuery()
                                Update_Stock = True
                            Catch ex As SqlClient.SqlException
                                Update_Stock = False
                                MessageBox.Show(ex.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                Exit Function
                            End Try
                        End If

                    Next Col
                End If

            Else
                If ADD_MIN = 0 Then


                    For Col = 0 To Rowcnt
                        If DT_Stock.Rows(Col).RowState <> DataRowState.Deleted Then
                            Cmd.Parameters("@AD").Value = 1
                            Cmd.Parameters("@vnGodCode").Value = DT_Stock.Rows(Col)("nGDCode")
                            Cmd.Parameters("@vfQty").Value = DT_Stock.Rows(Col)("nQty")
                            Cmd.Parameters("@vnOpbal").Value = 0
                            Cmd.Parameters("@vnCompCode").Value = DT_Stock.Rows(Col)("nCompCode")
                            Cmd.Parameters("@vnItCode").Value = DT_Stock.Rows(Col)("nItCode")
                            Cmd.Parameters("@vnRackCode").Value = DT_Stock.Rows(Col)("nRackCode")
                            ' For example, AD 1 with ADD_MIN 0 and a row holding nQty 5 and
                            ' fOldQty 3 calls [Update_Stock] with @AD 1, @vfQty 5 and @vfold_Qty
                            ' 3.
                            Cmd.Parameters("@vfold_Qty").Value = DT_Stock.Rows(Col)("fOldQty")
                            Try
                                Cmd.ExecuteNonQuery()
                                Update_Stock = True
                            Catch ex As SqlClient.SqlException

                                MessageBox.Show(ex.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                Update_Stock = False
                                Exit Function
                            End Try
                        End If

                    Next Col
                Else
                    ' Same as the loop above, but each row goes to [Update_Stock_Minus].
                    For Col = 0 To Rowcnt
                        If DT_Stock.Rows(Col).RowState <> DataRowState.Deleted Then
                            Cmd_Minus.Parameters("@AD").Value = 1
                            Cmd_Minus.Parameters("@vnGodCode").Value = DT_Stock.Rows(Col)("nGDCode")
                            Cmd_Minus.Parameters("@vfQty").Value = DT_Stock.Rows(Col)("nQty")
                            Cmd_Minus.Parameters("@vnOpbal").Value = 0
                            Cmd_Minus.Parameters("@vnCompCode").Value = DT_Stock.Rows(Col)("nCompCode")
                            Cmd_Minus.Parameters("@vnItCode").Value = DT_Stock.Rows(Col)("nItCode")
                            Cmd_Minus.Parameters("@vnRackCode").Value = DT_Stock.Rows(Col)("nRackCode")
                            Cmd_Minus.Parameters("@vfold_Qty").Value = DT_Stock.Rows(Col)("fOldQty")
                            Try
                                Cmd_Minus.ExecuteNonQuery()
                                Update_Stock = True
                            Catch ex As SqlClient.SqlException

                                MessageBox.Show(ex.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                Update_Stock = False
                                Exit Function
                            End Try
                        End If

                    Next Col
                End If
            End If

            ' Reached only when no row failed, including when the table is empty.
            Update_Stock = True
        Catch ex As Exception
            ' Non-SQL errors, such as a missing column name, end up here and are shown with their
            ' own caption instead of the full exception text.
            Update_Stock = False
            MsgBox(ex.Message, , "Cls-Update-Stock-0001")
            Exit Function
        End Try


    End Function
    Public Sub Update_Transction(ByVal ad As Integer, ByVal DT_Trn As DataTable)

    End Sub
End Class
