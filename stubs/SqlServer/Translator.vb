' Stands in for SQL Server: turns one parsed T-SQL statement into SQLite SQL, rewriting only what SQLite lacks
' (dbo./brackets, TOP, string +, CONVERT/CAST, dateparts, IDENTITY, SCOPE_IDENTITY, implicit conversions), and works
' out the SQL Server type of each result column.
Imports Microsoft.SqlServer.TransactSql.ScriptDom

''' <summary>
''' Walks a ScriptDom syntax tree and builds SQLite SQL text piece by piece, while a chain of Scope
''' objects records each FROM source's alias and typed columns. TypeOf_ reads that chain to infer
''' SQL Server types, and Coerce, Assign and Pair use those types to decide where to wrap conversion
''' helpers. Each variable or session value that is read becomes an entry in Params under its SQLite
''' parameter name, so the caller must bind Params when running the returned SQL. Insert, Update and
''' Delete also hand back the target TableInfo through their ByRef argument. CreateTable and
''' AlterTableAdd return several statements that must run in order.
''' </summary>
Public Class OutCol
    Public Name As String
    Public Type As SqlType
    Public Sub New(name As String, type As SqlType)
        Me.Name = name
        Me.Type = type
    End Sub
End Class

Public Class Source
    Public [Alias] As String
    Public Columns As List(Of OutCol)
End Class

Public Class Scope
    Public Parent As Scope
    Public Sources As New List(Of Source)
End Class

Public Class Translator
    Private ReadOnly S As Session
    Private ReadOnly F As Frame
    ''' <summary>SQLite parameter name -> value, for the variables the statement reads.</summary>
    Public ReadOnly Params As New Dictionary(Of String, Object)
    Public Const NoName As String = "__c"

    Public Sub New(session As Session, frame As Frame)
        S = session
        F = frame
    End Sub

    Public Shared Function Q(name As String) As String
        Return "[" & name & "]"
    End Function

    Public Shared Function Lit(s As String) As String
        Return If(s Is Nothing, "NULL", "'" & s.Replace("'", "''") & "'")
    End Function

    Public Shared Function Unsupported(what As String) As SqlError
        Return New SqlError(40000, "The SQL Server stand-in does not support " & what & ".")
    End Function

    Private Function Param(name As String, value As Object) As String
        Params(name) = ToSqlite(value)
        Return name
    End Function

    Public Function TableOf(son As SchemaObjectName) As TableInfo
        Dim name = son.BaseIdentifier.Value
        Dim t = S.GetTable(name)
        If t Is Nothing Then Throw New SqlError(208, "Invalid object name '" & name & "'.")
        Return t
    End Function

    ' ---------------------------------------------------------------- queries

    ''' <summary>Translates a query; fills cols with the name and type of each result column.</summary>
    Public Function Query(qe As QueryExpression, parent As Scope, cols As List(Of OutCol), Optional assigns As List(Of SelectSetVariable) = Nothing) As String
        If TypeOf qe Is QuerySpecification Then Return Spec(CType(qe, QuerySpecification), parent, cols, assigns)
        If TypeOf qe Is QueryParenthesisExpression Then
            Dim inner = CType(qe, QueryParenthesisExpression).QueryExpression
            Dim sql = Query(inner, parent, cols, assigns)
            If qe.OrderByClause IsNot Nothing Then sql = "SELECT * FROM (" & sql & ")" & OrderBy(qe.OrderByClause, New Scope With {.Parent = parent})
            Return sql
        End If
        If TypeOf qe Is BinaryQueryExpression Then
            Dim b = CType(qe, BinaryQueryExpression)
            Dim lc As New List(Of OutCol), rc As New List(Of OutCol)
            Dim l = Member(b.FirstQueryExpression, parent, lc)
            Dim r = Member(b.SecondQueryExpression, parent, rc)
            Dim op = QueryOp(b.BinaryQueryExpressionType)
            For i = 0 To lc.Count - 1
                cols.Add(New OutCol(lc(i).Name, SqlType.Higher(lc(i).Type, If(i < rc.Count, rc(i).Type, Nothing))))
            Next
            Dim sql = l & " " & op & If(b.All, " ALL ", " ") & r
            If qe.OrderByClause IsNot Nothing Then sql &= OrderBy(qe.OrderByClause, New Scope With {.Parent = parent})
            Return sql
        End If
        Throw Unsupported(qe.GetType().Name)
    End Function

    Private Shared Function QueryOp(t As BinaryQueryExpressionType) As String
        Select Case t
            Case BinaryQueryExpressionType.Union : Return "UNION"
            Case BinaryQueryExpressionType.Except : Return "EXCEPT"
            Case Else : Return "INTERSECT"
        End Select
    End Function

    Private Function Member(qe As QueryExpression, parent As Scope, cols As List(Of OutCol)) As String
        Dim sql = Query(qe, parent, cols)
        Dim spec = TryCast(qe, QuerySpecification)
        If spec Is Nothing OrElse spec.TopRowFilter IsNot Nothing OrElse spec.OrderByClause IsNot Nothing Then Return "SELECT * FROM (" & sql & ")"
        Return sql
    End Function

    Private Function Spec(qs As QuerySpecification, parent As Scope, cols As List(Of OutCol), assigns As List(Of SelectSetVariable)) As String
        Dim scope As New Scope With {.Parent = parent}
        Dim from = ""
        If qs.FromClause IsNot Nothing Then
            from = " FROM " & String.Join(", ", qs.FromClause.TableReferences.Select(Function(t) TableRef(t, scope)))
        End If
        Dim items As New List(Of String)
        For Each el In qs.SelectElements
            If TypeOf el Is SelectStarExpression Then
                Dim st = CType(el, SelectStarExpression)
                Dim qual = If(st.Qualifier Is Nothing, Nothing, st.Qualifier.Identifiers.Last().Value)
                Dim found = False
                For Each src In scope.Sources
                    If qual IsNot Nothing AndAlso Not String.Equals(src.Alias, qual, StringComparison.OrdinalIgnoreCase) Then Continue For
                    found = True
                    If src.Columns Is Nothing Then
                        items.Add(Q(src.Alias) & ".*")
                        Continue For
                    End If
                    For Each c In src.Columns
                        items.Add(Q(src.Alias) & "." & Q(c.Name) & " AS " & Q(c.Name))
                        cols.Add(c)
                    Next
                Next
                If Not found Then
                    If qual Is Nothing Then Throw New SqlError(263, "Must specify table to select from.")
                    Throw New SqlError(4104, "The multi-part identifier """ & qual & """ could not be bound.")
                End If
            ElseIf TypeOf el Is SelectScalarExpression Then
                Dim se = CType(el, SelectScalarExpression)
                Dim name = ""
                If se.ColumnName IsNot Nothing Then
                    name = se.ColumnName.Value
                ElseIf TypeOf se.Expression Is ColumnReferenceExpression AndAlso CType(se.Expression, ColumnReferenceExpression).MultiPartIdentifier IsNot Nothing Then
                    name = CType(se.Expression, ColumnReferenceExpression).MultiPartIdentifier.Identifiers.Last().Value
                End If
                items.Add(Expr(se.Expression, scope) & " AS " & Q(If(name = "", NoName & items.Count, name)))
                cols.Add(New OutCol(name, TypeOf_(se.Expression, scope)))
            ElseIf TypeOf el Is SelectSetVariable Then
                Dim sv = CType(el, SelectSetVariable)
                If assigns Is Nothing Then Throw New SqlError(141, "A SELECT statement that assigns a value to a variable must not be combined with data-retrieval operations.")
                items.Add(Expr(sv.Expression, scope) & " AS " & Q(NoName & items.Count))
                cols.Add(New OutCol("", TypeOf_(sv.Expression, scope)))
                assigns.Add(sv)
            Else
                Throw Unsupported(el.GetType().Name)
            End If
        Next
        Dim sb As New Text.StringBuilder("SELECT ")
        If qs.UniqueRowFilter = UniqueRowFilter.Distinct Then sb.Append("DISTINCT ")
        sb.Append(String.Join(", ", items)).Append(from)
        If qs.WhereClause IsNot Nothing Then sb.Append(" WHERE ").Append(Bool(qs.WhereClause.SearchCondition, scope))
        If qs.GroupByClause IsNot Nothing Then
            Dim gs As New List(Of String)
            For Each g In qs.GroupByClause.GroupingSpecifications
                Dim eg = TryCast(g, ExpressionGroupingSpecification)
                If eg Is Nothing Then Throw Unsupported("GROUP BY " & g.GetType().Name)
                gs.Add(Expr(eg.Expression, scope))
            Next
            sb.Append(" GROUP BY ").Append(String.Join(", ", gs))
        End If
        If qs.HavingClause IsNot Nothing Then sb.Append(" HAVING ").Append(Bool(qs.HavingClause.SearchCondition, scope))
        If qs.OrderByClause IsNot Nothing Then sb.Append(OrderBy(qs.OrderByClause, scope))
        If qs.TopRowFilter IsNot Nothing Then
            ' TOP ... PERCENT is rejected here, whereas SQL Server returns that share of the rows.
            If qs.TopRowFilter.Percent Then Throw Unsupported("TOP ... PERCENT")
            sb.Append(" LIMIT ").Append(Expr(qs.TopRowFilter.Expression, scope))
        End If
        If qs.OffsetClause IsNot Nothing Then
            If qs.TopRowFilter Is Nothing Then sb.Append(" LIMIT ").Append(If(qs.OffsetClause.FetchExpression Is Nothing, "-1", Expr(qs.OffsetClause.FetchExpression, scope)))
            sb.Append(" OFFSET ").Append(Expr(qs.OffsetClause.OffsetExpression, scope))
        End If
        Return sb.ToString()
    End Function

    Private Function OrderBy(ob As OrderByClause, scope As Scope) As String
        Return " ORDER BY " & String.Join(", ", ob.OrderByElements.Select(Function(o) Expr(o.Expression, scope) & NoCase(TypeOf_(o.Expression, scope)) & If(o.SortOrder = SortOrder.Descending, " DESC", "")))
    End Function

    ''' <summary>Text sorts and compares without regard to case, as under SQL Server's default collation.</summary>
    Private Shared Function NoCase(t As SqlType) As String
        Return If(t IsNot Nothing AndAlso t.IsText, " COLLATE NOCASE", "")
    End Function

    Private Function TableRef(tr As TableReference, scope As Scope) As String
        If TypeOf tr Is NamedTableReference Then
            Dim nt = CType(tr, NamedTableReference)
            Dim son = nt.SchemaObject
            Dim name = son.BaseIdentifier.Value
            Dim schema = If(son.SchemaIdentifier Is Nothing, "", son.SchemaIdentifier.Value.ToLowerInvariant())
            Dim alias_ = If(nt.Alias Is Nothing, name, nt.Alias.Value)
            Dim sql As String
            Dim cols As List(Of OutCol)
            If schema = "sys" OrElse schema = "information_schema" Then
                sql = SystemView(schema, name.ToLowerInvariant(), cols) & " AS " & Q(alias_)
            Else
                Dim info = S.GetTable(name)
                cols = If(info Is Nothing, Nothing, info.Columns.Select(Function(c) New OutCol(c.Name, c.Type)).ToList())
                sql = Q(name) & If(nt.Alias IsNot Nothing, " AS " & Q(alias_), "")
            End If
            scope.Sources.Add(New Source With {.Alias = alias_, .Columns = cols})
            Return sql
        End If
        If TypeOf tr Is QualifiedJoin Then
            Dim j = CType(tr, QualifiedJoin)
            Dim l = TableRef(j.FirstTableReference, scope)
            Dim r = TableRef(j.SecondTableReference, scope)
            If TypeOf j.SecondTableReference Is JoinTableReference Then r = "(" & r & ")"
            Dim kind As String
            Select Case j.QualifiedJoinType
                Case QualifiedJoinType.Inner : kind = " INNER JOIN "
                Case QualifiedJoinType.LeftOuter : kind = " LEFT JOIN "
                Case QualifiedJoinType.RightOuter : kind = " RIGHT JOIN "
                Case Else : kind = " FULL JOIN "
            End Select
            Return l & kind & r & " ON " & Bool(j.SearchCondition, scope)
        End If
        If TypeOf tr Is UnqualifiedJoin Then
            Dim j = CType(tr, UnqualifiedJoin)
            ' CROSS APPLY and OUTER APPLY are rejected, whereas SQL Server evaluates the right
            ' side once for each left row.
            If j.UnqualifiedJoinType <> UnqualifiedJoinType.CrossJoin Then Throw Unsupported("APPLY")
            Dim l = TableRef(j.FirstTableReference, scope)
            Dim r = TableRef(j.SecondTableReference, scope)
            If TypeOf j.SecondTableReference Is JoinTableReference Then r = "(" & r & ")"
            Return l & " CROSS JOIN " & r
        End If
        If TypeOf tr Is JoinParenthesisTableReference Then
            Return "(" & TableRef(CType(tr, JoinParenthesisTableReference).Join, scope) & ")"
        End If
        If TypeOf tr Is QueryDerivedTable Then
            Dim d = CType(tr, QueryDerivedTable)
            Dim cols As New List(Of OutCol)
            Dim sql = "(" & Query(d.QueryExpression, scope.Parent, cols) & ")"
            If d.Columns.Count > 0 Then
                For i = 0 To Math.Min(cols.Count, d.Columns.Count) - 1 : cols(i) = New OutCol(d.Columns(i).Value, cols(i).Type) : Next
                sql = "(SELECT * FROM " & sql & ")"
            End If
            scope.Sources.Add(New Source With {.Alias = d.Alias.Value, .Columns = cols})
            Return sql & " AS " & Q(d.Alias.Value)
        End If
        Throw Unsupported(tr.GetType().Name)
    End Function

    ''' <summary>sys.objects / sys.tables / sys.procedures / INFORMATION_SCHEMA.TABLES, over the sysobjects view.</summary>
    Private Function SystemView(schema As String, name As String, ByRef cols As List(Of OutCol)) As String
        Dim nv = New SqlType("nvarchar", 128)
        If schema = "information_schema" AndAlso name = "tables" Then
            cols = New List(Of OutCol) From {New OutCol("TABLE_CATALOG", nv), New OutCol("TABLE_SCHEMA", nv), New OutCol("TABLE_NAME", nv), New OutCol("TABLE_TYPE", New SqlType("varchar", 10))}
            ' Every table and view is listed under schema 'dbo', whereas SQL Server reports each
            ' object's own schema.
            Return "(SELECT " & Lit(S.DbName) & " AS TABLE_CATALOG, 'dbo' AS TABLE_SCHEMA, name AS TABLE_NAME, CASE xtype WHEN 'U' THEN 'BASE TABLE' ELSE 'VIEW' END AS TABLE_TYPE FROM sysobjects WHERE xtype IN ('U','V'))"
        End If
        Dim filter As String
        Select Case name
            Case "objects" : filter = ""
            Case "tables" : filter = " WHERE xtype = 'U'"
            Case "views" : filter = " WHERE xtype = 'V'"
            Case "procedures" : filter = " WHERE xtype = 'P'"
            ' Only objects, tables, views and procedures are known, plus INFORMATION_SCHEMA.TABLES
            ' above. Any other catalog view, such as sys.columns, fails here with error 208,
            ' although SQL Server provides it.
            Case Else : Throw New SqlError(208, "Invalid object name '" & schema & "." & name & "'.")
        End Select
        cols = New List(Of OutCol) From {New OutCol("object_id", SqlType.Int), New OutCol("name", nv), New OutCol("type", New SqlType("char", 2)), New OutCol("schema_id", SqlType.Int)}
        Return "(SELECT id AS object_id, name, xtype AS type, 1 AS schema_id FROM sysobjects" & filter & ")"
    End Function

    ' ---------------------------------------------------------------- expressions

    Private Function ResolveCol(parts As IList(Of Identifier), scope As Scope) As OutCol
        Dim col = parts.Last().Value
        Dim qual = If(parts.Count >= 2, parts(parts.Count - 2).Value, Nothing)
        Dim sc = scope
        While sc IsNot Nothing
            For Each src In sc.Sources
                If qual IsNot Nothing AndAlso Not String.Equals(src.Alias, qual, StringComparison.OrdinalIgnoreCase) Then Continue For
                If src.Columns Is Nothing Then Continue For
                Dim c = src.Columns.FirstOrDefault(Function(x) String.Equals(x.Name, col, StringComparison.OrdinalIgnoreCase))
                If c IsNot Nothing Then Return c
            Next
            sc = sc.Parent
        End While
        Return Nothing
    End Function

    Private Function VarRef(name As String) As String
        Dim v = F.Find(name)
        If v Is Nothing Then Throw New SqlError(137, "Must declare the scalar variable """ & name & """.")
        Return Param("@v_" & name.TrimStart("@"c).ToLowerInvariant(), v.Value)
    End Function

    Private Function GlobalVar(name As String) As String
        Select Case name.ToLowerInvariant()
            Case "@@identity" : Return Param("@g_identity", S.LastIdentity)
            Case "@@rowcount" : Return Param("@g_rowcount", S.RowCount)
            Case "@@trancount" : Return Param("@g_trancount", CLng(S.TranCount))
            ' @@ERROR is always 0 here, whereas SQL Server returns the number of the error raised
            ' by the previous statement.
            Case "@@error" : Return "0"
            Case "@@spid" : Return Param("@g_spid", CLng(S.Spid))
            Case "@@servername" : Return Lit(Environment.MachineName)
            ' Fixed text here, not the build details that SQL Server reports.
            Case "@@version" : Return Lit("Microsoft SQL Server 2019 (stand-in over SQLite)")
            ' @@FETCH_STATUS is always -1 here, whereas SQL Server gives 0 after a successful
            ' FETCH.
            Case "@@fetch_status" : Return "-1"
            Case Else : Throw New SqlError(137, "Must declare the scalar variable """ & name & """.")
        End Select
    End Function

    Private Function Coerce(sql As String, from As SqlType, target As SqlType) As String
        If target Is Nothing Then Return sql
        If target.IsDate AndAlso (from Is Nothing OrElse Not from.IsDate) Then Return "__dt(" & sql & ", NULL)"
        If target.IsNumeric AndAlso from IsNot Nothing AndAlso from.IsText Then Return "__num(" & sql & ", " & Lit(target.Name) & ")"
        Return sql
    End Function

    ''' <summary>A value written into a column of the given type, converted as SQL Server's assignment does.</summary>
    Private Function Assign(sql As String, from As SqlType, target As SqlType) As String
        If target Is Nothing Then Return sql
        If target.IsDate AndAlso (from Is Nothing OrElse Not from.IsDate) Then Return "__dt(" & sql & ", NULL)"
        If (target.IsNumeric OrElse target.Name = "uniqueidentifier") AndAlso from IsNot Nothing AndAlso from.IsText Then
            Return "__convert(" & Lit(target.ToString()) & ", " & sql & ", NULL, NULL)"
        End If
        Return sql
    End Function

    Public Function Expr(e As ScalarExpression, scope As Scope) As String
        Select Case True
            Case TypeOf e Is ColumnReferenceExpression
                Dim c = CType(e, ColumnReferenceExpression)
                If c.ColumnType = ColumnType.Wildcard Then Return "*"
                If c.ColumnType <> ColumnType.Regular Then Throw Unsupported(c.ColumnType.ToString())
                Dim ids = c.MultiPartIdentifier.Identifiers
                If ids.Count = 1 Then Return Q(ids(0).Value)
                Return Q(ids(ids.Count - 2).Value) & "." & Q(ids(ids.Count - 1).Value)
            Case TypeOf e Is StringLiteral : Return Lit(CType(e, StringLiteral).Value)
            Case TypeOf e Is NullLiteral : Return "NULL"
            Case TypeOf e Is MoneyLiteral : Return CType(e, Literal).Value.TrimStart("$"c)
            Case TypeOf e Is BinaryLiteral
                Dim v = CType(e, Literal).Value
                Return "X'" & If(v.StartsWith("0x", StringComparison.OrdinalIgnoreCase), v.Substring(2), v) & "'"
            Case TypeOf e Is IntegerLiteral, TypeOf e Is NumericLiteral, TypeOf e Is RealLiteral
                Return CType(e, Literal).Value
            Case TypeOf e Is DefaultLiteral : Return "DEFAULT"
            Case TypeOf e Is VariableReference : Return VarRef(CType(e, VariableReference).Name)
            Case TypeOf e Is GlobalVariableExpression : Return GlobalVar(CType(e, GlobalVariableExpression).Name)
            Case TypeOf e Is ParenthesisExpression : Return "(" & Expr(CType(e, ParenthesisExpression).Expression, scope) & ")"
            Case TypeOf e Is UnaryExpression
                Dim u = CType(e, UnaryExpression)
                Dim x = Expr(u.Expression, scope)
                Select Case u.UnaryExpressionType
                    Case UnaryExpressionType.Negative : Return "(-" & x & ")"
                    Case UnaryExpressionType.BitwiseNot : Return "(~" & x & ")"
                    Case Else : Return x
                End Select
            Case TypeOf e Is BinaryExpression : Return Binary(CType(e, BinaryExpression), scope)
            Case TypeOf e Is FunctionCall : Return FunctionSql(CType(e, FunctionCall), scope)
            Case TypeOf e Is ConvertCall
                Dim c = CType(e, ConvertCall)
                Return ConvertSql(c.DataType, c.Parameter, c.Style, scope)
            Case TypeOf e Is CastCall
                Dim c = CType(e, CastCall)
                Return ConvertSql(c.DataType, c.Parameter, Nothing, scope)
            Case TypeOf e Is SearchedCaseExpression
                Dim c = CType(e, SearchedCaseExpression)
                Dim sb As New Text.StringBuilder("CASE")
                For Each w In c.WhenClauses
                    sb.Append(" WHEN ").Append(Bool(w.WhenExpression, scope)).Append(" THEN ").Append(Expr(w.ThenExpression, scope))
                Next
                If c.ElseExpression IsNot Nothing Then sb.Append(" ELSE ").Append(Expr(c.ElseExpression, scope))
                Return sb.Append(" END").ToString()
            Case TypeOf e Is SimpleCaseExpression
                Dim c = CType(e, SimpleCaseExpression)
                Dim sb As New Text.StringBuilder("CASE ")
                sb.Append(Expr(c.InputExpression, scope))
                For Each w In c.WhenClauses
                    sb.Append(" WHEN ").Append(Expr(w.WhenExpression, scope)).Append(" THEN ").Append(Expr(w.ThenExpression, scope))
                Next
                If c.ElseExpression IsNot Nothing Then sb.Append(" ELSE ").Append(Expr(c.ElseExpression, scope))
                Return sb.Append(" END").ToString()
            Case TypeOf e Is CoalesceExpression
                Return "coalesce(" & String.Join(", ", CType(e, CoalesceExpression).Expressions.Select(Function(x) Expr(x, scope))) & ")"
            Case TypeOf e Is NullIfExpression
                Dim n = CType(e, NullIfExpression)
                Return "nullif(" & Expr(n.FirstExpression, scope) & ", " & Expr(n.SecondExpression, scope) & ")"
            Case TypeOf e Is IIfCall
                Dim c = CType(e, IIfCall)
                Return "CASE WHEN " & Bool(c.Predicate, scope) & " THEN " & Expr(c.ThenExpression, scope) & " ELSE " & Expr(c.ElseExpression, scope) & " END"
            Case TypeOf e Is ScalarSubquery
                Return "(" & Query(CType(e, ScalarSubquery).QueryExpression, scope, New List(Of OutCol)) & ")"
            Case TypeOf e Is LeftFunctionCall
                Dim p = CType(e, LeftFunctionCall).Parameters
                Return "substr(" & Expr(p(0), scope) & ", 1, " & Expr(p(1), scope) & ")"
            Case TypeOf e Is RightFunctionCall
                Dim p = CType(e, RightFunctionCall).Parameters
                Dim x = Expr(p(0), scope), n = Expr(p(1), scope)
                Return "CASE WHEN " & n & " <= 0 THEN '' ELSE substr(" & x & ", -(" & n & ")) END"
            Case TypeOf e Is ParameterlessCall
                Select Case CType(e, ParameterlessCall).ParameterlessCallType
                    Case ParameterlessCallType.CurrentTimestamp : Return "getdate()"
                    ' SESSION_USER yields the login name here, whereas in SQL Server it names the
                    ' database user, as USER_NAME() does.
                    Case ParameterlessCallType.SystemUser, ParameterlessCallType.SessionUser : Return Lit(S.LoginName)
                    ' USER, CURRENT_USER and any other remaining parameterless call always give
                    ' 'dbo' here. SQL Server returns that only when the caller maps to the
                    ' database owner.
                    Case Else : Return "'dbo'"
                End Select
        End Select
        Throw Unsupported(e.GetType().Name)
    End Function

    Private Function ConvertSql(dt As DataTypeReference, p As ScalarExpression, style As ScalarExpression, scope As Scope) As String
        Dim t = CastType(dt)
        Dim ft = TypeOf_(p, scope)
        Return "__convert(" & Lit(t.ToString()) & ", " & Expr(p, scope) & ", " & If(style Is Nothing, "NULL", Expr(style, scope)) & ", " & If(ft Is Nothing, "NULL", Lit(ft.ToString())) & ")"
    End Function

    ''' <summary>CAST/CONVERT to varchar without a length means 30 characters.</summary>
    Private Shared Function CastType(dt As DataTypeReference) As SqlType
        Dim t = SqlType.FromRef(dt)
        Dim sd = TryCast(dt, SqlDataTypeReference)
        If t.IsText AndAlso sd IsNot Nothing AndAlso sd.Parameters.Count = 0 Then t.Length = 30
        Return t
    End Function

    Private Function Binary(b As BinaryExpression, scope As Scope) As String
        Dim l = Expr(b.FirstExpression, scope), r = Expr(b.SecondExpression, scope)
        Dim lt = TypeOf_(b.FirstExpression, scope), rt = TypeOf_(b.SecondExpression, scope)
        Select Case b.BinaryExpressionType
            Case BinaryExpressionType.Add
                If lt IsNot Nothing AndAlso rt IsNot Nothing Then
                    If lt.IsText AndAlso rt.IsText Then Return "(" & l & " || " & r & ")"
                    If lt.IsDate AndAlso rt.IsNumeric Then Return "dateadd('day', " & r & ", " & l & ")"
                    If rt.IsDate AndAlso lt.IsNumeric Then Return "dateadd('day', " & l & ", " & r & ")"
                    If lt.IsNumeric AndAlso rt.IsNumeric Then Return "(" & l & " + " & r & ")"
                    If lt.IsNumeric OrElse rt.IsNumeric Then Return "(" & Coerce(l, lt, rt) & " + " & Coerce(r, rt, lt) & ")"
                End If
                Return "__plus(" & l & ", " & r & ")"
            Case BinaryExpressionType.Subtract
                If lt IsNot Nothing AndAlso lt.IsDate AndAlso rt IsNot Nothing AndAlso rt.IsNumeric Then Return "dateadd('day', -(" & r & "), " & l & ")"
                Return "(" & Coerce(l, lt, rt) & " - " & Coerce(r, rt, lt) & ")"
            Case BinaryExpressionType.Multiply : Return "(" & Coerce(l, lt, rt) & " * " & Coerce(r, rt, lt) & ")"
            Case BinaryExpressionType.Divide
                ' Integer division only when both sides are integers (decimals stored as whole numbers still divide exactly); / 0 fails.
                Dim ints = lt IsNot Nothing AndAlso rt IsNot Nothing AndAlso lt.IsInteger AndAlso rt.IsInteger
                Return "__div(" & If(ints, l, "CAST(" & Coerce(l, lt, rt) & " AS REAL)") & ", " & Coerce(r, rt, lt) & ")"
            ' SQLite's % converts both operands to integers, so 5.5 % 2 gives 1 here but 1.5 in
            ' SQL Server.
            Case BinaryExpressionType.Modulo : Return "(" & l & " % " & r & ")"
            Case BinaryExpressionType.BitwiseAnd : Return "(" & l & " & " & r & ")"
            Case BinaryExpressionType.BitwiseOr : Return "(" & l & " | " & r & ")"
            Case Else : Return "((" & l & " | " & r & ") - (" & l & " & " & r & "))"
        End Select
    End Function

    Private Function FunctionSql(fc As FunctionCall, scope As Scope) As String
        Dim name = fc.FunctionName.Value.ToLowerInvariant()
        ' Any schema-qualified call fails with error 4121 here, even when the user-defined
        ' function exists, whereas SQL Server would run it.
        If fc.CallTarget IsNot Nothing Then Throw New SqlError(4121, "Cannot find either column ""dbo"" or the user-defined function or aggregate ""dbo." & fc.FunctionName.Value & """, or the name is ambiguous.")
        ' Window functions with OVER are rejected here, although SQL Server supports them.
        If fc.OverClause IsNot Nothing Then Throw Unsupported("OVER clauses")
        Dim ps = fc.Parameters
        Dim a = Function(i As Integer) Expr(ps(i), scope)
        Dim all = Function() String.Join(", ", ps.Select(Function(x) Expr(x, scope)))
        Dim distinct = If(fc.UniqueRowFilter = UniqueRowFilter.Distinct, "DISTINCT ", "")
        Select Case name
            Case "isnull"
                If ps.Count <> 2 Then Throw New SqlError(174, "The isnull function requires 2 argument(s).")
                Dim t0 = TypeOf_(ps(0), scope)
                Return "ifnull(" & a(0) & ", " & Assign(a(1), TypeOf_(ps(1), scope), t0) & ")"
            Case "getdate", "sysdatetime", "getutcdate", "current_timestamp" : Return name & "()"
            Case "datepart", "dateadd", "datediff"
                Dim part = PartText(ps(0))
                Return name & "(" & Lit(Functions.PartName(part)) & ", " & String.Join(", ", ps.Skip(1).Select(Function(x) Expr(x, scope))) & ")"
            Case "datename"
                Dim part = Functions.PartName(PartText(ps(0)))
                If part = "month" Then Return "__convert('varchar(30)', " & a(1) & ", 107, 'datetime')"
                Return "CAST(datepart(" & Lit(part) & ", " & a(1) & ") AS TEXT)"
            Case "count", "count_big"
                If ps.Count = 1 AndAlso TypeOf ps(0) Is ColumnReferenceExpression AndAlso CType(ps(0), ColumnReferenceExpression).ColumnType = ColumnType.Wildcard Then Return "count(*)"
                Return "count(" & distinct & a(0) & ")"
            Case "sum", "avg", "min", "max" : Return name & "(" & distinct & a(0) & ")"
            Case "substring" : Return "substr(" & all() & ")"
            Case "scope_identity" : Return Param("@g_scope", S.ScopeIdentity)
            Case "ident_current" : Return "(SELECT seq FROM sqlite_sequence WHERE name = " & a(0) & " COLLATE NOCASE)"
            Case "object_id"
                Dim lit_ = TryCast(ps(0), StringLiteral)
                Dim arg = If(lit_ Is Nothing, a(0), Lit(lit_.Value.Split("."c).Last().Trim("["c, "]"c)))
                Return "(SELECT id FROM sysobjects WHERE name = " & arg & ")"
            Case "db_name" : Return Lit(S.DbName)
            Case "suser_sname", "suser_name", "system_user" : Return Lit(S.LoginName)
            ' Always 'dbo' here, whereas SQL Server gives the current database user's own name.
            Case "user_name", "current_user" : Return "'dbo'"
            ' Empty text here, whereas SQL Server returns the client workstation name and the
            ' application name supplied by the connection.
            Case "host_name", "app_name" : Return "''"
            Case "ascii" : Return "unicode(" & a(0) & ")"
            Case "round" : Return "round(" & a(0) & ", " & a(1) & ")"
            Case Else : Return fc.FunctionName.Value & "(" & distinct & all() & ")"
        End Select
    End Function

    Private Shared Function PartText(e As ScalarExpression) As String
        If TypeOf e Is ColumnReferenceExpression Then Return CType(e, ColumnReferenceExpression).MultiPartIdentifier.Identifiers.Last().Value
        If TypeOf e Is Literal Then Return CType(e, Literal).Value
        Throw Unsupported("this datepart")
    End Function

    ' ---------------------------------------------------------------- predicates

    Private Shared Function CompareOp(t As BooleanComparisonType) As String
        Select Case t
            Case BooleanComparisonType.Equals : Return " = "
            Case BooleanComparisonType.NotEqualToBrackets, BooleanComparisonType.NotEqualToExclamation : Return " <> "
            Case BooleanComparisonType.GreaterThan : Return " > "
            Case BooleanComparisonType.LessThan : Return " < "
            Case BooleanComparisonType.GreaterThanOrEqualTo, BooleanComparisonType.NotLessThan : Return " >= "
            Case BooleanComparisonType.LessThanOrEqualTo, BooleanComparisonType.NotGreaterThan : Return " <= "
            Case Else : Throw Unsupported(t.ToString())
        End Select
    End Function

    ''' <summary>Both sides of a comparison, the lower-precedence side converted as SQL Server does implicitly.</summary>
    Private Sub Pair(a As ScalarExpression, b As ScalarExpression, scope As Scope, ByRef l As String, ByRef r As String)
        l = Expr(a, scope) : r = Expr(b, scope)
        Dim lt = TypeOf_(a, scope), rt = TypeOf_(b, scope)
        If lt Is Nothing OrElse rt Is Nothing Then Return
        If lt.IsText AndAlso rt.IsText Then r &= NoCase(rt) : Return
        If lt.Rank >= rt.Rank Then r = Coerce(r, rt, lt) Else l = Coerce(l, lt, rt)
    End Sub

    Public Function Bool(b As BooleanExpression, scope As Scope) As String
        Select Case True
            Case TypeOf b Is BooleanComparisonExpression
                Dim c = CType(b, BooleanComparisonExpression)
                Dim l As String = Nothing, r As String = Nothing
                Pair(c.FirstExpression, c.SecondExpression, scope, l, r)
                Return l & CompareOp(c.ComparisonType) & r
            Case TypeOf b Is BooleanBinaryExpression
                Dim c = CType(b, BooleanBinaryExpression)
                Return "(" & Bool(c.FirstExpression, scope) & If(c.BinaryExpressionType = BooleanBinaryExpressionType.And, " AND ", " OR ") & Bool(c.SecondExpression, scope) & ")"
            Case TypeOf b Is BooleanNotExpression : Return "NOT (" & Bool(CType(b, BooleanNotExpression).Expression, scope) & ")"
            Case TypeOf b Is BooleanParenthesisExpression : Return "(" & Bool(CType(b, BooleanParenthesisExpression).Expression, scope) & ")"
            Case TypeOf b Is BooleanIsNullExpression
                Dim c = CType(b, BooleanIsNullExpression)
                Return Expr(c.Expression, scope) & If(c.IsNot, " IS NOT NULL", " IS NULL")
            Case TypeOf b Is LikePredicate
                Dim c = CType(b, LikePredicate)
                Return Expr(c.FirstExpression, scope) & If(c.NotDefined, " NOT LIKE ", " LIKE ") & Expr(c.SecondExpression, scope) &
                    If(c.EscapeExpression Is Nothing, "", " ESCAPE " & Expr(c.EscapeExpression, scope))
            Case TypeOf b Is InPredicate
                Dim c = CType(b, InPredicate)
                Dim x = Expr(c.Expression, scope)
                Dim xt = TypeOf_(c.Expression, scope)
                Dim list As String
                If c.Subquery IsNot Nothing Then
                    list = Query(c.Subquery.QueryExpression, scope, New List(Of OutCol))
                Else
                    list = String.Join(", ", c.Values.Select(Function(v) Coerce(Expr(v, scope), TypeOf_(v, scope), xt)))
                End If
                Return x & If(c.NotDefined, " NOT IN (", " IN (") & list & ")"
            Case TypeOf b Is BooleanTernaryExpression
                Dim c = CType(b, BooleanTernaryExpression)
                Dim xt = TypeOf_(c.FirstExpression, scope)
                Dim lo = Coerce(Expr(c.SecondExpression, scope), TypeOf_(c.SecondExpression, scope), xt)
                Dim hi = Coerce(Expr(c.ThirdExpression, scope), TypeOf_(c.ThirdExpression, scope), xt)
                Return Expr(c.FirstExpression, scope) & If(c.TernaryExpressionType = BooleanTernaryExpressionType.NotBetween, " NOT BETWEEN ", " BETWEEN ") & lo & " AND " & hi
            Case TypeOf b Is ExistsPredicate
                Return "EXISTS (" & Query(CType(b, ExistsPredicate).Subquery.QueryExpression, scope, New List(Of OutCol)) & ")"
        End Select
        Throw Unsupported(b.GetType().Name)
    End Function

    ' ---------------------------------------------------------------- types

    Public Function TypeOf_(e As ScalarExpression, scope As Scope) As SqlType
        Select Case True
            Case TypeOf e Is ColumnReferenceExpression
                Dim c = CType(e, ColumnReferenceExpression)
                If c.MultiPartIdentifier Is Nothing Then Return Nothing
                Dim col = ResolveCol(c.MultiPartIdentifier.Identifiers, scope)
                Return If(col Is Nothing, Nothing, col.Type)
            Case TypeOf e Is IntegerLiteral
                Dim l As Long
                Long.TryParse(CType(e, Literal).Value, l)
                Return If(l > Integer.MaxValue, New SqlType("decimal", 0, 19, 0), SqlType.Int)
            Case TypeOf e Is NumericLiteral
                Dim v = CType(e, Literal).Value
                Dim dot = v.IndexOf("."c)
                Dim sc = If(dot < 0, 0, v.Length - dot - 1)
                Return New SqlType("decimal", 0, Math.Max(1, v.Replace(".", "").TrimStart("0"c).Length), sc)
            Case TypeOf e Is RealLiteral : Return SqlType.Float
            Case TypeOf e Is MoneyLiteral : Return New SqlType("money")
            Case TypeOf e Is StringLiteral
                Dim s = CType(e, StringLiteral)
                Return New SqlType(If(s.IsNational, "nvarchar", "varchar"), Math.Max(1, s.Value.Length))
            Case TypeOf e Is BinaryLiteral : Return New SqlType("varbinary", 8000)
            Case TypeOf e Is VariableReference
                Dim v = F.Find(CType(e, VariableReference).Name)
                Return If(v Is Nothing, Nothing, v.Type)
            Case TypeOf e Is GlobalVariableExpression
                Select Case CType(e, GlobalVariableExpression).Name.ToLowerInvariant()
                    Case "@@identity" : Return New SqlType("decimal", 0, 38, 0)
                    Case "@@servername", "@@version" : Return SqlType.NVarChar
                    Case Else : Return SqlType.Int
                End Select
            Case TypeOf e Is ParenthesisExpression : Return TypeOf_(CType(e, ParenthesisExpression).Expression, scope)
            Case TypeOf e Is UnaryExpression : Return TypeOf_(CType(e, UnaryExpression).Expression, scope)
            Case TypeOf e Is BinaryExpression
                Dim b = CType(e, BinaryExpression)
                Dim lt = TypeOf_(b.FirstExpression, scope), rt = TypeOf_(b.SecondExpression, scope)
                If b.BinaryExpressionType = BinaryExpressionType.Add AndAlso lt IsNot Nothing AndAlso rt IsNot Nothing AndAlso lt.IsText AndAlso rt.IsText Then
                    Return New SqlType(If(lt.Name.StartsWith("n") OrElse rt.Name.StartsWith("n"), "nvarchar", "varchar"), If(lt.Length = -1 OrElse rt.Length = -1, -1, Math.Min(8000, lt.Length + rt.Length)))
                End If
                If lt IsNot Nothing AndAlso lt.IsText AndAlso rt IsNot Nothing AndAlso rt.IsNumeric Then Return rt
                If rt IsNot Nothing AndAlso rt.IsText AndAlso lt IsNot Nothing AndAlso lt.IsNumeric Then Return lt
                Return SqlType.Higher(lt, rt)
            Case TypeOf e Is ConvertCall : Return CastType(CType(e, ConvertCall).DataType)
            Case TypeOf e Is CastCall : Return CastType(CType(e, CastCall).DataType)
            Case TypeOf e Is SearchedCaseExpression
                Dim c = CType(e, SearchedCaseExpression)
                Dim t As SqlType = If(c.ElseExpression Is Nothing, Nothing, TypeOf_(c.ElseExpression, scope))
                For Each w In c.WhenClauses : t = SqlType.Higher(t, TypeOf_(w.ThenExpression, scope)) : Next
                Return t
            Case TypeOf e Is SimpleCaseExpression
                Dim c = CType(e, SimpleCaseExpression)
                Dim t As SqlType = If(c.ElseExpression Is Nothing, Nothing, TypeOf_(c.ElseExpression, scope))
                For Each w In c.WhenClauses : t = SqlType.Higher(t, TypeOf_(w.ThenExpression, scope)) : Next
                Return t
            Case TypeOf e Is CoalesceExpression
                Dim t As SqlType = Nothing
                For Each x In CType(e, CoalesceExpression).Expressions : t = SqlType.Higher(t, TypeOf_(x, scope)) : Next
                Return t
            Case TypeOf e Is NullIfExpression : Return TypeOf_(CType(e, NullIfExpression).FirstExpression, scope)
            Case TypeOf e Is IIfCall
                Dim c = CType(e, IIfCall)
                Return SqlType.Higher(TypeOf_(c.ThenExpression, scope), TypeOf_(c.ElseExpression, scope))
            Case TypeOf e Is ScalarSubquery
                Dim cols As New List(Of OutCol)
                Query(CType(e, ScalarSubquery).QueryExpression, scope, cols)
                Return If(cols.Count > 0, cols(0).Type, Nothing)
            Case TypeOf e Is LeftFunctionCall : Return TypeOf_(CType(e, LeftFunctionCall).Parameters(0), scope)
            Case TypeOf e Is RightFunctionCall : Return TypeOf_(CType(e, RightFunctionCall).Parameters(0), scope)
            Case TypeOf e Is ParameterlessCall
                Return If(CType(e, ParameterlessCall).ParameterlessCallType = ParameterlessCallType.CurrentTimestamp, SqlType.DateTime, New SqlType("nvarchar", 128))
            Case TypeOf e Is FunctionCall
                Dim fc = CType(e, FunctionCall)
                Dim ps = fc.Parameters
                Dim arg = Function(i As Integer) If(i < ps.Count, TypeOf_(ps(i), scope), Nothing)
                Select Case fc.FunctionName.Value.ToLowerInvariant()
                    Case "isnull" : Return If(arg(0), arg(1))
                    Case "getdate", "sysdatetime", "getutcdate", "current_timestamp", "dateadd" : Return SqlType.DateTime
                    Case "year", "month", "day", "datepart", "datediff", "len", "datalength", "charindex", "count", "objectproperty", "object_id", "isnumeric", "ascii", "unicode", "sign"
                        Return SqlType.Int
                    Case "count_big" : Return SqlType.BigInt
                    Case "sum"
                        Dim t = arg(0)
                        If t Is Nothing Then Return Nothing
                        If t.IsInteger Then Return If(t.Name = "bigint", SqlType.BigInt, SqlType.Int)
                        If t.Name = "decimal" Then Return New SqlType("decimal", 0, 38, t.Scale)
                        If t.Name = "real" Then Return SqlType.Float
                        Return t
                    Case "avg"
                        Dim t = arg(0)
                        If t Is Nothing Then Return Nothing
                        If t.IsInteger Then Return If(t.Name = "bigint", SqlType.BigInt, SqlType.Int)
                        If t.Name = "decimal" Then Return New SqlType("decimal", 0, 38, Math.Max(6, t.Scale))
                        Return t
                    Case "min", "max", "abs", "round", "floor", "ceiling" : Return arg(0)
                    Case "power", "sqrt", "exp", "log", "pi", "rand" : Return SqlType.Float
                    Case "upper", "lower", "ltrim", "rtrim", "trim", "substring", "replace", "reverse", "stuff" : Return If(arg(0), New SqlType("varchar", 8000))
                    Case "replicate" : Return New SqlType("varchar", 8000)
                    Case "space", "str", "datename", "char" : Return New SqlType("varchar", 30)
                    Case "newid" : Return New SqlType("uniqueidentifier")
                    Case "scope_identity", "ident_current" : Return New SqlType("decimal", 0, 38, 0)
                    Case "db_name", "user_name", "suser_sname", "suser_name", "host_name", "app_name" : Return New SqlType("nvarchar", 128)
                    Case "coalesce"
                        Dim t As SqlType = Nothing
                        For i = 0 To ps.Count - 1 : t = SqlType.Higher(t, arg(i)) : Next
                        Return t
                    Case Else : Return Nothing
                End Select
        End Select
        Return Nothing
    End Function

    ' ---------------------------------------------------------------- data changes

    Public Function Insert(ins As InsertStatement, ByRef table As TableInfo) As String
        Dim sp = ins.InsertSpecification
        ' OUTPUT clauses are rejected here, unlike SQL Server, which returns or stores the
        ' affected rows.
        If sp.OutputClause IsNot Nothing OrElse sp.OutputIntoClause IsNot Nothing Then Throw Unsupported("OUTPUT clauses")
        Dim target = TryCast(sp.Target, NamedTableReference)
        If target Is Nothing Then Throw Unsupported("inserting into " & sp.Target.GetType().Name)
        table = TableOf(target.SchemaObject)
        Dim info = table
        Dim cols As New List(Of ColumnInfo)
        If sp.Columns.Count > 0 Then
            For Each c In sp.Columns
                Dim n = c.MultiPartIdentifier.Identifiers.Last().Value
                Dim ci = info.Find(n)
                If ci Is Nothing Then Throw New SqlError(207, "Invalid column name '" & n & "'.")
                cols.Add(ci)
            Next
        Else
            cols.AddRange(info.Columns.Where(Function(c) Not c.IsIdentity))
        End If
        Dim ident = info.Identity
        If ident IsNot Nothing AndAlso cols.Contains(ident) AndAlso Not String.Equals(S.IdentityInsert, info.Name, StringComparison.OrdinalIgnoreCase) Then
            Throw New SqlError(544, "Cannot insert explicit value for identity column in table '" & info.Name & "' when IDENTITY_INSERT is set to OFF.")
        End If
        Dim head = "INSERT INTO " & Q(info.Name)
        Dim scope As New Scope
        If TypeOf sp.InsertSource Is ValuesInsertSource Then
            Dim vs = CType(sp.InsertSource, ValuesInsertSource)
            If vs.IsDefaultValues Then Return head & " DEFAULT VALUES"
            Dim rows As New List(Of String)
            Dim useCols = cols
            For Each rv In vs.RowValues
                Dim vals = rv.ColumnValues
                If vals.Count > cols.Count Then Throw New SqlError(110, "There are fewer columns in the INSERT statement than values specified in the VALUES clause. The number of values in the VALUES clause must match the number of columns specified in the INSERT statement.")
                If vals.Count < cols.Count Then Throw New SqlError(109, "There are more columns in the INSERT statement than values specified in the VALUES clause. The number of values in the VALUES clause must match the number of columns specified in the INSERT statement.")
                Dim items As New List(Of String)
                Dim kept As New List(Of ColumnInfo)
                For i = 0 To vals.Count - 1
                    If TypeOf vals(i) Is DefaultLiteral AndAlso vs.RowValues.Count = 1 Then Continue For
                    kept.Add(cols(i))
                    items.Add(Assign(Expr(vals(i), scope), TypeOf_(vals(i), scope), cols(i).Type))
                Next
                useCols = kept
                rows.Add("(" & String.Join(", ", items) & ")")
            Next
            If useCols.Count = 0 Then Return head & " DEFAULT VALUES"
            Return head & " (" & String.Join(", ", useCols.Select(Function(c) Q(c.Name))) & ") VALUES " & String.Join(", ", rows)
        End If
        If TypeOf sp.InsertSource Is SelectInsertSource Then
            Dim qcols As New List(Of OutCol)
            Dim qsql = Query(CType(sp.InsertSource, SelectInsertSource).Select, Nothing, qcols)
            If qcols.Count <> cols.Count Then Throw New SqlError(120, "The select list for the INSERT statement contains " & If(qcols.Count < cols.Count, "fewer", "more") & " items than the insert list. The number of SELECT values must match the number of INSERT columns.")
            Dim conv = Enumerable.Range(0, cols.Count).Select(Function(i) Assign(Q("c" & i), qcols(i).Type, cols(i).Type)).ToList()
            Dim names = String.Join(", ", cols.Select(Function(c) Q(c.Name)))
            If conv.Where(Function(c, i) c <> Q("c" & i)).Any() Then
                ' Rename the selected columns so each can be converted to its target column's type.
                qsql = "WITH [src](" & String.Join(", ", Enumerable.Range(0, cols.Count).Select(Function(i) Q("c" & i))) & ") AS (" & qsql & ") SELECT " & String.Join(", ", conv) & " FROM [src]"
            End If
            Return head & " (" & names & ") " & qsql
        End If
        Throw Unsupported("INSERT ... EXEC")
    End Function

    Public Function Update(upd As UpdateStatement, ByRef table As TableInfo) As String
        Dim sp = upd.UpdateSpecification
        If sp.OutputClause IsNot Nothing OrElse sp.OutputIntoClause IsNot Nothing Then Throw Unsupported("OUTPUT clauses")
        If sp.TopRowFilter IsNot Nothing Then Throw Unsupported("UPDATE TOP")
        Dim target = TryCast(sp.Target, NamedTableReference)
        If target Is Nothing Then Throw Unsupported("updating " & sp.Target.GetType().Name)
        Dim scope As New Scope
        Dim where As String = ""
        Dim targetName = target.SchemaObject.BaseIdentifier.Value
        If sp.FromClause IsNot Nothing Then
            ' UPDATE t SET ... FROM <joins>: the target is the table (or alias) named in the FROM; rows are matched by rowid.
            Dim from = String.Join(", ", sp.FromClause.TableReferences.Select(Function(t) TableRef(t, scope)))
            Dim src = scope.Sources.FirstOrDefault(Function(x) String.Equals(x.Alias, targetName, StringComparison.OrdinalIgnoreCase))
            If src Is Nothing Then Throw Unsupported("UPDATE ... FROM without the target table in the FROM clause")
            table = FindAliasTable(sp.FromClause, targetName)
            Dim sets = SetList(sp.SetClauses, scope, table)
            Dim cond = If(sp.WhereClause Is Nothing, "", Bool(sp.WhereClause.SearchCondition, scope))
            Dim filter = If(cond = "", "", " WHERE " & cond)
            ' Each SET value is taken from the joined row of the target row, so the join must give one row per target row.
            Dim assigns = sets.Select(Function(s) s.Key & " = (SELECT " & s.Value & " FROM " & from & " WHERE " & If(cond = "", "", "(" & cond & ") AND ") & Q(targetName) & ".rowid = [__t].rowid)")
            Return "UPDATE " & Q(table.Name) & " AS [__t] SET " & String.Join(", ", assigns) & " WHERE [__t].rowid IN (SELECT " & Q(targetName) & ".rowid FROM " & from & filter & ")"
        End If
        table = TableOf(target.SchemaObject)
        scope.Sources.Add(New Source With {.Alias = If(target.Alias Is Nothing, table.Name, target.Alias.Value), .Columns = table.Columns.Select(Function(c) New OutCol(c.Name, c.Type)).ToList()})
        If sp.WhereClause IsNot Nothing Then
            If sp.WhereClause.Cursor IsNot Nothing Then Throw Unsupported("cursors")
            where = " WHERE " & Bool(sp.WhereClause.SearchCondition, scope)
        End If
        Dim list = SetList(sp.SetClauses, scope, table)
        Return "UPDATE " & Q(table.Name) & " SET " & String.Join(", ", list.Select(Function(s) s.Key & " = " & s.Value)) & where
    End Function

    Private Function FindAliasTable(fc As FromClause, name As String) As TableInfo
        Dim found As TableInfo = Nothing
        Dim walk As Action(Of TableReference) = Nothing
        walk = Sub(t)
                   If TypeOf t Is NamedTableReference Then
                       Dim nt = CType(t, NamedTableReference)
                       Dim a = If(nt.Alias Is Nothing, nt.SchemaObject.BaseIdentifier.Value, nt.Alias.Value)
                       If String.Equals(a, name, StringComparison.OrdinalIgnoreCase) Then found = TableOf(nt.SchemaObject)
                   ElseIf TypeOf t Is JoinTableReference Then
                       walk(CType(t, JoinTableReference).FirstTableReference)
                       walk(CType(t, JoinTableReference).SecondTableReference)
                   ElseIf TypeOf t Is JoinParenthesisTableReference Then
                       walk(CType(t, JoinParenthesisTableReference).Join)
                   End If
               End Sub
        For Each t In fc.TableReferences : walk(t) : Next
        If found Is Nothing Then Throw New SqlError(208, "Invalid object name '" & name & "'.")
        Return found
    End Function

    Private Function SetList(clauses As IList(Of SetClause), scope As Scope, table As TableInfo) As List(Of KeyValuePair(Of String, String))
        Dim list As New List(Of KeyValuePair(Of String, String))
        For Each sc In clauses
            Dim a = TryCast(sc, AssignmentSetClause)
            If a Is Nothing OrElse a.Column Is Nothing OrElse a.Variable IsNot Nothing Then Throw Unsupported("this SET clause")
            Dim n = a.Column.MultiPartIdentifier.Identifiers.Last().Value
            Dim ci = table.Find(n)
            If ci Is Nothing Then Throw New SqlError(207, "Invalid column name '" & n & "'.")
            Dim v = Expr(a.NewValue, scope)
            Dim vt = TypeOf_(a.NewValue, scope)
            Select Case a.AssignmentKind
                Case AssignmentKind.Equals
                Case AssignmentKind.AddEquals
                    v = If(ci.Type IsNot Nothing AndAlso ci.Type.IsText, "(" & Q(ci.Name) & " || " & v & ")", "(" & Q(ci.Name) & " + " & v & ")")
                Case AssignmentKind.SubtractEquals : v = "(" & Q(ci.Name) & " - " & v & ")"
                Case AssignmentKind.MultiplyEquals : v = "(" & Q(ci.Name) & " * " & v & ")"
                Case AssignmentKind.DivideEquals : v = "(" & Q(ci.Name) & " / " & v & ")"
                Case Else : Throw Unsupported(a.AssignmentKind.ToString())
            End Select
            list.Add(New KeyValuePair(Of String, String)(Q(ci.Name), Assign(v, vt, ci.Type)))
        Next
        Return list
    End Function

    Public Function Delete(del As DeleteStatement, ByRef table As TableInfo) As String
        Dim sp = del.DeleteSpecification
        If sp.OutputClause IsNot Nothing OrElse sp.OutputIntoClause IsNot Nothing Then Throw Unsupported("OUTPUT clauses")
        If sp.TopRowFilter IsNot Nothing Then Throw Unsupported("DELETE TOP")
        Dim target = TryCast(sp.Target, NamedTableReference)
        If target Is Nothing Then Throw Unsupported("deleting from " & sp.Target.GetType().Name)
        Dim scope As New Scope
        Dim targetName = target.SchemaObject.BaseIdentifier.Value
        If sp.FromClause IsNot Nothing Then
            Dim from = String.Join(", ", sp.FromClause.TableReferences.Select(Function(t) TableRef(t, scope)))
            table = FindAliasTable(sp.FromClause, targetName)
            Dim filter = If(sp.WhereClause Is Nothing, "", " WHERE " & Bool(sp.WhereClause.SearchCondition, scope))
            Return "DELETE FROM " & Q(table.Name) & " WHERE rowid IN (SELECT " & Q(targetName) & ".rowid FROM " & from & filter & ")"
        End If
        table = TableOf(target.SchemaObject)
        scope.Sources.Add(New Source With {.Alias = If(target.Alias Is Nothing, table.Name, target.Alias.Value), .Columns = table.Columns.Select(Function(c) New OutCol(c.Name, c.Type)).ToList()})
        Dim where = ""
        If sp.WhereClause IsNot Nothing Then where = " WHERE " & Bool(sp.WhereClause.SearchCondition, scope)
        Return "DELETE FROM " & Q(table.Name) & where
    End Function

    ' ---------------------------------------------------------------- DDL

    ''' <summary>A column as SQLite declares it: the SQL Server type as its declared type, NOCASE on text.</summary>
    Private Function ColumnSql(cd As ColumnDefinition, identityIsKey As Boolean, forAlter As Boolean) As String
        Dim name = cd.ColumnIdentifier.Value
        If cd.ComputedColumnExpression IsNot Nothing Then
            If forAlter Then Throw Unsupported("adding computed columns")
            Return Q(name) & " AS (" & Expr(cd.ComputedColumnExpression, New Scope) & ")"
        End If
        Dim t = SqlType.FromRef(cd.DataType)
        If cd.IdentityOptions IsNot Nothing Then
            If forAlter Then Throw Unsupported("adding IDENTITY columns to an existing table")
            ' The declared increment is ignored here, and the column becomes the table's primary
            ' key even when it was not declared as one. SQL Server honours the increment and adds
            ' no key on its own. Only the seed is carried over, in CreateTable.
            Return Q(name) & " INTEGER PRIMARY KEY AUTOINCREMENT"
        End If
        Dim sb As New Text.StringBuilder(Q(name) & " " & t.Decl())
        Dim notNull = False
        For Each c In cd.Constraints
            If TypeOf c Is NullableConstraintDefinition Then
                If Not CType(c, NullableConstraintDefinition).Nullable Then notNull = True
            ElseIf TypeOf c Is UniqueConstraintDefinition Then
                Dim u = CType(c, UniqueConstraintDefinition)
                ' When adding a column, its UNIQUE or PRIMARY KEY constraint is dropped without
                ' error, so duplicate values are accepted where SQL Server would reject them.
                If forAlter Then Continue For
                If u.IsPrimaryKey Then notNull = True
                sb.Append(If(u.IsPrimaryKey AndAlso Not identityIsKey, " PRIMARY KEY", " UNIQUE"))
            ElseIf TypeOf c Is CheckConstraintDefinition Then
                sb.Append(" CHECK (").Append(Bool(CType(c, CheckConstraintDefinition).CheckCondition, New Scope)).Append(")")
            ElseIf TypeOf c Is ForeignKeyConstraintDefinition Then
                Dim fk = CType(c, ForeignKeyConstraintDefinition)
                sb.Append(" REFERENCES ").Append(Q(fk.ReferenceTableName.BaseIdentifier.Value))
                If fk.ReferencedTableColumns.Count > 0 Then sb.Append("(").Append(String.Join(", ", fk.ReferencedTableColumns.Select(Function(x) Q(x.Value)))).Append(")")
            End If
        Next
        If notNull Then sb.Append(" NOT NULL")
        If cd.DefaultConstraint IsNot Nothing Then
            Dim de = cd.DefaultConstraint.Expression
            sb.Append(" DEFAULT (").Append(Assign(Expr(de, New Scope), TypeOf_(de, New Scope), t)).Append(")")
        End If
        ' SQLite's NOCASE folds only ASCII letters, so 'É' and 'é' still compare unequal here,
        ' whereas SQL Server's default case-insensitive collation treats them as equal.
        If t.IsText Then sb.Append(" COLLATE NOCASE")
        Return sb.ToString()
    End Function

    ''' <summary>CREATE TABLE as SQLite statements; identity columns become INTEGER PRIMARY KEY AUTOINCREMENT,
    ''' their SQL Server type and seed kept in __sqlsrv_identity and sqlite_sequence.</summary>
    Public Function CreateTable(ct As CreateTableStatement) As List(Of String)
        Dim name = ct.SchemaObjectName.BaseIdentifier.Value
        Dim def = ct.Definition
        If def Is Nothing Then Throw Unsupported("this CREATE TABLE")
        Dim idCol = def.ColumnDefinitions.FirstOrDefault(Function(c) c.IdentityOptions IsNot Nothing)
        Dim parts As New List(Of String)
        For Each cd In def.ColumnDefinitions
            parts.Add(ColumnSql(cd, idCol IsNot Nothing, False))
        Next
        For Each tc In def.TableConstraints
            If TypeOf tc Is UniqueConstraintDefinition Then
                Dim u = CType(tc, UniqueConstraintDefinition)
                Dim names = u.Columns.Select(Function(c) c.Column.MultiPartIdentifier.Identifiers.Last().Value).ToList()
                If u.IsPrimaryKey AndAlso idCol IsNot Nothing AndAlso names.Count = 1 AndAlso String.Equals(names(0), idCol.ColumnIdentifier.Value, StringComparison.OrdinalIgnoreCase) Then Continue For
                parts.Add(If(u.IsPrimaryKey AndAlso idCol Is Nothing, "PRIMARY KEY", "UNIQUE") & " (" & String.Join(", ", names.Select(AddressOf Q)) & ")")
            ElseIf TypeOf tc Is ForeignKeyConstraintDefinition Then
                Dim fk = CType(tc, ForeignKeyConstraintDefinition)
                parts.Add("FOREIGN KEY (" & String.Join(", ", fk.Columns.Select(Function(x) Q(x.Value))) & ") REFERENCES " & Q(fk.ReferenceTableName.BaseIdentifier.Value) &
                          If(fk.ReferencedTableColumns.Count > 0, "(" & String.Join(", ", fk.ReferencedTableColumns.Select(Function(x) Q(x.Value))) & ")", ""))
            ElseIf TypeOf tc Is CheckConstraintDefinition Then
                parts.Add("CHECK (" & Bool(CType(tc, CheckConstraintDefinition).CheckCondition, New Scope) & ")")
            Else
                Throw Unsupported(tc.GetType().Name & " in CREATE TABLE")
            End If
        Next
        Dim temp = name.StartsWith("#")
        Dim list As New List(Of String) From {"CREATE " & If(temp, "TEMP ", "") & "TABLE " & Q(name) & " (" & String.Join(", ", parts) & ")"}
        If idCol IsNot Nothing Then
            list.Add("INSERT INTO __sqlsrv_identity (tbl, col, type) VALUES (" & Lit(name) & ", " & Lit(idCol.ColumnIdentifier.Value) & ", " & Lit(SqlType.FromRef(idCol.DataType).ToString()) & ")")
            Dim seed = If(idCol.IdentityOptions.IdentitySeed Is Nothing, "1", Expr(idCol.IdentityOptions.IdentitySeed, New Scope))
            If seed <> "1" Then list.Add("INSERT INTO " & If(temp, "temp.", "") & "sqlite_sequence (name, seq) VALUES (" & Lit(name) & ", " & seed & " - 1)")
        End If
        Return list
    End Function

    Public Function AlterTableAdd(at As AlterTableAddTableElementStatement) As List(Of String)
        Dim table = TableOf(at.SchemaObjectName)
        Dim list As New List(Of String)
        For Each cd In at.Definition.ColumnDefinitions
            list.Add("ALTER TABLE " & Q(table.Name) & " ADD COLUMN " & ColumnSql(cd, False, True))
        Next
        For Each tc In at.Definition.TableConstraints
            If TypeOf tc Is UniqueConstraintDefinition Then
                Dim u = CType(tc, UniqueConstraintDefinition)
                Dim names = u.Columns.Select(Function(c) Q(c.Column.MultiPartIdentifier.Identifiers.Last().Value))
                Dim ixName = table.Name & "$" & If(u.ConstraintIdentifier Is Nothing, String.Join("_", names), u.ConstraintIdentifier.Value)
                list.Add("CREATE UNIQUE INDEX " & Q(ixName) & " ON " & Q(table.Name) & " (" & String.Join(", ", names) & ")")
            Else
                Throw Unsupported("adding a " & tc.GetType().Name.Replace("Definition", "") & " to an existing table")
            End If
        Next
        Return list
    End Function
End Class
