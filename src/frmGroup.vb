' Lists the item primary groups from GenAGItemPrimary in a typed dataset, lets the user edit them
' through bound controls, saves them back, and attaches one image file to each group. Load, Cancel
' and Save all end in Refresh_form, which reloads the table through Fill_Adp. For images,
' cmdChangeImage picks and previews a file, Button2 copies it beside the executable and stores its
' name on the selected group's row, and ComboBox1 previews the stored file when the selection
' changes.
Imports System.Data.SqlClient

Public Class frmGroup

    ''' <summary>
    ''' Runs the given query on a freshly opened connection and fills the named table of
    ''' DsMaterialManagement1; errors are reported in a message box rather than thrown.
    ''' </summary>
    Private Sub Fill_Adp(ByVal Str As String, ByVal cTableName As String)
        Try
            Dim gcon As New GeneralConnection
            gcon.cnn("OPEN")
            Dim da As SqlDataAdapter
            da = New SqlDataAdapter(Str, gcon.Business_conn)
            da.Fill(DsMaterialManagement1, cTableName)
            gcon.cnn("CLS")
        Catch ex As Exception
            MsgBox(ex.Message, , "Fill_Adp")
        End Try
    End Sub

    Private Sub Refresh_form()
        Try
            ' Cleared first so the reload replaces the rows already held instead of adding to
            ' them.
            DsMaterialManagement1.GenAGItemPrimary.Clear()
            Fill_Adp("Select nItPrimaryCode,cItPrimary, isnull(cPrimarySImage,'') as cPrimarySImage, isnull(cPrimaryBImage,'') as cPrimaryBImage from  GenAGItemPrimary Order by nItPrimaryCode", DsMaterialManagement1.GenAGItemPrimary.TableName)
            grGroup.Focus()
        Catch ex As Exception
            MsgBox(ex.Message, , "Refresh Form")
        End Try
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub

    Private Sub frmGroup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Refresh_form()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Try
            ' Drops the pending edit on the current bound row; the reload that follows also
            ' discards any other unsaved changes.
            BindingContext(DsMaterialManagement1, "GenAGItemPrimary").CancelCurrentEdit()
            Refresh_form()
        Catch ex As Exception
            MsgBox(ex.Message, , "Cancel click")
        End Try
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Try
            ' Pushes the values still held in the bound controls into the row, so the last edit is
            ' part of what Update writes.
            BindingContext(DsMaterialManagement1, "GenAGItemPrimary").EndCurrentEdit()
            Dim GenCon As New GeneralConnection
            GenCon.cnn("OPEN")
            GenAGItemPrimaryTableAdapter1.Connection = GenCon.Business_conn
            ' Update sends each added, changed or deleted row to the database according to its row
            ' state.
            GenAGItemPrimaryTableAdapter1.Update(DsMaterialManagement1.GenAGItemPrimary)
            GenCon.cnn("CLS")
            MsgBox("Updated")
            Refresh_form()
        Catch ex As Exception
            MsgBox(ex.Message, , "Save Click")
        End Try
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles cmdChangeImage.Click
        Try

            ' Limits the picker to jpg, jpeg and png files.
            OpImage.Filter = "Image files (*.jpg, *.jpeg, *.png) | *.jpg; *.jpeg; *.png"
            If OpImage.ShowDialog() = DialogResult.OK Then
                pct1.Image = New System.Drawing.Bitmap(OpImage.FileName)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try


            ' SelectedIndex doubles as the row index because the combo is bound to this same
            ' table, so both keep the same order. The image name is never null here because the
            ' load query turns nulls into '' and a new row takes the column's '' default.
            If ComboBox1.SelectedIndex >= 0 AndAlso DsMaterialManagement1.GenAGItemPrimary.Item(ComboBox1.SelectedIndex).cPrimarySImage.Trim.Length > 0 Then
                Using bmpFile As New System.Drawing.Bitmap(Application.StartupPath & "\" & DsMaterialManagement1.GenAGItemPrimary.Item(ComboBox1.SelectedIndex).cPrimarySImage)
                    ' Copying into a new bitmap and disposing the file-backed one releases the
                    ' file, so Button2 can later overwrite it.
                    pct1.Image = New System.Drawing.Bitmap(bmpFile)
                End Using
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Try
            If OpImage.FileName.Trim.Length > 0 Then
                Dim strFile As String
                ' The stored name joins the group code and the picked file name, e.g. code 5 and
                ' logo.png give Grp-5-logo.png.
                strFile = "Grp-" & ComboBox1.SelectedValue & "-" & System.IO.Path.GetFileName(OpImage.FileName)
                System.IO.File.Copy(OpImage.FileName, Application.StartupPath & "\" & strFile, True)

                ' Single quotes in the name are doubled so they stay inside the SQL string
                ' literal.
                Dim strSql As String = "Update GenAGItemPrimary set cPrimarySImage = '" & strFile.Replace("'", "''") & "' where nItPrimaryCode = " & CLng(ComboBox1.SelectedValue)
                Dim objClsClientData As New clsTestDataSet
                objClsClientData.ExecuteCommand(strSql, " ", " ", 0)
                MsgBox("Image Uploded")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
