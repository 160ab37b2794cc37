' Stands in for SQL Server: the TDS 7.4 side. Packets, PRELOGIN, LOGIN7 (SQL login, or SSPI as a plain stand-in
' for Windows sign-in), SQL batches, RPC (stored procedures by name, sp_executesql), transaction manager requests,
' the reset-connection bit, attention, and the tokens of the responses (COLMETADATA, ROW, DONE*, ERROR, ENVCHANGE, ...).
Imports System.Net.Sockets
Imports System.Numerics
Imports System.Text

''' <summary>Reads TDS data: little-endian numbers, UCS-2 strings.</summary>
Public Class TdsIn
    Public ReadOnly Data As Byte()
    Public Pos As Integer
    Public Sub New(data As Byte(), Optional pos As Integer = 0)
        Me.Data = data
        Me.Pos = pos
    End Sub
    Public ReadOnly Property EOF As Boolean
        Get
            Return Pos >= Data.Length
        End Get
    End Property
    Public Function U8() As Byte
        Pos += 1
        Return Data(Pos - 1)
    End Function
    Public Function U16() As Integer
        Pos += 2
        Return BitConverter.ToUInt16(Data, Pos - 2)
    End Function
    Public Function U32() As UInteger
        Pos += 4
        Return BitConverter.ToUInt32(Data, Pos - 4)
    End Function
    Public Function I32() As Integer
        Pos += 4
        Return BitConverter.ToInt32(Data, Pos - 4)
    End Function
    Public Function I64() As Long
        Pos += 8
        Return BitConverter.ToInt64(Data, Pos - 8)
    End Function
    Public Function Bytes(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Array.Copy(Data, Pos, b, 0, n)
        Pos += n
        Return b
    End Function
    Public Function Ucs(chars As Integer) As String
        Dim s = Encoding.Unicode.GetString(Data, Pos, chars * 2)
        Pos += chars * 2
        Return s
    End Function
    Public Function BVarChar() As String
        Return Ucs(U8())
    End Function
    ''' <summary>Skips ALL_HEADERS at the start of a batch, RPC or transaction manager request.</summary>
    Public Sub SkipAllHeaders()
        Dim total = BitConverter.ToUInt32(Data, Pos)
        Pos += CInt(total)
    End Sub
End Class

''' <summary>Builds a TDS response.</summary>
Public Class TdsOut
    Public ReadOnly Buf As New IO.MemoryStream
    Public Sub U8(v As Integer)
        Buf.WriteByte(CByte(v And &HFF))
    End Sub
    Public Sub U16(v As Integer)
        U8(v) : U8(v >> 8)
    End Sub
    Public Sub I32(v As Integer)
        Buf.Write(BitConverter.GetBytes(v), 0, 4)
    End Sub
    Public Sub U32(v As UInteger)
        Buf.Write(BitConverter.GetBytes(v), 0, 4)
    End Sub
    Public Sub I64(v As Long)
        Buf.Write(BitConverter.GetBytes(v), 0, 8)
    End Sub
    Public Sub Bytes(b As Byte())
        Buf.Write(b, 0, b.Length)
    End Sub
    Public Sub Ucs(s As String)
        Bytes(Encoding.Unicode.GetBytes(s))
    End Sub
    Public Sub BVarChar(s As String)
        U8(s.Length) : Ucs(s)
    End Sub
    Public Sub UsVarChar(s As String)
        U16(s.Length) : Ucs(s)
    End Sub

    Public Sub Done(token As Integer, status As Integer, curCmd As Integer, count As Long)
        U8(token) : U16(status) : U16(curCmd) : I64(count)
    End Sub

    Public Sub Message(token As Integer, number As Integer, cls As Byte, msg As String, proc As String, line As Integer)
        Dim server = Environment.MachineName
        U8(token)
        U16(4 + 1 + 1 + 2 + msg.Length * 2 + 1 + server.Length * 2 + 1 + proc.Length * 2 + 4)
        I32(number) : U8(1) : U8(cls)
        UsVarChar(msg) : BVarChar(server) : BVarChar(proc) : I32(line)
    End Sub

    Public Sub EnvChange(type As Integer, newValue As String, oldValue As String)
        U8(&HE3) : U16(1 + 1 + newValue.Length * 2 + 1 + oldValue.Length * 2)
        U8(type) : BVarChar(newValue) : BVarChar(oldValue)
    End Sub

    Public Sub EnvChangeBytes(type As Integer, newValue As Byte(), oldValue As Byte())
        U8(&HE3) : U16(1 + 1 + newValue.Length + 1 + oldValue.Length)
        U8(type) : U8(newValue.Length) : Bytes(newValue) : U8(oldValue.Length) : Bytes(oldValue)
    End Sub
End Class

''' <summary>A TYPE_INFO: how a column or parameter value is typed on the wire.</summary>
Public Class TdsType
    Public Code As Byte
    Public MaxLen As Integer
    Public Precision As Byte
    Public Scale As Byte
    Public Collation As Byte()
    Public Raw As Byte()

    Public Shared ReadOnly DefaultCollation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Public Shared ReadOnly Ansi As Encoding = GetAnsi()

    Private Shared Function GetAnsi() As Encoding
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Return Encoding.GetEncoding(1252)
    End Function

    ''' <summary>The TYPE_INFO the stand-in sends for a result column of the given SQL Server type.</summary>
    Public Shared Function FromSql(t As SqlType) As TdsType
        Dim x As New TdsType
        ' Every date and time type is sent as an 8-byte datetime column, any type not listed here
        ' (such as varchar, char or text) as nvarchar with the default collation, and every
        ' decimal with precision 38. SQL Server instead describes each column with its own type:
        ' date as date, datetime2 with its scale, varchar as single-byte text in the column's
        ' collation, and decimal with its declared precision.
        Select Case t.Name
            Case "int" : x.Code = &H26 : x.MaxLen = 4
            Case "bigint" : x.Code = &H26 : x.MaxLen = 8
            Case "smallint" : x.Code = &H26 : x.MaxLen = 2
            Case "tinyint" : x.Code = &H26 : x.MaxLen = 1
            Case "bit" : x.Code = &H68 : x.MaxLen = 1
            Case "float" : x.Code = &H6D : x.MaxLen = 8
            Case "real" : x.Code = &H6D : x.MaxLen = 4
            Case "decimal" : x.Code = &H6A : x.MaxLen = 17 : x.Precision = 38 : x.Scale = CByte(Math.Min(38, t.Scale))
            Case "money" : x.Code = &H6E : x.MaxLen = 8
            Case "smallmoney" : x.Code = &H6E : x.MaxLen = 4
            Case "datetime", "smalldatetime", "date", "datetime2", "datetimeoffset" : x.Code = &H6F : x.MaxLen = 8
            Case "binary", "varbinary"
                x.Code = &HA5 : x.MaxLen = If(t.Length > 0 AndAlso t.Length <= 8000, t.Length, -1)
            Case "uniqueidentifier" : x.Code = &H24 : x.MaxLen = 16
            Case Else
                x.Code = &HE7 : x.Collation = DefaultCollation
                x.MaxLen = If(t.Length > 0 AndAlso t.Length <= 4000, t.Length * 2, If(t.Length = -1 OrElse t.Length > 4000, -1, 8000))
        End Select
        Return x
    End Function

    ''' <summary>The SQL Server type a client parameter of this TYPE_INFO stands for.</summary>
    Public Function ToSql() As SqlType
        Select Case Code
            Case &H26, &H30, &H34, &H38, &H7F
                Dim n = If(Code = &H26, MaxLen, If(Code = &H30, 1, If(Code = &H34, 2, If(Code = &H38, 4, 8))))
                Return New SqlType(If(n = 1, "tinyint", If(n = 2, "smallint", If(n = 4, "int", "bigint"))))
            Case &H68, &H32 : Return New SqlType("bit")
            Case &H6D, &H3E, &H3B : Return New SqlType(If(MaxLen = 4 OrElse Code = &H3B, "real", "float"))
            Case &H6A, &H6C : Return New SqlType("decimal", 0, Precision, Scale)
            Case &H6E, &H3C, &H7A : Return New SqlType(If(MaxLen = 4 OrElse Code = &H7A, "smallmoney", "money"))
            Case &H6F, &H3D, &H3A, &H28, &H2A, &H2B : Return New SqlType("datetime")
            Case &HE7, &HEF : Return New SqlType(If(Code = &HE7, "nvarchar", "nchar"), If(MaxLen = -1, -1, MaxLen \ 2))
            Case &HA7, &HAF : Return New SqlType(If(Code = &HA7, "varchar", "char"), MaxLen)
            Case &HA5, &HAD : Return New SqlType(If(Code = &HA5, "varbinary", "binary"), MaxLen)
            Case &H22 : Return New SqlType("varbinary", -1)
            Case &H23 : Return New SqlType("varchar", -1)
            Case &H63, &HF1 : Return New SqlType("nvarchar", -1)
            Case &H24 : Return New SqlType("uniqueidentifier")
            Case &H29 : Return New SqlType("varchar", 16)
            Case Else : Return SqlType.NVarChar
        End Select
    End Function

    Public Shared Function Read(r As TdsIn) As TdsType
        Dim start = r.Pos
        Dim x As New TdsType With {.Code = r.U8()}
        Select Case x.Code
            Case &H1F : x.MaxLen = 0
            Case &H30, &H32 : x.MaxLen = 1
            Case &H34 : x.MaxLen = 2
            Case &H38, &H3A, &H3B, &H7A : x.MaxLen = 4
            Case &H3C, &H3D, &H3E, &H7F : x.MaxLen = 8
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24 : x.MaxLen = r.U8()
            Case &H6A, &H6C : x.MaxLen = r.U8() : x.Precision = r.U8() : x.Scale = r.U8()
            Case &H28
            Case &H29, &H2A, &H2B : x.Scale = r.U8()
            Case &HA5, &HAD
                x.MaxLen = r.U16() : If x.MaxLen = &HFFFF Then x.MaxLen = -1
            Case &HA7, &HAF, &HE7, &HEF
                x.MaxLen = r.U16() : If x.MaxLen = &HFFFF Then x.MaxLen = -1
                x.Collation = r.Bytes(5)
            Case &H22 : x.MaxLen = CInt(Math.Min(r.U32(), Integer.MaxValue))
            Case &H23, &H63 : x.MaxLen = CInt(Math.Min(r.U32(), Integer.MaxValue)) : x.Collation = r.Bytes(5)
            Case &HF1
                x.MaxLen = -1
                If r.U8() <> 0 Then r.BVarChar() : r.BVarChar() : r.Ucs(r.U16())
            Case Else
                Throw New SqlError(8009, "The incoming tabular data stream (TDS) remote procedure call (RPC) protocol stream is incorrect. Type 0x" & x.Code.ToString("X2") & " is not supported by the stand-in.")
        End Select
        x.Raw = New Byte(r.Pos - start - 1) {}
        Array.Copy(r.Data, start, x.Raw, 0, x.Raw.Length)
        Return x
    End Function

    ''' <summary>
    ''' Single-byte text is always decoded and encoded with code page 1252 here, ignoring the
    ''' collation bytes in the TYPE_INFO. SQL Server uses the code page of the collation that was
    ''' actually sent.
    ''' </summary>
    Private Function TextEncoding() As Encoding
        Return If(Code = &HA7 OrElse Code = &HAF OrElse Code = &H23, Ansi, Encoding.Unicode)
    End Function

    Private Shared Function Plp(r As TdsIn) As Byte()
        Dim total = r.I64()
        If total = -1 Then Return Nothing
        Dim ms As New IO.MemoryStream
        Do
            Dim n = CInt(r.U32())
            If n = 0 Then Exit Do
            ms.Write(r.Bytes(n), 0, n)
        Loop
        Return ms.ToArray()
    End Function

    Private Shared Function TimeOf(r As TdsIn, len As Integer, scale As Integer) As TimeSpan
        Dim v As Long = 0
        For i = 0 To len - 1 : v = v Or (CLng(r.U8()) << (8 * i)) : Next
        Return New TimeSpan(v * CLng(Math.Pow(10, 7 - scale)))
    End Function

    Private Shared Function DateOf(r As TdsIn) As Date
        Dim days = r.U8() Or (CInt(r.U8()) << 8) Or (CInt(r.U8()) << 16)
        Return New Date(1, 1, 1).AddDays(days)
    End Function

    ''' <summary>Reads a parameter value of this type (RPC form).</summary>
    Public Function ReadValue(r As TdsIn) As Object
        Select Case Code
            Case &H1F : Return Nothing
            Case &H30 : Return CLng(r.U8())
            Case &H34 : Return CLng(BitConverter.ToInt16(r.Bytes(2), 0))
            Case &H38 : Return CLng(r.I32())
            Case &H7F : Return r.I64()
            Case &H32 : Return r.U8() <> 0
            Case &H3B : Return CDbl(BitConverter.ToSingle(r.Bytes(4), 0))
            Case &H3E : Return BitConverter.ToDouble(r.Bytes(8), 0)
            Case &H3C, &H7A, &H3D, &H3A
                Return FixedValue(r, If(Code = &H3C OrElse Code = &H3D, 8, 4))
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24, &H6A, &H6C
                Dim n = r.U8()
                If n = 0 Then Return Nothing
                Select Case Code
                    Case &H26
                        Select Case n
                            Case 1 : Return CLng(r.U8())
                            Case 2 : Return CLng(BitConverter.ToInt16(r.Bytes(2), 0))
                            Case 4 : Return CLng(r.I32())
                            Case Else : Return r.I64()
                        End Select
                    Case &H68 : Return r.U8() <> 0
                    Case &H6D : Return If(n = 4, CDbl(BitConverter.ToSingle(r.Bytes(4), 0)), BitConverter.ToDouble(r.Bytes(8), 0))
                    Case &H24 : Return New Guid(r.Bytes(16))
                    Case &H6E, &H6F : Return FixedValue(r, n)
                    Case Else
                        Dim sign = r.U8()
                        Dim mag = New BigInteger(r.Bytes(n - 1).Concat({CByte(0)}).ToArray())
                        Dim d = CDec(mag) / CDec(BigInteger.Pow(10, Scale))
                        Return If(sign = 0, -d, d)
                End Select
            Case &H28
                If r.U8() = 0 Then Return Nothing
                Return DateOf(r)
            Case &H29, &H2A, &H2B
                Dim n = r.U8()
                If n = 0 Then Return Nothing
                Dim tl = If(Scale <= 2, 3, If(Scale <= 4, 4, 5))
                Dim t = TimeOf(r, tl, Scale)
                If Code = &H29 Then Return t.ToString("hh\:mm\:ss\.fffffff")
                Dim d = DateOf(r).Add(t)
                If Code = &H2B Then d = d.AddMinutes(BitConverter.ToInt16(r.Bytes(2), 0))
                Return d
            Case &HA5, &HAD, &HA7, &HAF, &HE7, &HEF, &HF1
                Dim b As Byte()
                If MaxLen = -1 Then
                    b = Plp(r)
                Else
                    Dim n = r.U16()
                    If n = &HFFFF Then Return Nothing
                    b = r.Bytes(n)
                End If
                If b Is Nothing Then Return Nothing
                If Code = &HA5 OrElse Code = &HAD Then Return b
                Dim s = TextEncoding().GetString(b)
                If Code = &HF1 AndAlso s.Length > 0 AndAlso s(0) = ChrW(&HFEFF) Then s = s.Substring(1)
                Return s
            Case &H22, &H23, &H63
                Dim n = r.U32()
                If n = UInteger.MaxValue Then Return Nothing
                Dim b = r.Bytes(CInt(n))
                If Code = &H22 Then Return b
                Return TextEncoding().GetString(b)
        End Select
        Return Nothing
    End Function

    Private Function FixedValue(r As TdsIn, n As Integer) As Object
        Select Case Code
            Case &H6E, &H3C, &H7A
                If n = 4 Then Return CDec(r.I32()) / 10000D
                Dim hi = CLng(r.I32()), lo = CLng(r.U32())
                Return CDec((hi << 32) Or lo) / 10000D
            Case Else
                If n = 4 Then
                    Dim days = r.U16(), mins = r.U16()
                    Return BaseDate.AddDays(days).AddMinutes(mins)
                End If
                Dim dd = r.I32(), ticks = r.U32()
                Return RoundDate(BaseDate.AddDays(dd).AddTicks(CLng(Math.Round(ticks * 10000000.0 / 300))))
        End Select
    End Function

    Public Sub WriteInfo(w As TdsOut)
        If Raw IsNot Nothing Then w.Bytes(Raw) : Return
        w.U8(Code)
        Select Case Code
            Case &H6A, &H6C : w.U8(MaxLen) : w.U8(Precision) : w.U8(Scale)
            Case &HE7, &HA7 : w.U16(If(MaxLen = -1, &HFFFF, MaxLen)) : w.Bytes(Collation)
            Case &HA5 : w.U16(If(MaxLen = -1, &HFFFF, MaxLen))
            Case Else : w.U8(MaxLen)
        End Select
    End Sub

    Private Shared Sub WritePlp(w As TdsOut, b As Byte())
        If b Is Nothing Then w.I64(-1) : Return
        w.I64(b.Length)
        If b.Length > 0 Then w.U32(CUInt(b.Length)) : w.Bytes(b)
        w.U32(0)
    End Sub

    ''' <summary>Writes a value (already converted to this type's SQL Server type) in ROW / RETURNVALUE form.</summary>
    Public Sub WriteValue(w As TdsOut, v As Object)
        Select Case Code
            Case &H26, &H30, &H34, &H38, &H7F
                Dim n = If(Code = &H26, MaxLen, If(Code = &H30, 1, If(Code = &H34, 2, If(Code = &H38, 4, 8))))
                If Code = &H26 Then
                    If v Is Nothing Then w.U8(0) : Return
                    w.U8(n)
                End If
                Dim b = BitConverter.GetBytes(CLng(If(v, 0L)))
                w.Buf.Write(b, 0, n)
            Case &H68, &H32
                If Code = &H68 Then
                    If v Is Nothing Then w.U8(0) : Return
                    w.U8(1)
                End If
                w.U8(If(CBool(If(v, False)), 1, 0))
            Case &H6D, &H3E, &H3B
                Dim n = If(Code = &H6D, MaxLen, If(Code = &H3E, 8, 4))
                If Code = &H6D Then
                    If v Is Nothing Then w.U8(0) : Return
                    w.U8(n)
                End If
                If n = 4 Then w.Bytes(BitConverter.GetBytes(CSng(If(v, 0.0)))) Else w.Bytes(BitConverter.GetBytes(CDbl(If(v, 0.0))))
            Case &H6A, &H6C
                If v Is Nothing Then w.U8(0) : Return
                Dim d = CDec(v)
                Dim mag = DecimalToBig(Math.Abs(d), Scale)
                Dim b = mag.ToByteArray()
                Dim n = MaxLen - 1
                w.U8(MaxLen) : w.U8(If(d < 0, 0, 1))
                For i = 0 To n - 1 : w.U8(If(i < b.Length, b(i), 0)) : Next
            Case &H6E, &H3C, &H7A
                Dim n = If(Code = &H6E, MaxLen, If(Code = &H3C, 8, 4))
                If Code = &H6E Then
                    If v Is Nothing Then w.U8(0) : Return
                    w.U8(n)
                End If
                Dim units = CLng(Math.Round(CDec(If(v, 0D)) * 10000D))
                If n = 4 Then
                    w.I32(CInt(units))
                Else
                    w.I32(CInt(units >> 32)) : w.U32(CUInt(units And &HFFFFFFFFL))
                End If
            Case &H6F, &H3D, &H3A
                Dim n = If(Code = &H6F, MaxLen, If(Code = &H3D, 8, 4))
                If Code = &H6F Then
                    If v Is Nothing Then w.U8(0) : Return
                    w.U8(n)
                End If
                Dim d = RoundDate(CDate(If(v, BaseDate)))
                If n = 4 Then
                    w.U16(CInt((d.Date - BaseDate).TotalDays)) : w.U16(d.Hour * 60 + d.Minute)
                Else
                    w.I32(CInt((d.Date - BaseDate).TotalDays))
                    w.U32(CUInt(Math.Round(d.TimeOfDay.Ticks * 300.0 / 10000000)))
                End If
            Case &H28
                If v Is Nothing Then w.U8(0) : Return
                Dim days = CInt((CDate(v).Date - New Date(1, 1, 1)).TotalDays)
                w.U8(3) : w.U8(days) : w.U8(days >> 8) : w.U8(days >> 16)
            Case &H2A, &H29
                If v Is Nothing Then w.U8(0) : Return
                Dim d = If(TypeOf v Is Date, CDate(v), BaseDate)
                Dim tl = If(Scale <= 2, 3, If(Scale <= 4, 4, 5))
                Dim t = d.TimeOfDay.Ticks \ CLng(Math.Pow(10, 7 - Scale))
                w.U8(tl + If(Code = &H2A, 3, 0))
                For i = 0 To tl - 1 : w.U8(CInt((t >> (8 * i)) And &HFF)) : Next
                If Code = &H2A Then
                    Dim days = CInt((d.Date - New Date(1, 1, 1)).TotalDays)
                    w.U8(days) : w.U8(days >> 8) : w.U8(days >> 16)
                End If
            Case &H24
                If v Is Nothing Then w.U8(0) : Return
                w.U8(16) : w.Bytes(CType(v, Guid).ToByteArray())
            Case &HA5, &HAD, &HA7, &HAF, &HE7, &HEF
                Dim b As Byte() = Nothing
                If v IsNot Nothing Then
                    b = If(TypeOf v Is Byte(), CType(v, Byte()), TextEncoding().GetBytes(ToText(v)))
                    If MaxLen > 0 AndAlso b.Length > MaxLen Then b = b.Take(MaxLen).ToArray()
                End If
                If MaxLen = -1 Then
                    WritePlp(w, b)
                ElseIf b Is Nothing Then
                    w.U16(&HFFFF)
                Else
                    w.U16(b.Length) : w.Bytes(b)
                End If
            Case Else
                Throw New SqlError(8009, "The stand-in cannot send a value of TDS type 0x" & Code.ToString("X2") & ".")
        End Select
    End Sub
End Class

''' <summary>Writes what a session produces as TDS tokens; DONEINPROC instead of DONE inside an RPC.</summary>
Public Class TdsSink
    Inherits ResultSink
    Private ReadOnly W As TdsOut
    Private ReadOnly InProc As Boolean

    Public Sub New(w As TdsOut, inProc As Boolean)
        Me.W = w
        Me.InProc = inProc
    End Sub

    Public Overrides Sub Rows(cols As List(Of ResultColumn), rows As List(Of Object()))
        Dim types = cols.Select(Function(c) TdsType.FromSql(c.Type)).ToList()
        W.U8(&H81) : W.U16(cols.Count)
        For i = 0 To cols.Count - 1
            ' The user type and column flags are the same fixed values for every column, whatever
            ' its nullability or other properties. SQL Server fills them from each column's
            ' definition.
            W.U32(0) : W.U16(&H9)
            types(i).WriteInfo(W)
            W.BVarChar(cols(i).Name)
        Next
        For Each r In rows
            W.U8(&HD1)
            For i = 0 To cols.Count - 1 : types(i).WriteValue(W, r(i)) : Next
        Next
    End Sub

    Public Overrides Sub Done(curCmd As Integer, count As Long, counted As Boolean)
        W.Done(If(InProc, &HFF, &HFD), &H1 Or If(counted, &H10, 0), curCmd, If(counted, count, 0))
    End Sub

    Public Overrides Sub Info(message As String)
        W.Message(&HAB, 0, 0, message, "", 1)
    End Sub

    Public Overrides Sub TranChanged(kind As Integer, oldDesc As Long, newDesc As Long)
        If kind = 8 Then
            W.EnvChangeBytes(8, BitConverter.GetBytes(newDesc), {})
        Else
            W.EnvChangeBytes(kind, {}, BitConverter.GetBytes(oldDesc))
        End If
    End Sub

    Public Overrides Sub DatabaseChanged(newDb As String, oldDb As String)
        W.EnvChange(1, newDb, oldDb)
        W.Message(&HAB, 5701, 0, "Changed database context to '" & newDb & "'.", "", 1)
    End Sub
End Class

''' <summary>One client connection.</summary>
Public Class TdsConnection
    Private ReadOnly Client As TcpClient
    Private ReadOnly Net As NetworkStream
    Private PacketSize As Integer = 4096
    Private ReadOnly Session As Session
    Private ReadOnly Login As String
    Private ReadOnly Password As String
    Private Shared NextSpid As Integer = 50
    Private PacketId As Integer

    Public Sub New(client As TcpClient, login As String, password As String)
        Me.Client = client
        Net = client.GetStream()
        Me.Login = login
        Me.Password = password
        Session = New Session(Threading.Interlocked.Increment(NextSpid))
    End Sub

    Private Function ReadExact(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Dim got = 0
        While got < n
            Dim k = Net.Read(b, got, n - got)
            If k <= 0 Then Return Nothing
            got += k
        End While
        Return b
    End Function

    ''' <summary>Reads one message (all packets up to EOM): its type, whether the reset-connection bit is set, and its data.</summary>
    Private Function ReadMessage(ByRef type As Integer, ByRef reset As Boolean) As Byte()
        Dim ms As New IO.MemoryStream
        Dim first = True
        Do
            Dim h = ReadExact(8)
            If h Is Nothing Then Return Nothing
            Dim len = (CInt(h(2)) << 8) Or h(3)
            Dim body = ReadExact(len - 8)
            If body Is Nothing Then Return Nothing
            If first Then
                type = h(0)
                reset = (h(1) And &H8) <> 0
                first = False
            End If
            ms.Write(body, 0, body.Length)
            If (h(1) And &H1) <> 0 Then Exit Do
        Loop
        Return ms.ToArray()
    End Function

    Private Sub Send(w As TdsOut, Optional type As Integer = 4)
        Dim data = w.Buf.ToArray()
        Dim max = PacketSize - 8
        Dim pos = 0
        Do
            Dim n = Math.Min(max, data.Length - pos)
            Dim last = pos + n >= data.Length
            Dim h As Byte() = {CByte(type), CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And &HFF), CByte(Session.Spid >> 8), CByte(Session.Spid And &HFF), CByte(PacketId And &HFF), 0}
            PacketId += 1
            Net.Write(h, 0, 8)
            Net.Write(data, pos, n)
            pos += n
            If last Then Exit Do
        Loop
        Net.Flush()
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Integer, reset As Boolean
                Dim msg = ReadMessage(type, reset)
                If msg Is Nothing Then Exit Do
                Select Case type
                    Case &H12 : Prelogin()
                    Case &H10 : If Not Login7(msg) Then Exit Do
                    Case &H1, &H3, &HE
                        Dim w As New TdsOut
                        Try
                            If reset Then Session.Reset()
                            If type = &H1 Then Batch(msg, w) Else If type = &H3 Then Rpc(msg, w) Else TransactionRequest(msg, w)
                        Catch ex As SqlError
                            ErrorToken(w, ex)
                            w.Done(&HFD, &H2, 0, 0)
                        End Try
                        Send(w)
                    Case &H6
                        Dim w As New TdsOut
                        ' The attention reply is sent at once and cancels nothing, since each
                        ' request has already been answered before the next message is read. SQL
                        ' Server stops the running request before it acknowledges the attention.
                        w.Done(&HFD, &H20, 0, 0)
                        Send(w)
                    ' Any other message type, bulk load included, ends the connection here. SQL
                    ' Server accepts bulk load requests.
                    Case Else
                        Exit Do
                End Select
            Loop
        Catch ex As IO.IOException
        Catch ex As ObjectDisposedException
        Catch ex As Exception
            Console.Error.WriteLine("SqlServer stand-in: connection " & Session.Spid & ": " & ex.ToString())
        Finally
            Try
                If Session.Conn IsNot Nothing AndAlso Session.TranCount > 0 Then Session.RollbackTran()
            Catch
            End Try
            Session.Close()
            Client.Close()
        End Try
    End Sub

    Private Sub Prelogin()
        Dim w As New TdsOut
        ' Every PRELOGIN gets the same fixed reply, and the options the client sent are never
        ' read. SQL Server's reply depends on the client's options, encryption among them.
        Dim opts = {New Byte() {&HF, &H0, &H7, &HD0, 0, 0}, New Byte() {&H2}, New Byte() {0}, New Byte() {0}}
        Dim tokens = {0, 1, 2, 4}
        Dim off = tokens.Length * 5 + 1
        For i = 0 To tokens.Length - 1
            w.U8(tokens(i)) : w.U8(off >> 8) : w.U8(off And &HFF) : w.U8(0) : w.U8(opts(i).Length)
            off += opts(i).Length
        Next
        w.U8(&HFF)
        For Each o In opts : w.Bytes(o) : Next
        Send(w)
    End Sub

    Private Shared Function LoginString(d As Byte(), at As Integer) As String
        Dim ib = BitConverter.ToUInt16(d, at), cch = BitConverter.ToUInt16(d, at + 2)
        Return Encoding.Unicode.GetString(d, ib, cch * 2)
    End Function

    Private Sub LoginFailed(user As String, Optional extra As SqlError = Nothing)
        Dim w As New TdsOut
        If extra IsNot Nothing Then w.Message(&HAA, extra.Number, 11, extra.Message, "", 1)
        w.Message(&HAA, 18456, 14, "Login failed for user '" & user & "'.", "", 1)
        w.Done(&HFD, &H2, 0, 0)
        Send(w)
    End Sub

    Private Function Login7(d As Byte()) As Boolean
        Dim requested = CInt(BitConverter.ToUInt32(d, 8))
        Dim opt2 = d(25)
        Dim user = LoginString(d, 40)
        Dim ibPw = BitConverter.ToUInt16(d, 44), cchPw = BitConverter.ToUInt16(d, 46)
        Dim pw = New Byte(cchPw * 2 - 1) {}
        For i = 0 To pw.Length - 1
            Dim x = d(ibPw + i) Xor &HA5
            pw(i) = CByte(((x << 4) Or (x >> 4)) And &HFF)
        Next
        Dim password = Encoding.Unicode.GetString(pw)
        Dim db = LoginString(d, 68)
        If (opt2 And &H80) <> 0 Then
            ' Integrated security: an NTLM exchange stands in for Windows sign-in.
            Dim ib = BitConverter.ToUInt16(d, 78)
            Dim cb = CInt(BitConverter.ToUInt16(d, 80))
            If cb = &HFFFF Then cb = CInt(BitConverter.ToUInt32(d, 90))
            Dim token = New Byte(cb - 1) {}
            Array.Copy(d, ib, token, 0, cb)
            Dim sspi As New Ntlm
            Dim challenge = sspi.Challenge(token)
            If challenge Is Nothing Then
                LoginFailed("")
                Return False
            End If
            Dim w0 As New TdsOut
            w0.U8(&HED) : w0.U16(challenge.Length) : w0.Bytes(challenge)
            Send(w0)
            Dim t As Integer, rs As Boolean
            Dim answer = ReadMessage(t, rs)
            If answer Is Nothing OrElse t <> &H11 Then Return False
            user = sspi.Authenticate(answer)
            If user Is Nothing Then
                LoginFailed("")
                Return False
            End If
        ElseIf Not (String.Equals(user, Login, StringComparison.OrdinalIgnoreCase) AndAlso password = Me.Password) Then
            LoginFailed(user)
            Return False
        End If
        ' A login that names no database is put in master. SQL Server uses the login's default
        ' database instead.
        If db = "" Then db = "master"
        Try
            Session.Open(db)
        Catch ex As SqlError
            LoginFailed(user, New SqlError(4060, "Cannot open database """ & db & """ requested by the login. The login failed."))
            Return False
        End Try
        Session.LoginDb = db
        Session.LoginName = user
        PacketSize = Math.Max(512, Math.Min(32767, If(requested = 0, 4096, requested)))
        Dim w As New TdsOut
        w.EnvChange(1, db, "master")
        w.Message(&HAB, 5701, 0, "Changed database context to '" & db & "'.", "", 1)
        w.EnvChangeBytes(7, TdsType.DefaultCollation, {})
        w.EnvChange(2, "us_english", "")
        Dim prog = "Microsoft SQL Server"
        w.U8(&HAD) : w.U16(1 + 4 + 1 + prog.Length * 2 + 4)
        w.U8(1) : w.U8(&H74) : w.U8(0) : w.U8(0) : w.U8(4)
        w.BVarChar(prog)
        w.U8(15) : w.U8(0) : w.U8(&H7) : w.U8(&HD0)
        w.EnvChange(4, PacketSize.ToString(), PacketSize.ToString())
        w.Done(&HFD, 0, 0, 0)
        Send(w)
        Return True
    End Function

    Private Sub ErrorToken(w As TdsOut, ex As SqlError)
        w.Message(&HAA, ex.Number, ex.ErrClass, ex.Message, If(ex.ProcName, ""), Math.Max(1, ex.LineNumber))
    End Sub

    Private Shared Function Wrap(ex As Exception) As SqlError
        If TypeOf ex Is SqlError Then Return CType(ex, SqlError)
        If TypeOf ex Is Microsoft.Data.Sqlite.SqliteException Then Return Session.MapError(ex.Message)
        Return New SqlError(50000, ex.Message)
    End Function

    Private Sub Batch(d As Byte(), w As TdsOut)
        Dim r As New TdsIn(d)
        r.SkipAllHeaders()
        Dim text = Encoding.Unicode.GetString(d, r.Pos, d.Length - r.Pos)
        Session.Sink = New TdsSink(w, False)
        Dim status = 0
        Try
            Session.ExecBatch(text, New Frame)
        Catch ex As Exception
            ErrorToken(w, Wrap(ex))
            status = &H2
        End Try
        w.Done(&HFD, status, 0, 0)
    End Sub

    Private Class RpcParam
        Public Name As String
        Public Status As Integer
        Public Type As TdsType
        Public Value As Object
        Public Arg As ProcArg
    End Class

    Private Sub Rpc(d As Byte(), w As TdsOut)
        Dim r As New TdsIn(d)
        r.SkipAllHeaders()
        While Not r.EOF
            Dim nameLen = r.U16()
            Dim name As String = Nothing, procId = 0
            If nameLen = &HFFFF Then procId = r.U16() Else name = r.Ucs(nameLen)
            r.U16()
            Dim ps As New List(Of RpcParam)
            While Not r.EOF
                If r.Data(r.Pos) = &HFF OrElse r.Data(r.Pos) = &H80 Then r.U8() : Exit While
                Dim p As New RpcParam With {.Name = r.BVarChar(), .Status = r.U8()}
                p.Type = TdsType.Read(r)
                p.Value = p.Type.ReadValue(r)
                ps.Add(p)
            End While
            RunRpc(name, procId, ps, w)
        End While
    End Sub

    Private Sub RunRpc(name As String, procId As Integer, ps As List(Of RpcParam), w As TdsOut)
        Session.Sink = New TdsSink(w, True)
        Dim status = 0
        Dim ok = True
        Try
            For Each p In ps
                p.Arg = New ProcArg With {.Name = If(p.Name = "", Nothing, p.Name), .Value = p.Value, .IsOutput = (p.Status And 1) <> 0}
            Next
            If procId = 10 OrElse (name IsNot Nothing AndAlso Session.CleanName(name).Equals("sp_executesql", StringComparison.OrdinalIgnoreCase)) Then
                Dim stmt = If(ps.Count > 0, ToText(ps(0).Value), "")
                Dim declIndex = If(ps.Count > 1 AndAlso ps(1).Arg.Name Is Nothing, 1, -1)
                Dim decl = If(declIndex = 1, ToText(ps(1).Value), Nothing)
                Session.ExecuteSql(stmt, decl, ps.Skip(If(declIndex = 1, 2, 1)).Select(Function(p) p.Arg).ToList())
            ElseIf procId <> 0 Then
                Throw Translator.Unsupported("RPC procedure id " & procId)
            Else
                status = Session.CallProc(name, ps.Select(Function(p) p.Arg).ToList())
            End If
        Catch ex As Exception
            ErrorToken(w, Wrap(ex))
            w.Done(&HFF, &H2, 0, 0)
            ok = False
        End Try
        w.U8(&H79) : w.I32(status)
        If ok Then
            For i = 0 To ps.Count - 1
                Dim p = ps(i)
                If (p.Status And 1) = 0 Then Continue For
                Dim v As Object
                Try
                    v = ConvertTo(p.Arg.Value, p.Type.ToSql())
                Catch ex As SqlError
                    v = Nothing
                End Try
                w.U8(&HAC) : w.U16(i) : w.BVarChar(p.Name) : w.U8(1) : w.U32(0) : w.U16(&H9)
                p.Type.WriteInfo(w)
                p.Type.WriteValue(w, v)
            Next
        End If
        w.Done(&HFE, If(ok, 0, &H2), &HE0, 0)
    End Sub

    Private Sub TransactionRequest(d As Byte(), w As TdsOut)
        Dim r As New TdsIn(d)
        r.SkipAllHeaders()
        Dim kind = r.U16()
        Session.Sink = New TdsSink(w, False)
        Select Case kind
            Case 5
                ' The isolation level and transaction name that follow in a begin request are
                ' never read here. SQL Server applies them to the new transaction.
                Session.BeginTran()
            Case 7, 8
                r.BVarChar()
                Dim flags = If(r.EOF, 0, r.U8())
                If kind = 7 Then
                    If Session.TranCount = 0 Then Session.CommitTran()
                    While Session.TranCount > 0 : Session.CommitTran() : End While
                Else
                    Session.RollbackTran()
                End If
                If (flags And 1) <> 0 Then Session.BeginTran()
            Case Else
                Throw Translator.Unsupported("transaction manager request " & kind & " (savepoints, distributed transactions)")
        End Select
        w.Done(&HFD, 0, 0, 0)
    End Sub
End Class
