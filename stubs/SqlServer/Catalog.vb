' Stands in for SQL Server: its catalog. One SQLite file per database in the data folder; tables and their declared
' SQL Server column types, identity columns, and stored procedures (kept as their CREATE PROCEDURE text).
Imports Microsoft.Data.Sqlite
Imports Microsoft.SqlServer.TransactSql.ScriptDom

''' <summary>
''' DbCatalog caches, per database file and under its own lock, the columns of each table or view
''' and the parsed body of each stored procedure. Entries are filled on first request through a
''' caller's connection and emptied by Invalidate, while temporary # tables are read afresh on every
''' request. Databases gives out one shared DbCatalog per path, maps database names to files, and
''' OpenFile prepares each connection that these lookups run on.
''' </summary>
Public Class ColumnInfo
    Public Name As String
    Public Type As SqlType
    Public IsIdentity As Boolean
End Class

Public Class TableInfo
    Public Name As String
    Public IsView As Boolean
    Public Columns As New List(Of ColumnInfo)
    Public Function Find(col As String) As ColumnInfo
        Return Columns.FirstOrDefault(Function(c) String.Equals(c.Name, col, StringComparison.OrdinalIgnoreCase))
    End Function
    Public ReadOnly Property Identity As ColumnInfo
        Get
            Return Columns.FirstOrDefault(Function(c) c.IsIdentity)
        End Get
    End Property
End Class

''' <summary>What is known of one database file; shared by every connection using it, dropped on DDL.</summary>
Public Class DbCatalog
    Public Path As String
    Private ReadOnly Tables As New Dictionary(Of String, TableInfo)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly Procs As New Dictionary(Of String, ProcedureStatementBody)(StringComparer.OrdinalIgnoreCase)

    Public Sub Invalidate()
        SyncLock Me
            Tables.Clear()
            Procs.Clear()
        End SyncLock
    End Sub

    Public Function GetTable(conn As SqliteConnection, name As String) As TableInfo
        SyncLock Me
            Dim t As TableInfo = Nothing
            If Tables.TryGetValue(name, t) Then Return t
        End SyncLock
        Dim info As TableInfo = Nothing
        Using cmd = conn.CreateCommand()
            cmd.CommandText = "SELECT name, type FROM sqlite_master WHERE type IN ('table','view') AND name = $n COLLATE NOCASE " &
                "UNION ALL SELECT name, type FROM sqlite_temp_master WHERE type IN ('table','view') AND name = $n COLLATE NOCASE"
            cmd.Parameters.AddWithValue("$n", name)
            Using r = cmd.ExecuteReader()
                If r.Read() Then info = New TableInfo With {.Name = r.GetString(0), .IsView = r.GetString(1) = "view"}
            End Using
            If info Is Nothing Then Return Nothing
            Dim ids As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            cmd.Parameters.Clear()
            cmd.CommandText = "SELECT col, type FROM __sqlsrv_identity WHERE tbl = $n"
            cmd.Parameters.AddWithValue("$n", info.Name)
            Using r = cmd.ExecuteReader()
                While r.Read() : ids(r.GetString(0)) = r.GetString(1) : End While
            End Using
            cmd.Parameters.Clear()
            cmd.CommandText = "SELECT name, type FROM pragma_table_info($n)"
            cmd.Parameters.AddWithValue("$n", info.Name)
            Using r = cmd.ExecuteReader()
                While r.Read()
                    Dim c As New ColumnInfo With {.Name = r.GetString(0)}
                    Dim it As String = Nothing
                    If ids.TryGetValue(c.Name, it) Then
                        c.IsIdentity = True
                        c.Type = SqlType.Parse(it)
                    Else
                        c.Type = If(r.IsDBNull(1), Nothing, SqlType.Parse(r.GetString(1)))
                    End If
                    info.Columns.Add(c)
                End While
            End Using
        End Using
        If Not info.Name.StartsWith("#") Then
            SyncLock Me
                Tables(name) = info
            End SyncLock
        End If
        Return info
    End Function

    Public Function GetProc(conn As SqliteConnection, name As String) As ProcedureStatementBody
        SyncLock Me
            Dim p As ProcedureStatementBody = Nothing
            If Procs.TryGetValue(name, p) Then Return p
        End SyncLock
        Dim text As String
        Using cmd = conn.CreateCommand()
            cmd.CommandText = "SELECT definition FROM __sqlsrv_procs WHERE name = $n"
            cmd.Parameters.AddWithValue("$n", name)
            text = TryCast(cmd.ExecuteScalar(), String)
        End Using
        If text Is Nothing Then Return Nothing
        Dim errs As IList(Of ParseError) = Nothing
        Dim script = TryCast(New TSql170Parser(False).Parse(New IO.StringReader(text), errs), TSqlScript)
        Dim proc = CType(script.Batches(0).Statements(0), ProcedureStatementBody)
        SyncLock Me
            Procs(name) = proc
        End SyncLock
        Return proc
    End Function
End Class

''' <summary>The databases in the data folder, and those attached by sp_attach_db (listed in master).</summary>
Public Module Databases
    Public DataDir As String
    Private ReadOnly Catalogs As New Dictionary(Of String, DbCatalog)

    Public Function CatalogOf(path As String) As DbCatalog
        SyncLock Catalogs
            Dim c As DbCatalog = Nothing
            If Not Catalogs.TryGetValue(path, c) Then
                c = New DbCatalog With {.Path = path}
                Catalogs(path) = c
            End If
            Return c
        End SyncLock
    End Function

    Public Function DefaultPath(name As String) As String
        Return IO.Path.Combine(DataDir, name.ToLowerInvariant() & ".sqlite")
    End Function

    ''' <summary>The file of a database, or Nothing if there is no such database.</summary>
    Public Function PathOf(name As String) As String
        ' Any name whose lowercased .sqlite file lies in the data folder counts as a database even
        ' if it was never attached, whereas SQL Server knows only the databases it has created or
        ' attached.
        If String.Equals(name, "master", StringComparison.OrdinalIgnoreCase) Then Return DefaultPath("master")
        Using conn = OpenFile(DefaultPath("master"))
            Using cmd = conn.CreateCommand()
                cmd.CommandText = "SELECT filename FROM __sqlsrv_databases WHERE name = $n"
                cmd.Parameters.AddWithValue("$n", name)
                Dim f = TryCast(cmd.ExecuteScalar(), String)
                If f IsNot Nothing Then Return f
            End Using
        End Using
        Dim p = DefaultPath(name)
        Return If(IO.File.Exists(p), p, Nothing)
    End Function

    ''' <summary>Opens a database file for the stand-in: WAL, a busy timeout, its own tables, the T-SQL functions and sysobjects.</summary>
    Public Function OpenFile(path As String) As SqliteConnection
        Dim conn As New SqliteConnection("Data Source=" & path & ";Pooling=False;Default Timeout=10")
        conn.Open()
        SQLitePCL.raw.sqlite3_busy_timeout(conn.Handle, 10000)
        Using cmd = conn.CreateCommand()
            cmd.CommandText = "PRAGMA journal_mode"
            If Not String.Equals(CStr(cmd.ExecuteScalar()), "wal", StringComparison.OrdinalIgnoreCase) Then
                cmd.CommandText = "PRAGMA journal_mode=WAL"
                cmd.ExecuteNonQuery()
            End If
            cmd.CommandText = "SELECT count(*) FROM sqlite_master WHERE name = '__sqlsrv_procs'"
            If CLng(cmd.ExecuteScalar()) = 0 Then
                cmd.CommandText = "CREATE TABLE IF NOT EXISTS __sqlsrv_identity (tbl TEXT COLLATE NOCASE, col TEXT COLLATE NOCASE, type TEXT);" &
                    "CREATE TABLE IF NOT EXISTS __sqlsrv_procs (name TEXT PRIMARY KEY COLLATE NOCASE, definition TEXT);" &
                    "CREATE TABLE IF NOT EXISTS __sqlsrv_databases (name TEXT PRIMARY KEY COLLATE NOCASE, filename TEXT);"
                cmd.ExecuteNonQuery()
            End If
            ' Object ids tell their kind: tables 4n+1, views 4n+2, procedures 4n+3 (see OBJECTPROPERTY).
            cmd.CommandText = "CREATE TEMP VIEW sysobjects AS " &
                "SELECT rowid * 4 + CASE type WHEN 'table' THEN 1 ELSE 2 END AS id, name COLLATE NOCASE AS name, " &
                "CASE type WHEN 'table' THEN 'U' ELSE 'V' END AS xtype, CASE type WHEN 'table' THEN 'U' ELSE 'V' END AS type, " &
                "1 AS uid, 0 AS parent_obj, '1900-01-01 00:00:00.000' AS crdate " &
                "FROM main.sqlite_master WHERE type IN ('table','view') AND name NOT LIKE 'sqlite\_%' ESCAPE '\' AND name NOT LIKE '\_\_sqlsrv\_%' ESCAPE '\' " &
                "UNION ALL SELECT rowid * 4 + 3, name COLLATE NOCASE, 'P', 'P', 1, 0, '1900-01-01 00:00:00.000' FROM main.__sqlsrv_procs"
            ' The view gives every object uid 1, parent_obj 0 and a fixed crdate of 1900-01-01,
            ' where SQL Server's sysobjects holds the real owner, parent and creation time.
            cmd.ExecuteNonQuery()
        End Using
        Functions.Register(conn)
        Return conn
    End Function
End Module
