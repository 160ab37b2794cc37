Imports System.Data.OleDb
''' <summary>
''' Pairs with the designer partial, which declares and lays out every control.
''' </summary>
Public Class frmInventory

    Private Sub frmInventory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
