' Opens and closes one SQL Server connection per instance, building the connection string from
' shared global settings. The outcome is reported through the shared vbFailConnection flag rather
' than a return value. Callers call cnn("OPEN"), check vbFailConnection, use Business_conn, then
' call cnn("CLS").
Imports ZenraLin.MdlParameter
Imports System.Data.SqlClient

Public Class GeneralConnection
    ''' <summary>
    ''' Created with the instance, so each GeneralConnection owns one connection that callers borrow
    ''' once it is open.
    ''' </summary>
    Public Business_conn As New SqlConnection
    Private Sub Conn_Open()

        Try

            Dim MyConn As New clsGetServerName
            Dim ServerName As String = GlbSrvName

            Dim BusinessConnString As String = "data source = " & Trim(ServerName) & ";initial catalog=" & GlbDatabaseName & ";persist security info=false; User ID=YOUR_DB_USER; Pwd = YOUR_DB_PASSWORD;packet size=4096;Connection Timeout=0;"
            If GlbWebBase = True Then
                BusinessConnString = "data source = " & Trim(GlbIPAddress) & ";initial catalog=" & GlbIPUserID & ";persist security info=false; User ID=" & GlbIPUserID & "; Pwd = " & GlbIPUserPass & ";packet size=4096;Connection Timeout=0;"
            End If
            GlbConnectionString = BusinessConnString
            Business_conn.ConnectionString = BusinessConnString
            GlbConnectionString = BusinessConnString

            Try
                Business_conn.Open()

                vbFailConnection = False

            Catch ex As Exception
                ' In web mode a failed open returns silently and sets vbFailConnection to
                ' True.
                If GlbWebBase = True Then
                    vbFailConnection = True
                    Exit Sub
                End If

                ' The flag is sticky. Once a failure has been reported, later failed opens return
                ' quietly with no second message until a successful open clears it.
                If vbFailConnection = True Then
                    Exit Sub
                End If
                ' For a server named "(Local)" or "(local)", the retry swaps the spelling and uses
                ' integrated security. On success GlbSrvName and GlbLoc take the spelling that
                ' worked, so the next open tries it first.
                If ServerName = "(Local)" Then
                    ServerName = "(local)"

                    Business_conn.ConnectionString = "data source = " & Trim(ServerName) & ";initial catalog=" & GlbDatabaseName & ";integrated security=SSPI;persist security info=False; User ID=YOUR_DB_USER; Pwd = YOUR_DB_PASSWORD;packet size=4096"
                    Business_conn.Open()
                    vbFailConnection = False

                    GlbLoc = "(local)"
                    GlbSrvName = "(local)"
                ElseIf ServerName = "(local)" Then
                    ServerName = "(Local)"
                    Business_conn.ConnectionString = "data source = " & Trim(ServerName) & ";initial catalog=" & GlbDatabaseName & ";integrated security=SSPI; User ID=YOUR_DB_USER; Pwd = YOUR_DB_PASSWORD; persist security info=False;packet size=4096"

                    Business_conn.Open()
                    vbFailConnection = False
                    GlbLoc = "(Local)"
                    GlbSrvName = "(Local)"
                Else
                    ' Any other server name gets no retry, and the message appears only if no
                    ' failure was already flagged.
                    If vbFailConnection = False Then
                        vbFailConnection = True
                        MsgBox(ex.Message, , "CLS-Conn-00001")
                    End If
                End If

                Exit Sub
            End Try

        Catch ex As Exception
            ' An exception thrown by a retry Open in the inner handler arrives here.
            If vbFailConnection = False Then


                MsgBox(ex.Message, , "CLS-Conn-00002")
                vbFailConnection = True
            End If

        End Try
    End Sub
    Private Sub Conn_cls()
        Try
            ' Close is skipped unless the state is Open, so a second cnn("CLS") or one after a
            ' failed open does nothing.
            If Business_conn.State = ConnectionState.Open Then
                Business_conn.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "CLS-Conn-00003")
        End Try
    End Sub
    Public Sub cnn(ByVal pr1 As String)
        Dim lpr As String
        ' The word is trimmed and upper-cased, so " open " works. Any word other than OPEN or CLS
        ' is ignored silently.
        lpr = Trim(UCase(pr1))
        If lpr = "OPEN" Then
            Conn_Open()
        ElseIf lpr = "CLS" Then
            Conn_cls()
        End If
    End Sub

End Class
