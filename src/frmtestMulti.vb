''' <summary>
''' Form class whose Load handler has an empty body.
''' </summary>
Public Class frmtestMulti

  Private Sub frmtestMulti_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

  End Sub
End Class
