' Finds the database server name and database names the application should use. It reads them from
' a settings file under a given folder, or asks the user through a dialog when the file is empty
' or starts with "NA". Update_Server is the entry point. It calls Call_Server for the dialog and
' GetConnect to check that the parsed server answers. It also fills the public Database1 array
' that callers read afterwards. The global GlbLoc, when set to "(Local)" or "(local)", replaces
' the server name that is returned.
Imports System.Data.SqlClient

Public Class UpdateServer
    Public ServerName As String
    Public Database1() As String
    ''' <summary>
    ''' Picks the dialog's layout: 1 offers two database choices, 0 offers one, and it sizes the
    ''' arrays passed to the dialog.
    ''' </summary>
    Public DatabaseReq As Integer
    Public DSN1() As String
    Public ServerFilename As String = ""

    ''' <summary>
    ''' Returns the server name typed in the dialog, but only when the dialog sets Valid1; otherwise
    ''' the function returns Nothing.
    ''' </summary>
    Private Function Call_Server(ByVal Path As String) As String
        Dim frm As frmGetServerName
        frm = New frmGetServerName
        frm.Path1 = Path
        frm.Lenth1 = DatabaseReq
        ' ReDim to DatabaseReq makes arrays with DatabaseReq + 1 slots, so index 1 exists only
        ' when DatabaseReq is 1.
        ReDim frm.DSN1(DatabaseReq)
        ReDim frm.Database1(DatabaseReq)
        frm.DSN1(0) = DSN1(0)
        If frm.Lenth1 = 1 Then
            frm.RadioButton2.Enabled = True
            frm.RadioButton1.Enabled = True
            frm.RadioButton1.Checked = True
        Else
            frm.RadioButton2.Enabled = False
            frm.RadioButton1.Enabled = True
            frm.RadioButton1.Checked = True
        End If
        ' DSN1 must already hold at least one entry; the second entry is copied only when the
        ' array has exactly two slots.
        If UBound(DSN1) = 1 Then
            frm.DSN1(1) = DSN1(1)
        End If

        If GlbLoc.Trim = "(Local)" Then
            frm.txtServerName.Enabled = False
            frm.txtServerName.ReadOnly = True
            frm.txtServerName.Text = "(Local)"
        ElseIf GlbLoc.Trim = "(local)" Then
            frm.txtServerName.Enabled = False
            frm.txtServerName.ReadOnly = True
            frm.txtServerName.Text = "(local)"
        End If

        frm.ShowDialog()
        ' Copies the database names chosen in the dialog back into Database1, which must already
        ' be large enough for index 1 when DatabaseReq is 1.
        If DatabaseReq = 0 Then
            Database1(0) = frm.Database1(0)
        ElseIf DatabaseReq = 1 Then
            Database1(0) = frm.Database1(0)
            Database1(1) = frm.Database1(1)
        End If
        If frm.Valid1 Then
            Call_Server = frm.ServerName
        End If
        frm.Dispose()
    End Function

    ''' <summary>
    ''' Returns "NA" on failure, the server name or the GlbLoc local name on success, and Nothing
    ''' when GlbWebBase is set.
    ''' </summary>
    Public Function Update_Server(Optional ByVal ServerPath As String = "") As String
        Dim strServerName As String
        Dim StrPath As String
        Dim sr As System.IO.StreamReader
        Dim readdata As String
        Dim x As Integer, y As Integer, c As Integer, n As Integer
        Dim t As String
        '*******UPDATE_SERVER************

        If GlbWebBase = True Then
            Exit Function
        End If

        Update_Server = "NA"
        StrPath = ServerPath
        ' ServerFilename must be set before the call, or the path points at the folder itself and
        ' opening the reader throws.
        strServerName = StrPath & "\" & ServerFilename.Trim
        c = 2
        n = 0
        sr = New System.IO.StreamReader(strServerName)
        readdata = sr.ReadToEnd
        sr.Close()
        ' A file starting with "NA", or holding only whitespace, means no server is configured
        ' yet, so the user is asked instead.
        If Microsoft.VisualBasic.Left(readdata, 2) = "NA" Or readdata.Trim.Length = 0 Then
            t = Call_Server(strServerName)
            If GlbLoc = "(Local)" Or GlbLoc = "(local)" Then
                If GlbLoc = "(Local)" Then
                    Update_Server = "(Local)"
                Else
                    Update_Server = "(local)"
                End If
                Exit Function
            End If
            If t = "NA" Then
                Update_Server = t
            Else
                Update_Server = t
            End If
        Else

            Try
                sr = New System.IO.StreamReader(strServerName)
                readdata = sr.ReadToEnd
                sr.Close()
                If Microsoft.VisualBasic.Left(readdata, 2) = "NA" Then
                    MsgBox("Please Contect software Vendor")
                    ServerName = "NA"
                    Exit Function
                End If

                ServerName = clsGetServerInfo.vcServer
                x = readdata.IndexOf("[1]")

                ' Takes the text before the first semicolon and drops its three-character tag; for
                ' example "[1]SRV;[2]DB1;" gives y = 6, then "[1]SRV", then "SRV".
                y = readdata.IndexOf(";")
                ServerName = Microsoft.VisualBasic.Left(readdata, y)
                ServerName = Microsoft.VisualBasic.Right(ServerName, Len(ServerName) - 3)

                If GlbLoc = "(Local)" Or GlbLoc = "(local)" Then
                    If GlbLoc = "(Local)" Then
                        Update_Server = "(Local)"
                    ElseIf GlbLoc = "(local)" Then
                        Update_Server = "(local)"
                    End If
                Else
                    Update_Server = ServerName
                End If
                ' The empty Then branch means only a failed connection changes the flow, returning
                ' "NA" before any database names are parsed.
                If GetConnect(ServerName) = True Then
                Else
                    MsgBox("Data Server Not Present")
                    Update_Server = "NA"
                    Exit Function
                End If
                ReDim Database1(0)
                c = 2
                n = 0
                ' Reads tags [2], [3] and so on in order and stops at the first number that is
                ' missing. Continuing "[1]SRV;[2]DB1;": x = 7 and the next semicolon is y = 13.
                ' Left gives "[1]SRV;[2]DB1", and cutting 13 − 10 leaves "DB1". Each tag must come
                ' after the previous semicolon for this to work.
                While readdata.IndexOf("[" & c & "]") > -1
                    x = readdata.IndexOf("[" & c & "]")
                    y = readdata.IndexOf(";", IIf(y + 1 > readdata.Length, readdata.Length, y + 1))
                    ReDim Preserve Database1(n)
                    Database1(n) = Microsoft.VisualBasic.Left(readdata, y)
                    Database1(n) = Microsoft.VisualBasic.Right(Database1(n), Len(Database1(n)) - (x + 3))
                    c = c + 1
                    n = n + 1

                End While
            Catch e As Exception
                MsgBox(e.Message, , "Update Server")
            End Try
        End If


    End Function

    ''' <summary>
    ''' Tests whether a login to the master database on ServerName succeeds, closing the connection
    ''' on success.
    ''' </summary>
    Public Function GetConnect(Optional ByVal ServerName As String = "") As Boolean
        If GlbWebBase = True Then
            GetConnect = True
            Exit Function
        End If

        Dim cn As SqlConnection
        cn = New SqlConnection
        Try
            GetConnect = False
            cn = New SqlConnection
            cn.ConnectionString = "data source = " & ServerName.Trim & ";initial catalog=master;persist security info=false; User ID=YOUR_DB_USER; Pwd = YOUR_DB_PASSWORD;packet size=4096;Connection Timeout=120;"
            Try
                cn.Open()
            Catch e As Exception
                ' A local server name that fails is retried once with the other capitalisation; if
                ' that retry fails too, the outer Catch returns False.
                If ServerName.Trim = "(Local)" Then
                    ServerName = "(local)"
                    cn.ConnectionString = "data source = " & ServerName.Trim & ";initial catalog=master;persist security info=false; User ID=YOUR_DB_USER; Pwd =YOUR_DB_PASSWORD;packet size=4096;Connection Timeout=120;"
                    cn.Open()
                ElseIf ServerName = "(local)" Then
                    ServerName = "(Local)"
                    cn.ConnectionString = "data source = " & ServerName.Trim & ";initial catalog=master;persist security info=false; User ID=YOUR_DB_USER; Pwd =YOUR_DB_PASSWORD;packet size=4096;Connection Timeout=120;"
                    cn.Open()
                Else
                    MsgBox(e.Message)
                    GetConnect = False
                    Exit Function
                End If
            End Try
            GetConnect = True
            cn.Close()
        Catch e As Exception
            GetConnect = False
        End Try

    End Function
End Class
