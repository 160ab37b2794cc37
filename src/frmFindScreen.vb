' Lets the user pick one row from a caller-supplied DataTable by typing a prefix. The caller fills
' DT_TBL and the column-name fields before showing the form. Load builds up to three display
' columns and seeds the text box from pcKeyPress. Set_Filter narrows the table's DefaultView, and
' fill_List copies that view into the list. Enter returns the focused row through pnUCode,
' pcSelect and VNvALID, and the filter is cleared on close.
Imports System.Data
Imports System.Data.SqlClient

Public Class frmFindScreen

    ''' <summary>
    ''' Supplied by the caller; only its DefaultView is filtered and read here, so the table's rows
    ''' are left as they are.
    ''' </summary>
    Public DT_TBL As New DataTable

    Public vnSelected As Double
    Public pcColName As String
    Public pcColDispName As String
    ''' <summary>
    ''' Column holding each row's unique value; fill_List stores it as the last subitem, which Enter
    ''' reads back into pnUCode.
    ''' </summary>
    Public pcUnqName As String
    ''' <summary>
    ''' A non-blank display name here or in pcColDispName2 turns on the matching extra column, whose
    ''' data comes from pcColName1 or pcColName2.
    ''' </summary>
    Public pcColDispName1 As String = ""
    Public pcUnqName1 As String = ""
    Public pcColDispName2 As String = ""
    Public pcUnqName2 As String = ""
    Public pnTotDispCol As Integer = 1
    Public pcColName1 As String = ""
    Public pcColName2 As String = ""
    Public pcKeyPress As String = ""
    Public VNvALID As Boolean = False
    Public pnUCode As Double

    Public pcSelect As String


    Private Sub frmFindScreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            lstDetail.Items.Clear()
            lstDetail.Columns.Clear()
            lstDetail.Columns.Add(pcColDispName, 350, HorizontalAlignment.Left)
            If pcColDispName1.Trim.Length > 0 Then
                lstDetail.Columns.Add(pcColDispName1, 350, HorizontalAlignment.Left)
            End If
            If pcColDispName2.Trim.Length > 0 Then
                lstDetail.Columns.Add(pcColDispName2, 350, HorizontalAlignment.Left)
            End If

            fill_List()
            txtName.Focus()
            ' Select(1, 1) selects the trailing space, so the next typed character replaces it;
            ' Set_Filter trims the space away, so the first filter is pcKeyPress followed by the
            ' wildcard.
            txtName.Text = pcKeyPress.ToString() & " "
            txtName.Select(1, 1)
            Call Set_Filter()


        Catch ex As Exception
            MsgBox(ex.Message, , "Load")
        End Try
    End Sub

    Private Sub fill_List()
        Try
            lstDetail.Items.Clear()
            ' Rows are read through DefaultView, so only rows passing the current RowFilter are
            ' listed; subitems go extra columns first, then the unique value.
            For vlLoop As Integer = 0 To DT_TBL.DefaultView.Count - 1
                lstDetail.Items.Add(DT_TBL.DefaultView(vlLoop).Item(pcColName))

                If pcColDispName1.Trim.Length > 0 Then
                    lstDetail.Items(vlLoop).SubItems.Add(DT_TBL.DefaultView(vlLoop).Item(pcColName1))
                End If

                If pcColDispName2.Trim.Length > 0 Then
                    lstDetail.Items(vlLoop).SubItems.Add(DT_TBL.DefaultView(vlLoop).Item(pcColName2))
                End If

                lstDetail.Items(vlLoop).SubItems.Add(DT_TBL.DefaultView(vlLoop).Item(pcUnqName))
            Next
            ' Selecting and focusing the first row gives the key handlers a FocusedItem to move
            ' from.
            If lstDetail.Items.Count > 0 Then
                lstDetail.Items(0).Selected = True
                lstDetail.Items(0).Focused = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Fill List")
        End Try
    End Sub
    Private Sub Set_Filter()
        Try
            ' Builds a LIKE prefix filter on pcColName from the trimmed, upper-cased text with
            ' quotes doubled; e.g. typing O'B gives like 'O''B*'.
            DT_TBL.DefaultView.RowFilter = pcColName & " like  '" & txtName.Text.Trim.ToUpper.Replace("'", "''") & "*'"
            If DT_TBL.DefaultView.Count > 0 Then
                Call fill_List()
            Else
                DT_TBL.DefaultView.RowFilter = ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Set Filter")
        End Try
    End Sub

 
    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
  
    End Sub

    Private Sub txtName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtName.KeyDown
        
    End Sub

    Private Sub txtName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtName.KeyPress
        
    End Sub

    Private Sub txtName_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtName.KeyUp

        Dim vnIndex As Integer
        Try
            ' Without a focused row, navigation keys do nothing, while other keys still fall
            ' through to refiltering.
            If lstDetail.FocusedItem IsNot Nothing Then
                vnIndex = lstDetail.FocusedItem.Index
            ElseIf e.KeyCode = Keys.PageUp OrElse e.KeyCode = Keys.PageDown OrElse e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down Then
                Exit Sub
            End If

            Select Case e.KeyCode
                Case Keys.Down
                    If lstDetail.FocusedItem.Index < lstDetail.Items.Count - 1 Then
                        lstDetail.Items(vnIndex + 1).Selected = True
                        lstDetail.Items(vnIndex + 1).Focused = True
                        txtName.Text = lstDetail.FocusedItem.Text
                    End If

                Case Keys.Up
                    If lstDetail.FocusedItem.Index > 0 Then
                        lstDetail.Items(vnIndex - 1).Selected = True
                        lstDetail.Items(vnIndex - 1).Focused = True
                        txtName.Text = lstDetail.FocusedItem.Text
                    End If

                Case Keys.PageDown
                    ' Jumps ten rows but stops at the last; e.g. with 25 items row 12 moves to 22,
                    ' while from row 16, 26 is not below 24, so focus goes to row 24.
                    If lstDetail.FocusedItem.Index + 10 < lstDetail.Items.Count - 1 Then
                        lstDetail.Items(vnIndex + 10).Selected = True
                        lstDetail.Items(vnIndex + 10).Focused = True
                    Else
                        lstDetail.Items(lstDetail.Items.Count - 1).Selected = True
                        lstDetail.Items(lstDetail.Items.Count - 1).Focused = True
                    End If
                    txtName.Text = lstDetail.FocusedItem.Text

                Case Keys.PageUp
                    ' E.g. from row 7, 7 - 10 is below zero, so focus goes to row 0.
                    If lstDetail.FocusedItem.Index - 10 < 0 Then
                        lstDetail.Items(0).Selected = True
                        lstDetail.Items(0).Focused = True
                    Else
                        lstDetail.Items(vnIndex - 10).Selected = True
                        lstDetail.Items(vnIndex - 10).Focused = True
                    End If
                    txtName.Text = lstDetail.FocusedItem.Text
                ' Any other key refilters from the current text; fill_List runs again even when
                ' Set_Filter has already run it.
                Case Else
                    Call Set_Filter()
                    Call fill_List()
            End Select

            If lstDetail.FocusedItem IsNot Nothing Then lstDetail.EnsureVisible(lstDetail.FocusedItem.Index)

        Catch ex As Exception
            MsgBox(ex.Message, , "Key Up")
        End Try
    End Sub

    Private Sub frmFindScreen_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress

    End Sub

    Private Sub frmFindScreen_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then
            VNvALID = False
            DT_TBL.DefaultView.RowFilter = ""
            Me.Close()
        ElseIf e.KeyCode = Keys.Enter AndAlso lstDetail.FocusedItem IsNot Nothing Then
            VNvALID = True
            ' The unique value sits after the shown columns: subitem 1 with one column, 2 with
            ' two, 3 with three; its text is converted to Double on assignment.
            If pcColDispName1.Trim.Length = 0 Then
                pnUCode = lstDetail.FocusedItem.SubItems(1).Text
            ElseIf (pcColDispName1.Trim.Length > 0 And pcColDispName2.Trim.Length = 0) Then
                pnUCode = lstDetail.FocusedItem.SubItems(2).Text
            Else
                pnUCode = lstDetail.FocusedItem.SubItems(3).Text
            End If
            pcSelect = lstDetail.FocusedItem.Text
            DT_TBL.DefaultView.RowFilter = ""
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Clears the filter on every close, including Escape, Enter and the window's close button, so
    ''' the caller sees all rows of DT_TBL again.
    ''' </summary>
    Private Sub frmFindScreen_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        DT_TBL.DefaultView.RowFilter = ""
    End Sub
End Class
