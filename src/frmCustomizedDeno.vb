' Collects the cash denominations received and given back for one invoice, checks that they
' balance against the invoice amount, and saves them. Load fills the denomination list from
' GenDenomation and resets both amounts. Each edit in the in grid (GrdDenomation) or the out grid
' (DataGridView2) checks the denomination, totals that grid into txtInAmount or txtOut, and calls
' Fill_Bal to recompute txtBalance. cmdOK saves only when that balance is zero. It replaces the
' invoice's stored rows inside one transaction held in Trn and sets pbValid to report the outcome.
Imports System.Data.SqlClient

Public Class frmCustomizedDeno
    ''' <summary>
    ''' Set True only after cmdOK commits. Exit and every failed check leave it False.
    ''' </summary>
    Public pbValid As Boolean = False
    ''' <summary>
    ''' Load shows this in lblInvAmt and Fill_Bal subtracts it, so it must be set before the form
    ''' loads.
    ''' </summary>
    Public pnInvAmount As Double = 0
    ''' <summary>
    ''' Load shows this in lblInvNo, and that label's text is the invoice code cmdOK deletes and
    ''' saves under.
    ''' </summary>
    Public pnInvNo_Comp As Int64 = 0
    Public pnInvNo As Int64 = 0

    ''' <summary>
    ''' A new transaction is opened for each save in cmdOK. The Finally block relies on Connection
    ''' becoming Nothing after Commit to tell a committed transaction from one that needs rolling
    ''' back.
    ''' </summary>
    Private Trn As SqlTransaction
    Private Sub cmdExit_Click(sender As System.Object, e As System.EventArgs) Handles cmdExit.Click
        pbValid = False
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(sender As System.Object, e As System.EventArgs) Handles cmdOK.Click
        Dim myConn As GeneralConnection
        Dim i_const As Integer = 0
        myConn = New GeneralConnection
        myConn.cnn("OPEN")
        ' The transaction starts before the Try, so even the balance-mismatch exits pass through
        ' Finally, which rolls it back and closes the connection.
        Trn = myConn.Business_conn.BeginTransaction
        i_const = 1
        Dim DS As clsTestDataSet
        Try
            If txtBalance.Text.Trim.Length > 0 Then

                If Val(txtBalance.Text) = 0 Then

                    ' Pushes any pending grid edit into the In and Out tables so the last typed
                    ' count is included.
                    Me.BindingContext(DssoDetail1, "GenDenomation_In").EndCurrentEdit()
                    Me.BindingContext(DssoDetail1, "GenDenomation_Out").EndCurrentEdit()

                    ' The table is rebuilt from scratch on each save. Counts from GenDenomation_In
                    ' go in with flag 0 and those from GenDenomation_Out with flag 1, while null
                    ' or zero counts are skipped.
                    DssoDetail1.Gen_AGInvDenomation.Clear()
                    For i As Integer = 0 To DssoDetail1.GenDenomation_In.Count - 1
                        With DssoDetail1.GenDenomation_In(i)
                            If .IsnNoNull = False Then
                                If .nNo > 0 Then
                                    DssoDetail1.Gen_AGInvDenomation.AddGen_AGInvDenomationRow(CLng(lblInvNo.Text), .nDenomation, 0, CInt(.nNo))
                                End If
                            End If
                        End With
                    Next

                    For i As Integer = 0 To DssoDetail1.GenDenomation_Out.Count - 1
                        With DssoDetail1.GenDenomation_Out(i)
                            If .IsnNoNull = False Then
                                If .nNo > 0 Then
                                    DssoDetail1.Gen_AGInvDenomation.AddGen_AGInvDenomationRow(CLng(lblInvNo.Text), .nDenomation, 1, CInt(.nNo))
                                End If
                            End If
                        End With
                    Next

                    DS = New clsTestDataSet
                    ' Old rows for the invoice are deleted in the same transaction before Update
                    ' inserts the newly added rows. A save therefore replaces rather than appends,
                    ' and a failure undoes both steps.
                    Call DS.ExecuteCommand(myConn.Business_conn, Trn, "Delete from Gen_AGInvDenomation where nInvCode = " & CLng(lblInvNo.Text).ToString, " ", " ", 0)

                    Gen_AGInvDenomationTableAdapter1.Connection = myConn.Business_conn
                    Gen_AGInvDenomationTableAdapter1.Transaction = Trn
                    Gen_AGInvDenomationTableAdapter1.Update(DssoDetail1.Gen_AGInvDenomation)
                    ' After Commit, Trn.Connection is Nothing, so the Finally block skips
                    ' Rollback.
                    Trn.Commit()
                    pbValid = True
                Else
                    MsgBox("Balance Mis Match")
                    pbValid = False
                    Exit Sub
                End If
            Else
                MsgBox("Balance Mis Match")
                pbValid = False
                Exit Sub
            End If


            ' The form closes only after a successful commit. On an exception it stays open and
            ' the transaction is rolled back.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "OK")
        Finally
            If Trn.Connection IsNot Nothing Then Trn.Rollback()
            Trn.Dispose()
            myConn.Business_conn.Close()
        End Try
    End Sub

    Private Sub frmCustomizedDeno_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            If e.KeyCode = Keys.O Then
                DataGridView2.Focus()
            ElseIf e.KeyCode = Keys.I Then

                GrdDenomation.Focus()
            End If
        End If
    End Sub

    Private Sub frmCustomizedDeno_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Try
            lblInvNo.Text = pnInvNo_Comp.ToString
            lblInvAmt.Text = pnInvAmount.ToString
            Dim str As String
            Dim da As SqlClient.SqlDataAdapter
            ' nNo is selected as a constant 0 so every denomination starts with a zero count.
            str = "SELECT nDenomation, cDesc, nAmt, nActive, nSrNo,0 as nNo FROM GenDenomation ORder by nSrNo"
            DssoDetail1.GenDenomation.Clear()
            Dim myConn As GeneralConnection
            myConn = New GeneralConnection
            myConn.cnn("OPEN")
            da = New SqlClient.SqlDataAdapter(str, myConn.Business_conn)
            da.Fill(DssoDetail1.GenDenomation)
            myConn.Business_conn.Close()
            DssoDetail1.GenDenomation_In.Clear()
            DssoDetail1.GenDenomation_Out.Clear()
            txtInAmount.Text = "0"
            txtOut.Text = "0"
            ' With both amounts at 0, the balance starts at minus the invoice amount and shows red
            ' until the denominations cover it.
            Call Fill_Bal()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Load")
        End Try
    End Sub

    Private Sub GrdIN_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub Fill_Bal()
        Try
            If txtInAmount.Text.Trim.Length > 0 Then
                If txtOut.Text.Trim.Length > 0 Then
                    ' Balance is received minus (given back plus invoice). For example, in 500,
                    ' out 50 and invoice 450 give 0 and green, while in 500, out 0 and invoice 450
                    ' give 50 and red. Val reads only a leading number, so non-numeric text counts
                    ' as 0.
                    txtBalance.Text = CStr(Val(txtInAmount.Text) - (Val(txtOut.Text) + Val(lblInvAmt.Text)))
                    txtBalance.Enabled = True
                    If Val(txtBalance.Text) = 0 Then
                        txtBalance.BackColor = Color.Green
                        txtBalance.ForeColor = Color.White
                    Else
                        txtBalance.BackColor = Color.Red
                        txtBalance.ForeColor = Color.White
                    End If
                    ' The box ends disabled, so the balance can only change through the grids.
                    txtBalance.Enabled = False
                End If

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "FillBal")
        End Try
    End Sub

    Private Sub GrdIN_CellValueChanged(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs)
        Try
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub grdOut_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub grdOut_CellValueChanged(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs)
        Try
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub GrdDenomation_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GrdDenomation.CellContentClick

    End Sub

    Private Sub GrdDenomation_CellValueChanged(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GrdDenomation.CellValueChanged
        Try

            ' Header cells report an index of -1 and are ignored.
            If e.RowIndex < 0 Or e.ColumnIndex < 0 Then Exit Sub
            ' Column 0 is bound to cDesc, so the entered text must parse to a number equal to some
            ' nAmt. A match goes on to recompute the total. No match disables OK.
            If e.ColumnIndex = 0 Then
                cmdOK.Enabled = False
                Dim bMatch As Boolean = False
                For i As Integer = 0 To DssoDetail1.GenDenomation.Count - 1
                    With DssoDetail1.GenDenomation(i)
                        ' The match is an exact Double comparison. An empty cell leaves Value as
                        ' Nothing, so ToString throws and the Catch shows the message.
                        If .nAmt = CDbl(GrdDenomation.Item(e.ColumnIndex, e.RowIndex).Value.ToString) Then bMatch = True : Exit For

                    End With
                Next
                If Not bMatch Then
                    MsgBox("Demomation Wrong")
                    cmdOK.Enabled = False
                    Exit Sub
                End If
                cmdOK.Enabled = True
            End If

            Dim nFinal As Double = 0
            ' The total is the sum of column 0 times column 1 over all rows, so rows (100, 3) and
            ' (50, 2) give 400. Blank cells become 0 through Val, so the new-row placeholder adds
            ' nothing.
            For Each r As DataGridViewRow In GrdDenomation.Rows
                nFinal += Val(r.Cells(0).Value & "") * Val(r.Cells(1).Value & "")
            Next
            ' A wrong denomination exits earlier, so txtInAmount then keeps its previous total.
            txtInAmount.Text = CStr(nFinal)
            Call Fill_Bal()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView2_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    ''' <summary>
    ''' Same check and totalling as GrdDenomation, but the total goes to txtOut, the amount handed
    ''' back.
    ''' </summary>
    Private Sub DataGridView2_CellValueChanged(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellValueChanged
        Try

            If e.RowIndex < 0 Or e.ColumnIndex < 0 Then Exit Sub
            If e.ColumnIndex = 0 Then
                cmdOK.Enabled = False
                Dim bMatch As Boolean = False
                For i As Integer = 0 To DssoDetail1.GenDenomation.Count - 1
                    With DssoDetail1.GenDenomation(i)
                        If .nAmt = CDbl(DataGridView2.Item(e.ColumnIndex, e.RowIndex).Value.ToString) Then bMatch = True : Exit For

                    End With
                Next
                If Not bMatch Then
                    MsgBox("Demomation Wrong")
                    cmdOK.Enabled = False
                    Exit Sub
                End If
                cmdOK.Enabled = True
            End If

            Dim nFinal As Double = 0
            For Each r As DataGridViewRow In DataGridView2.Rows
                nFinal += Val(r.Cells(0).Value & "") * Val(r.Cells(1).Value & "")
            Next
            ' Fill_Bal adds this amount to the invoice amount before subtracting the sum from the
            ' received total.
            txtOut.Text = CStr(nFinal)
            Call Fill_Bal()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
