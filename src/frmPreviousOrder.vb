''' <summary>
''' A form with two exit buttons, cmdExit and cmdExit1, each of which only closes it.
''' </summary>
Public Class frmPreviousOrder

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub

    Private Sub cmdExit1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit1.Click
        Me.Close()
    End Sub

End Class
