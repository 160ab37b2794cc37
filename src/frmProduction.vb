' A Windows form for recording production rows for one store and date, held in the GenTortaLio_Pro
' table of the typed dataset DsMaterialManagement1. Loading fills the store and item lists through
' Fill_Adp, which opens a GeneralConnection, fills the named table and closes it. Saving stamps
' every row with the form's date, store, company and user, then writes them through the table
' adapter and reloads the form so the table starts empty again.
Imports System.Data.SqlClient
Public Class frmProduction

    ''' <summary>
    ''' Public, so it can be set from outside the form; its value is copied into nCompCode of every
    ''' saved row.
    ''' </summary>
    Public pnCompCode As Integer = 1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fill adds rows to what is already in the table, so callers clear it first; any error is
    ''' shown and swallowed, so the caller carries on.
    ''' </summary>
    Private Sub Fill_Adp(ByVal Str As String, ByVal cTableName As String)
        Try
            Dim AdpDept As SqlDataAdapter
            Dim oGeneralConnection As New GeneralConnection
            Call oGeneralConnection.cnn("OPEN")

            AdpDept = New SqlDataAdapter(Str, oGeneralConnection.Business_conn)
            AdpDept.Fill(DsMaterialManagement1, cTableName)
            oGeneralConnection.cnn("CLS")
        Catch ex As Exception
            MsgBox(ex.Message, , "Fill_Adp")
        End Try
    End Sub

    Private Sub Fill_MaterialItem()
        Try
            Dim StrQuery As String = ""

            StrQuery = clsAllString.Get_Item_Detail(0, 1)

            DsMaterialManagement1.GenAGItemMaster.Clear()
            Fill_Adp(StrQuery, DsMaterialManagement1.GenAGItemMaster.TableName)

        Catch ex As Exception
            MsgBox(ex.Message, , "Fill Material Item")
        End Try
    End Sub

    Private Sub fill_Store()
        Dim StrQuery As String
        Try

            ' A null nActive counts as 0, so only those stores are listed; when GlbSalesStore is
            ' 3, " and nSellStore = 3" narrows the list to that store.
            StrQuery = "Select * from GenSalesStore where isnull(nActive,0) = 0 " & _
                       IIf(GlbSalesStore > 0, " and nSellStore = " & GlbSalesStore, "") & _
            " Order by cSellStoreName "
            DsMaterialManagement1.GenSalesStore.Clear()
            DsMaterialManagement1.GenSalesStore.AcceptChanges()
            Fill_Adp(StrQuery, DsMaterialManagement1.GenSalesStore.TableName)
            DsMaterialManagement1.GenSalesStore.AcceptChanges()


        Catch ex As Exception
            MsgBox(ex.Message, , "Fill Store")
        End Try
    End Sub

    Private Sub Refresh_Form()
        Try
            fill_Store()
            ' Clearing and accepting leaves no pending inserts or deletes for the next Update to
            ' send.
            DsMaterialManagement1.GenTortaLio_Pro.Clear()
            DsMaterialManagement1.GenTortaLio_Pro.AcceptChanges()
            Call Fill_MaterialItem()
            DateTimePicker1.Focus()

        Catch ex As Exception
            MsgBox(ex.Message, , "Refrehs Form")
        End Try
    End Sub


    Private Sub frmProduction_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Refresh_Form()
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Try

            ' A store and date that Get_Close_Valid rejects stop the save before anything is
            ' written.
            If clsAllString.Get_Close_Valid(DateTimePicker1.Value, cmbStore.SelectedValue) = False Then
                MsgBox("Store is Closed")
                Exit Sub
            End If

            ' Commits the row still being edited so it is counted below and sent by Update.
            Me.BindingContext(DsMaterialManagement1, "GenTortaLio_Pro").EndCurrentEdit()


            Dim oGeneralConnection As New GeneralConnection
            Call oGeneralConnection.cnn("OPEN")


            Dim i As Integer
            ' Overwrites the date, store, company and user on every row, whatever each row held
            ' before.
            For i = 0 To DsMaterialManagement1.GenTortaLio_Pro.Count - 1

                DsMaterialManagement1.GenTortaLio_Pro(i).dIssueDate = DateTimePicker1.Value.Date
                DsMaterialManagement1.GenTortaLio_Pro(i).nSellStore = cmbStore.SelectedValue
                DsMaterialManagement1.GenTortaLio_Pro(i).nCompCode = pnCompCode
                DsMaterialManagement1.GenTortaLio_Pro(i).nUserID = GlbUserCode

            Next

            GenTortaLio_ProTableAdapter1.Connection = oGeneralConnection.Business_conn
            ' Update sends each row's insert, update or delete, based on its row state, over the
            ' connection opened above.
            GenTortaLio_ProTableAdapter1.Update(DsMaterialManagement1.GenTortaLio_Pro)

            oGeneralConnection.cnn("CLS")

            MsgBox("Updated")


            Call Refresh_Form()

        Catch ex As Exception
            MsgBox(ex.Message, , "Save Click")
        End Try
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged

    End Sub

    Private Sub grdItem_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdItem.CellContentClick

    End Sub

    Private Sub grdItem_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdItem.CellValueChanged
        Try
            ' Editing column 0 copies its value into column 1 of the same row.
            If e.ColumnIndex = 0 Then
                grdItem.Item(1, e.RowIndex).Value = grdItem.Item(e.ColumnIndex, e.RowIndex).Value
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub grdItem_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdItem.CellEndEdit
        Try

            If e.ColumnIndex = 1 Then

                ' A negative value in column 1 skips the repaint; errors in these grid handlers
                ' are ignored.
                If grdItem.Item(1, e.RowIndex).Value < 0 Then
                    Exit Sub
                End If

                Me.Refresh()

            End If

        Catch ex As Exception

        End Try
    End Sub

End Class
