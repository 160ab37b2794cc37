' Lists invoice item lines whose item carries a deposit that has not yet been marked returned,
' lets the user tick lines, shows the total of the ticked deposits, and marks the ticked lines as
' returned. Refresh_form fills the typed table DssoDetail1.Rpt_PrintBill_Grp and rebuilds
' lstReturn from it. Each list item's text is the nInvItemCode, which cmdUpdate_Click uses as the
' update key. Its sixth column (index 5) holds the line total that lstReturn_ItemChecked adds up.
' After an update the form reloads, and the query's nReturnDeposit = 0 filter then drops the
' marked lines.
Imports System.Data.SqlClient

Public Class frmReturnDeposit

    ''' <summary>
    ''' Rebuilds both the list's columns and its rows on every call, and reports any failure only
    ''' through a message box.
    ''' </summary>
    Private Sub Refresh_form()
        Try
            Dim SQLQuery As String = ""

            SQLQuery = ""
            ' Only lines whose item has nDeposit above 0 and whose nReturnDeposit is null or 0 are
            ' returned. nAFDRate applies the invoice's percentage discount: a rate of 200 with
            ' nDisc 10 gives 200*(1-0.1) = 180.
            SQLQuery = "SELECT GenAGItemMaster.cItName, isnull(Gen_AGInvMast.nYSrNo,0) as nYSrNo," & _
                       "GenAGItemMaster.cItDesc, Gen_AGInvMast.dDate, Gen_AGInvMast.nTableCode, " & _
                       " Gen_AGInvMast.nDisc,Gen_AGInvItem.nInvItemCode," & _
                       "ISNULL(Gen_AGInvMast.nInvType, 1) AS nInvType, ISNULL(Gen_AGInvMast.nDiscType, 0) AS nDiscType, " & _
                       " ISNULL(Gen_AGInvMast.nVat, 0) AS nVat, ISNULL(Gen_AGInvMast.nAVat, 0) AS nAVat, Gen_AGInvMast.nOhter, " & _
                       " Gen_AGInvItem.nInvCode, Gen_AGInvItem.nOrderCode, isnull(Gen_AGInvMast.cPartyName,'') as cPartyName, " & _
                       " isnull(Gen_AGInvMast.cMobileNo,'') as cMobileNo,isnull(Gen_AGInvMast.cEmail,'') as cEmail," & _
                       " Gen_AGInvItem.nItCode,sum(Gen_AGInvItem.nQty) as nQty, isnull(Gen_AGInvItem.cHSNCode,'') as cHSNCode, " & _
                       " isnull(Gen_AGInvItem.nSGST,0) as nSGST, isnull(Gen_AGInvItem.nCGST,0) as nCGST ,  isnull(Gen_AGInvItem.nIGST,0) as nIGST, " & _
                       "isnull(Gen_AGInvItem.nCess,0) as nCess, Gen_AGInvItem.nPrint, Gen_AGInvItem.nRate,  " & _
                       " sum(isnull(GenAGItemMaster.nDeposit,0)) as nDeposit, (Gen_AGInvItem.nRate*(1-(isnull(Gen_AGInvMast.nDisc,0)/100))) as nAFDRate, " & _
                       "ISNULL(Gen_AGInvMast.nStax, 0) AS nStax, Gen_AGInvItem.nStatus,  " & _
                       " GenAGItemPrimary.cItPrimary, isnull(GenAGItemPrimary.nItPrimaryCode,0) as nItPrimaryCode" & _
                       " FROM Gen_AGInvItem  " & _
                       " INNER JOIN Gen_AGInvMast ON Gen_AGInvItem.nInvCode = Gen_AGInvMast.nInvCode" & _
                       " INNER JOIN   GenAGItemMaster ON Gen_AGInvItem.nItCode = GenAGItemMaster.nItCode" & _
                       " LEFT OUTER JOIN  GenAGItemPrimary ON GenAGItemMaster.nItPrimaryCode = GenAGItemPrimary.nItPrimaryCode" & _
                       " where  isnull(GenAGItemMaster.nDeposit,0) > 0 and  isnull(Gen_AGInvItem.nReturnDeposit,0) = 0 "

            ' nInvItemCode is in the GROUP BY, so each invoice item line stays its own row and the
            ' sums of nQty and nDeposit only total within that line. Rows are sorted by primary
            ' code, and a missing primary counts as 0.
            SQLQuery += " Group by  Gen_AGInvItem.nInvItemCode,GenAGItemMaster.cItName, GenAGItemMaster.cItDesc, Gen_AGInvMast.dDate, Gen_AGInvMast.nTableCode, " & _
                        " Gen_AGInvMast.nDisc, ISNULL(Gen_AGInvMast.nInvType, 1) , ISNULL(Gen_AGInvMast.nDiscType, 0) , " & _
                        " ISNULL(Gen_AGInvMast.nVat, 0) , ISNULL(Gen_AGInvMast.nAVat, 0), Gen_AGInvMast.nOhter, " & _
                        " Gen_AGInvItem.nInvCode, isnull(Gen_AGInvMast.cPartyName,'')," & _
                        " isnull(Gen_AGInvMast.cMobileNo,'') ,isnull(Gen_AGInvMast.cEmail,'') ," & _
                        " isnull(Gen_AGInvMast.nYSrNo,0), Gen_AGInvItem.nOrderCode,  " & _
                        " Gen_AGInvItem.nItCode,  isnull(Gen_AGInvItem.cHSNCode,'') ,  isnull(Gen_AGInvItem.nSGST,0) ," & _
                        " isnull(Gen_AGInvItem.nCGST,0),  isnull(Gen_AGInvItem.nIGST,0) ," & _
                        " isnull(Gen_AGInvItem.nCess,0), Gen_AGInvItem.nPrint, Gen_AGInvItem.nRate,  " & _
                        " ISNULL(Gen_AGInvMast.nStax, 0) , Gen_AGInvItem.nStatus,  " & _
                        " GenAGItemPrimary.cItPrimary, isnull(GenAGItemPrimary.nItPrimaryCode,0)  " & _
                        " ORder by isnull(GenAGItemPrimary.nItPrimaryCode,0)"

            ' The table is cleared before the fill so that rows do not pile up across refreshes.
            DssoDetail1.Rpt_PrintBill_Grp.Clear()
            Dim conn As New GeneralConnection
            conn.cnn("OPEN")
            Dim daData As New SqlDataAdapter(SQLQuery, conn.Business_conn)
            daData.Fill(DssoDetail1.Rpt_PrintBill_Grp)
            ' Columns are cleared as well as items, because this method runs again after each
            ' update and would otherwise add the headers a second time.
            lstReturn.Columns.Clear()
            lstReturn.Items.Clear()
            lstReturn.Columns.Add("Select", 25, HorizontalAlignment.Left)
            lstReturn.Columns.Add("INV", 100, HorizontalAlignment.Left)
            lstReturn.Columns.Add("Date", 100, HorizontalAlignment.Left)
            lstReturn.Columns.Add("Deposit", 100, HorizontalAlignment.Left)
            lstReturn.Columns.Add("Qty", 100, HorizontalAlignment.Left)
            lstReturn.Columns.Add("Total", 100, HorizontalAlignment.Left)

            lstReturn.Columns.Add("Name", 250, HorizontalAlignment.Left)
            lstReturn.Columns.Add("Mobile", 100, HorizontalAlignment.Left)

            ' Items are added in the same order as the table rows, so Items(n) always refers to
            ' row n within this loop.
            For n As Integer = 0 To (DssoDetail1.Rpt_PrintBill_Grp.Count - 1) Step 1
                With DssoDetail1.Rpt_PrintBill_Grp.Item(n)
                    ' The nInvItemCode shown under "Select" is the key that cmdUpdate_Click sends
                    ' back to the database.
                    lstReturn.Items.Add(CStr(.nInvItemCode))
                    lstReturn.Items(n).SubItems.Add(CStr(.nYSrNo))
                    lstReturn.Items(n).SubItems.Add(.dDate.ToString("dd-MM-yy"))
                    lstReturn.Items(n).SubItems.Add(CStr(.nDeposit))
                    lstReturn.Items(n).SubItems.Add(CStr(.nQty))
                    ' Total is the deposit times the quantity: a deposit of 50 with a quantity of
                    ' 3 gives 150. This text is parsed back with CDbl when lines are checked.
                    lstReturn.Items(n).SubItems.Add(CStr(.nDeposit * .nQty))
                    lstReturn.Items(n).SubItems.Add(.cPartyName)
                    lstReturn.Items(n).SubItems.Add(.cMobileNo)
                End With
            Next n
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmReturnDeposit_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Refresh_form()
    End Sub

    Private Sub cmdUpdate_Click(sender As System.Object, e As System.EventArgs) Handles cmdUpdate.Click
        Try
            Dim conn As New GeneralConnection
            conn.cnn("OPEN")
            ' Each checked line runs its own UPDATE in turn. If one fails, lines already updated
            ' stay marked, the rest are skipped, and the Catch shows the error without refreshing.
            For n As Integer = 0 To lstReturn.Items.Count - 1 Step 1
                With lstReturn.Items(n)
                    If .Checked = True Then
                        Dim SQLQuery As String
                        SQLQuery = "Update Gen_AGInvItem  set nReturnDeposit = 1  where nInvItemCode = @nInvItemCode"
                        Dim Com As New SqlCommand
                        Com.CommandText = SQLQuery
                        ' The key is the item's text, which is the nInvItemCode written by
                        ' Refresh_form.
                        Com.Parameters.AddWithValue("@nInvItemCode", lstReturn.Items(n).Text)
                        Com.Connection = conn.Business_conn
                        Com.ExecuteNonQuery()
                    End If

                End With
            Next
            MsgBox("Updated")
            ' Reloading removes the lines just marked, because the query excludes rows where
            ' nReturnDeposit is nonzero.
            Refresh_form()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub lstReturn_ItemCheck(sender As Object, e As System.Windows.Forms.ItemCheckEventArgs) Handles lstReturn.ItemCheck

    End Sub

    ''' <summary>
    ''' The total is recomputed over all checked items on every change rather than adjusted by the
    ''' one item that changed. For example, two checked lines with totals 150 and 40 give 190.
    ''' </summary>
    Private Sub lstReturn_ItemChecked(sender As Object, e As System.Windows.Forms.ItemCheckedEventArgs) Handles lstReturn.ItemChecked
        Try
            Dim nTot As Double = 0
            For n As Integer = 0 To lstReturn.Items.Count - 1 Step 1
                With lstReturn.Items(n)
                    If .Checked = True Then
                        ' SubItems(5) is the Total column, filled as deposit times quantity in
                        ' Refresh_form.
                        nTot += CDbl(.SubItems(5).Text)
                    End If

                End With
            Next
            txtReturnable.Text = CStr(nTot)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub lstReturn_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles lstReturn.SelectedIndexChanged

    End Sub
End Class
