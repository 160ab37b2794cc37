''' <summary>
''' Records how many of each cash denomination were received and paid out for one invoice, and saves
''' the counts only when they balance against the invoice amount. pnInvNo_Comp and pnInvAmount must
''' be set before the form loads, because Load copies them into the labels that the balance and the
''' save read. Load fills three tables from one GenDenomation query. Each edit in either grid
''' recomputes that side's total and calls Fill_Bal. OK writes the counts inside one transaction.
''' </summary>
Public Class frmDenomation
    Public pbValid As Boolean = False
    Public pnInvAmount As Double = 0.0
    Public pnInvNo_Comp As Long = 0
    Public pnInvNo As Long = 0
    Dim Trn As SqlClient.SqlTransaction
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        pbValid = False
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim nError As Integer = 0
        Dim lcon1 As New GeneralConnection
        lcon1.cnn("OPEN")
        ' The transaction starts before the balance is checked, so the mismatch exits below still
        ' pass through Finally, which disposes it uncommitted.
        Trn = lcon1.Business_conn.BeginTransaction
        nError = 1

        Try
            If txtBalance.Text.Trim.Length > 0 Then
                ' Val turns blank or non-numeric text into 0, but the length check above already
                ' rejects a blank balance.
                If Val(txtBalance.Text) = 0 Then
                    ' Ending the current edit pushes any grid cell still being edited into its
                    ' row, so the loops below read the latest counts.
                    Me.BindingContext(DssoDetail1, "GenDenomation_In").EndCurrentEdit()
                    Me.BindingContext(DssoDetail1, "GenDenomation_Out").EndCurrentEdit()
                    ' The table is rebuilt from scratch, so it holds only rows with a positive
                    ' count from this save.
                    DssoDetail1.Gen_AGInvDenomation.Clear()

                    For imlp As Integer = 0 To DssoDetail1.GenDenomation_In.Count - 1
                        With DssoDetail1.GenDenomation_In(imlp)
                            If Not .IsnNoNull Then
                                If .nNo > 0 Then
                                    ' Direction flag 0 marks denominations received.
                                    DssoDetail1.Gen_AGInvDenomation.AddGen_AGInvDenomationRow(lblInvNo.Text, .nDenomation, 0, .nNo)
                                End If
                            End If
                        End With
                    Next
                    For imlp As Integer = 0 To DssoDetail1.GenDenomation_Out.Count - 1
                        With DssoDetail1.GenDenomation_Out(imlp)
                            If Not .IsnNoNull Then
                                If .nNo > 0 Then
                                    ' Direction flag 1 marks denominations paid out.
                                    DssoDetail1.Gen_AGInvDenomation.AddGen_AGInvDenomationRow(lblInvNo.Text, .nDenomation, 1, .nNo)
                                End If
                            End If
                        End With
                    Next

                    Dim lo_Query As New clsTestDataSet
                    ' Deleting the invoice's stored rows first, then inserting the rebuilt table
                    ' inside the same transaction, replaces the old counts rather than adding to
                    ' them.
                    lo_Query.ExecuteCommand(lcon1.Business_conn, Trn, "Delete from Gen_AGInvDenomation where nInvCode = " & CLng(lblInvNo.Text), " ", " ", 0)
                    Gen_AGInvDenomationTableAdapter1.Connection = lcon1.Business_conn
                    Gen_AGInvDenomationTableAdapter1.Transaction = Trn
                    Gen_AGInvDenomationTableAdapter1.Update(DssoDetail1.Gen_AGInvDenomation)
                    Trn.Commit()
                    ' Callers read pbValid after the form closes; it is set true only after the
                    ' commit.
                    pbValid = True
                Else
                    MsgBox("Balance Mis Match")
                    pbValid = False
                    ' Exit Sub still runs the Finally block, so the connection is closed and the
                    ' form stays open for correction.
                    Exit Sub
                End If
            Else
                MsgBox("Balance Mis Match")
                pbValid = False
                Exit Sub
            End If
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, , "OK")
        Finally
            ' Finally runs on success, mismatch and exception alike, so the connection opened at
            ' the top is always closed.
            Trn.Dispose()
            lcon1.Business_conn.Close()
        End Try
    End Sub


    Private Sub frmDenomation_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            If e.KeyCode = Keys.O Then
                grdOut.Focus()
            ElseIf e.KeyCode = Keys.I Then
                GrdIN.Focus()
            End If
        End If
    End Sub


    Private Sub frmDenomation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            lblInvNo.Text = pnInvNo_Comp.ToString
            lblInvAmt.Text = pnInvAmount.ToString
            Dim lcon As SqlClient.SqlDataAdapter
            ' The constant 0 as nNo gives every denomination a starting count of zero in all three
            ' tables.
            Dim str As String = "SELECT nDenomation, cDesc, nAmt, nActive, nSrNo,0 as nNo FROM GenDenomation ORder by nSrNo"

            Me.DssoDetail1.GenDenomation.Clear()
            Dim lcon1 As New GeneralConnection
            lcon1.cnn("OPEN")

            lcon = New SqlClient.SqlDataAdapter(str, lcon1.Business_conn)
            lcon.Fill(DssoDetail1.GenDenomation)

            DssoDetail1.GenDenomation_In.Clear()
            DssoDetail1.GenDenomation_Out.Clear()

            ' The same adapter and query fill both grid tables, so In and Out list identical
            ' denominations in nSrNo order.
            lcon.Fill(DssoDetail1.GenDenomation_In)
            lcon.Fill(DssoDetail1.GenDenomation_Out)
            lcon1.Business_conn.Close()

            txtInAmount.Text = "0"
            txtOut.Text = "0"
            ' With both totals at "0", the first balance shown is minus the invoice amount.
            Fill_Bal()
        Catch ex As Exception
            MsgBox(ex.Message, , "Load")
        End Try
    End Sub

    Private Sub GrdIN_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GrdIN.CellContentClick

    End Sub

    Private Sub Fill_Bal()
        Try
            If txtInAmount.Text.Trim.Length > 0 AndAlso txtOut.Text.Trim.Length > 0 Then
                ' Balance is received minus (paid out plus invoice amount). For example, an
                ' invoice of 500 with 1000 received and 500 paid out gives 1000 - (500 + 500) = 0,
                ' which shows green.
                txtBalance.Text = Val(txtInAmount.Text) - (Val(txtOut.Text) + Val(lblInvAmt.Text))
                txtBalance.Enabled = True
                If Val(txtBalance.Text) = 0 Then
                    txtBalance.BackColor = Color.Green
                    txtBalance.ForeColor = Color.White
                Else
                    txtBalance.BackColor = Color.Red
                    txtBalance.ForeColor = Color.White
                End If
                txtBalance.Enabled = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message, , "FillBal")
        End Try
    End Sub

    Private Sub GrdIN_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GrdIN.CellValueChanged
        Try
            Dim ldAmt As Double = 0.0
            For Each lRow As DataGridViewRow In GrdIN.Rows
                ' Each row's count in column 0 is multiplied by the nAmt of the table row at the
                ' same index, relying on the grid rows matching the table order.
                ldAmt = ldAmt + (lRow.Cells(0).Value * DssoDetail1.GenDenomation_In(lRow.Index).nAmt)
            Next
            txtInAmount.Text = ldAmt
            Fill_Bal()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub grdOut_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdOut.CellContentClick

    End Sub

    Private Sub grdOut_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdOut.CellValueChanged
        Try
            Dim ldAmt As Double = 0.0
            For Each lRow As DataGridViewRow In grdOut.Rows
                ldAmt = ldAmt + (lRow.Cells(0).Value * DssoDetail1.GenDenomation_In(lRow.Index).nAmt)
            Next
            ' The Out total is rebuilt with the same per-row expression as the In total and then
            ' rebalanced.
            txtOut.Text = ldAmt
            Fill_Bal()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub
End Class
