' Stands in for SQL Server: its data types, the conversions between them, and its error (number, class, message).
Imports System.Globalization
Imports System.Numerics
Imports Microsoft.SqlServer.TransactSql.ScriptDom

''' <summary>An error as SQL Server reports it; the client turns class 11 and up into a SqlException.</summary>
Public Class SqlError
    Inherits Exception
    Public Number As Integer
    Public ErrClass As Byte = 16
    Public ProcName As String = ""
    Public LineNumber As Integer = 1
    ''' <summary>The last error raised on this thread, so an error thrown inside a SQLite function keeps its number.</summary>
    <ThreadStatic> Public Shared Last As SqlError
    Public Sub New(number As Integer, message As String, Optional errClass As Byte = 16)
        MyBase.New(message)
        Me.Number = number
        Me.ErrClass = errClass
        Last = Me
    End Sub
End Class

''' <summary>A SQL Server data type: base name in lower case, length (-1 = max), precision and scale.</summary>
Public Class SqlType
    Public Name As String
    Public Length As Integer
    Public Precision As Integer
    Public Scale As Integer

    Public Sub New(name As String, Optional length As Integer = 0, Optional precision As Integer = 0, Optional scale As Integer = 0)
        Me.Name = name.ToLowerInvariant()
        Select Case Me.Name
            Case "numeric" : Me.Name = "decimal"
            ' In SQL Server, integer is a synonym of int, but this stub maps it to bigint, so a
            ' column declared integer gets bigint's range and Rank.
            Case "integer" : Me.Name = "bigint"
            Case "text" : Me.Name = "varchar" : length = -1
            Case "ntext" : Me.Name = "nvarchar" : length = -1
            Case "image" : Me.Name = "varbinary" : length = -1
            Case "sysname" : Me.Name = "nvarchar" : length = 128
            Case "rowversion", "timestamp" : Me.Name = "binary" : length = 8
            Case "double precision" : Me.Name = "float"
        End Select
        If Me.Name = "decimal" AndAlso precision = 0 Then precision = 18
        Me.Length = length
        Me.Precision = precision
        Me.Scale = scale
    End Sub

    Public Shared ReadOnly Int As New SqlType("int")
    Public Shared ReadOnly BigInt As New SqlType("bigint")
    Public Shared ReadOnly Float As New SqlType("float")
    Public Shared ReadOnly DateTime As New SqlType("datetime")
    Public Shared ReadOnly NVarChar As New SqlType("nvarchar", 4000)

    ''' <summary>Reads a declared type such as "varchar(50)", "decimal(18, 2)" or "nvarchar(max)".</summary>
    Public Shared Function Parse(text As String) As SqlType
        If String.IsNullOrWhiteSpace(text) Then Return Nothing
        Dim t = text.Trim()
        Dim p = t.IndexOf("("c)
        Dim name = If(p < 0, t, t.Substring(0, p)).Trim().Trim("["c, "]"c)
        Dim a As Integer = 0, b As Integer = 0
        If p >= 0 Then
            Dim args = t.Substring(p + 1).TrimEnd(")"c).Split(","c)
            If args(0).Trim().ToLowerInvariant() = "max" Then a = -1 Else Integer.TryParse(args(0).Trim(), a)
            If args.Length > 1 Then Integer.TryParse(args(1).Trim(), b)
        End If
        Select Case name.ToLowerInvariant()
            Case "decimal", "numeric" : Return New SqlType(name, 0, If(a = 0, 18, a), b)
            Case "char", "varchar", "nchar", "nvarchar", "binary", "varbinary"
                Return New SqlType(name, If(p < 0, 1, a))
            Case Else : Return New SqlType(name, a)
        End Select
    End Function

    Public Shared Function FromRef(dt As DataTypeReference) As SqlType
        Dim sd = TryCast(dt, SqlDataTypeReference)
        If sd Is Nothing Then
            Dim n = dt.Name.BaseIdentifier.Value
            Return Parse(n)
        End If
        Dim name = sd.SqlDataTypeOption.ToString().ToLowerInvariant()
        If name = "numeric" Then name = "decimal"
        Dim ps = sd.Parameters
        Dim a As Integer = 0, b As Integer = 0
        If ps.Count > 0 Then
            If TypeOf ps(0) Is MaxLiteral Then a = -1 Else Integer.TryParse(ps(0).Value, a)
        End If
        If ps.Count > 1 Then Integer.TryParse(ps(1).Value, b)
        Select Case name
            Case "decimal" : Return New SqlType(name, 0, If(a = 0, 18, a), b)
            Case "char", "varchar", "nchar", "nvarchar", "binary", "varbinary"
                ' This stub gives a text or binary type written without a length a length of 1
                ' wherever it appears. SQL Server uses 1 only in a declaration and uses 30 in CAST
                ' and CONVERT.
                Return New SqlType(name, If(ps.Count = 0, 1, a))
            Case Else : Return New SqlType(name, a)
        End Select
    End Function

    Public ReadOnly Property IsText As Boolean
        Get
            Return Name = "varchar" OrElse Name = "nvarchar" OrElse Name = "char" OrElse Name = "nchar"
        End Get
    End Property
    Public ReadOnly Property IsInteger As Boolean
        Get
            Return Name = "int" OrElse Name = "bigint" OrElse Name = "smallint" OrElse Name = "tinyint" OrElse Name = "bit"
        End Get
    End Property
    Public ReadOnly Property IsNumeric As Boolean
        Get
            Return IsInteger OrElse Name = "float" OrElse Name = "real" OrElse Name = "decimal" OrElse Name = "money" OrElse Name = "smallmoney"
        End Get
    End Property
    Public ReadOnly Property IsDate As Boolean
        Get
            Return Name = "datetime" OrElse Name = "smalldatetime" OrElse Name = "date" OrElse Name = "datetime2" OrElse Name = "datetimeoffset"
        End Get
    End Property
    Public ReadOnly Property IsBinary As Boolean
        Get
            Return Name = "varbinary" OrElse Name = "binary"
        End Get
    End Property

    ''' <summary>SQL Server's data type precedence: the higher one wins in an expression.</summary>
    Public ReadOnly Property Rank As Integer
        Get
            Select Case Name
                Case "datetimeoffset" : Return 30
                Case "datetime2" : Return 29
                Case "datetime" : Return 28
                Case "smalldatetime" : Return 27
                Case "date" : Return 26
                Case "time" : Return 25
                Case "float" : Return 24
                Case "real" : Return 23
                Case "decimal" : Return 22
                Case "money" : Return 21
                Case "smallmoney" : Return 20
                Case "bigint" : Return 19
                Case "int" : Return 18
                Case "smallint" : Return 17
                Case "tinyint" : Return 16
                Case "bit" : Return 15
                Case "uniqueidentifier" : Return 12
                Case "nvarchar" : Return 11
                Case "nchar" : Return 10
                Case "varchar" : Return 9
                Case "char" : Return 8
                Case "varbinary" : Return 7
                Case "binary" : Return 6
                ' Every name not listed ranks 0 here, below binary. In SQL Server's precedence,
                ' sql_variant and xml rank above datetimeoffset.
                Case Else : Return 0
            End Select
        End Get
    End Property

    Public Shared Function Higher(a As SqlType, b As SqlType) As SqlType
        If a Is Nothing Then Return b
        If b Is Nothing Then Return a
        If a.IsText AndAlso b.IsText Then
            Dim n = If(a.Rank >= b.Rank, a.Name, b.Name)
            Dim l = If(a.Length = -1 OrElse b.Length = -1, -1, Math.Max(a.Length, b.Length))
            Return New SqlType(n, l)
        End If
        If a.Name = "decimal" AndAlso b.Name = "decimal" Then
            Dim s = Math.Max(a.Scale, b.Scale)
            Return New SqlType("decimal", 0, Math.Min(38, Math.Max(a.Precision - a.Scale, b.Precision - b.Scale) + s), s)
        End If
        Return If(a.Rank >= b.Rank, a, b)
    End Function

    ''' <summary>The type as a SQLite declared type: "max" is written -1, which SQLite's type syntax accepts.</summary>
    Public Function Decl() As String
        Return ToString().Replace("(max)", "(-1)")
    End Function

    Public Overrides Function ToString() As String
        Select Case Name
            Case "decimal" : Return "decimal(" & Precision & "," & Scale & ")"
            Case "char", "varchar", "nchar", "nvarchar", "binary", "varbinary"
                Return Name & "(" & If(Length = -1, "max", If(Length = 0, "1", Length.ToString())) & ")"
            Case Else : Return Name
        End Select
    End Function
End Class

''' <summary>Values as the stand-in holds them (Long, Double, Decimal, String, Date, Byte(), Boolean, Guid or Nothing for NULL),
''' and the conversions SQL Server applies between types.</summary>
Public Module Values
    Private ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Public ReadOnly BaseDate As New Date(1900, 1, 1)

    ''' <summary>The text a datetime is stored as in SQLite, rounded like SQL Server's datetime to 1/300 second.</summary>
    Public Function DateText(d As Date) As String
        Return RoundDate(d).ToString("yyyy-MM-dd HH:mm:ss.fff", Inv)
    End Function

    Public Function RoundDate(d As Date) As Date
        Dim ms = d.Ticks Mod TimeSpan.TicksPerSecond
        Dim whole = d.Ticks - ms
        Dim t300 = CLng(Math.Round(ms / (TimeSpan.TicksPerSecond / 300.0), MidpointRounding.AwayFromZero))
        Dim msr = CLng(Math.Round(t300 * 10 / 3.0, MidpointRounding.AwayFromZero))
        Return New Date(whole + msr * TimeSpan.TicksPerMillisecond)
    End Function

    Private ReadOnly YmdFormats As String() = {
        "yyyy-MM-dd HH:mm:ss.fff", "yyyy-MM-dd HH:mm:ss", "yyyy-M-d", "yyyy-M-d H:m:s", "yyyy-M-d H:m:s.FFFFFFF", "yyyy-M-d H:m",
        "yyyy-M-dTH:m:s", "yyyy-M-dTH:m:s.FFFFFFF", "yyyyMMdd", "yyyyMMdd H:m:s", "yyyyMMdd H:m:s.FFFFFFF", "yyyyMMdd H:m",
        "yyyy/M/d", "yyyy/M/d H:m:s", "yyyy.M.d"}
    Private ReadOnly MdyFormats As String() = {
        "M/d/yyyy", "M/d/yyyy H:m:s", "M/d/yyyy h:m:s tt", "M/d/yyyy H:m", "M/d/yyyy h:m tt", "M/d/yyyy H:m:s.FFFFFFF",
        "M-d-yyyy", "M.d.yyyy", "MMM d yyyy", "MMM d yyyy h:mmtt", "MMM d yyyy H:m:s", "d MMM yyyy", "d MMM yyyy H:m:s", "MMMM d, yyyy"}
    Private ReadOnly DmyFormats As String() = {
        "d/M/yyyy", "d/M/yyyy H:m:s", "d/M/yyyy h:m:s tt", "d/M/yyyy H:m", "d/M/yyyy H:m:s.FFFFFFF", "d-M-yyyy", "d.M.yyyy",
        "d/M/yy", "d MMM yyyy", "d MMM yyyy H:m:s"}

    ''' <summary>Reads a date the way SQL Server does under us_english (mdy); style 103/104/105 read day first.</summary>
    Public Function ParseDate(s As String, Optional style As Integer = 0) As Date?
        Dim t = s.Trim()
        If t = "" Then Return BaseDate
        Dim d As Date
        Dim st = DateTimeStyles.AllowWhiteSpaces
        If DateTime.TryParseExact(t, YmdFormats, Inv, st, d) Then Return d
        If style = 103 OrElse style = 104 OrElse style = 105 OrElse style = 3 OrElse style = 4 OrElse style = 5 Then
            If DateTime.TryParseExact(t, DmyFormats, Inv, st, d) Then Return d
        End If
        If DateTime.TryParseExact(t, MdyFormats, Inv, st, d) Then Return d
        If DateTime.TryParse(t, Inv, st, d) Then Return d
        Dim dt = t.Replace("  ", " ")
        If dt <> t Then Return ParseDate(dt, style)
        Return Nothing
    End Function

    Public Function ToDate(v As Object, Optional style As Integer = 0) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
        If TypeOf v Is Date Then Return CDate(v)
        If TypeOf v Is String Then
            Dim d = ParseDate(CStr(v), style)
            If d Is Nothing Then Throw New SqlError(241, "Conversion failed when converting date and/or time from character string.")
            Return d.Value
        End If
        If TypeOf v Is Long OrElse TypeOf v Is Integer OrElse TypeOf v Is Double OrElse TypeOf v Is Decimal Then
            Return BaseDate.AddDays(CDbl(v))
        End If
        Throw New SqlError(529, "Explicit conversion from data type " & v.GetType().Name & " to datetime is not allowed.")
    End Function

    Public Function TypeWord(v As Object) As String
        If TypeOf v Is String Then Return "varchar"
        If TypeOf v Is Double Then Return "float"
        If TypeOf v Is Decimal Then Return "numeric"
        If TypeOf v Is Date Then Return "datetime"
        Return "int"
    End Function

    Private Function Fail(v As Object, target As String) As SqlError
        Return New SqlError(245, "Conversion failed when converting the " & TypeWord(v) & " value '" & ToText(v) & "' to data type " & target & ".")
    End Function

    ''' <summary>Reads a number from text as SQL Server's implicit conversion does; NULL stays Nothing.</summary>
    Public Function ToNumber(v As Object) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
        If TypeOf v Is Long OrElse TypeOf v Is Double OrElse TypeOf v Is Decimal Then Return v
        If TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then Return CLng(v)
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        If TypeOf v Is Single Then Return CDbl(v)
        If TypeOf v Is String Then
            Dim s = CStr(v).Trim()
            If s = "" Then Return 0L
            Dim l As Long
            If Long.TryParse(s, NumberStyles.AllowLeadingSign, Inv, l) Then Return l
            Dim d As Double
            If Double.TryParse(s, NumberStyles.Float, Inv, d) Then Return d
            Throw Fail(v, "float")
        End If
        If TypeOf v Is Date Then Return (CDate(v) - BaseDate).TotalDays
        Throw Fail(v, "float")
    End Function

    Public Function ToText(v As Object) As String
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
        If TypeOf v Is String Then Return CStr(v)
        If TypeOf v Is Double Then
            Dim d = CDbl(v)
            If d = Math.Floor(d) AndAlso Math.Abs(d) < 1000000.0 Then Return d.ToString("0", Inv)
            ' SQL Server writes a float's exponent with three digits, as in 1e+007. This stub
            ' keeps .NET's two-digit exponent, so 10000000 becomes 1e+07.
            Return d.ToString("G6", Inv).Replace("E+0", "e+0").Replace("E-0", "e-0")
        End If
        If TypeOf v Is Single Then Return CDbl(v).ToString("G6", Inv)
        If TypeOf v Is Date Then Return DateStyle(CDate(v), 0)
        If TypeOf v Is Boolean Then Return If(CBool(v), "1", "0")
        If TypeOf v Is Byte() Then Return Text.Encoding.Latin1.GetString(CType(v, Byte()))
        Return Convert.ToString(v, Inv)
    End Function

    ''' <summary>Formats a date for CONVERT(varchar, date, style).</summary>
    Public Function DateStyle(d As Date, style As Integer) As String
        Select Case style
            Case 1 : Return d.ToString("MM/dd/yy", Inv)
            Case 101 : Return d.ToString("MM/dd/yyyy", Inv)
            Case 2 : Return d.ToString("yy.MM.dd", Inv)
            Case 102 : Return d.ToString("yyyy.MM.dd", Inv)
            Case 3 : Return d.ToString("dd/MM/yy", Inv)
            Case 103 : Return d.ToString("dd/MM/yyyy", Inv)
            Case 4 : Return d.ToString("dd.MM.yy", Inv)
            Case 104 : Return d.ToString("dd.MM.yyyy", Inv)
            Case 5 : Return d.ToString("dd-MM-yy", Inv)
            Case 105 : Return d.ToString("dd-MM-yyyy", Inv)
            Case 6 : Return d.ToString("dd MMM yy", Inv)
            Case 106 : Return d.ToString("dd MMM yyyy", Inv)
            Case 108, 8 : Return d.ToString("HH:mm:ss", Inv)
            Case 110 : Return d.ToString("MM-dd-yyyy", Inv)
            Case 111 : Return d.ToString("yyyy/MM/dd", Inv)
            Case 112 : Return d.ToString("yyyyMMdd", Inv)
            Case 120, 20 : Return d.ToString("yyyy-MM-dd HH:mm:ss", Inv)
            Case 121, 21, 25 : Return DateText(d)
            Case 23 : Return d.ToString("yyyy-MM-dd", Inv)
            Case 126 : Return RoundDate(d).ToString("yyyy-MM-ddTHH:mm:ss.fff", Inv)
            Case Else
                ' Style 0/100: "Jan  5 2024 12:00AM"
                Dim h = d.Hour Mod 12
                If h = 0 Then h = 12
                Return d.ToString("MMM", Inv) & " " & d.Day.ToString().PadLeft(2) & " " & d.Year & " " &
                    h.ToString().PadLeft(2) & ":" & d.ToString("mm", Inv) & If(d.Hour < 12, "AM", "PM")
        End Select
    End Function

    ''' <summary>Converts a value to the given SQL Server type, as CONVERT or an assignment would.</summary>
    Public Function ConvertTo(v As Object, t As SqlType, Optional style As Integer = 0, Optional fromType As SqlType = Nothing) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
        If t Is Nothing Then Return v
        Select Case t.Name
            Case "int", "bigint", "smallint", "tinyint"
                Dim n As Object
                If TypeOf v Is String Then
                    Dim s = CStr(v).Trim()
                    Dim l As Long
                    If s = "" Then
                        n = 0L
                    ElseIf Long.TryParse(s, NumberStyles.AllowLeadingSign, Inv, l) Then
                        n = l
                    Else
                        Throw Fail(v, t.Name)
                    End If
                Else
                    n = ToNumber(v)
                End If
                Dim r As Long
                If TypeOf n Is Double Then
                    Dim dd = Math.Truncate(CDbl(n))
                    If Double.IsNaN(dd) OrElse Math.Abs(dd) > 9.2E+18 Then Throw New SqlError(8115, "Arithmetic overflow error converting expression to data type " & t.Name & ".")
                    r = CLng(dd)
                ElseIf TypeOf n Is Decimal Then
                    r = CLng(Decimal.Truncate(CDec(n)))
                Else
                    r = CLng(n)
                End If
                Dim lim = If(t.Name = "int", CLng(Integer.MaxValue), If(t.Name = "smallint", 32767L, If(t.Name = "tinyint", 255L, Long.MaxValue)))
                Dim low = If(t.Name = "tinyint", 0L, -lim - 1)
                If r > lim OrElse r < low Then Throw New SqlError(8115, "Arithmetic overflow error converting expression to data type " & t.Name & ".")
                Return r
            Case "bit"
                If TypeOf v Is Boolean Then Return v
                If TypeOf v Is String Then
                    Dim s = CStr(v).Trim().ToLowerInvariant()
                    If s = "true" Then Return True
                    If s = "false" Then Return False
                End If
                Dim n = ToNumber(v)
                Return CDbl(n) <> 0
            Case "float", "real"
                If TypeOf v Is String Then
                    Dim s = CStr(v).Trim()
                    Dim d As Double
                    If s = "" Then Return 0.0
                    If Double.TryParse(s, NumberStyles.Float, Inv, d) Then Return d
                    Throw Fail(v, t.Name)
                End If
                Return CDbl(ToNumber(v))
            Case "decimal", "money", "smallmoney"
                Dim n As Object
                If TypeOf v Is String Then
                    Dim s = CStr(v).Trim()
                    Dim dm As Decimal
                    If s = "" AndAlso t.Name <> "decimal" Then
                        n = 0D
                    ElseIf Decimal.TryParse(s, NumberStyles.Float, Inv, dm) Then
                        n = dm
                    Else
                        ' For decimal, a string that does not parse, the empty string included,
                        ' raises error 245 here. SQL Server raises error 8114, "Error converting
                        ' data type varchar to numeric".
                        Throw Fail(v, If(t.Name = "decimal", "numeric", t.Name))
                    End If
                Else
                    n = ToNumber(v)
                End If
                Dim r As Decimal
                Try
                    r = CDec(n)
                Catch ex As OverflowException
                    Throw New SqlError(8115, "Arithmetic overflow error converting float to data type numeric.")
                End Try
                ' Only the scale is applied here. SQL Server raises error 8115 when the integer
                ' digits exceed precision minus scale, as when converting 12345 to decimal(3,0),
                ' but this stub returns 12345 unchanged.
                Return Math.Round(r, If(t.Name = "decimal", t.Scale, 4), MidpointRounding.AwayFromZero)
            Case "datetime", "smalldatetime", "date", "datetime2", "datetimeoffset"
                Dim d = CDate(ToDate(v, style))
                If t.Name = "date" Then Return d.Date
                If t.Name = "smalldatetime" Then Return New Date(d.Year, d.Month, d.Day, d.Hour, d.Minute, 0).AddMinutes(If(d.Second >= 30, 1, 0))
                ' This stub rounds datetime2 and datetimeoffset to datetime's 1/300 second, and
                ' the Date it returns holds no offset. SQL Server keeps both types to 100
                ' nanoseconds at their default precision, and datetimeoffset also keeps its
                ' offset.
                Return RoundDate(d)
            Case "char", "varchar", "nchar", "nvarchar"
                Dim s As String
                If TypeOf v Is Date Then
                    s = If(style = 0 AndAlso fromType Is Nothing, DateStyle(CDate(v), 0), DateStyle(CDate(v), style))
                ElseIf fromType IsNot Nothing AndAlso fromType.IsDate AndAlso TypeOf v Is String Then
                    Dim d = ParseDate(CStr(v))
                    s = If(d.HasValue, DateStyle(d.Value, style), CStr(v))
                ElseIf TypeOf v Is Decimal AndAlso fromType IsNot Nothing AndAlso fromType.Name = "decimal" Then
                    s = Math.Round(CDec(v), fromType.Scale).ToString("F" & fromType.Scale, Inv)
                ElseIf TypeOf v Is Decimal AndAlso fromType IsNot Nothing AndAlso (fromType.Name = "money" OrElse fromType.Name = "smallmoney") Then
                    s = CDec(v).ToString("0.00", Inv)
                ElseIf fromType IsNot Nothing AndAlso fromType.Name = "bit" Then
                    s = If(CDbl(ToNumber(v)) <> 0, "1", "0")
                Else
                    s = ToText(v)
                End If
                ' SQL Server returns * when an int, smallint or tinyint is converted to a char or
                ' varchar too short for it. This stub cuts the digits to the length instead.
                If t.Length > 0 AndAlso s.Length > t.Length Then s = s.Substring(0, t.Length)
                If (t.Name = "char" OrElse t.Name = "nchar") AndAlso t.Length > 0 Then s = s.PadRight(t.Length)
                Return s
            Case "varbinary", "binary"
                ' This stub ignores t.Length for binary and varbinary and returns the bytes at
                ' their own length, while SQL Server fits the result to the declared n bytes.
                If TypeOf v Is Byte() Then Return v
                If TypeOf v Is String Then Return Text.Encoding.Latin1.GetBytes(CStr(v))
                ' This stub turns every Long into 8 big-endian bytes, so an int value gives 8
                ' bytes where SQL Server gives 4.
                If TypeOf v Is Long Then Return BitConverter.GetBytes(CLng(v)).Reverse().ToArray()
                Throw Fail(v, t.Name)
            Case "uniqueidentifier"
                If TypeOf v Is Guid Then Return v
                Dim g As Guid
                If Guid.TryParse(ToText(v), g) Then Return g
                Throw New SqlError(8169, "Conversion failed when converting from a character string to uniqueidentifier.")
            Case Else
                Return v
        End Select
    End Function

    ''' <summary>The value as bound into SQLite: dates as stored text, decimals as doubles, bits as 0/1.</summary>
    Public Function ToSqlite(v As Object) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
        If TypeOf v Is Date Then Return DateText(CDate(v))
        If TypeOf v Is Decimal Then Return CDbl(CDec(v))
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        If TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then Return CLng(v)
        If TypeOf v Is Single Then Return CDbl(v)
        If TypeOf v Is Guid Then Return v.ToString().ToUpperInvariant()
        Return v
    End Function

    ''' <summary>The type SQL Server would give a value with no declared type.</summary>
    Public Function TypeOfValue(v As Object) As SqlType
        If TypeOf v Is Long Then Return If(CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue, SqlType.BigInt, SqlType.Int)
        If TypeOf v Is Double Then Return SqlType.Float
        If TypeOf v Is Decimal Then Return New SqlType("decimal", 0, 38, Math.Min(10, CInt((Decimal.GetBits(CDec(v))(3) >> 16) And &HFF)))
        If TypeOf v Is Date Then Return SqlType.DateTime
        If TypeOf v Is Boolean Then Return New SqlType("bit")
        If TypeOf v Is Byte() Then Return New SqlType("varbinary", -1)
        If TypeOf v Is Guid Then Return New SqlType("uniqueidentifier")
        Return SqlType.NVarChar
    End Function

    Public Function DecimalToBig(v As Decimal, scale As Integer) As BigInteger
        Dim r = Math.Round(v, Math.Min(scale, 28), MidpointRounding.AwayFromZero)
        Dim bits = Decimal.GetBits(r)
        Dim mag = (New BigInteger(CUInt(bits(2))) << 64) Or (New BigInteger(CUInt(bits(1))) << 32) Or New BigInteger(CUInt(bits(0)))
        Dim sc = (bits(3) >> 16) And &HFF
        If sc < scale Then mag *= BigInteger.Pow(10, scale - sc)
        If sc > scale Then mag /= BigInteger.Pow(10, sc - scale)
        Return mag
    End Function
End Module
