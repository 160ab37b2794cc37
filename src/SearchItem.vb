' A lookup dialog for picking an item. On load it lists every item through fill_Item(""), and each
' key released in the text box, other than Up, Down and Enter, refills the list from
' Get_Item_Detail using the typed text. Up and Down move a blue highlight and copy the item's text
' into the box. Enter stores the focused item in the public fields, sets pbValid to True and
' closes the form, while Escape closes it with pbValid False. The caller reads the fields after
' the form closes.
Imports System.Windows.Forms

Public Class SearchItem

    ''' <summary>
    ''' Results for the caller: pnItCode comes from the list item's Tag (nItCode), and pcItName is
    ''' the full display text, code included, such as "Bolt {12}".
    ''' </summary>
    Public pnItCode As Double = 0
    Public pcItName As String = ""
    Public pbValid As Boolean = False
    Private Sub SearchItem_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            pbValid = False
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the list from the query result, one entry per row, with the row's nItCode kept in
    ''' the entry's Tag.
    ''' </summary>
    Private Sub fill_Item(ByVal cItName As String)
        Try
            Dim oTestDataSet As New clsTestDataSet
            oTestDataSet.call_datset(Get_Item_Detail(cItName), " ", " ")

            lstITem.Items.Clear()
            ' Columns are cleared and re-added on every call so repeated refills don't stack
            ' duplicate columns.
            lstITem.Columns.Clear()

            lstITem.Columns.Add("Item Name", 500, HorizontalAlignment.Left)

            Dim nCntr As Integer
            For nCntr = 0 To oTestDataSet.TempDataset.Tables(0).Rows.Count - 1

                ' The list was cleared, so the entry added for row nCntr sits at index nCntr, and
                ' the next line tags that same entry.
                lstITem.Items.Add("" & oTestDataSet.TempDataset.Tables(0).Rows(nCntr)("cItName") & " {" & oTestDataSet.TempDataset.Tables(0).Rows(nCntr)("nItCode") & "}")
                lstITem.Items(nCntr).Tag = oTestDataSet.TempDataset.Tables(0).Rows(nCntr)("nItCode")

            Next

            If lstITem.Items.Count > 0 Then

                ' Focusing the first entry lets Down and Enter work straight after a refill.
                lstITem.FocusedItem = lstITem.Items(0)

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Fill Item")
        End Try
    End Sub


    Private Sub SearchItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            fill_Item("")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Load")
        End Try
    End Sub

    Private Sub txtItem_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtItem.KeyDown

    End Sub


    Private Sub txtItem_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItem.KeyPress

    End Sub

    Private Sub txtItem_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtItem.KeyUp
        Try

            If e.KeyCode = Keys.Down Then

                ' Stops at the last entry; every entry is whitened before the new one turns blue.
                If lstITem.FocusedItem IsNot Nothing AndAlso lstITem.FocusedItem.Index < lstITem.Items.Count - 1 Then

                    lstITem.FocusedItem = lstITem.Items(lstITem.FocusedItem.Index + 1)
                    txtItem.Text = lstITem.Items(lstITem.FocusedItem.Index).Text
                    For nCntr As Integer = 0 To lstITem.Items.Count - 1
                        lstITem.Items(nCntr).BackColor = Color.White
                    Next
                    lstITem.Items(lstITem.FocusedItem.Index).BackColor = Color.Blue
                End If

            ElseIf e.KeyCode = Keys.Up Then

                If lstITem.FocusedItem IsNot Nothing AndAlso lstITem.FocusedItem.Index > 0 Then
                    ' Only the current entry is whitened, since at most one entry is highlighted
                    ' at a time.
                    lstITem.Items(lstITem.FocusedItem.Index).BackColor = Color.White
                    lstITem.FocusedItem = lstITem.Items(lstITem.FocusedItem.Index - 1)
                    txtItem.Text = lstITem.Items(lstITem.FocusedItem.Index).Text
                    lstITem.Items(lstITem.FocusedItem.Index).BackColor = Color.Blue


                End If
            ElseIf e.KeyCode = Keys.Enter Then

                If lstITem.FocusedItem IsNot Nothing Then
                    pnItCode = lstITem.Items(lstITem.FocusedItem.Index).Tag
                    pcItName = lstITem.Items(lstITem.FocusedItem.Index).Text
                    pbValid = True
                Else
                    pbValid = False
                End If
                Me.Close()
            Else

                ' Any other key, including Left or Right, re-queries with the current text and
                ' puts focus back on the first entry.
                fill_Item(txtItem.Text)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Key Up")
        End Try
    End Sub

    Private Sub txtItem_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItem.TextChanged

    End Sub

    Private Sub lstITem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstITem.Click

    End Sub

    Private Sub lstITem_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstITem.SelectedIndexChanged

        If lstITem.FocusedItem IsNot Nothing Then
            ' Selecting with the mouse only copies the text; the list is not re-queried, because
            ' that happens only in KeyUp.
            txtItem.Text = lstITem.Items(lstITem.FocusedItem.Index).Text
        End If
    End Sub
End Class
