' Loads the lookup tables of a purchase form into the typed dataset PurchaseDetail1, mostly
' through the shared adapter adpCommon, whose command text each loader overwrites before filling.
' refresh_form calls Get_Connect first so the adapter has a connection, then loads parties,
' contacts, tax groups, tax group items and stores, empties the purchase tables and seeds one
' blank master row for the date pickers to bind to. Picking a party in cmbPartyName filters the
' contact combo to that party's contacts. Typing a letter in the party combo opens a search
' dialog, and Ctrl+N opens party entry and then reloads parties. Each method catches its own
' errors and shows them in a message box.
Imports System.Data
Imports System.Data.DataRowView
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class frmPurchase
    Inherits System.Windows.Forms.Form

    Private Sub Fill_PartyInfo()
        Try
            PurchaseDetail1.GenPartyInfo.Clear()
            adpCommon.SelectCommand.CommandText = clsAllString.Get_Party_Detail(0)
            adpCommon.Fill(PurchaseDetail1.GenPartyInfo)
            ' AcceptChanges marks the loaded rows as Unchanged, so they do not count as pending
            ' inserts.
            PurchaseDetail1.GenPartyInfo.AcceptChanges()

            PurchaseDetail1.GenPartyInfo1.Clear()
            ' Reuses the command text set above, so the second party table receives the same rows;
            ' another statement placed between the two fills would change what it receives.
            adpCommon.Fill(PurchaseDetail1.GenPartyInfo1)
            PurchaseDetail1.GenPartyInfo1.AcceptChanges()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Fill Party Info")
        End Try
    End Sub
    Private Sub Fill_ContInfo()
        Try
            PurchaseDetail1.GenPartyContact.Clear()
            adpCommon.SelectCommand.CommandText = clsAllString.Get_Contact_Detail(0, 0)
            adpCommon.Fill(PurchaseDetail1.GenPartyContact)
            PurchaseDetail1.GenPartyContact.AcceptChanges()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Fill Party Info")
        End Try
    End Sub
    Private Sub Filter_ContactInfo()
        Try
            ' Builds the filter only when the selected value reads as a number, so the expression
            ' is a numeric comparison; a value of 17 gives "nPartyCode = 17".
            If IsNumeric(cmbPartyName.SelectedValue) = True Then
                If PurchaseDetail1.GenPartyInfo.Count > 0 Then
                    PurchaseDetail1.GenPartyContact.DefaultView.RowFilter = "nPartyCode = " & cmbPartyName.SelectedValue
                    cmbContact.DataBindings.Clear()
                    With cmbContact
                        ' Binding to the table makes the combo list the table's DefaultView, so
                        ' the row filter set above decides which contacts appear.
                        .DataSource = PurchaseDetail1.GenPartyContact
                        .ValueMember = "nPContCode"
                        .DisplayMember = "cContName"
                    End With
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Filter Party contact")
        End Try
    End Sub
    Private Sub Add_Party()
        Try
            Dim frmPartyinfo As New frmPartyInformation
            frmPartyinfo.isShowDilog = True
            ' Waits here while the party entry dialog is open; the reload after it makes a newly
            ' saved party selectable.
            frmPartyinfo.ShowDialog()
            frmPartyinfo.Dispose()
            Fill_PartyInfo()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "SaleOrder-00043")
        End Try
    End Sub
    Private Sub lstPartyName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbPartyName.KeyDown
        If e.KeyCode = Keys.N And e.Control = True Then
            ' Ctrl+N is checked first, so N with Control opens party entry instead of the search.
            Add_Party()
        ElseIf e.KeyCode >= Keys.A And e.KeyCode <= Keys.Z Then

            Dim objResult As New frmFindScreen()

            ' KeyValue is the key code, which matches the uppercase letter code, so pressing a
            ' gives Chr(65), which is "A", as the starting search text.
            objResult.pcKeyPress = Chr(e.KeyValue)


            objResult.pcColName = "cPartyName"
            objResult.pcUnqName = "nPartyCode"
            objResult.pcColName1 = "cPartyAdd1"
            objResult.pcColName2 = "cPartyAdd2"

            Dim pPoint As New Point

            objResult.Text = "FIND PARTY"
            objResult.StartPosition = FormStartPosition.CenterScreen
            objResult.pcColDispName = "Party Name"
            objResult.pcColDispName1 = "Address1"
            objResult.pcColDispName2 = "Address2"
            ' The dialog gets the party table itself, so any filter it applies falls on this
            ' table's DefaultView.
            objResult.DT_TBL = PurchaseDetail1.GenPartyInfo

            objResult.ShowDialog()

            ' Clears any filter on the party view so that positions in the loop below count over
            ' every party row.
            PurchaseDetail1.GenPartyInfo.DefaultView.RowFilter = ""

            If objResult.VNvALID = True Then
                ' Finds the chosen party code in the view and uses its position as SelectedIndex,
                ' which holds only while the combo lists rows in the same order as this view; a
                ' changed index raises SelectedIndexChanged, which refilters contacts.
                For J As Integer = 0 To PurchaseDetail1.GenPartyInfo.DefaultView.Count - 1
                    If PurchaseDetail1.GenPartyInfo.DefaultView.Item(J).Item(objResult.pcUnqName) = objResult.pnUCode Then
                        cmbPartyName.SelectedIndex = J
                        Exit For
                    End If
                Next
            End If
            objResult.Dispose()
        End If
    End Sub
    Private Sub lstPartyName_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPartyName.SelectedIndexChanged
        Try
            Filter_ContactInfo()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Party Change")
        End Try
    End Sub
    Private Sub fill_item(Optional ByVal vnOrdNo As Long = 0)
        Try
            PurchaseDetail1.GenItemMaster.Clear()
            ' vnOrdNo defaults to 0 when the caller gives no order number.
            adpCommon.SelectCommand.CommandText = clsAllString.Get_Item_Detail("", 0, 1, vnOrdNo)
            adpCommon.Fill(PurchaseDetail1.GenItemMaster)
            PurchaseDetail1.GenItemMaster.AcceptChanges()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Fill Item")
        End Try
    End Sub
    Private Sub Get_Connect()
        Try
            Dim pCls As New GeneralConnection
            pCls.cnn("OPEN")
            ' A SqlConnection's ConnectionString cannot be changed while the connection is open,
            ' so it is closed first.
            If sqlConn.State = ConnectionState.Open Then
                sqlConn.Close()
            End If
            sqlConn.ConnectionString = GlbConnectionString
            ' Every adapter fill in this class uses this connection, which is why refresh_form
            ' calls this method first.
            adpCommon.SelectCommand.Connection = sqlConn
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Get Connect")
        End Try
    End Sub
    Private Sub Fill_TaxGroupMaster()
        Try
            adpCommon.SelectCommand.CommandText = clsAllString.Get_Tax_Group_Master
            PurchaseDetail1.GenTaxGroupMaster.Clear()
            adpCommon.Fill(PurchaseDetail1.GenTaxGroupMaster)
            PurchaseDetail1.GenTaxGroupMaster.AcceptChanges()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Fill Tax Group Master")
        End Try
    End Sub
    Private Sub fill_TaxGroupItem()
        Dim vcls As clsTestDataSet
        Dim i As Integer
        Dim vnRow As Integer

        Try
            If IsNumeric(Me.cmbTaxGroup.SelectedValue) = True Then

                adpCommon.SelectCommand.CommandText = clsAllString.Get_Tax_Group_Item(Me.cmbTaxGroup.SelectedValue)

                ' Emptied before the selected group's items are added, so rows from an earlier
                ' group do not remain.
                PurchaseDetail1.Gen_PurchaseTax_Pur.Clear()
                PurchaseDetail1.Gen_PurchaseTax_Pur.AcceptChanges()


                vnRow = 0

                vcls = New clsTestDataSet
                If vcls.call_datset(clsAllString.Get_Tax_Group_Item(Me.cmbTaxGroup.SelectedValue), " ", " ", 0) = True Then
                    For i = 0 To vcls.TempDataset.Tables(0).Rows.Count - 1
                        With vcls.TempDataset.Tables(0)
                            ' Each tax row found becomes one purchase tax row holding its code,
                            ' rate, amount, name and formula, with zeros elsewhere; the rate is
                            ' passed in two positions.
                            PurchaseDetail1.Gen_PurchaseTax_Pur.AddGen_PurchaseTax_PurRow(0, 0, .Rows(i).Item("nTaxCode"), .Rows(i).Item("fTaxRate"), .Rows(i).Item("nTaxAmt"), 0, .Rows(i).Item("cTaxName"), 0, .Rows(i).Item("fTaxRate"), 0, .Rows(i).Item("cFormula"))
                        End With
                    Next
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Fill Tax Group Item")
        End Try
    End Sub
    Private Sub fill_Store()
        Try
            Dim vsql As String
            ' Keeps rows whose nActive is 0 or null, and when GlbSalesStore is above zero, for
            ' example 3, adds " and nSellStore = 3" to limit the list to that store.
            vsql = "Select * from GenSalesStore where isnull(nActive,0) = 0 " & IIf(GlbSalesStore > 0, " and nSellStore = " & GlbSalesStore, "") & " Order by cSellStoreName "
            adpCommon.SelectCommand.CommandText = vsql
            PurchaseDetail1.GenSalesStore.Clear()
            adpCommon.Fill(PurchaseDetail1.GenSalesStore)
            PurchaseDetail1.GenSalesStore.AcceptChanges()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Fill Store")
        End Try
    End Sub
    Private Sub refresh_form()
        Try
            Get_Connect()

            Fill_PartyInfo()
            Fill_ContInfo()

            Fill_TaxGroupMaster()
            fill_TaxGroupItem()
            fill_Store()

            PurchaseDetail1.Gen_PurchaseItem_Pur.Clear()
            PurchaseDetail1.Gen_PurchaseItem_Pur.AcceptChanges()

            PurchaseDetail1.Gen_PurchaseMast_Pur.Clear()
            PurchaseDetail1.Gen_PurchaseMast_Pur.AcceptChanges()

            ' Bindings are cleared before being added again, because a second binding on the same
            ' property raises an error.
            dtpInvDate.DataBindings.Clear()
            dtpInvDate.Value = Now.Date
            dtpInvDate.DataBindings.Add("VALUE", PurchaseDetail1.Gen_PurchaseMast_Pur, "dPODate")

            dtpOrderDate.DataBindings.Clear()
            dtpOrderDate.Value = Now.Date
            ' Adds one master row dated today and carrying pnCompCode, with zeros or empty strings
            ' elsewhere, giving the date pickers a current row to edit.
            PurchaseDetail1.Gen_PurchaseMast_Pur.AddGen_PurchaseMast_PurRow(0, 0, 0, 0, Now.Date, 0, "", 0, 0, 0, 0, 0, _
                                                      0, 0, 0, 0, 0, 0, 0, _
                                                      0, 0, 0, 0, 0, 0, 0, "", 0, "", pnCompCode, 0, "", "", 0, 0, "", _
                                                      Now.Date, 0, "", "", "", "", "", "", 0)
            ' Bound after the row exists, so the order date control shows that row's dDate.
            dtpOrderDate.DataBindings.Add("VALUE", PurchaseDetail1.Gen_PurchaseMast_Pur, "dDate")

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Refresh Form")
        End Try
    End Sub

End Class
