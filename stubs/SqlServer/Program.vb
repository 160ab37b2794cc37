' Stands in for SQL Server: the server process. Listens on 127.0.0.1 and serves each client connection on its own
' thread; keeps one SQLite file per database in the data folder; --init loads T-SQL scripts into a new database.
' Usage: SqlServer --port 1433 --data <folder> --login <user>:<password> [--init <database>=<file.sql>[,<file.sql>]]
Imports System.Net
Imports System.Net.Sockets

Module Program
    Function Main(args As String()) As Integer
        Dim port = 1433
        Dim data As String = Nothing
        Dim login As String = Nothing
        Dim inits As New List(Of String)
        For i = 0 To args.Length - 2 Step 2
            Select Case args(i)
                Case "--port" : port = Integer.Parse(args(i + 1))
                Case "--data" : data = args(i + 1)
                Case "--login" : login = args(i + 1)
                Case "--init" : inits.Add(args(i + 1))
                Case Else
                    Console.Error.WriteLine("unknown option " & args(i))
                    Return 2
            End Select
        Next
        If data Is Nothing OrElse login Is Nothing OrElse Not login.Contains(":"c) OrElse args.Length Mod 2 <> 0 Then
            Console.Error.WriteLine("usage: SqlServer --port 1433 --data <folder> --login <user>:<password> [--init <database>=<file.sql>[,<file.sql>]]")
            Return 2
        End If
        Databases.DataDir = IO.Path.GetFullPath(data)
        IO.Directory.CreateDirectory(Databases.DataDir)
        Databases.OpenFile(Databases.DefaultPath("master")).Dispose()
        Dim failed = False
        For Each init In inits
            Dim eq = init.IndexOf("="c)
            If eq <= 0 Then
                Console.Error.WriteLine("--init needs <database>=<file.sql>[,<file.sql>]")
                Return 2
            End If
            If Not LoadDatabase(init.Substring(0, eq), init.Substring(eq + 1).Split(","c)) Then failed = True
        Next
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Dim user = login.Substring(0, login.IndexOf(":"c)), password = login.Substring(login.IndexOf(":"c) + 1)
        Console.WriteLine("SqlServer stand-in listening on 127.0.0.1:" & port & ", data in " & Databases.DataDir & If(failed, " (init had errors)", ""))
        Do
            Dim client = listener.AcceptTcpClient()
            client.NoDelay = True
            Dim conn As New TdsConnection(client, user, password)
            Dim t As New Threading.Thread(AddressOf conn.Run) With {.IsBackground = True}
            t.Start()
        Loop
    End Function

    ''' <summary>Runs the scripts batch by batch (GO) into a new database; skipped when the database file already exists.
    ''' Built under a temporary name and put in place at the end, so a broken load is not mistaken for a loaded one next time.</summary>
    Private Function LoadDatabase(db As String, files As String()) As Boolean
        Dim path = Databases.DefaultPath(db)
        If IO.File.Exists(path) Then Return True
        Dim temp = path & ".loading"
        For Each f In {temp, temp & "-wal", temp & "-shm"}
            If IO.File.Exists(f) Then IO.File.Delete(f)
        Next
        Dim ok = True
        Dim s As New Session(0)
        s.OpenPath(db, temp)
        s.LoginDb = db
        For Each file In files
            Dim text = IO.File.ReadAllText(file)
            Dim script As Microsoft.SqlServer.TransactSql.ScriptDom.TSqlScript
            Try
                script = Session.Parse(text)
            Catch ex As SqlError
                Console.Error.WriteLine(file & ":" & ex.LineNumber & ": " & ex.Message)
                ok = False
                Continue For
            End Try
            For Each b In script.Batches
                Dim fr As New Frame
                For Each st In b.Statements
                    Try
                        s.ExecStatements({st}, fr, text)
                    Catch ex As SqlError
                        Console.Error.WriteLine(file & ":" & st.StartLine & ": " & ex.Message)
                        ok = False
                    End Try
                Next
            Next
        Next
        If s.TranCount > 0 Then s.RollbackTran()
        s.RunNonQuery("PRAGMA wal_checkpoint(TRUNCATE)")
        s.Close()
        Microsoft.Data.Sqlite.SqliteConnection.ClearAllPools()
        IO.File.Move(temp, path)
        For Each f In {temp & "-wal", temp & "-shm"}
            If IO.File.Exists(f) Then IO.File.Delete(f)
        Next
        Return ok
    End Function
End Module
