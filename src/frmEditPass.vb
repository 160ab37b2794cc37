' Asks for a password, compares it with the EditPass setting and reports the result through
' pnValid, which callers read after the form closes.
Imports System.Data.SqlClient

Public Class frmEditPass

    Public pnValid As Boolean = False
    Public vcPass = My.MySettings.Default.EditPass

    Private Sub frmEditPass_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
   
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click

        Try
            ' Input is trimmed before an exact comparison; a miss lets the user retry, or close
            ' with pnValid False by answering No.
            If txtPassword.Text.Trim() = vcPass Then
                pnValid = True
                Me.Close()
            Else
                pnValid = False
                If MsgBox("Wrong PAssword, Try again", MsgBoxStyle.YesNo, "Coformation") = MsgBoxResult.No Then
                    Me.Close()
                Else
                    txtPassword.Focus()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "OK Click")
        End Try
    End Sub
End Class
