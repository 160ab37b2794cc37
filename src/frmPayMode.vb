''' <summary>
''' A form class with no members of its own here.
''' </summary>
Public Class frmPayMode

End Class
