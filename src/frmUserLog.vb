Imports System.Data.SqlClient

''' <summary>
''' User Log (frmMain): the logins (nType 0, written by frmLogin) and exits (nType 1, written by
''' frmMain) of Gen_TortaLioUserLog in a date range, with the user's name, in DSSODetail.RPT_UserLog.
''' </summary>
Public Class frmUserLog

    Private Sub frmUserLog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Both pickers start on today, so a first Show lists only today's logins and exits.
        dtpFrom.Value = Today
        dtpTo.Value = Today
    End Sub

    Private Sub cmdShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdShow.Click
        Try
            Dim con As New GeneralConnection
            con.cnn("OPEN")
            ' The left outer join keeps log rows whose nUserID has no matching user, and isnull
            ' gives them an empty name; cType reads Exit only for nType 1 and Login for any other
            ' value.
            Dim cmd As New SqlCommand("Select isnull(Gen_TortaLioUser.cUserName,'') as cUserName, Gen_TortaLioUserLog.dDate, Gen_TortaLioUserLog.nType, Gen_TortaLioUserLog.nUserIDLog, " &
                                      "case when Gen_TortaLioUserLog.nType = 1 then 'Exit' else 'Login' end as cType " &
                                      "from Gen_TortaLioUserLog left outer join Gen_TortaLioUser on Gen_TortaLioUserLog.nUserID = Gen_TortaLioUser.nUserID " &
                                      "where Gen_TortaLioUserLog.dDate >= @dFrom and Gen_TortaLioUserLog.dDate < @dTo order by Gen_TortaLioUserLog.dDate", con.Business_conn)
            cmd.Parameters.AddWithValue("@dFrom", dtpFrom.Value.Date)
            ' The upper bound is the day after the To date and is exclusive, so From and To both
            ' today cover today 00:00 up to tomorrow 00:00, including entries at any hour of
            ' today.
            cmd.Parameters.AddWithValue("@dTo", dtpTo.Value.Date.AddDays(1))
            ' Emptied first, so a second Show replaces the rows of the first instead of adding to
            ' them.
            DssoDetail1.RPT_UserLog.Clear()
            Dim adp As New SqlDataAdapter(cmd)
            adp.Fill(DssoDetail1.RPT_UserLog)
            con.cnn("CLS")
        Catch ex As Exception
            MsgBox(ex.Message, , "Show")
        End Try
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub
End Class
