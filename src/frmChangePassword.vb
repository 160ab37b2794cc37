Imports System.Data.SqlClient

''' <summary>
''' Modal dialog from frmMain's Change Password button: checks the old password of the logged-in
''' user (GlbUserCode) and stores the new one, which must be typed twice alike and not be empty.
''' </summary>
Public Class frmChangePassword

    ''' <summary>
    ''' Checks run in order: a new password is present, both typings match, then the old password
    ''' matches in the database. Each failure shows a message, moves focus to the box at fault and
    ''' stops before anything is written.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Try
            If txtNewPassword.Text.Length = 0 Then
                MsgBox("New Password Required", , "Change Password")
                txtNewPassword.Focus()
                Exit Sub
            End If
            If txtNewPassword.Text <> txtConfirmPassword.Text Then
                MsgBox("New Password and Confirm Password Not Match", , "Change Password")
                txtConfirmPassword.Focus()
                Exit Sub
            End If
            Dim con As New GeneralConnection
            con.cnn("OPEN")
            ' Counts the logged-in user's rows whose stored password equals the typed old one, so
            ' a result of 0 means no match. Both values go in as parameters, not as SQL text.
            Dim cmd As New SqlCommand("Select count(*) from Gen_TortaLioUser where nUserID = @nUserID and cPassWord = @cPassWord", con.Business_conn)
            cmd.Parameters.AddWithValue("@nUserID", GlbUserCode)
            cmd.Parameters.AddWithValue("@cPassWord", txtOldPassword.Text)
            If CInt(cmd.ExecuteScalar()) = 0 Then
                ' The connection opened above is closed before this early exit.
                con.cnn("CLS")
                MsgBox("Old Password Not Match", , "Change Password")
                txtOldPassword.Focus()
                Exit Sub
            End If
            ' The update runs on the same open connection and is keyed by GlbUserCode, so it
            ' changes only the current user's row.
            Dim updcmd As New SqlCommand("Update Gen_TortaLioUser set cPassWord = @cPassWord where nUserID = @nUserID", con.Business_conn)
            updcmd.Parameters.AddWithValue("@cPassWord", txtNewPassword.Text)
            updcmd.Parameters.AddWithValue("@nUserID", GlbUserCode)
            updcmd.ExecuteNonQuery()
            con.cnn("CLS")
            MsgBox("Password Changed", , "Change Password")
            ' The dialog closes only after the update has run. Any exception shows its message and
            ' leaves the dialog open with the typed values, so the user can try again.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, , "Change Password")
        End Try
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub
End Class
