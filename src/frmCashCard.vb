''' <summary>
''' Records how one invoice was settled. Each button or Ctrl-key shortcut picks a mode number and
''' calls Update_Info, which writes that mode, the bill total and any note to the invoice's row in
''' Gen_AGInvMast, then closes the form. The caller must set pnInvCode and pnTotal before showing
''' the form. Afterwards it reads pbValid and pnNoCash to learn whether the update ran and which
''' mode was chosen. On load, the nDeno setting decides whether cash needs a denomination dialog to
''' succeed first.
''' </summary>
Public Class frmCashCard
    Public pnInvCode As Double = 0
    Public pnTotal As Double = 0
    ''' <summary>
    ''' Holds the mode last passed to Update_Info, and is set even if the update then throws.
    ''' </summary>
    Public pnNoCash As Integer = 0
    ''' <summary>
    ''' Becomes True only after the update statement returns without an exception, so closing the
    ''' form any other way leaves it False.
    ''' </summary>
    Public pbValid As Boolean = False
    ''' <summary>
    ''' Loaded once in Load from the first row of GenGeneralFunction; zero, including a null or
    ''' missing row, sends cash straight to the update.
    ''' </summary>
    Dim vnDeno As Integer
    ''' <summary>
    ''' Mode 1 puts pnTotal in nCash, mode 2 in nCredit, and any other mode in nOther. Mode 3 also
    ''' sets nPayOn=2 and writes the paid amount into the column picked by cmbCreditPaidBy (index 0
    ''' nCash, 1 nCredit, else nOther). Mode 5 copies txtCreditNote into cPartyName. For example,
    ''' mode 2 with total 450 and invoice 12 yields "nInvType = 2, nCredit = 450 ... where nInvCode
    ''' = 12".
    ''' </summary>
    Private Sub Update_Info(ByVal vnMode As Integer, ByVal vcNote As String)
        Try
            pnNoCash = vnMode
            Dim vcPaidAmount As String = "0"
            ' An empty or non-numeric paid amount falls back to "0", so the statement always gets
            ' a number.
            If IsNumeric(txtPaidAmount.Text) Then vcPaidAmount = CDbl(txtPaidAmount.Text).ToString
            Dim lo_Query As New clsTestDataSet
            ' Single quotes in text values are doubled so they stay inside the SQL string
            ' literals.
            lo_Query.ExecuteCommand("Update Gen_AGInvMast set  nInvType = " & vnMode & IIf(vnMode = 1, ", nCash = " & pnTotal, IIf(vnMode = 2, ", nCredit = " & pnTotal, ", nOther = " & pnTotal)) & " , cCreditNote='" & vcNote.Replace("'", "''") & "'" & IIf(vnMode = 3, ",nPayOn=2 " & IIf(Me.cmbCreditPaidBy.SelectedIndex = 0, ", nCash = " & vcPaidAmount, IIf(Me.cmbCreditPaidBy.SelectedIndex = 1, ", nCredit = " & vcPaidAmount, ", nOther = " & vcPaidAmount)), "") & IIf(vnMode = 5, " ,cPartyName = '" & txtCreditNote.Text.Replace("'", "''") & "'", "") & " where nInvCode = " & pnInvCode, " ", " ", 0)
            pbValid = True
            ' The form closes only after a successful update; on failure the message shows and the
            ' form stays open for another try.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Update")
        End Try
    End Sub


    Private Sub cmdCredit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCredit.Click
        Try
            ' The note must be longer than five characters after trimming. An empty or non-numeric
            ' paid amount silently does nothing.
            If txtCreditNote.Text.Trim.Length > 5 Then
                If txtPaidAmount.Text.Trim.Length > 0 Then
                    If IsNumeric(txtPaidAmount.Text) = True Then
                        Update_Info(3, txtCreditNote.Text)
                    End If
                End If
            Else
                MsgBox("Please enter credit note detail")
                txtCreditNote.Focus()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmdCASH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCASH.Click
        Try
            ' When vnDeno is nonzero, the update runs only if the frmCustomizedDeno dialog reports
            ' pbValid.
            If vnDeno = 0 Then
                Update_Info(1, "")
            Else
                Dim lo_Deno As New frmCustomizedDeno
                lo_Deno.pnInvNo_Comp = pnInvCode
                lo_Deno.pnInvAmount = pnTotal
                lo_Deno.pnInvNo = pnInvCode
                lo_Deno.ShowDialog()
                If lo_Deno.pbValid = True Then
                    Update_Info(1, "")
                Else
                    MsgBox("Denomation Not Match")
                End If
                lo_Deno.Dispose()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "CASH")
        End Try
    End Sub

    Private Sub cmdCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCard.Click
        Try
            Update_Info(2, "")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "CARD")
        End Try
    End Sub

    Private Sub frmCashCard_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Try

        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmCashCard_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Try
            ' Ctrl+C mirrors the cash button but uses frmDenomation; Ctrl+D, Ctrl+P, Ctrl+U and
            ' Ctrl+B map to modes 2, 4, 5 and 3.
            If e.KeyCode = Keys.C And e.Control Then

                If vnDeno = 0 Then
                    Update_Info(1, "")
                Else
                    Dim lo_Deno As New frmDenomation
                    lo_Deno.pnInvNo_Comp = pnInvCode
                    lo_Deno.pnInvAmount = pnTotal
                    lo_Deno.pnInvNo = pnInvCode
                    lo_Deno.ShowDialog()
                    If lo_Deno.pbValid = True Then
                        Update_Info(1, "")
                    Else
                        MsgBox("Denomation Not Match")
                    End If
                    lo_Deno.Dispose()
                End If

            ElseIf e.KeyCode = Keys.D And e.Control Then
                Update_Info(2, "")
            ElseIf e.KeyCode = Keys.P And e.Control Then
                Update_Info(4, "")
            ElseIf e.KeyCode = Keys.U And e.Control Then
                If txtCreditNote.Text.Trim.Length > 0 Then
                    ' Mode 5 passes an empty note, so cCreditNote is cleared while the textbox
                    ' text goes to cPartyName.
                    Update_Info(5, "")
                Else
                    MsgBox("REquired Coupone No.")
                    txtCreditNote.Focus()
                End If
            ElseIf e.KeyCode = Keys.B And e.Control Then
                ' Unlike cmdCredit_Click, this path skips the paid-amount checks, and Update_Info
                ' then substitutes 0.
                If txtCreditNote.Text.Trim.Length > 5 Then
                    Update_Info(3, txtCreditNote.Text)
                Else
                    MsgBox("Please enter credit note detail")
                    txtCreditNote.Focus()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "KeyPress")
        End Try
    End Sub

    Private Sub frmCashCard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            lblInvNo.Text = " Invoice No : " & pnInvCode
            lblAmount.Text = "Bill Amount : " & pnTotal.ToString
            txtCreditNote.Focus()
            ' Index 0 means a credit settlement's paid amount goes to nCash unless the user
            ' changes it.
            Me.cmbCreditPaidBy.SelectedIndex = 0
            Dim lo_Query As New clsTestDataSet
            ' isnull makes a null setting read as zero, which disables the denomination step.
            If lo_Query.call_datset("Select isnull(nDeno,0) as nDeno from GenGeneralFunction ", " ", " ", 0) Then
                If lo_Query.TempDataset.Tables(0).Rows.Count > 0 Then
                    vnDeno = lo_Query.TempDataset.Tables(0).Rows(0).Item("nDeno")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Load")
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Update_Info(4, "")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "PayTM")
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' The same rule as Ctrl+U: any non-blank text is enough for mode 5.
            If txtCreditNote.Text.Trim.Length > 0 Then
                Update_Info(5, "")
            Else
                MsgBox("REquired Coupone No.")
                txtCreditNote.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "PayTM")
        End Try
    End Sub
End Class
