' Stands in for SQL Server: its built-in functions (getdate, year, datepart, dateadd, charindex, convert, ...) registered
' as SQLite functions on each connection, working on the stored forms (dates as 'yyyy-MM-dd HH:mm:ss.fff' text).
Imports Microsoft.Data.Sqlite

''' <summary>
''' SQL Server's built-in functions are computed from the values SQLite passes in, with DBNull read
''' as NULL so that NULL in mostly gives NULL out. Register installs them on each connection under
''' their T-SQL names, along with __-prefixed helpers for division, +, implicit numeric conversion
''' and CONVERT. Every date function resolves its part name through PartName, so they all accept the
''' same abbreviations.
''' </summary>
Public Module Functions
    Private Function N(x As Object) As Object
        Return If(TypeOf x Is DBNull, Nothing, x)
    End Function

    Private Function AsDate(x As Object) As Object
        Return ToDate(N(x))
    End Function

    Public Function PartName(p As String) As String
        Select Case p.ToLowerInvariant()
            Case "year", "yy", "yyyy" : Return "year"
            Case "quarter", "qq", "q" : Return "quarter"
            Case "month", "mm", "m" : Return "month"
            Case "dayofyear", "dy", "y" : Return "dayofyear"
            Case "day", "dd", "d" : Return "day"
            Case "week", "wk", "ww" : Return "week"
            Case "weekday", "dw", "w" : Return "weekday"
            Case "hour", "hh" : Return "hour"
            Case "minute", "mi", "n" : Return "minute"
            Case "second", "ss", "s" : Return "second"
            Case "millisecond", "ms" : Return "millisecond"
            ' Parts that SQL Server also accepts, such as microsecond, nanosecond and iso_week,
            ' raise error 155 here.
            Case Else : Throw New SqlError(155, "'" & p & "' is not a recognized datepart option.")
        End Select
    End Function

    Public Function DatePart(p As String, v As Object) As Object
        Dim x = AsDate(v)
        If x Is Nothing Then Return Nothing
        Dim d = CDate(x)
        Select Case PartName(p)
            Case "year" : Return CLng(d.Year)
            Case "quarter" : Return CLng((d.Month - 1) \ 3 + 1)
            Case "month" : Return CLng(d.Month)
            Case "dayofyear" : Return CLng(d.DayOfYear)
            Case "day" : Return CLng(d.Day)
            ' Week and weekday always count from Sunday, as SQL Server does only under DATEFIRST
            ' 7, and nothing here reads SET DATEFIRST.
            Case "week" : Return CLng((d.DayOfYear + CInt(New Date(d.Year, 1, 1).DayOfWeek) - 1) \ 7 + 1)
            Case "weekday" : Return CLng(CInt(d.DayOfWeek) + 1)
            Case "hour" : Return CLng(d.Hour)
            Case "minute" : Return CLng(d.Minute)
            Case "second" : Return CLng(d.Second)
            Case Else : Return CLng(d.Millisecond)
        End Select
    End Function

    Public Function DateAdd(p As String, amount As Object, v As Object) As Object
        Dim x = AsDate(v)
        If x Is Nothing OrElse N(amount) Is Nothing Then Return Nothing
        Dim d = CDate(x)
        Dim k = CLng(ConvertTo(N(amount), SqlType.BigInt))
        Select Case PartName(p)
            Case "year" : d = d.AddYears(CInt(k))
            Case "quarter" : d = d.AddMonths(CInt(k * 3))
            Case "month" : d = d.AddMonths(CInt(k))
            Case "week" : d = d.AddDays(k * 7)
            Case "hour" : d = d.AddHours(k)
            Case "minute" : d = d.AddMinutes(k)
            Case "second" : d = d.AddSeconds(k)
            Case "millisecond" : d = d.AddMilliseconds(k)
            Case Else : d = d.AddDays(k)
        End Select
        Return DateText(d)
    End Function

    Public Function DateDiff(p As String, a As Object, b As Object) As Object
        Dim x = AsDate(a), y = AsDate(b)
        If x Is Nothing OrElse y Is Nothing Then Return Nothing
        Dim s = CDate(x), e = CDate(y)
        Select Case PartName(p)
            Case "year" : Return CLng(e.Year - s.Year)
            Case "quarter" : Return CLng((e.Year - s.Year) * 4 + (e.Month - 1) \ 3 - (s.Month - 1) \ 3)
            Case "month" : Return CLng((e.Year - s.Year) * 12 + e.Month - s.Month)
            Case "week" : Return CLng(Math.Floor((e.Date.AddDays(-CInt(e.DayOfWeek)) - s.Date.AddDays(-CInt(s.DayOfWeek))).TotalDays / 7))
            Case "hour" : Return CLng(Math.Floor((Trunc(e, TimeSpan.TicksPerHour) - Trunc(s, TimeSpan.TicksPerHour)).TotalHours))
            Case "minute" : Return CLng(Math.Floor((Trunc(e, TimeSpan.TicksPerMinute) - Trunc(s, TimeSpan.TicksPerMinute)).TotalMinutes))
            Case "second" : Return CLng(Math.Floor((Trunc(e, TimeSpan.TicksPerSecond) - Trunc(s, TimeSpan.TicksPerSecond)).TotalSeconds))
            Case "millisecond" : Return CLng(Math.Floor((e - s).TotalMilliseconds))
            Case Else : Return CLng((e.Date - s.Date).TotalDays)
        End Select
    End Function

    Private Function Trunc(d As Date, unit As Long) As Date
        Return New Date(d.Ticks - d.Ticks Mod unit)
    End Function

    ''' <summary>String + string joins; anything else adds as numbers (a string side is read as a number).</summary>
    Public Function Plus(a As Object, b As Object) As Object
        a = N(a) : b = N(b)
        If a Is Nothing OrElse b Is Nothing Then Return Nothing
        If TypeOf a Is String AndAlso TypeOf b Is String Then Return CStr(a) & CStr(b)
        Dim x = ToNumber(a), y = ToNumber(b)
        If TypeOf x Is Long AndAlso TypeOf y Is Long Then Return CLng(x) + CLng(y)
        Return CDbl(x) + CDbl(y)
    End Function

    ''' <summary>A string compared with or added to a number is converted to the number's type, or the conversion fails.</summary>
    Private Function ImplicitNumber(v As Object, target As String) As Object
        If Not TypeOf v Is String Then Return ToNumber(v)
        Dim t = New SqlType(target)
        If t.IsInteger AndAlso t.Name <> "bit" Then Return ConvertTo(v, t)
        Return ToSqlite(ConvertTo(v, If(t.Name = "bit", SqlType.Int, SqlType.Float)))
    End Function

    Private Function Divide(a As Object, b As Object) As Object
        a = N(a) : b = N(b)
        If a Is Nothing OrElse b Is Nothing Then Return Nothing
        Dim x = ToNumber(a), y = ToNumber(b)
        If CDbl(y) = 0 Then Throw New SqlError(8134, "Divide by zero error encountered.")
        If TypeOf x Is Long AndAlso TypeOf y Is Long Then Return CLng(x) \ CLng(y)
        Return CDbl(x) / CDbl(y)
    End Function

    Public Function ConvertValue(typeText As Object, v As Object, style As Object, fromType As Object) As Object
        Dim t = SqlType.Parse(CStr(typeText))
        Dim st = If(N(style) Is Nothing, 0, CInt(ToNumber(N(style))))
        Dim ft = If(N(fromType) Is Nothing, Nothing, SqlType.Parse(CStr(fromType)))
        Return ToSqlite(ConvertTo(N(v), t, st, ft))
    End Function

    Private Function Str(v As Object, len As Object, dec As Object) As Object
        v = N(v)
        If v Is Nothing Then Return Nothing
        Dim l = If(N(len) Is Nothing, 10, CInt(ToNumber(len)))
        Dim dc = If(N(dec) Is Nothing, 0, CInt(ToNumber(dec)))
        Dim s = Math.Round(CDbl(ToNumber(v)), dc, MidpointRounding.AwayFromZero).ToString("F" & dc, Globalization.CultureInfo.InvariantCulture)
        If s.Length > l Then Return New String("*"c, l)
        Return s.PadLeft(l)
    End Function

    Private Function CharIndex(find As Object, s As Object, start As Object) As Object
        find = N(find) : s = N(s)
        If find Is Nothing OrElse s Is Nothing Then Return Nothing
        Dim st = If(N(start) Is Nothing, 1, Math.Max(1, CInt(ToNumber(start))))
        Dim text = ToText(s)
        If st > text.Length Then Return 0L
        ' The search always ignores case, whereas SQL Server's CHARINDEX follows the collation and
        ' is case-sensitive under a case-sensitive one.
        Return CLng(text.IndexOf(ToText(find), st - 1, StringComparison.OrdinalIgnoreCase) + 1)
    End Function

    Public Sub Register(conn As SqliteConnection)
        conn.CreateFunction(Of Object)("getdate", Function() DateText(Now), False)
        conn.CreateFunction(Of Object)("getutcdate", Function() DateText(Date.UtcNow), False)
        conn.CreateFunction(Of Object)("sysdatetime", Function() DateText(Now), False)
        conn.CreateFunction(Of Object, Object)("year", Function(x) DatePart("year", x), True)
        conn.CreateFunction(Of Object, Object)("month", Function(x) DatePart("month", x), True)
        conn.CreateFunction(Of Object, Object)("day", Function(x) DatePart("day", x), True)
        conn.CreateFunction(Of Object, Object, Object)("datepart", Function(p, x) DatePart(CStr(p), x), True)
        conn.CreateFunction(Of Object, Object, Object, Object)("dateadd", Function(p, n0, x) DateAdd(CStr(p), n0, x), True)
        conn.CreateFunction(Of Object, Object, Object, Object)("datediff", Function(p, a, b) DateDiff(CStr(p), a, b), True)
        conn.CreateFunction(Of Object, Object, Object)("isnull", Function(a, b) If(N(a), N(b)), True)
        conn.CreateFunction(Of Object, Object, Object)("__div", Function(a, b) Divide(a, b), True)
        conn.CreateFunction(Of Object, Object, Object)("__plus", Function(a, b) ToSqlite(Plus(a, b)), True)
        conn.CreateFunction(Of Object, Object, Object)("__num", Function(x, t) ImplicitNumber(N(x), CStr(t)), True)
        conn.CreateFunction(Of Object, Object, Object)("__dt", Function(x, st) ToSqlite(ToDate(N(x), If(N(st) Is Nothing, 0, CInt(ToNumber(st))))), True)
        conn.CreateFunction(Of Object, Object, Object, Object, Object)("__convert", Function(t, v, st, ft) ConvertValue(t, v, st, ft), True)
        conn.CreateFunction(Of Object, Object)("len", Function(x) If(N(x) Is Nothing, Nothing, CObj(CLng(ToText(x).TrimEnd(" "c).Length))), True)
        conn.CreateFunction(Of Object, Object, Object)("charindex", Function(f, s) CharIndex(f, s, Nothing), True)
        conn.CreateFunction(Of Object, Object, Object, Object)("charindex", Function(f, s, st) CharIndex(f, s, st), True)
        conn.CreateFunction(Of Object, Object)("str", Function(v) Str(v, Nothing, Nothing), True)
        conn.CreateFunction(Of Object, Object, Object)("str", Function(v, l) Str(v, l, Nothing), True)
        conn.CreateFunction(Of Object, Object, Object, Object)("str", Function(v, l, dc) Str(v, l, dc), True)
        conn.CreateFunction(Of Object, Object, Object)("replicate", Function(s, k) If(N(s) Is Nothing OrElse N(k) Is Nothing, Nothing, CObj(String.Concat(Enumerable.Repeat(ToText(s), Math.Max(0, CInt(ToNumber(k))))))), True)
        conn.CreateFunction(Of Object, Object)("space", Function(k) If(N(k) Is Nothing, Nothing, CObj(New String(" "c, Math.Max(0, CInt(ToNumber(k)))))), True)
        conn.CreateFunction(Of Object, Object)("floor", Function(x) If(N(x) Is Nothing, Nothing, If(TypeOf x Is Long, x, CObj(Math.Floor(CDbl(ToNumber(x)))))), True)
        conn.CreateFunction(Of Object, Object)("ceiling", Function(x) If(N(x) Is Nothing, Nothing, If(TypeOf x Is Long, x, CObj(Math.Ceiling(CDbl(ToNumber(x)))))), True)
        ' Here POWER always returns a double, but SQL Server gives the type of the first argument,
        ' so POWER(2, 3) is the integer 8 there and 8.0 here.
        conn.CreateFunction(Of Object, Object, Object)("power", Function(x, y) If(N(x) Is Nothing OrElse N(y) Is Nothing, Nothing, CObj(Math.Pow(CDbl(ToNumber(x)), CDbl(ToNumber(y))))), True)
        ' SQL Server's ISNUMERIC also returns 1 for text such as '$' or '1,000', while here only
        ' text that parses as an invariant-culture float counts.
        conn.CreateFunction(Of Object, Object)("isnumeric", Function(x) CObj(If(TypeOf x Is Long OrElse TypeOf x Is Double OrElse (TypeOf x Is String AndAlso Double.TryParse(CStr(x), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, Nothing)), 1L, 0L)), True)
        conn.CreateFunction(Of Object)("newid", Function() Guid.NewGuid().ToString().ToUpperInvariant(), False)
        conn.CreateFunction(Of Object, Object, Object)("objectproperty", Function(id, p) ObjectProperty(N(id), CStr(N(p))), True)
    End Sub

    ''' <summary>Object ids of sysobjects carry their kind in the low bits: 1 table, 2 view, 3 procedure.</summary>
    Private Function ObjectProperty(id As Object, prop As String) As Object
        If id Is Nothing OrElse prop Is Nothing Then Return Nothing
        Dim kind = CLng(ToNumber(id)) Mod 4
        Select Case prop.ToLowerInvariant()
            Case "isusertable", "istable" : Return If(kind = 1, 1L, 0L)
            Case "isview" : Return If(kind = 2, 1L, 0L)
            Case "isprocedure" : Return If(kind = 3, 1L, 0L)
            Case Else : Return Nothing
        End Select
    End Function
End Module
