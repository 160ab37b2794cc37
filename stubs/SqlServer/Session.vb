' Stands in for SQL Server: one client session. It runs T-SQL statement by statement (a small interpreter for DECLARE,
' SET, IF, WHILE, BEGIN..END, RETURN, EXEC and stored procedures) over its own SQLite connection, with transactions,
' IDENTITY_INSERT, NOCOUNT, SCOPE_IDENTITY and the system procedures the program calls.
Imports System.Runtime.InteropServices
Imports Microsoft.Data.Sqlite
Imports Microsoft.SqlServer.TransactSql.ScriptDom
Imports SQLitePCL

Public Class Variable
    Public Name As String
    Public Type As SqlType
    Public Value As Object
End Class

''' <summary>The variables of one batch or procedure call, and how it ended.</summary>
Public Class Frame
    Public ReadOnly Vars As New Dictionary(Of String, Variable)(StringComparer.OrdinalIgnoreCase)
    Public ReturnValue As Object
    Public Returned As Boolean
    Public BreakLoop As Boolean
    Public ContinueLoop As Boolean
    Public ProcName As String = ""

    Public Function Find(name As String) As Variable
        Dim v As Variable = Nothing
        Vars.TryGetValue(name, v)
        Return v
    End Function

    Public Sub [Declare](name As String, type As SqlType, value As Object)
        ' A DECLARE that runs again, as in the body of a WHILE loop, raises 134 here on the second
        ' pass, while SQL Server declares the variable once for the batch and lets the statement
        ' run on every pass.
        If Vars.ContainsKey(name) Then Throw New SqlError(134, "The variable name '" & name & "' has already been declared. Variable names must be unique within a query batch or stored procedure.")
        Vars(name) = New Variable With {.Name = name, .Type = type, .Value = ConvertTo(value, type)}
    End Sub
End Class

''' <summary>An argument of a procedure call; output arguments get the procedure's final value back.</summary>
Public Class ProcArg
    Public Name As String
    Public Value As Object
    Public IsOutput As Boolean
End Class

Public Class ResultColumn
    Public Name As String
    Public Type As SqlType
End Class

''' <summary>Where a session's results go: the TDS response, or nowhere (--init).</summary>
Public Class ResultSink
    Public Overridable Sub Rows(cols As List(Of ResultColumn), rows As List(Of Object()))
    End Sub
    ''' <summary>curCmd: 0xC1 select, 0xC3 insert, 0xC4 delete, 0xC5 update.</summary>
    Public Overridable Sub Done(curCmd As Integer, count As Long, counted As Boolean)
    End Sub
    Public Overridable Sub Info(message As String)
    End Sub
    ''' <summary>kind: 8 begin, 9 commit, 10 rollback.</summary>
    Public Overridable Sub TranChanged(kind As Integer, oldDesc As Long, newDesc As Long)
    End Sub
    Public Overridable Sub DatabaseChanged(newDb As String, oldDb As String)
    End Sub
End Class

Public Class Session
    Public Conn As SqliteConnection
    Public DbName As String
    Public Catalog As DbCatalog
    Public LoginDb As String
    Public LoginName As String = "dbo"
    Public Spid As Integer
    Public Sink As ResultSink = New ResultSink
    Public TranCount As Integer
    Public TranDesc As Long
    Private NextDesc As Long
    Public NoCount As Boolean
    Public FmtOnly As Boolean
    Public IdentityInsert As String
    Public ScopeIdentity As Object
    Public LastIdentity As Object
    Public RowCount As Long

    Public Sub New(spid As Integer)
        Me.Spid = spid
    End Sub

    Public Sub Open(db As String)
        Dim path = Databases.PathOf(db)
        If path Is Nothing Then Throw New SqlError(911, "Database '" & db & "' does not exist. Make sure that the name is entered correctly.")
        OpenPath(db, path)
    End Sub

    Public Sub OpenPath(db As String, path As String)
        Dim c = Databases.OpenFile(path)
        If Conn IsNot Nothing Then Conn.Dispose()
        Conn = c
        DbName = db
        Catalog = Databases.CatalogOf(path)
    End Sub

    Public Sub Close()
        If Conn IsNot Nothing Then Conn.Dispose()
        Conn = Nothing
    End Sub

    Public Function GetTable(name As String) As TableInfo
        Return Catalog.GetTable(Conn, name)
    End Function

    ' ---------------------------------------------------------------- SQLite

    <DllImport("e_sqlite3", CallingConvention:=CallingConvention.Cdecl)>
    Private Shared Function sqlite3_column_blob(stmt As IntPtr, i As Integer) As IntPtr
    End Function
    <DllImport("e_sqlite3", CallingConvention:=CallingConvention.Cdecl)>
    Private Shared Function sqlite3_bind_blob(stmt As IntPtr, i As Integer, data As Byte(), n As Integer, destructor As IntPtr) As Integer
    End Function

    Private Function Fail() As SqlError
        Dim msg = raw.sqlite3_errmsg(Conn.Handle).utf8_to_string()
        If TranCount > 0 AndAlso raw.sqlite3_get_autocommit(Conn.Handle) <> 0 Then
            ' SQLite gave up the whole transaction.
            TranCount = 0
            Sink.TranChanged(10, TranDesc, 0)
            TranDesc = 0
        End If
        Return MapError(msg)
    End Function

    Public Shared Function MapError(msg As String) As SqlError
        Dim last = SqlError.Last
        If last IsNot Nothing AndAlso msg.Contains(last.Message) Then Return last
        Dim m = Text.RegularExpressions.Regex.Match(msg, "^(no such table|no such column|ambiguous column name|table|view|duplicate column name|no such function|UNIQUE constraint failed|NOT NULL constraint failed|index)[: ]+(\S+)(.*)$")
        Dim what = If(m.Success, m.Groups(2).Value.Trim("[]".ToCharArray()), "")
        Dim tail = If(m.Success, m.Groups(3).Value, "")
        If m.Success Then
            Select Case m.Groups(1).Value
                Case "no such table" : Return New SqlError(208, "Invalid object name '" & what.Replace("main.", "") & "'.")
                Case "no such column" : Return New SqlError(207, "Invalid column name '" & what.Split("."c).Last().Trim("[]".ToCharArray()) & "'.")
                Case "ambiguous column name" : Return New SqlError(209, "Ambiguous column name '" & what.Split("."c).Last() & "'.")
                Case "table", "view", "index"
                    If tail.Contains("already exists") Then Return New SqlError(2714, "There is already an object named '" & what & "' in the database.")
                Case "duplicate column name" : Return New SqlError(2705, "Column names in each table must be unique. Column name '" & what & "' is specified more than once.")
                Case "no such function" : Return New SqlError(195, "'" & what & "' is not a recognized built-in function name.")
                Case "UNIQUE constraint failed"
                    Dim t = what.Split("."c)(0)
                    Return New SqlError(2627, "Violation of PRIMARY KEY or UNIQUE KEY constraint on '" & msg.Substring(msg.IndexOf(":"c) + 2) & "'. Cannot insert duplicate key in object 'dbo." & t & "'.")
                Case "NOT NULL constraint failed"
                    Dim p = what.Split("."c)
                    Return New SqlError(515, "Cannot insert the value NULL into column '" & p.Last() & "', table 'dbo." & p(0) & "'; column does not allow nulls. INSERT fails.")
            End Select
        End If
        ' A foreign key failure gives a bare 547 message, without the constraint, database, table
        ' and column names that SQL Server puts in it.
        If msg.Contains("FOREIGN KEY constraint failed") Then Return New SqlError(547, "The statement conflicted with a FOREIGN KEY constraint.")
        If msg.Contains("CHECK constraint failed") Then Return New SqlError(547, "The statement conflicted with a CHECK constraint (" & msg & ").")
        ' SQLite lock conflicts surface here as 1222. SQL Server, under its default LOCK_TIMEOUT
        ' of -1, keeps waiting for the lock rather than raising 1222.
        If msg.Contains("database is locked") OrElse msg.Contains("database table is locked") Then Return New SqlError(1222, "Lock request time out period exceeded.")
        If msg.Contains("values for") AndAlso msg.Contains("columns") Then Return New SqlError(213, "Column name or number of supplied values does not match table definition.")
        ' Any SQLite message not matched above surfaces as error 50000 with SQLite's own wording.
        ' SQL Server keeps that number for user-raised errors and would report its own number and
        ' text.
        Return New SqlError(50000, msg)
    End Function

    Private Function Prepare(sql As String) As sqlite3_stmt
        Dim stmt As sqlite3_stmt = Nothing
        SqlError.Last = Nothing
        Dim rc = raw.sqlite3_prepare_v2(Conn.Handle, sql, stmt)
        If rc <> raw.SQLITE_OK Then
            If stmt IsNot Nothing Then stmt.Dispose()
            Throw Fail()
        End If
        Return stmt
    End Function

    Private Sub Bind(stmt As sqlite3_stmt, params As Dictionary(Of String, Object))
        Dim n = raw.sqlite3_bind_parameter_count(stmt)
        For i = 1 To n
            Dim name = raw.sqlite3_bind_parameter_name(stmt, i).utf8_to_string()
            Dim v As Object = Nothing
            If params IsNot Nothing Then params.TryGetValue(name, v)
            v = ToSqlite(v)
            If v Is Nothing Then
                raw.sqlite3_bind_null(stmt, i)
            ElseIf TypeOf v Is Long Then
                raw.sqlite3_bind_int64(stmt, i, CLng(v))
            ElseIf TypeOf v Is Double Then
                raw.sqlite3_bind_double(stmt, i, CDbl(v))
            ElseIf TypeOf v Is Byte() Then
                Dim b = CType(v, Byte())
                sqlite3_bind_blob(stmt.DangerousGetHandle(), i, b, b.Length, New IntPtr(-1))
            Else
                raw.sqlite3_bind_text(stmt, i, CStr(v))
            End If
        Next
    End Sub

    Private Shared Function ReadValue(stmt As sqlite3_stmt, i As Integer) As Object
        Select Case raw.sqlite3_column_type(stmt, i)
            Case raw.SQLITE_INTEGER : Return raw.sqlite3_column_int64(stmt, i)
            Case raw.SQLITE_FLOAT : Return raw.sqlite3_column_double(stmt, i)
            Case raw.SQLITE_TEXT : Return raw.sqlite3_column_text(stmt, i).utf8_to_string()
            Case raw.SQLITE_BLOB
                Dim n = raw.sqlite3_column_bytes(stmt, i)
                Dim b(n - 1) As Byte
                If n > 0 Then Marshal.Copy(sqlite3_column_blob(stmt.DangerousGetHandle(), i), b, 0, n)
                Return b
            Case Else : Return Nothing
        End Select
    End Function

    ''' <summary>Runs a query; gives the rows (raw SQLite values), the column names and the declared types.</summary>
    Public Function RunQuery(sql As String, params As Dictionary(Of String, Object), ByRef names As String(), ByRef decl As String()) As List(Of Object())
        Dim rows As New List(Of Object())
        Using stmt = Prepare(sql)
            Bind(stmt, params)
            Dim n = raw.sqlite3_column_count(stmt)
            ReDim names(n - 1)
            ReDim decl(n - 1)
            For i = 0 To n - 1
                names(i) = raw.sqlite3_column_name(stmt, i).utf8_to_string()
                decl(i) = raw.sqlite3_column_decltype(stmt, i).utf8_to_string()
            Next
            Do
                SqlError.Last = Nothing
                Dim rc = raw.sqlite3_step(stmt)
                If rc = raw.SQLITE_DONE Then Exit Do
                If rc <> raw.SQLITE_ROW Then Throw Fail()
                Dim row(n - 1) As Object
                For i = 0 To n - 1 : row(i) = ReadValue(stmt, i) : Next
                rows.Add(row)
            Loop
        End Using
        Return rows
    End Function

    Public Function RunNonQuery(sql As String, Optional params As Dictionary(Of String, Object) = Nothing) As Long
        Using stmt = Prepare(sql)
            Bind(stmt, params)
            SqlError.Last = Nothing
            Dim rc = raw.sqlite3_step(stmt)
            While rc = raw.SQLITE_ROW
                rc = raw.sqlite3_step(stmt)
            End While
            If rc <> raw.SQLITE_DONE Then Throw Fail()
        End Using
        Return raw.sqlite3_changes(Conn.Handle)
    End Function

    ''' <summary>The SQL Server type of each result column: declared type, else worked out from the query, else from the values.</summary>
    Private Shared Function ResultTypes(cols As List(Of OutCol), names As String(), decl As String(), rows As List(Of Object())) As List(Of ResultColumn)
        Dim aligned = cols IsNot Nothing AndAlso cols.Count = names.Length
        Dim list As New List(Of ResultColumn)
        For i = 0 To names.Length - 1
            Dim name = If(aligned, cols(i).Name, names(i))
            If name.StartsWith(Translator.NoName) Then name = ""
            Dim t As SqlType = Nothing
            Dim d = decl(i)
            If d IsNot Nothing AndAlso Not d.Equals("INTEGER", StringComparison.OrdinalIgnoreCase) Then t = SqlType.Parse(d)
            If t Is Nothing AndAlso aligned Then t = cols(i).Type
            If t Is Nothing AndAlso d IsNot Nothing Then t = SqlType.BigInt
            If t Is Nothing Then t = TypeFromValues(rows, i)
            ' SQLite keeps strings longer than a column's declared length, which SQL Server
            ' rejects on insert. A result column whose values outgrow their type is therefore
            ' widened: an nvarchar(10) column holding a 12-character value is reported as
            ' nvarchar(4000), or as nvarchar(max) past 4000 characters.
            If t.IsText AndAlso t.Length <> -1 Then
                Dim longest = 0
                For Each r In rows
                    If TypeOf r(i) Is String Then longest = Math.Max(longest, CStr(r(i)).Length)
                Next
                If longest > Math.Max(t.Length, 1) Then t = New SqlType("nvarchar", If(longest > 4000, -1, 4000))
            End If
            list.Add(New ResultColumn With {.Name = name, .Type = t})
        Next
        Return list
    End Function

    Private Shared Function TypeFromValues(rows As List(Of Object()), i As Integer) As SqlType
        Dim t As SqlType = Nothing
        For Each r In rows
            Dim v = r(i)
            If v Is Nothing Then Continue For
            Dim vt = TypeOfValue(v)
            If t Is Nothing Then
                t = vt
            ElseIf t.Name <> vt.Name Then
                If t.IsNumeric AndAlso vt.IsNumeric Then t = SqlType.Higher(t, vt) Else Return SqlType.NVarChar
            End If
        Next
        Return If(t, SqlType.Int)
    End Function

    ' ---------------------------------------------------------------- batches and statements

    Public Shared Function Parse(text As String) As TSqlScript
        Dim errs As IList(Of ParseError) = Nothing
        Dim script = CType(New TSql170Parser(True).Parse(New IO.StringReader(text), errs), TSqlScript)
        If errs.Count > 0 Then
            Dim e = errs(0)
            ' Only the first parse error is raised, and always as 102. SQL Server reports each
            ' syntax error, with numbers such as 156 for a misplaced keyword.
            Throw New SqlError(102, e.Message) With {.LineNumber = e.Line}
        End If
        Return script
    End Function

    Public Sub ExecBatch(text As String, frame As Frame)
        Dim script = Parse(text)
        For Each b In script.Batches
            ExecStatements(b.Statements, frame, text)
            If frame.Returned Then Exit For
        Next
    End Sub

    Private BatchText As String

    Public Sub ExecStatements(stmts As IList(Of TSqlStatement), frame As Frame, Optional text As String = Nothing)
        If text IsNot Nothing Then BatchText = text
        For Each st In stmts
            Try
                Exec(st, frame)
            Catch ex As SqlError
                If ex.LineNumber <= 1 AndAlso st.StartLine > 0 AndAlso frame.ProcName = "" Then ex.LineNumber = st.StartLine
                If ex.ProcName = "" Then ex.ProcName = frame.ProcName
                Throw
            End Try
            If frame.Returned OrElse frame.BreakLoop OrElse frame.ContinueLoop Then Exit For
        Next
    End Sub

    Public Function Eval(e As ScalarExpression, frame As Frame, ByRef type As SqlType) As Object
        Dim tr As New Translator(Me, frame)
        Dim sql = "SELECT " & tr.Expr(e, New Scope)
        type = tr.TypeOf_(e, New Scope)
        Dim names As String() = Nothing, decl As String() = Nothing
        Dim rows = RunQuery(sql, tr.Params, names, decl)
        Dim v = rows(0)(0)
        If type IsNot Nothing Then v = ConvertTo(v, type)
        Return v
    End Function

    Private Function EvalBool(b As BooleanExpression, frame As Frame) As Boolean
        Dim tr As New Translator(Me, frame)
        Dim sql = "SELECT CASE WHEN " & tr.Bool(b, New Scope) & " THEN 1 ELSE 0 END"
        Dim names As String() = Nothing, decl As String() = Nothing
        Return CLng(RunQuery(sql, tr.Params, names, decl)(0)(0)) = 1
    End Function

    Private Sub SetVar(frame As Frame, name As String, value As Object, valueType As SqlType, kind As AssignmentKind)
        Dim v = frame.Find(name)
        If v Is Nothing Then Throw New SqlError(137, "Must declare the scalar variable """ & name & """.")
        Select Case kind
            Case AssignmentKind.Equals
            Case AssignmentKind.AddEquals
                value = If(v.Value Is Nothing OrElse value Is Nothing, Nothing, If(TypeOf v.Value Is String, CObj(CStr(v.Value) & ToText(value)), Functions.Plus(ToSqlite(v.Value), ToSqlite(value))))
            Case AssignmentKind.SubtractEquals
                ' Here -= and *= compute in Double before converting back to the variable's type.
                ' Bigint values beyond 2^53 and decimal digits can therefore come out differently
                ' from SQL Server, which keeps integer or decimal arithmetic.
                value = If(v.Value Is Nothing OrElse value Is Nothing, Nothing, CObj(CDbl(ToNumber(ToSqlite(v.Value))) - CDbl(ToNumber(ToSqlite(value)))))
            Case AssignmentKind.MultiplyEquals
                value = If(v.Value Is Nothing OrElse value Is Nothing, Nothing, CObj(CDbl(ToNumber(ToSqlite(v.Value))) * CDbl(ToNumber(ToSqlite(value)))))
            ' Compound assignments other than =, +=, -= and *= (for example /=, %= or &=) are
            ' refused here, though SQL Server accepts them.
            Case Else : Throw Translator.Unsupported(kind.ToString())
        End Select
        v.Value = ConvertTo(value, v.Type, 0, valueType)
    End Sub

    Private Sub DdlDone()
        Catalog.Invalidate()
    End Sub

    Public Sub Exec(st As TSqlStatement, frame As Frame)
        Select Case True
            Case TypeOf st Is SelectStatement : ExecSelect(CType(st, SelectStatement), frame)
            Case TypeOf st Is InsertStatement
                Dim tr As New Translator(Me, frame)
                Dim table As TableInfo = Nothing
                Dim sql = tr.Insert(CType(st, InsertStatement), table)
                If FmtOnly Then Return
                Dim n = RunNonQuery(sql, tr.Params)
                If table.Identity IsNot Nothing AndAlso n > 0 Then
                    ' SCOPE_IDENTITY and @@IDENTITY both take this value, and it lives on the
                    ' session rather than per scope. After EXEC of a procedure that inserts, the
                    ' caller therefore sees the procedure's identity in SCOPE_IDENTITY, whereas
                    ' SQL Server keeps the caller's own.
                    ScopeIdentity = CDec(raw.sqlite3_last_insert_rowid(Conn.Handle))
                    LastIdentity = ScopeIdentity
                End If
                RowCount = n
                Sink.Done(&HC3, n, Not NoCount)
            Case TypeOf st Is UpdateStatement
                Dim tr As New Translator(Me, frame)
                Dim sql = tr.Update(CType(st, UpdateStatement), Nothing)
                If FmtOnly Then Return
                RowCount = RunNonQuery(sql, tr.Params)
                Sink.Done(&HC5, RowCount, Not NoCount)
            Case TypeOf st Is DeleteStatement
                Dim tr As New Translator(Me, frame)
                Dim sql = tr.Delete(CType(st, DeleteStatement), Nothing)
                If FmtOnly Then Return
                RowCount = RunNonQuery(sql, tr.Params)
                Sink.Done(&HC4, RowCount, Not NoCount)
            Case TypeOf st Is DeclareVariableStatement
                For Each d In CType(st, DeclareVariableStatement).Declarations
                    Dim t = SqlType.FromRef(d.DataType)
                    Dim vt As SqlType = Nothing
                    Dim v = If(d.Value Is Nothing, Nothing, Eval(d.Value, frame, vt))
                    frame.[Declare](d.VariableName.Value, t, ConvertTo(v, t, 0, vt))
                Next
            Case TypeOf st Is SetVariableStatement
                Dim sv = CType(st, SetVariableStatement)
                If sv.Expression Is Nothing Then Throw Translator.Unsupported("this SET")
                Dim vt As SqlType = Nothing
                Dim v = Eval(sv.Expression, frame, vt)
                SetVar(frame, sv.Variable.Name, v, vt, sv.AssignmentKind)
            Case TypeOf st Is IfStatement
                Dim i = CType(st, IfStatement)
                If EvalBool(i.Predicate, frame) Then
                    Exec(i.ThenStatement, frame)
                ElseIf i.ElseStatement IsNot Nothing Then
                    Exec(i.ElseStatement, frame)
                End If
            Case TypeOf st Is WhileStatement
                Dim w = CType(st, WhileStatement)
                While EvalBool(w.Predicate, frame)
                    Exec(w.Statement, frame)
                    frame.ContinueLoop = False
                    If frame.BreakLoop Then frame.BreakLoop = False : Exit While
                    If frame.Returned Then Exit While
                End While
            Case TypeOf st Is BreakStatement : frame.BreakLoop = True
            Case TypeOf st Is ContinueStatement : frame.ContinueLoop = True
            Case TypeOf st Is BeginEndBlockStatement
                ExecStatements(CType(st, BeginEndBlockStatement).StatementList.Statements, frame)
            Case TypeOf st Is ReturnStatement
                Dim r = CType(st, ReturnStatement)
                Dim vt As SqlType = Nothing
                frame.ReturnValue = If(r.Expression Is Nothing, 0L, ConvertTo(Eval(r.Expression, frame, vt), SqlType.Int))
                frame.Returned = True
            Case TypeOf st Is ExecuteStatement : ExecExecute(CType(st, ExecuteStatement).ExecuteSpecification, frame)
            Case TypeOf st Is ProcedureStatementBody : StoreProc(CType(st, ProcedureStatementBody))
            Case TypeOf st Is DropProcedureStatement
                Dim d = CType(st, DropProcedureStatement)
                For Each o In d.Objects
                    Dim n = RunNonQuery("DELETE FROM __sqlsrv_procs WHERE name = " & Translator.Lit(o.BaseIdentifier.Value))
                    If n = 0 AndAlso Not d.IsIfExists Then Throw New SqlError(3701, "Cannot drop the procedure '" & o.BaseIdentifier.Value & "', because it does not exist or you do not have permission.")
                Next
                DdlDone()
            Case TypeOf st Is CreateTableStatement
                Dim ct = CType(st, CreateTableStatement)
                Dim name = ct.SchemaObjectName.BaseIdentifier.Value
                If GetTable(name) IsNot Nothing Then Throw New SqlError(2714, "There is already an object named '" & name & "' in the database.")
                RunDdl(New Translator(Me, frame).CreateTable(ct))
            Case TypeOf st Is AlterTableAddTableElementStatement
                Dim list = New Translator(Me, frame).AlterTableAdd(CType(st, AlterTableAddTableElementStatement))
                For Each sql In list
                    Try
                        RunDdl(New List(Of String) From {sql})
                    Catch ex As SqlError When ex.Message.Contains("NOT NULL column with default value NULL")
                        ' SQL Server adds a NOT NULL column without default only to an empty table; SQLite never does,
                        ' so on an empty table the column is added without the NOT NULL.
                        Dim t = New Translator(Me, frame).TableOf(CType(st, AlterTableAddTableElementStatement).SchemaObjectName)
                        Dim names As String() = Nothing, decl As String() = Nothing
                        If CLng(RunQuery("SELECT count(*) FROM " & Translator.Q(t.Name), Nothing, names, decl)(0)(0)) > 0 Then
                            Throw New SqlError(4901, "ALTER TABLE only allows columns to be added that can contain nulls, or have a DEFAULT definition specified, or the column being added is an identity or timestamp column, or alternatively if none of the previous conditions are satisfied the table must be empty to allow addition of this column. Table '" & t.Name & "' is not empty.")
                        End If
                        RunDdl(New List(Of String) From {sql.Replace(" NOT NULL", "")})
                    End Try
                Next
            Case TypeOf st Is AlterTableDropTableElementStatement
                Dim ad = CType(st, AlterTableDropTableElementStatement)
                Dim table = New Translator(Me, frame).TableOf(ad.SchemaObjectName)
                For Each el In ad.AlterTableDropTableElements
                    If el.TableElementType = TableElementType.Column Then
                        RunDdl(New List(Of String) From {"ALTER TABLE " & Translator.Q(table.Name) & " DROP COLUMN " & Translator.Q(el.Name.Value)})
                    Else
                        ' Dropping a constraint is refused, though SQL Server supports ALTER TABLE
                        ' ... DROP CONSTRAINT.
                        Throw Translator.Unsupported("dropping constraints")
                    End If
                Next
            Case TypeOf st Is DropTableStatement
                Dim d = CType(st, DropTableStatement)
                For Each o In d.Objects
                    Dim t = GetTable(o.BaseIdentifier.Value)
                    If t Is Nothing Then
                        If d.IsIfExists Then Continue For
                        Throw New SqlError(3701, "Cannot drop the table '" & o.BaseIdentifier.Value & "', because it does not exist or you do not have permission.")
                    End If
                    RunDdl(New List(Of String) From {"DROP TABLE " & Translator.Q(t.Name), "DELETE FROM __sqlsrv_identity WHERE tbl = " & Translator.Lit(t.Name)})
                Next
            Case TypeOf st Is TruncateTableStatement
                Dim t = New Translator(Me, frame).TableOf(CType(st, TruncateTableStatement).TableName)
                RunDdl(New List(Of String) From {"DELETE FROM " & Translator.Q(t.Name), "DELETE FROM sqlite_sequence WHERE name = " & Translator.Lit(t.Name)})
            Case TypeOf st Is CreateIndexStatement
                Dim ci = CType(st, CreateIndexStatement)
                Dim t = New Translator(Me, frame).TableOf(ci.OnName)
                ' SQLite index names must be unique across the database, while SQL Server's need
                ' only be unique within their table, so the index is stored as table$index. Any
                ' INCLUDE columns and filter predicate of the SQL Server index are not applied.
                RunDdl(New List(Of String) From {"CREATE " & If(ci.Unique, "UNIQUE ", "") & "INDEX " & Translator.Q(t.Name & "$" & ci.Name.Value) & " ON " & Translator.Q(t.Name) &
                       " (" & String.Join(", ", ci.Columns.Select(Function(c) Translator.Q(c.Column.MultiPartIdentifier.Identifiers.Last().Value) & If(c.SortOrder = SortOrder.Descending, " DESC", ""))) & ")"})
            Case TypeOf st Is ViewStatementBody
                Dim vs = CType(st, ViewStatementBody)
                Dim name = vs.SchemaObjectName.BaseIdentifier.Value
                Dim tr As New Translator(Me, frame)
                Dim cols As New List(Of OutCol)
                Dim q = tr.Query(vs.SelectStatement.QueryExpression, Nothing, cols)
                If tr.Params.Count > 0 Then Throw New SqlError(4104, "A view cannot use variables.")
                Dim head = "CREATE VIEW " & Translator.Q(name) & If(vs.Columns.Count > 0, " (" & String.Join(", ", vs.Columns.Select(Function(c) Translator.Q(c.Value))) & ")", "")
                Dim list As New List(Of String)
                If TypeOf st Is AlterViewStatement OrElse TypeOf st Is CreateOrAlterViewStatement Then list.Add("DROP VIEW IF EXISTS " & Translator.Q(name))
                list.Add(head & " AS " & q)
                RunDdl(list)
            Case TypeOf st Is DropViewStatement
                Dim d = CType(st, DropViewStatement)
                For Each o In d.Objects
                    RunDdl(New List(Of String) From {"DROP VIEW " & If(d.IsIfExists, "IF EXISTS ", "") & Translator.Q(o.BaseIdentifier.Value)})
                Next
            Case TypeOf st Is PredicateSetStatement
                Dim p = CType(st, PredicateSetStatement)
                If (p.Options And SetOptions.NoCount) <> 0 Then NoCount = p.IsOn
                If (p.Options And SetOptions.FmtOnly) <> 0 Then FmtOnly = p.IsOn
            Case TypeOf st Is SetIdentityInsertStatement
                Dim si = CType(st, SetIdentityInsertStatement)
                Dim t = New Translator(Me, frame).TableOf(si.Table)
                If t.Identity Is Nothing Then Throw New SqlError(8106, "Table '" & t.Name & "' does not have the identity property. Cannot perform SET operation.")
                ' Setting ON for a second table silently moves the setting, and OFF for any
                ' identity table clears it. SQL Server refuses ON while another table of the
                ' session already has IDENTITY_INSERT on.
                IdentityInsert = If(si.IsOn, t.Name, Nothing)
            Case TypeOf st Is SetTransactionIsolationLevelStatement, TypeOf st Is SetCommandStatement, TypeOf st Is SetRowCountStatement,
                 TypeOf st Is SetTextSizeStatement, TypeOf st Is SetOnOffStatement
                ' Session options the stand-in has no use for.
            Case TypeOf st Is BeginTransactionStatement : BeginTran()
            Case TypeOf st Is CommitTransactionStatement : CommitTran()
            Case TypeOf st Is RollbackTransactionStatement
                If CType(st, RollbackTransactionStatement).Name IsNot Nothing AndAlso TranCount > 1 Then Throw Translator.Unsupported("rolling back to a savepoint")
                RollbackTran()
            Case TypeOf st Is UseStatement : UseDb(CType(st, UseStatement).DatabaseName.Value)
            Case TypeOf st Is PrintStatement
                Dim vt As SqlType = Nothing
                Sink.Info(ToText(Eval(CType(st, PrintStatement).Expression, frame, vt)))
            Case TypeOf st Is RaiseErrorStatement
                Dim r = CType(st, RaiseErrorStatement)
                Dim vt As SqlType = Nothing
                ' The first argument is always used as message text and the error number is always
                ' 50000. A numeric message id is not looked up in sys.messages as SQL Server does.
                Dim msg = ToText(Eval(r.FirstParameter, frame, vt))
                Dim args = r.OptionalParameters.Select(Function(a) ToText(Eval(a, frame, vt))).ToList()
                Dim k = 0
                msg = Text.RegularExpressions.Regex.Replace(msg, "%[-+ 0#]*\d*[dsiuxX]", Function(m) If(k < args.Count, args(Threading.Interlocked.Increment(k) - 1), m.Value))
                Dim sev = CInt(ConvertTo(Eval(r.SecondParameter, frame, vt), SqlType.Int))
                ' Severities above 18 are lowered to 18 and the state argument is ignored. SQL
                ' Server raises 19 to 25 for callers using WITH LOG and reports the given state.
                If sev <= 10 Then Sink.Info(msg) Else Throw New SqlError(50000, msg, CByte(Math.Min(sev, 18)))
            Case TypeOf st Is ThrowStatement
                Dim t = CType(st, ThrowStatement)
                Dim vt As SqlType = Nothing
                If t.ErrorNumber Is Nothing Then Throw Translator.Unsupported("THROW without arguments")
                Throw New SqlError(CInt(ConvertTo(Eval(t.ErrorNumber, frame, vt), SqlType.Int)), ToText(Eval(t.Message, frame, vt)))
            Case Else
                ' Any statement kind without a case above, such as TRY...CATCH, GOTO or cursor
                ' statements, is refused as unsupported, whereas SQL Server runs them.
                Throw Translator.Unsupported(st.GetType().Name.Replace("Statement", " statements"))
        End Select
    End Sub

    Private Sub RunDdl(list As List(Of String))
        Try
            For Each sql In list : RunNonQuery(sql) : Next
        Finally
            DdlDone()
        End Try
        Sink.Done(0, 0, False)
    End Sub

    Private Sub ExecSelect(ss As SelectStatement, frame As Frame)
        ' Common table expressions are refused, though SQL Server accepts WITH before SELECT.
        If ss.WithCtesAndXmlNamespaces IsNot Nothing Then Throw Translator.Unsupported("WITH (common table expressions)")
        Dim tr As New Translator(Me, frame)
        Dim cols As New List(Of OutCol)
        Dim assigns As New List(Of SelectSetVariable)
        Dim sql = tr.Query(ss.QueryExpression, Nothing, cols, assigns)
        Dim names As String() = Nothing, decl As String() = Nothing
        If assigns.Count > 0 Then
            If assigns.Count <> cols.Count Then Throw New SqlError(141, "A SELECT statement that assigns a value to a variable must not be combined with data-retrieval operations.")
            Dim rows = RunQuery(sql, tr.Params, names, decl)
            For Each r In rows
                For i = 0 To assigns.Count - 1
                    SetVar(frame, assigns(i).Variable.Name, r(i), cols(i).Type, assigns(i).AssignmentKind)
                Next
            Next
            RowCount = rows.Count
            Return
        End If
        If ss.Into IsNot Nothing Then
            SelectInto(ss.Into.BaseIdentifier.Value, sql, tr.Params, cols)
            Return
        End If
        Dim data = RunQuery(sql, tr.Params, names, decl)
        Dim types = ResultTypes(cols, names, decl, data)
        For Each r In data
            For i = 0 To types.Count - 1
                r(i) = ConvertTo(r(i), types(i).Type)
            Next
        Next
        If FmtOnly Then data.Clear()
        RowCount = data.Count
        Sink.Rows(types, data)
        Sink.Done(&HC1, data.Count, Not NoCount)
    End Sub

    Private Sub SelectInto(target As String, sql As String, params As Dictionary(Of String, Object), cols As List(Of OutCol))
        If GetTable(target) IsNot Nothing Then Throw New SqlError(2714, "There is already an object named '" & target & "' in the database.")
        Dim names As String() = Nothing, decl As String() = Nothing
        Dim data = RunQuery(sql, params, names, decl)
        Dim types = ResultTypes(cols, names, decl, data)
        If types.Any(Function(t) t.Name = "") Then Throw New SqlError(1038, "An object or column name is missing or empty. For SELECT INTO statements, verify each column has a name.")
        ' The new table gets only column names and types. The nullability of the source columns
        ' and any IDENTITY property, which SQL Server's SELECT INTO can carry over, are not
        ' copied.
        Dim defs = types.Select(Function(t) Translator.Q(t.Name) & " " & t.Type.Decl() & If(t.Type.IsText, " COLLATE NOCASE", ""))
        Try
            RunNonQuery("CREATE " & If(target.StartsWith("#"), "TEMP ", "") & "TABLE " & Translator.Q(target) & " (" & String.Join(", ", defs) & ")")
            Dim ins = "INSERT INTO " & Translator.Q(target) & " VALUES (" & String.Join(", ", Enumerable.Range(0, types.Count).Select(Function(i) "@p" & i)) & ")"
            For Each r In data
                Dim ps As New Dictionary(Of String, Object)
                For i = 0 To types.Count - 1 : ps("@p" & i) = ToSqlite(ConvertTo(r(i), types(i).Type)) : Next
                RunNonQuery(ins, ps)
            Next
        Finally
            DdlDone()
        End Try
        RowCount = data.Count
        Sink.Done(&HC3, data.Count, Not NoCount)
    End Sub

    Private Sub StoreProc(p As ProcedureStatementBody)
        Dim name = p.ProcedureReference.Name.BaseIdentifier.Value
        Dim text = BatchText.Substring(p.StartOffset, p.FragmentLength)
        Dim exists = Catalog.GetProc(Conn, name) IsNot Nothing
        If TypeOf p Is CreateProcedureStatement AndAlso exists Then Throw New SqlError(2714, "There is already an object named '" & name & "' in the database.")
        If TypeOf p Is AlterProcedureStatement AndAlso Not exists Then Throw New SqlError(208, "Invalid object name '" & name & "'.")
        Try
            RunNonQuery("INSERT OR REPLACE INTO __sqlsrv_procs (name, definition) VALUES (@n, @d)", New Dictionary(Of String, Object) From {{"@n", name}, {"@d", text}})
        Finally
            DdlDone()
        End Try
    End Sub

    ' ---------------------------------------------------------------- procedures

    Public Shared Function CleanName(name As String) As String
        Return name.Split("."c).Last().Trim().Trim("["c, "]"c)
    End Function

    Private Sub ExecExecute(spec As ExecuteSpecification, frame As Frame)
        If TypeOf spec.ExecutableEntity Is ExecutableStringList Then
            Dim parts = CType(spec.ExecutableEntity, ExecutableStringList).Strings
            Dim vt As SqlType = Nothing
            Dim text = String.Concat(parts.Select(Function(p) ToText(Eval(p, frame, vt))))
            ExecBatch(text, New Frame)
            Return
        End If
        Dim pr = CType(spec.ExecutableEntity, ExecutableProcedureReference)
        If pr.ProcedureReference.ProcedureReference Is Nothing Then Throw Translator.Unsupported("EXEC @variable")
        Dim name = pr.ProcedureReference.ProcedureReference.Name.BaseIdentifier.Value
        Dim args As New List(Of ProcArg)
        For Each p In pr.Parameters
            Dim vt As SqlType = Nothing
            Dim v As Object = Nothing
            If TypeOf p.ParameterValue Is IdentifierLiteral AndAlso CType(p.ParameterValue, IdentifierLiteral).Value.Equals("default", StringComparison.OrdinalIgnoreCase) Then Continue For
            v = Eval(p.ParameterValue, frame, vt)
            args.Add(New ProcArg With {.Name = If(p.Variable Is Nothing, Nothing, p.Variable.Name), .Value = v, .IsOutput = p.IsOutput})
        Next
        Dim status = CallProc(name, args)
        For i = 0 To pr.Parameters.Count - 1
            Dim p = pr.Parameters(i)
            If p.IsOutput AndAlso TypeOf p.ParameterValue Is VariableReference Then
                Dim a = args.First(Function(x) x.IsOutput AndAlso (x.Name Is Nothing OrElse p.Variable Is Nothing OrElse x.Name.Equals(p.Variable.Name, StringComparison.OrdinalIgnoreCase)))
                SetVar(frame, CType(p.ParameterValue, VariableReference).Name, a.Value, Nothing, AssignmentKind.Equals)
            End If
        Next
        If spec.Variable IsNot Nothing Then SetVar(frame, spec.Variable.Name, CLng(status), SqlType.Int, AssignmentKind.Equals)
    End Sub

    ''' <summary>Runs a stored procedure (or a system one) with the given arguments; returns its return status.</summary>
    Public Function CallProc(rawName As String, args As List(Of ProcArg)) As Integer
        Dim name = CleanName(rawName)
        Select Case name.ToLowerInvariant()
            Case "sp_executesql"
                If args.Count = 0 Then Throw New SqlError(201, "Procedure or function 'sp_executesql' expects parameter '@statement', which was not supplied.")
                ExecuteSql(ToText(args(0).Value), If(args.Count > 1, ToText(args(1).Value), Nothing), args.Skip(2).ToList())
                Return 0
            Case "sp_attach_db" : Return AttachDb(args)
        End Select
        Dim proc = Catalog.GetProc(Conn, name)
        If proc Is Nothing Then Throw New SqlError(2812, "Could not find stored procedure '" & name & "'.")
        Dim frame As New Frame With {.ProcName = proc.ProcedureReference.Name.BaseIdentifier.Value}
        Dim named = args.Any(Function(a) a.Name IsNot Nothing)
        If Not named AndAlso args.Count > proc.Parameters.Count Then Throw New SqlError(8144, "Procedure or function " & frame.ProcName & " has too many arguments specified.")
        For Each a In args.Where(Function(x) x.Name IsNot Nothing)
            If Not proc.Parameters.Any(Function(p) p.VariableName.Value.Equals(a.Name, StringComparison.OrdinalIgnoreCase)) Then
                Throw New SqlError(8145, a.Name & " is not a parameter for procedure " & frame.ProcName & ".")
            End If
        Next
        Dim bound As New List(Of KeyValuePair(Of ProcArg, String))
        For i = 0 To proc.Parameters.Count - 1
            Dim p = proc.Parameters(i)
            Dim pname = p.VariableName.Value
            Dim t = SqlType.FromRef(p.DataType)
            Dim a = If(named, args.FirstOrDefault(Function(x) x.Name IsNot Nothing AndAlso x.Name.Equals(pname, StringComparison.OrdinalIgnoreCase)), If(i < args.Count, args(i), Nothing))
            Dim v As Object
            If a Is Nothing Then
                If p.Value Is Nothing Then Throw New SqlError(201, "Procedure or function '" & frame.ProcName & "' expects parameter '" & pname & "', which was not supplied.")
                Dim vt As SqlType = Nothing
                v = Eval(p.Value, New Frame, vt)
            Else
                If a.IsOutput AndAlso p.Modifier <> ParameterModifier.Output Then
                    Throw New SqlError(8162, "The formal parameter """ & pname & """ was not declared as an OUTPUT parameter, but the actual parameter passed in requested output.")
                End If
                v = a.Value
                bound.Add(New KeyValuePair(Of ProcArg, String)(a, pname))
            End If
            Try
                frame.[Declare](pname, t, v)
            Catch ex As SqlError When ex.Number = 245 OrElse ex.Number = 241
                Throw New SqlError(8114, "Error converting data type " & TypeWord(v) & " to " & t.Name & ".") With {.ProcName = frame.ProcName}
            End Try
        Next
        ' SET options made inside a procedure end with it.
        Dim saved = (NoCount, IdentityInsert)
        Try
            If proc.StatementList IsNot Nothing Then ExecStatements(proc.StatementList.Statements, frame)
        Finally
            NoCount = saved.Item1
            IdentityInsert = saved.Item2
        End Try
        For Each kv In bound
            If kv.Key.IsOutput Then kv.Key.Value = frame.Find(kv.Value).Value
        Next
        Return CInt(If(frame.ReturnValue, 0L))
    End Function

    ''' <summary>sp_executesql: the declarations become variables holding the arguments; outputs are read back after.</summary>
    Public Sub ExecuteSql(stmt As String, decl As String, args As List(Of ProcArg))
        Dim frame As New Frame
        If Not String.IsNullOrWhiteSpace(decl) Then
            Dim clean = Text.RegularExpressions.Regex.Replace(decl, "\s+(output|out)\b", "", Text.RegularExpressions.RegexOptions.IgnoreCase)
            Dim script = Parse("DECLARE " & clean)
            For Each d In CType(script.Batches(0).Statements(0), DeclareVariableStatement).Declarations
                Dim n = d.VariableName.Value
                ' Arguments are matched to the declarations by name only. SQL Server's
                ' sp_executesql also takes them by position after the declaration string, which
                ' here ends in error 8178.
                Dim a = args.FirstOrDefault(Function(x) x.Name IsNot Nothing AndAlso x.Name.Equals(n, StringComparison.OrdinalIgnoreCase))
                If a Is Nothing Then Throw New SqlError(8178, "The parameterized query '(" & decl & ")" & stmt & "' expects the parameter '" & n & "', which was not supplied.")
                Dim t = SqlType.FromRef(d.DataType)
                Try
                    frame.[Declare](n, t, a.Value)
                Catch ex As SqlError When ex.Number = 245 OrElse ex.Number = 241
                    Throw New SqlError(8114, "Error converting data type " & TypeWord(a.Value) & " to " & t.Name & ".")
                End Try
            Next
        End If
        ExecBatch(stmt, frame)
        For Each a In args
            If a.IsOutput AndAlso a.Name IsNot Nothing Then
                Dim v = frame.Find(a.Name)
                If v IsNot Nothing Then a.Value = v.Value
            End If
        Next
    End Sub

    ''' <summary>sp_attach_db @dbname, @filename1[, @filename2]: names an existing database file of this stand-in (kept in master).</summary>
    Private Function AttachDb(args As List(Of ProcArg)) As Integer
        Dim arg = Function(n As String, i As Integer) As String
                      Dim a = args.FirstOrDefault(Function(x) x.Name IsNot Nothing AndAlso x.Name.Equals(n, StringComparison.OrdinalIgnoreCase))
                      If a Is Nothing AndAlso i < args.Count AndAlso args(i).Name Is Nothing Then a = args(i)
                      Return If(a Is Nothing, Nothing, ToText(a.Value))
                  End Function
        Dim db = arg("@dbname", 0), file = arg("@filename1", 1)
        If String.IsNullOrEmpty(db) Then Throw New SqlError(201, "Procedure or function 'sp_attach_db' expects parameter '@dbname', which was not supplied.")
        If String.IsNullOrEmpty(file) Then Throw New SqlError(201, "Procedure or function 'sp_attach_db' expects parameter '@filename1', which was not supplied.")
        If Databases.PathOf(db) IsNot Nothing Then Throw New SqlError(1801, "Database '" & db & "' already exists. Choose a different database name.")
        Dim full = IO.Path.GetFullPath(file)
        If Not IO.File.Exists(full) Then Throw New SqlError(5120, "Unable to open the physical file """ & file & """. Operating system error 2: ""2(The system cannot find the file specified.)"".")
        Try
            Using c = Databases.OpenFile(full)
            End Using
        Catch ex As SqliteException
            Throw New SqlError(5172, "The header for file '" & file & "' is not a valid database file header.")
        End Try
        ' Only the database name and the first file path are recorded in master's table. Any
        ' @filename2 or later file is ignored, whereas SQL Server attaches every listed file.
        Using m = Databases.OpenFile(Databases.DefaultPath("master"))
            Using cmd = m.CreateCommand()
                cmd.CommandText = "INSERT INTO __sqlsrv_databases (name, filename) VALUES ($n, $f)"
                cmd.Parameters.AddWithValue("$n", db)
                cmd.Parameters.AddWithValue("$f", full)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Return 0
    End Function

    ' ---------------------------------------------------------------- transactions and session state

    Public Sub BeginTran()
        If TranCount = 0 Then
            RunNonQuery("BEGIN")
            NextDesc += 1
            TranDesc = NextDesc
            Sink.TranChanged(8, 0, TranDesc)
        End If
        TranCount += 1
    End Sub

    Public Sub CommitTran()
        If TranCount = 0 Then Throw New SqlError(3902, "The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION.")
        TranCount -= 1
        If TranCount = 0 Then
            RunNonQuery("COMMIT")
            Sink.TranChanged(9, TranDesc, 0)
            TranDesc = 0
        End If
    End Sub

    Public Sub RollbackTran()
        If TranCount = 0 Then Throw New SqlError(3903, "The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.")
        TranCount = 0
        If raw.sqlite3_get_autocommit(Conn.Handle) = 0 Then RunNonQuery("ROLLBACK")
        Sink.TranChanged(10, TranDesc, 0)
        TranDesc = 0
    End Sub

    Public Sub UseDb(db As String)
        ' SQL Server allows USE inside an open transaction. Here it is refused, because Open
        ' replaces the SQLite connection that holds the transaction.
        If TranCount > 0 Then Throw Translator.Unsupported("changing database inside a transaction")
        Dim old = DbName
        Open(db)
        Sink.DatabaseChanged(DbName, old)
    End Sub

    ''' <summary>The reset-connection bit of a pooled connection: roll back, drop temp tables, clear options, back to the login database.</summary>
    Public Sub Reset()
        Dim keep = Sink
        Sink = New ResultSink
        Try
            If TranCount > 0 Then RollbackTran()
            If Not String.Equals(DbName, LoginDb, StringComparison.OrdinalIgnoreCase) Then
                Open(LoginDb)
            Else
                Dim names As String() = Nothing, decl As String() = Nothing
                For Each r In RunQuery("SELECT name FROM sqlite_temp_master WHERE type = 'table'", Nothing, names, decl)
                    RunNonQuery("DROP TABLE temp." & Translator.Q(CStr(r(0))))
                Next
            End If
        Finally
            Sink = keep
        End Try
        NoCount = False
        FmtOnly = False
        IdentityInsert = Nothing
        ScopeIdentity = Nothing
        LastIdentity = Nothing
        RowCount = 0
    End Sub
End Class
