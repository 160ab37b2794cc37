Imports System.Data.SqlClient
Public Class frmPassword
    ''' <summary>
    ''' Reset to False at the start of each OK click and set True only when the form accepts the
    ''' entry, so it stays False if input fails or the password does not match.
    ''' </summary>
    Public pbValid As Boolean = False
    Public pnPassFor As Integer = 0
    Public pnDisc As Double = 0
    ''' <summary>
    ''' Discount mode: 0 needs a password and shows "Disc %", 1 skips the password check, and any
    ''' other value disables the password box yet still fails OK with "Password Reauired".
    ''' </summary>
    Public pnDisType As Integer = 0
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Try
            pbValid = False
            If pnDisType = 1 Then
                ' Converts the text implicitly; non-numeric text throws, is caught below, and
                ' leaves pbValid False.
                pnDisc = txtDiscPer.Text
                pbValid = True

                Me.Close()
                Exit Sub
            End If
            If (txtPassword.Text.Length > 0) And pnDisType = 0 Then
                Dim tempAdp As clsTestDataSet = New clsTestDataSet
                ' Loads every password row for pnPassFor, where a null nPassFor counts as 0.
                If tempAdp.call_datset("Select * from GenAGPassword where isnull(nPassFor,0) = " & pnPassFor, " ", " ", 0) Then
                    For i As Integer = 0 To tempAdp.TempDataset.Tables(0).Rows.Count - 1
                        ' The first row whose cPassword equals the typed text accepts the discount
                        ' and ends the loop.
                        If tempAdp.TempDataset.Tables(0).Rows(i)("cPassword") = txtPassword.Text Then
                            pnDisc = txtDiscPer.Text
                            pbValid = True
                            Me.Close()
                            Exit For
                        End If
                    Next
                    ' Reached when no row matched or the query returned no rows.
                    If pbValid = False Then
                        MsgBox("Password Not Match")
                        txtPassword.Focus()
                    End If
                End If
            Else
                MsgBox("Password Reauired")
                txtPassword.Focus()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, , "OK")
        End Try
    End Sub

    Private Sub frmPassword_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            If pnDisType = 0 Then
                txtPassword.Enabled = True
                lblSign.Text = "Disc %"
            Else
                txtPassword.Enabled = False
                lblSign.Text = "Disc Amt"
            End If
            txtDiscPer.Text = pnDisc.ToString
        Catch ex As Exception
            MsgBox(ex.Message, , "Load")
        End Try
    End Sub
End Class
