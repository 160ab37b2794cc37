' Stands in for SQL Server's Windows sign-in (Integrated Security / SSPI): the server side of an NTLM exchange,
' plain or wrapped in SPNEGO. It issues a fresh challenge and accepts the signed-in user the client names;
' there is no domain controller here to check the response against.
Imports System.Text

Public Class Ntlm
    Private Shared ReadOnly NtlmOid As Byte() = {&H2B, &H6, &H1, &H4, &H1, &H82, &H37, &H2, &H2, &HA}
    Private Shared ReadOnly Signature As Byte() = Encoding.ASCII.GetBytes("NTLMSSP" & ChrW(0))
    Private Spnego As Boolean

    ' ---- DER (just what SPNEGO needs)

    Private Shared Function Tlv(d As Byte(), pos As Integer, ByRef tag As Integer, ByRef start As Integer, ByRef len As Integer) As Boolean
        If pos + 2 > d.Length Then Return False
        tag = d(pos)
        Dim l = CInt(d(pos + 1))
        start = pos + 2
        If l >= &H80 Then
            Dim n = l And &H7F
            l = 0
            For i = 0 To n - 1 : l = (l << 8) Or d(start + i) : Next
            start += n
        End If
        len = l
        Return start + len <= d.Length
    End Function

    ''' <summary>The content of the first child with the given tag inside [start, start+len).</summary>
    Private Shared Function Child(d As Byte(), start As Integer, len As Integer, want As Integer, ByRef cs As Integer, ByRef cl As Integer) As Boolean
        Dim p = start
        While p < start + len
            Dim tag, s, l As Integer
            If Not Tlv(d, p, tag, s, l) Then Return False
            If tag = want Then cs = s : cl = l : Return True
            p = s + l
        End While
        Return False
    End Function

    Private Shared Function Der(tag As Integer, content As Byte()) As Byte()
        Dim l = content.Length
        Dim head As New List(Of Byte) From {CByte(tag)}
        If l < &H80 Then
            head.Add(CByte(l))
        ElseIf l < &H100 Then
            head.Add(&H81) : head.Add(CByte(l))
        Else
            head.Add(&H82) : head.Add(CByte(l >> 8)) : head.Add(CByte(l And &HFF))
        End If
        Return head.Concat(content).ToArray()
    End Function

    Private Shared Function IsNtlm(d As Byte(), at As Integer) As Boolean
        If at + Signature.Length > d.Length Then Return False
        For i = 0 To Signature.Length - 1
            If d(at + i) <> Signature(i) Then Return False
        Next
        Return True
    End Function

    ''' <summary>Takes the client's first token; gives the CHALLENGE to send back (Nothing if it is no NTLM offer).</summary>
    Public Function Challenge(token As Byte()) As Byte()
        Dim ntlm As Byte() = Nothing
        If IsNtlm(token, 0) Then
            ntlm = token
        Else
            Spnego = True
            Dim tag, s, l, cs, cl, ms, ml As Integer
            If Not Tlv(token, 0, tag, s, l) OrElse tag <> &H60 Then Return Nothing
            If Not Child(token, s, l, &HA0, cs, cl) Then Return Nothing
            If Not Tlv(token, cs, tag, s, l) OrElse tag <> &H30 Then Return Nothing
            If Child(token, s, l, &HA2, ms, ml) AndAlso Tlv(token, ms, tag, cs, cl) AndAlso tag = &H4 AndAlso IsNtlm(token, cs) Then
                ntlm = token.Skip(cs).Take(cl).ToArray()
            End If
            If ntlm Is Nothing Then Return Nothing
        End If
        If BitConverter.ToInt32(ntlm, 8) <> 1 Then Return Nothing
        Dim clientFlags = BitConverter.ToUInt32(ntlm, 12)
        Dim msg = ChallengeMessage(clientFlags)
        If Not Spnego Then Return msg
        Dim resp = Der(&HA0, Der(&HA, {1})).Concat(Der(&HA1, Der(&H6, NtlmOid))).Concat(Der(&HA2, Der(&H4, msg))).ToArray()
        Return Der(&HA1, Der(&H30, resp))
    End Function

    Private Shared Function ChallengeMessage(clientFlags As UInteger) As Byte()
        Const Unicode As UInteger = &H1, RequestTarget As UInteger = &H4, Sign As UInteger = &H10, Seal As UInteger = &H20
        Const NtlmFlag As UInteger = &H200, AlwaysSign As UInteger = &H8000, TargetDomain As UInteger = &H10000
        Const ExtendedSecurity As UInteger = &H80000, TargetInfo As UInteger = &H800000, Version As UInteger = &H2000000
        Const Bits128 As UInteger = &H20000000, KeyExch As UInteger = &H40000000, Bits56 As UInteger = &H80000000UI
        Dim flags = (clientFlags And (Unicode Or Sign Or Seal Or AlwaysSign Or ExtendedSecurity Or Version Or Bits128 Or KeyExch Or Bits56)) Or
            NtlmFlag Or RequestTarget Or TargetDomain Or TargetInfo Or Unicode
        ' The target domain sent in the challenge is always WORKGROUP, whatever the machine
        ' belongs to, while Windows SSPI names the host's actual domain or workgroup.
        Dim domain = "WORKGROUP"
        Dim host = Environment.MachineName.ToUpperInvariant()
        Dim av As New List(Of Byte)
        Dim pair = Sub(id As Integer, value As Byte())
                       av.AddRange(BitConverter.GetBytes(CUShort(id)))
                       av.AddRange(BitConverter.GetBytes(CUShort(value.Length)))
                       av.AddRange(value)
                   End Sub
        pair(2, Encoding.Unicode.GetBytes(domain))
        pair(1, Encoding.Unicode.GetBytes(host))
        pair(4, Encoding.Unicode.GetBytes(domain.ToLowerInvariant()))
        pair(3, Encoding.Unicode.GetBytes(host.ToLowerInvariant()))
        pair(7, BitConverter.GetBytes(Date.UtcNow.ToFileTimeUtc()))
        pair(0, {})
        Dim target = Encoding.Unicode.GetBytes(domain)
        Dim challenge(7) As Byte
        Security.Cryptography.RandomNumberGenerator.Fill(challenge)
        Dim m As New List(Of Byte)
        m.AddRange(Signature)
        m.AddRange(BitConverter.GetBytes(2))
        Const HeadLen As Integer = 56
        m.AddRange(BitConverter.GetBytes(CUShort(target.Length))) : m.AddRange(BitConverter.GetBytes(CUShort(target.Length))) : m.AddRange(BitConverter.GetBytes(HeadLen))
        m.AddRange(BitConverter.GetBytes(flags))
        m.AddRange(challenge)
        m.AddRange(New Byte(7) {})
        m.AddRange(BitConverter.GetBytes(CUShort(av.Count))) : m.AddRange(BitConverter.GetBytes(CUShort(av.Count))) : m.AddRange(BitConverter.GetBytes(HeadLen + target.Length))
        m.AddRange({CByte(10), CByte(0), CByte(&H61), CByte(&H4A), CByte(0), CByte(0), CByte(0), CByte(15)})
        m.AddRange(target)
        m.AddRange(av)
        Return m.ToArray()
    End Function

    ''' <summary>Takes the client's AUTHENTICATE (the SSPI message); gives "DOMAIN\user", or Nothing for an anonymous or broken one.</summary>
    Public Function Authenticate(token As Byte()) As String
        Dim a = token
        If Spnego AndAlso Not IsNtlm(token, 0) Then
            Dim tag, s, l, cs, cl As Integer
            If Not Tlv(token, 0, tag, s, l) OrElse tag <> &HA1 Then Return Nothing
            If Not Tlv(token, s, tag, s, l) OrElse tag <> &H30 Then Return Nothing
            If Not Child(token, s, l, &HA2, cs, cl) Then Return Nothing
            If Not Tlv(token, cs, tag, s, l) OrElse tag <> &H4 Then Return Nothing
            a = token.Skip(s).Take(l).ToArray()
        End If
        If a.Length < 64 OrElse Not IsNtlm(a, 0) OrElse BitConverter.ToInt32(a, 8) <> 3 Then Return Nothing
        Dim field = Function(at As Integer) As Byte()
                        Dim len = BitConverter.ToUInt16(a, at), off = BitConverter.ToInt32(a, at + 4)
                        If off + len > a.Length Then Return {}
                        Return a.Skip(off).Take(len).ToArray()
                    End Function
        Dim unicode = (BitConverter.ToUInt32(a, 60) And 1UI) <> 0
        Dim enc = If(unicode, Encoding.Unicode, Encoding.ASCII)
        Dim nt = field(20)
        Dim domain = enc.GetString(field(28))
        Dim user = enc.GetString(field(36))
        If user = "" OrElse nt.Length < 24 Then Return Nothing
        Return If(domain = "", user, domain & "\" & user)
    End Function
End Class
