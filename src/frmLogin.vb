Imports System.Data.SqlClient

''' <summary>
''' Modal login shown by frmMain at start and after Batch Close. A right user name and password of
''' an active Gen_TortaLioUser sets the user globals, pnCompCode and pbValid, and logs the login
''' (nType 0) in Gen_TortaLioUserLog; Exit leaves pbValid False and frmMain closes.
''' </summary>
Public Class frmLogin
    Public pbValid As Boolean = False
    Public pnCompCode As Integer = 1

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Try
            pbValid = False
            If txtUserName.Text.Trim.Length = 0 Then
                MsgBox("User Name Required", , "Login")
                txtUserName.Focus()
                Exit Sub
            End If
            Dim con As New GeneralConnection
            con.cnn("OPEN")
            Dim cmd As New SqlCommand("Select nUserID, cUserName, isnull(nStore,0) as nStore, isnull(nCompCode,1) as nCompCode from Gen_TortaLioUser where cUserName = @cUserName and cPassWord = @cPassWord and isnull(nActive,0) = 0", con.Business_conn)
            cmd.Parameters.AddWithValue("@cUserName", txtUserName.Text.Trim)
            cmd.Parameters.AddWithValue("@cPassWord", txtPassword.Text)
            Dim dtUser As New DataTable
            Dim adp As New SqlDataAdapter(cmd)
            adp.Fill(dtUser)
            If dtUser.Rows.Count = 0 Then
                con.cnn("CLS")
                MsgBox("Invalid User Name or Password", , "Login")
                txtPassword.Focus()
                Exit Sub
            End If
            GlbUserCode = dtUser.Rows(0)("nUserID")
            GlbUserName = dtUser.Rows(0)("cUserName")
            GlbSalesStore = dtUser.Rows(0)("nStore")
            pnCompCode = dtUser.Rows(0)("nCompCode")

            Dim insertcmd As New SqlCommand("INSERT INTO Gen_TortaLioUserLog (nUserID,dDate,nType) values (@nUserID,getdate(),0)", con.Business_conn)
            insertcmd.Parameters.AddWithValue("@nUserID", GlbUserCode)
            insertcmd.ExecuteNonQuery()
            con.cnn("CLS")
            pbValid = True
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, , "Login")
        End Try
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        pbValid = False
        Me.Close()
    End Sub
End Class
