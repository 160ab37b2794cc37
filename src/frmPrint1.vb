''' <summary>
''' A form whose Load handler is empty, so loading runs no code.
''' </summary>
Public Class frmPrint1

    Private Sub frmPrint1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
End Class
