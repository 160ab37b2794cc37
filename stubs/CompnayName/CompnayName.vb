' Stand-in for the company/licence library CompnayName (CompnayInfo, clsGetServerInfo,
' clsGetServerName, clsGeneral), which can't be had. Only the members the program calls.
' This copy is not registered: the registration check always refuses and no company is loaded.
Imports System.IO

Namespace CompnayName

    Public Class CompnayInfo
        Public c1GST, c1CST, c1ECC, MachineName, cCST, cGST, Icon1, cGlbVersion, PrintType, cCompName,
               pcBrandName, pcBrandSlogan, cECC, cGSTNo, cTel1, cTel2, cFax1, cAdd1, cAdd2, cAdd3,
               cGlbFIIS, cCity, cWebSite, cEmail, pcManageBy As String

        Public Sub New()
            Get_CompName(0)
        End Sub

        ''' <summary>
        ''' The registration check. No key is registered in this copy, so it always refuses:
        ''' the answer is empty, which matches no registration response.
        ''' </summary>
        Public Function Room_Jafri(ByVal key As String) As String
            Return ""
        End Function

        ''' <summary>
        ''' Loads the registered company compCode. An unregistered copy has none, so every
        ''' company field is left empty (never Nothing).
        ''' </summary>
        Public Sub Get_CompName(ByVal compCode As Integer)
            c1GST = "" : c1CST = "" : c1ECC = "" : MachineName = "" : cCST = "" : cGST = "" : Icon1 = ""
            cGlbVersion = "" : PrintType = "" : cCompName = "" : pcBrandName = "" : pcBrandSlogan = ""
            cECC = "" : cGSTNo = "" : cTel1 = "" : cTel2 = "" : cFax1 = "" : cAdd1 = "" : cAdd2 = ""
            cAdd3 = "" : cGlbFIIS = "" : cCity = "" : cWebSite = "" : cEmail = "" : pcManageBy = ""
        End Sub
    End Class

    ''' <summary>
    ''' The server setting kept in SrvName.txt beside the exe: "[1]server;[2]database;[3]database;"
    ''' (what UpdateServer.Update_Server parses), or "NA" while no server is chosen.
    ''' </summary>
    Public Class clsGetServerInfo
        Private Shared ReadOnly Property FileName As String
            Get
                Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SrvName.txt")
            End Get
        End Property

        ''' <summary>The server named in SrvName.txt: the text after "[1]" up to its ";"; else the
        ''' file's text as it is ("NA"); "" when there is no file.</summary>
        Public Shared ReadOnly Property vcServer As String
            Get
                If Not File.Exists(FileName) Then Return ""
                Dim text As String = File.ReadAllText(FileName)
                Dim x As Integer = text.IndexOf("[1]")
                Dim y As Integer = If(x < 0, -1, text.IndexOf(";", x))
                If y < 0 Then Return text.Trim
                Return text.Substring(x + 3, y - x - 3)
            End Get
        End Property

        ''' <summary>Writes the server and the databases given (blank entries skipped) into
        ''' SrvName.txt. False when the file can't be written.</summary>
        Public Shared Function Update_serverinfo(ByVal serverName As String, ByVal database1() As String) As Boolean
            Try
                Dim text As String = "[1]" & serverName.Trim & ";"
                Dim c As Integer = 2
                If database1 IsNot Nothing Then
                    For Each db As String In database1
                        If db IsNot Nothing AndAlso db.Trim.Length > 0 Then
                            text &= "[" & c & "]" & db.Trim & ";"
                            c += 1
                        End If
                    Next
                End If
                File.WriteAllText(FileName, text)
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function
    End Class

    ''' <summary>The program only creates it (GeneralConnection); the server it names is read
    ''' through clsGetServerInfo.</summary>
    Public Class clsGetServerName
    End Class

    ''' <summary>Only imported by the program (frmUserUpdate); none of its members are used.</summary>
    Public Class clsGeneral
    End Class

End Namespace
