' Defines clsAllMasterString as a clsAllString subclass whose only own member is a constructor.
#Region "Connection"

Public Class clsAllMasterString
    Inherits clsAllString
    ''' <summary>
    ''' The empty body still implicitly runs clsAllString's parameterless constructor first.
    ''' </summary>
    Public Sub New()
    End Sub
End Class

#End Region
