' Maintains the item master list in a Windows form, reading and writing the GenAGItemMaster table
' through one shared typed dataset, DsMaterialManagement1. Fill_Adp loads a query into a named
' table of that dataset, and the fill routines rebuild the item, item-group and store tables from
' it. Refresh_Form puts the form into browse mode and reloads everything. New and double-click
' switch to edit mode, and Save or Cancel returns to browse mode through Refresh_Form. The list
' drives the binding position only while it is enabled. Import, export to CSV and image selection
' are separate actions beside this cycle.
Imports ZenraLin.GeneralConnection
Imports System.Drawing.Image
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.SqlClient

Public Class frmItemMaster

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Opens a connection through GeneralConnection, fills the table named cTableName with the rows
    ''' of the query in Str, then closes it. Errors are only shown, not rethrown, so callers carry
    ''' on with whatever the table holds.
    ''' </summary>
    Private Sub Fill_Adp(ByVal Str As String, ByVal cTableName As String)
        Try

            Dim sqlda As SqlDataAdapter

            Dim oDbConnection As New GeneralConnection
            oDbConnection.cnn("OPEN")
            sqlda = New SqlDataAdapter(Str, oDbConnection.Business_conn)
            sqlda.Fill(Me.DsMaterialManagement1, cTableName)
            oDbConnection.cnn("CLS")

        Catch ex As Exception
            MsgBox(ex.Message, , "Fill_Adp")
        End Try
    End Sub
    Private Sub Fill_ItemGroup()
        Try
            ' Both lookup tables are cleared and given a code 0 "NA" row before the fill. That row
            ' therefore comes first in each combo, ahead of the ordered rows. For example, stores
            ' "B" and "A" list as NA, A, B.
            DsMaterialManagement1.GenAGItemPrimary.Clear()
            DsMaterialManagement1.GenAGItemPrimary.AddGenAGItemPrimaryRow(0, "NA", "", "")
            DsMaterialManagement1.GenSalesStore.Clear()
            DsMaterialManagement1.GenSalesStore.AddGenSalesStoreRow(0, "NA", 0)
            Fill_Adp("Select nItPrimaryCode,cItPrimary,cPrimarySImage,cPrimaryBImage from GenAGItemPrimary Order by nItPrimaryCode", DsMaterialManagement1.GenAGItemPrimary.TableName)
            Fill_Adp("Select nSellStore, cSellStoreName, nActive, nCompCode from GenSalesStore Order by cSellStoreName", DsMaterialManagement1.GenSalesStore.TableName)

            ' The store table feeds cmbGroup and the item-primary table feeds cmbItemGroup. Both
            ' combos show the name and carry the code.
            With cmbGroup
                .DataSource = DsMaterialManagement1.GenSalesStore
                .ValueMember = "nSellStore"
                .DisplayMember = "cSellStoreName"
            End With

            With cmbItemGroup
                .DataSource = DsMaterialManagement1.GenAGItemPrimary
                .ValueMember = "nItPrimaryCode"
                .DisplayMember = "cItPrimary"
            End With

        Catch ex As Exception
            MsgBox(ex.Message, , "Fill Item Group")
        End Try
    End Sub
    Private Sub Fill_ItemMaster()
        Try
            ' ISNULL turns missing tax, quantity, flag and day values into 0, and a missing HSN
            ' code into an empty string. Bound controls then get real values rather than DBNull.
            Fill_Adp("SELECT nItCode, cItName, cItDesc, nItPrimaryCode, cItImage, " & _
                    " cItImageBig, nPrice, nLanding, cItUnit, " & _
                    " isnull(nitGrp1,0) as nitGrp1, isnull(cHSNCode,'') as cHSNCode, " & _
                    " isnull(nSGST,0) as nSGST, " & _
                    " isnull(nCGST,0) as nCGST, " & _
                    " isnull(nIGST,0) as nIGST, isnull(nCess,0) as nCess, " & _
                    " isnull(nMOQ,0) as nMOQ, isnull(nMinQty,0) as nMinQty, " & _
                    " isnull(nRaw,0) as nRaw, isnull(nDisc1,0) as nDisc1, " & _
                    " isnull(nDay1,0) as nDay1,isnull(nDeposit,0) as nDeposit " & _
                    " FROM GenAGItemMaster Order by cItName", DsMaterialManagement1.GenAGItemMaster.TableName)

        Catch ex As Exception
            MsgBox(ex.Message, , "Fill Item Group")
        End Try
    End Sub

    ''' <summary>
    ''' After the group dialog closes, the lookup tables are reloaded so groups added or changed
    ''' there show up in the combos.
    ''' </summary>
    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        Dim oFrmGroup As New frmGroup

        Dim ocolor As New clsColor
        ocolor.Set_Col(oFrmGroup)
        oFrmGroup.ShowDialog()
        oFrmGroup.Dispose()

        Call Fill_ItemGroup()
    End Sub
    ''' <summary>
    ''' Browse mode: Save off, New and the list on. The item table is cleared before the refill, so
    ''' unsaved edits or added rows are dropped and no rows appear twice.
    ''' </summary>
    Private Sub Refresh_Form()
        Try
            cmdSave.Enabled = False
            cmdNew.Enabled = True
            lstItem.Enabled = True

            DsMaterialManagement1.GenAGItemMaster.Clear()
            Call Fill_ItemMaster()
            Call Fill_ItemGroup()

        Catch ex As Exception
            MsgBox(ex.Message, , "Refresh Form")
        End Try
    End Sub
    Private Sub frmItemMaster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fixed 0/1 lookups kept only in memory. Raw flag 0 means Finish and 1 Raw Material, and
        ' discount 0 means NO and 1 YES, the same meanings the export's CASE expressions use.
        DsMaterialManagement1.GenMainType.Clear()
        DsMaterialManagement1.GenMainType.AddGenMainTypeRow(0, "Finish")
        DsMaterialManagement1.GenMainType.AddGenMainTypeRow(1, "Raw Material")

        DsMaterialManagement1.GenDiscType.Clear()
        DsMaterialManagement1.GenDiscType.AddGenDiscTypeRow(0, "NO")
        DsMaterialManagement1.GenDiscType.AddGenDiscTypeRow(1, "YES")
        Refresh_Form()

    End Sub

    Private Sub cmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        Try
            ' Reloading first discards any earlier pending row. Cancelling the current edit before
            ' AddNew keeps a half-edited row from being committed by the move to the new one.
            Refresh_Form()
            cmdSave.Enabled = True
            lstItem.Enabled = False
            Me.BindingContext(DsMaterialManagement1, "GenAGItemMaster").CancelCurrentEdit()
            Me.BindingContext(DsMaterialManagement1, "GenAGItemMaster").AddNew()

            txtItName.Focus()
            ' New stays off until Save or Cancel runs Refresh_Form, so only one added row is
            ' pending at a time.
            cmdNew.Enabled = False
        Catch ex As Exception
            MsgBox(ex.Message, , "New Click")
        End Try
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Try
            ' Cancel drops the edit on the bound row. Refresh_Form then reloads from the database,
            ' so nothing changed on the form survives.
            Me.BindingContext(DsMaterialManagement1, "GenAGItemMaster").CancelCurrentEdit()
            Refresh_Form()
        Catch ex As Exception
            MsgBox(ex.Message, , "Cancel")
        End Try
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Try
            Dim oDbConnection As New GeneralConnection
            oDbConnection.cnn("OPEN")
            ' EndCurrentEdit pushes the text box values into the row. Without it, Update would not
            ' see the last edit. The adapter is pointed at the newly opened connection before
            ' Update writes the added and changed rows.
            Me.BindingContext(DsMaterialManagement1, "GenAGItemMaster").EndCurrentEdit()
            Me.GenAGItemMasterTableAdapter1.Connection = oDbConnection.Business_conn
            Me.GenAGItemMasterTableAdapter1.Update(DsMaterialManagement1.GenAGItemMaster)

            If OpImage.FileName.Trim.Length > 0 Then
            End If
            MsgBox("Updated")
            ' Reloading after the update shows the table as the database now holds it.
            Refresh_Form()
        Catch ex As Exception
            MsgBox(ex.Message, , "Save ClicK")
        End Try
    End Sub

    Private Sub lstItem_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstItem.DoubleClick
        Try
            ' Picking in the list moves the bound text boxes to that row (SelectedIndexChanged), so
            ' double-clicking only unlocks the row already shown. Ending the current edit first
            ' commits anything still pending on it.
            Me.BindingContext(DsMaterialManagement1, "GenAGItemMaster").EndCurrentEdit()
            cmdSave.Enabled = True
            cmdNew.Enabled = False
            lstItem.Enabled = False
            txtItName.Focus()
        Catch ex As Exception
            MsgBox(ex.Message, , "Double Click")
        End Try
    End Sub

    Private Sub lstItem_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstItem.SelectedIndexChanged
        Try
            ' The list is bound to the table itself, so it moves the row the text boxes show.
            If lstItem.Enabled Then Me.BindingContext(DsMaterialManagement1, "GenAGItemMaster").Position = lstItem.SelectedIndex
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cmdImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImport.Click
        Try
            Dim oFrmImport As New frmImport()
            oFrmImport.ShowDialog()
            oFrmImport.Dispose()
            ' Only the item table is refilled after the import dialog. The lookup tables are left
            ' as they are.
            Call Fill_ItemMaster()
        Catch ex As Exception
            MsgBox(ex.Message, , "Import")
        End Try
    End Sub

    Private Sub cmdExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExport.Click
        Try
            If fld1.ShowDialog() <> DialogResult.OK Then Exit Sub
            Dim ocsvread As New clsReadCSV()
            Dim dt As New DataTable
            Dim DtObj As New clsTestDataSet

            ' The left joins keep items whose store or group code matches no row. Their names come
            ' out blank.
            If DtObj.call_datset("SELECT GenAGItemMaster.nItCode as Code, GenAGItemMaster.cItName as ItemName, " & _
                                 " GenAGItemMaster.cItDesc as desc1, GenAGItemMaster.nPrice as Rate, " & _
                                 " GenAGItemMaster.nLanding as Landing, GenAGItemMaster.cItUnit as Unit, " & _
                                 " GenAGItemMaster.cHSNCode as HSN, GenAGItemMaster.nSGST as SGST, " & _
                                 " GenAGItemMaster.nCGST as CGST, GenAGItemMaster.nIGST as IGST, " & _
                                 " GenAGItemMaster.nCess as Cess, GenAGItemMaster.nMOQ as MinOrd, " & _
                                  " GenAGItemMaster.nMinQty as MinQty, " & _
                                 " case when  isnull(GenAGItemMaster.nRaw,0) = 0 then 'Finish' else 'Raw' end as FR ," & _
                                 " case when  isnull(GenAGItemMaster.nDisc1,0)= 0 then 'No' else 'Yes' end as Disc," & _
                                 " isnull(GenAGItemMaster.nDay1,0) as DaysIn, " & _
                                 " isnull(GenSalesStore.cSellStoreName,'') AS Store," & _
                                 " isnull(GenAGItemPrimary.cItPrimary,'') AS Grp " & _
                                 " FROM GenAGItemMaster LEFT OUTER JOIN GenAGItemPrimary ON " & _
                                 " GenAGItemMaster.nItGrp1 = GenAGItemPrimary.nItPrimaryCode " & _
                                 " LEFT OUTER JOIN GenSalesStore ON " & _
                                 " GenAGItemMaster.nItPrimaryCode = GenSalesStore.nSellStore " & _
                                 " ORder by cItName", " ", " ", 0) = True Then
                ' The file goes into the chosen folder as "ItemMaster" plus the day in dd-MMM-yyyy
                ' form plus ".csv". Two exports on the same day target the same name.
                ocsvread.Write_CSVFile(fld1.SelectedPath & "/ItemMaster" & Now.ToString("dd-MMM-yyyy") & ".csv", DtObj.TempDataset.Tables(0), "")
            End If

            MsgBox("Sample Sucessfully")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmdChangeImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChangeImage.Click
        Try
            ' Only jpg, jpeg and png files are offered. The picked file is loaded into pct1 as a
            ' Bitmap, and a file that cannot be read as an image reports its error in a message
            ' box.
            OpImage.Filter = "Image files (*.jpg, *.jpeg, *.png) | *.jpg; *.jpeg; *.png"
            If OpImage.ShowDialog() <> DialogResult.OK Then Exit Sub
            pct1.Image = New Bitmap(OpImage.FileName)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
