''' <summary>
''' Imports item records from a CSV file into the GenAGItemMaster table and can write a CSV template
''' for that import. cmdFile puts the chosen path in TextBox1. Button2 reads that file through
''' clsReadCSV into the form-level DS and shows it in GrdExcel. Button1 then inserts every row of
''' DS.Tables(0), looking up each row's store and group codes first. Button1 relies on Button2
''' having loaded DS: until then DS has no tables, and the failed Tables(0) access ends in the
''' message box of its handler.
''' </summary>
Public Class frmImport
    ''' <summary>
    ''' Holds the table read from the CSV; Button2 replaces it on every load and Button1 reads it
    ''' for the insert.
    ''' </summary>
    Dim DS As New DataSet
    Private Sub cmdFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFile.Click
        Try
            OpenFileDialog1.Multiselect = False
            OpenFileDialog1.DefaultExt = "CSV"
            OpenFileDialog1.Filter = "CSV File (*.CSV)|*.csv"
            ' The dialog's result is not checked; the path is copied only when FileNames holds at
            ' least one entry.
            OpenFileDialog1.ShowDialog()
            If (OpenFileDialog1.FileNames.Length > 0) Then
                ' With Multiselect off, FileName is the single selected file.
                TextBox1.Text = OpenFileDialog1.FileName
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Imports")
        End Try
    End Sub

  
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            If TextBox1.Text.Trim.Length > 0 Then

                ' A fresh DataSet on each load keeps Tables(0) as the newly read table rather than
                ' an earlier one.
                DS = New DataSet
                Dim objcsvData As New clsReadCSV
                DS.Tables.Add(objcsvData.Get_Datata(TextBox1.Text))
                GrdExcel.DataSource = DS
                ' Binding the grid to the table by name makes it show that table rather than the
                ' DataSet's table list.
                GrdExcel.DataMember = DS.Tables(0).TableName
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim strSql As String
            strSql = "SELECT nItPrimaryCode, cItPrimary, cPrimarySImage, cPrimaryBImage  FROM GenAGItemPrimary Order by cItPrimary"
            Dim objclsPrim As New clsTestDataSet
            ' The group list must load and hold at least one row, or the import does nothing and
            ' shows no message.
            If objclsPrim.call_datset(strSql, " ", " ", 0) Then
                If objclsPrim.TempDataset.Tables(0).Rows.Count > 0 Then

                    Dim objClsMast As New clsTestDataSet
                    Dim objclsStore As New clsTestDataSet
                    ' The result of the store query is not checked before its table is used below.
                    objclsStore.call_datset("SELECT nSellStore, cSellStoreName FROM GenSalesStore", " ", " ", 0)
                    Dim i, j As Integer
                    j = 0
                    i = 0
                    ' Inserts run only when this query on the item master succeeds.
                    If objClsMast.call_datset("Select cItName from GenAGItemMaster order by cItName ", " ", " ", 0) Then

                        Dim objDb1 As New GeneralConnection
                        ' One connection serves every insert. If any insert throws, control jumps
                        ' to the handler: rows already inserted stay, and "CLS" is never sent.
                        objDb1.cnn("OPEN")
                        Dim conn1 As New SqlClient.SqlCommand
                        ' Each CSV row becomes one insert. The row needs the columns named in the
                        ' template (ItemName, Store, Grp, FR, Disc and so on), or Item throws.
                        For i = 0 To DS.Tables(0).Rows.Count - 1
                            Dim row() As DataRow

                            Dim itCode As Integer = 0
                            Dim GrpCode As Integer = 0

                            ' The Store name is matched against the sale stores' cSellStoreName. With
                            ' no match itCode stays 0, and with several matches the last one found wins.
                            row = objclsStore.TempDataset.Tables(0).Select("cSellStoreName = '" & DS.Tables(0).Rows(i).Item("Store") & "'")
                            Dim erow As DataRow
                            For Each erow In row
                                itCode = erow.Item("nSellStore")
                            Next
                            Dim Grow() As DataRow
                            ' Grp is looked up in GenAGItemPrimary, the groups.
                            Grow = objclsPrim.TempDataset.Tables(0).Select("cItPrimary = '" & DS.Tables(0).Rows(i).Item("Grp") & "'")
                            Dim gerow As DataRow
                            ' As with the store, GrpCode stays 0 when the group name has no match,
                            ' and the last match wins when several are found.
                            For Each gerow In Grow
                                GrpCode = gerow.Item("nItPrimaryCode")
                            Next
                            Dim strSqlIns As String

                            strSqlIns = "Insert into GenAGItemMaster (" & _
                        "cItName, cItDesc, nItPrimaryCode, nPrice, nLanding, " & _
                        " cItUnit, nItGrp1, cHSNCode, nSGST, nCGST, nIGST, nCess, " & _
                        " nMOQ, nMinQty , nRaw, nDisc1, nDay1) Values ( " & _
                        "@ItemName, @Desc1, @ItCode, @Rate, @Landing, @Unit, @GrpCode, @HSN, " & _
                        "@SGST, @CGST, @IGST, @Cess, @MinOrd, @MinQty, @Raw, @Disc, @DaysIn)"


                            ' A new command for each row keeps the parameters of earlier rows from
                            ' piling up on it.
                            conn1 = New SqlClient.SqlCommand
                            conn1.CommandText = strSqlIns
                            conn1.Parameters.AddWithValue("@ItemName", DS.Tables(0).Rows(i).Item("ItemName"))
                            conn1.Parameters.AddWithValue("@Desc1", DS.Tables(0).Rows(i).Item("Desc1"))
                            ' The store number found above fills nItPrimaryCode, while GrpCode
                            ' fills nItGrp1.
                            conn1.Parameters.AddWithValue("@ItCode", itCode)
                            conn1.Parameters.AddWithValue("@Rate", DS.Tables(0).Rows(i).Item("Rate"))
                            conn1.Parameters.AddWithValue("@Landing", DS.Tables(0).Rows(i).Item("Landing"))
                            conn1.Parameters.AddWithValue("@Unit", DS.Tables(0).Rows(i).Item("Unit"))
                            conn1.Parameters.AddWithValue("@GrpCode", GrpCode)
                            conn1.Parameters.AddWithValue("@HSN", DS.Tables(0).Rows(i).Item("HSN"))
                            conn1.Parameters.AddWithValue("@SGST", DS.Tables(0).Rows(i).Item("SGST"))
                            conn1.Parameters.AddWithValue("@CGST", DS.Tables(0).Rows(i).Item("CGST"))
                            conn1.Parameters.AddWithValue("@IGST", DS.Tables(0).Rows(i).Item("IGST"))
                            conn1.Parameters.AddWithValue("@Cess", DS.Tables(0).Rows(i).Item("cess"))
                            conn1.Parameters.AddWithValue("@MinOrd", DS.Tables(0).Rows(i).Item("MinOrd"))
                            conn1.Parameters.AddWithValue("@MinQty", DS.Tables(0).Rows(i).Item("MinQty"))
                            ' Only "R" gives nRaw = 1. "F", blank or any other text gives 0.
                            conn1.Parameters.AddWithValue("@Raw", IIf(DS.Tables(0).Rows(i).Item("FR") = "R", 1, 0))
                            ' "Y" gives nDisc1 = 1; "N" or anything else gives 0.
                            conn1.Parameters.AddWithValue("@Disc", IIf(DS.Tables(0).Rows(i).Item("Disc") = "Y", 1, 0))
                            conn1.Parameters.AddWithValue("@DaysIn", DS.Tables(0).Rows(i).Item("DaysIn"))
                            conn1.Connection = objDb1.Business_conn
                            conn1.ExecuteNonQuery()

                        Next
                        ' The connection is closed only after the loop ends, and then the form
                        ' closes.
                        objDb1.cnn("CLS")
                        MsgBox("Updated")
                        Me.Close()
                    End If
                End If
            End If


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Final Import")
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSample.Click
        Try
            ' The folder dialog's result is not checked, so SelectedPath is used as it stands.
            fld1.ShowDialog()
            Dim objcsvData As New clsReadCSV
            Dim Tbl As New DataTable
            Dim objcls As New clsTestDataSet
            ' The column aliases set the header names that Button1 reads later. The template holds
            ' whatever rows this filter returns, plus the hint row below.
            If objcls.call_datset("Select cItName as ItemName, cItDesc as Desc1, '' as Store, '' as Rate, " & _
                                " '' as Landing, cItUnit as Unit, '' as Grp, " & _
                                " cHSNCode as HSN, '' as SGST, '' as CGST, '' as IGST, " & _
                                " '' as cess, '' as MinOrd, '' as MinQty, '' as FR, " & _
                                " '' as Disc, '' as DaysIn FROM GenAGItemMaster where nItCode = -10000", " ", " ", 0) Then

                Dim rw As DataRow
                ' The hint row tells the user what each column expects, for example F or R under
                ' FR and Y or N under Disc.
                rw = objcls.TempDataset.Tables(0).NewRow
                rw.Item("ItemName") = "Item Name"
                rw.Item("Desc1") = "Description"
                rw.Item("Store") = "Store"
                rw.Item("Rate") = "Rate"
                rw.Item("Landing") = "Landing Price"
                rw.Item("Unit") = "Unit of Mesurment"
                rw.Item("Grp") = "Group of Item"
                rw.Item("HSN") = "HSN Code"
                rw.Item("SGST") = "SGST%"
                rw.Item("CGST") = "CGST%"
                rw.Item("IGST") = "IGST%"
                rw.Item("cess") = "CESS%"
                rw.Item("MinOrd") = "Minimum Order Qty"
                rw.Item("MinQty") = "Minimum Qty"
                rw.Item("FR") = "F(finish)-R(Raw Material)"
                rw.Item("Disc") = "Y(Yes)-N(No)"
                rw.Item("DaysIn") = "Consume in Day - 0 for no days"

                objcls.TempDataset.Tables(0).Rows.Add(rw)

                ' The file name is ItemMaster followed by the day, the abbreviated month and the
                ' four-digit year, saved in the chosen folder.
                objcsvData.Write_CSVFile(fld1.SelectedPath & "/ItemMaster" & Now.ToString("dd-MMM-yyyy") & ".csv", objcls.TempDataset.Tables(0), "")
            End If
            ' This message appears even when the query failed and no file was written, because it
            ' sits outside the If.
            MsgBox("Sample Sucessfully")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
