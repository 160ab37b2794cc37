''' <summary>
''' Form class that adds no members or behaviour of its own.
''' </summary>
Public Class frmSmallStock

End Class
