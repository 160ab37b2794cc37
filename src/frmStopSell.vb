''' <summary>
''' Lets the user mark an item in GenAGItemMaster as stopped or allowed for sale by setting its
''' nStop flag. Refresh_form fills two tables in DsMaterialManagement1: every item ordered by
''' description, and only the items whose nStop is 1. Typing a code and leaving the box selects the
''' matching item in the combo. The button writes the checkbox state to that item, then reloads both
''' tables and clears the code box. Refresh_form runs on load, before any lookup.
''' </summary>
Public Class frmStopSell

  ''' <summary>
  ''' Scans every row and uses the matching row's position as the combo index, so the combo must
  ''' list items in the same order as this table. If several rows match, the last one wins. If none
  ''' match, the selection is left unchanged.
  ''' </summary>
  Private Sub txtCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCode.Leave
    Try
      If txtCode.Text.Trim.Trim.Length > 0 Then
        For C As Integer = 0 To DsMaterialManagement1.GenAGItemMaster.Count - 1
          With DsMaterialManagement1.GenAGItemMaster.Item(C)
            If .nItCode = txtCode.Text Then
              cmbItemMAster.SelectedIndex = C
            End If
          End With
        Next
      End If
    Catch ex As Exception
      MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Code")
    End Try
  End Sub


  Private Sub txtCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCode.TextChanged

  End Sub

  Private Sub Refresh_form()
    Try

      Dim SQL As String
      Dim BIZ_CMD As SqlClient.SqlDataAdapter
      Dim biz As GeneralConnection

      ' Clearing each table before its Fill keeps rows from being added onto the earlier load.
      SQL = "Select * from GenAGItemMaster order by cItDesc"
      biz = New GeneralConnection
      biz.cnn("OPEN")
      BIZ_CMD = New SqlClient.SqlDataAdapter(SQL, biz.Business_conn)
      DsMaterialManagement1.GenAGItemMaster.Clear()
      BIZ_CMD.Fill(DsMaterialManagement1.GenAGItemMaster)

      DsMaterialManagement1.GenAGItemMaster1.Clear()
      ' isnull counts a NULL nStop as 0, so only items explicitly set to 1 appear here.
      SQL = "Select * from GenAGItemMaster where isnull(nStop,0) = 1 order by cItDesc"
      BIZ_CMD = New SqlClient.SqlDataAdapter(SQL, biz.Business_conn)
      BIZ_CMD.Fill(DsMaterialManagement1.GenAGItemMaster1)
      biz.cnn("CLS")

      txtCode.Text = ""
      txtCode.Focus()

    Catch ex As Exception
      MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Refresh Form")
    End Try
  End Sub
  Private Sub frmStopSell_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Try

      Refresh_form()

    Catch ex As Exception
      MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Load")
    End Try
  End Sub

  Private Sub cmdStopSell_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStopSell.Click
    Try

      ' Blank or non-numeric codes skip the update, and the click does nothing.
      If txtCode.Text.Trim.Length > 0 AndAlso IsNumeric(txtCode.Text) Then
        Dim BIZ_CMD As SqlClient.SqlCommand
        Dim biz As GeneralConnection
        biz = New GeneralConnection
        biz.cnn("OPEN")
        BIZ_CMD = New SqlClient.SqlCommand
        ' Only the literal "1" or "0" is built into the SQL, while the code is passed as a
        ' parameter. For example, with the box checked and code 105, this sets nStop = 1 where
        ' nItCode = 105.
        BIZ_CMD.CommandText = "Update GenAGItemMaster set nStop = " & IIf(chkStopSell.Checked, "1", "0") & " where nItCode = @nItCode"
        BIZ_CMD.Parameters.AddWithValue("@nItCode", CDbl(txtCode.Text))
        BIZ_CMD.Connection = biz.Business_conn
        BIZ_CMD.ExecuteNonQuery()
        biz.cnn("CLS")

        MsgBox("Sell " & IIf(chkStopSell.Checked, "Stop", "Start"))
        ' Reloading shows the change in the stopped list and clears the code for the next entry.
        Refresh_form()

      End If
    Catch ex As Exception
      MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Stop Sell")
    End Try
  End Sub
End Class
