''' <summary>
''' Pairs with the designer partial, whose WithEvents controls allow Handles clauses here.
''' </summary>
Public Class frmActualProduction

End Class
