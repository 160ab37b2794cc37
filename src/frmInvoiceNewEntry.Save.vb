' Validates the entry, then saves the invoice master and its item rows in one ReadCommitted
' transaction. The same transaction then runs a single SQL batch that updates day-close sale
' totals, the selling store, the serial and counter numbers and the customer fields, and clears
' the user's current-sale rows. After commit, a new invoice goes through a payment dialog and
' printing, in an order set by GlbPrintMode. When editing an order or when opened from a table the
' form closes, and in every successful case Refresh_form runs. vnProgres records whether the
' transaction is open, so the handler only rolls back before commit.
Imports System.Data

Imports CrystalDecisions
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Windows.Forms


Partial Public Class frmInvoiceNewEntry
    Inherits System.Windows.Forms.Form

#Region "SAVE BUTTON CODING ---------------------------------------------------------------------------------------------------"
    Private Sub cmdSave_Click(sender As System.Object, e As System.EventArgs) Handles cmdSave.Click
        ' A positive balance requires a credit note. Val returns 0 for non-numeric text, so such
        ' text skips this check.
        If txtBalance.Text.Trim.Length > 0 Then
            If Val(txtBalance.Text) > 0 Then
                If txtCreditNote.Text.Trim.Length <= 0 Then
                    MsgBox("Credit Note Required")
                    Exit Sub
                End If
            End If
        End If
        ' Saving stops when Get_Close_Valid returns False for the picked date and the sales store.
        If clsAllString.Get_Close_Valid(DateTimePicker1.Value, GlbSalesStore) = False Then
            MsgBox("Store is Closed")
            Exit Sub
        End If
        Dim vnProgres As Int32
        ' The stock check runs only when GlbUnerStock is 0, and only for a new invoice not opened
        ' from a table. Rows with a null nStock are skipped. For example, nStock 3 and nQty 5
        ' blocks the save.
        If GlbUnerStock = 0 Then
            For vnI As Int32 = 0 To DssoDetail1.Gen_AGInvItem.Count - 1
                If pnOrderNo = 0 And pbFromTable = False Then
                    If DssoDetail1.Gen_AGInvItem(vnI).IsnStockNull = False Then
                        If DssoDetail1.Gen_AGInvItem(vnI).nStock < DssoDetail1.Gen_AGInvItem(vnI).nQty Then
                            MsgBox("Stock is not presnet")
                            Exit Sub
                        End If
                    End If
                End If
            Next
        End If
        ' vnProgres stays 0 until BeginTransaction succeeds and is set to 1 just after, which is
        ' the condition the Catch block uses to decide on rollback.
        vnProgres = 0
        Dim vnGeneralConnection As New GeneralConnection
        vnGeneralConnection.cnn("OPEN")
        Dim vnTrans As SqlClient.SqlTransaction
        vnTrans = vnGeneralConnection.Business_conn.BeginTransaction(IsolationLevel.ReadCommitted)
        vnProgres = 1
        Try
            'UpDate Invoice master
            Dim vnLastComd As New SqlClient.SqlCommand
            Dim vnI As Int32
            Dim vnQuery As String
            Dim vnStockUpdate As clsTestDataSet
            Dim vnPreChar As String
            Dim vnNewrowID As Int32
            Dim vnTotalPendingBalance As Double
            Dim vnSecondCommand As New SqlClient.SqlCommand
            Dim vnPaymentOn As Int32
            ' Totals and bound values are written and pending edits are ended first, so the
            ' adapters below see the current grid and field values.
            Calcualte_tota()
            Write_Bound_Values(Me.BindingContext(DssoDetail1, "Gen_AGInvMast"))
            Me.BindingContext(DssoDetail1, "Gen_AGInvMast").EndCurrentEdit()
            Me.BindingContext(DssoDetail1, "Gen_AGInvItem").EndCurrentEdit()
            ' Only a new invoice is stamped with the company and with the picked day plus the
            ' current time to the minute.
            If pnOrderNo = 0 Then
                DssoDetail1.Gen_AGInvMast(0).nCompCode = pnCompCode
                DssoDetail1.Gen_AGInvMast(0).dDate = Convert.ToDateTime(DateTimePicker1.Value.ToString("yyyy-MM-dd") & " " & Now.ToString("HH:mm"))
            End If

            DssoDetail1.Gen_AGInvMast(0).nInvType = cmbType.SelectedValue
            DssoDetail1.Gen_AGInvMast(0).nDiscType = nDiscType
            DssoDetail1.Gen_AGInvMast(0).nDisc = txtDiscPer.Text
            ' The serial is cleared here; for a new invoice the final batch assigns it.
            DssoDetail1.Gen_AGInvMast(0).nYSrNo = Nothing
            ' All four adapters share one connection and transaction, so the master, items and
            ' batch commit or roll back together.
            Gen_AGInvItemTableAdapter1.Connection = vnGeneralConnection.Business_conn
            Gen_AGInvItemTableAdapter1.Transaction = vnTrans
            Gen_AGInvMastTableAdapter1.Connection = vnGeneralConnection.Business_conn
            Gen_AGInvMastTableAdapter1.Transaction = vnTrans

            Gen_TortaLioConsumtionItemTableAdapter1.Connection = vnGeneralConnection.Business_conn
            Gen_TortaLioConsumtionItemTableAdapter1.Transaction = vnTrans
            Gen_TortaLioConsumtionMastTableAdapter1.Connection = vnGeneralConnection.Business_conn
            Gen_TortaLioConsumtionMastTableAdapter1.Transaction = vnTrans

            ' The master is saved first so its key exists before the items reference it. A new
            ' invoice's key comes from the insert command's @vnOut parameter, while an existing
            ' order keeps pnOrderNo.
            Gen_AGInvMastTableAdapter1.Update(DssoDetail1.Gen_AGInvMast)
            vnNewrowID = 0
            If pnOrderNo > 0 Then
                vnNewrowID = pnOrderNo
            Else
                vnNewrowID = Gen_AGInvMastTableAdapter1.Adapter.InsertCommand.Parameters("@vnOut").Value
            End If
            ' Clear followed by AcceptChanges leaves both consumption tables empty with no pending
            ' changes.
            DsMaterialManagement1.Gen_TortaLioConsumtionItem.Clear()
            DsMaterialManagement1.Gen_TortaLioConsumtionItem.AcceptChanges()
            DsMaterialManagement1.Gen_TortaLioConsumtionMast.Clear()
            DsMaterialManagement1.Gen_TortaLioConsumtionMast.AcceptChanges()
            vnTotalPendingBalance = 0
            vnPreChar = ""
            vnStockUpdate = New clsTestDataSet
            vnQuery = ""
            ' For each non-deleted item, an UPDATE of Gen_DayClose_t is appended. It sets
            ' nTodaySale to the summed quantity for that item and store dated from
            ' GlbPreviousDayClose to now, plus this row's nQty. The text is only run in the final
            ' batch, after the master and item rows have been written.
            For vnI = 0 To DssoDetail1.Gen_AGInvItem.Count - 1
                If DssoDetail1.Gen_AGInvItem(vnI).RowState <> DataRowState.Deleted Then
                    With DssoDetail1.Gen_AGInvItem(vnI)
                        vnQuery = vnQuery & "Update Gen_DayClose_t  set nTodaySale = isnull((select sum(a.nQty)" _
                        & " from  Gen_AGInvItem as a, Gen_AGInvMast as b" _
                        & " where " _
                        & " a.nInvCode = b.nInvCode and " & clsAllString.Get_Date_yyyyMMdd("b.dDate", "") & " between Convert(Datetime,'" & GlbPreviousDayClose.ToString("yyyy-MM-dd") & "') And getdate()" _
                        & " and b.nSellStore = " & GlbSalesStore & " and a.nItCode = " & .nItCode & "),0) + " & DssoDetail1.Gen_AGInvItem(vnI).nQty & " Where nItCode = " & .nItCode & " and nSellStore = " & GlbSalesStore & " and nCompCode = " & pnCompCode & "; "
                    End With
                End If
                If DssoDetail1.Gen_AGInvItem(vnI).RowState <> DataRowState.Deleted Then

                    ' Each remaining item is pointed at the master key before the item adapter
                    ' writes it.
                    DssoDetail1.Gen_AGInvItem(vnI).nInvCode = vnNewrowID
                End If
            Next
            ' Deleted rows are skipped by the loops above but still reach the adapter, so their
            ' deletions are applied.
            Gen_AGInvItemTableAdapter1.Update(DssoDetail1.Gen_AGInvItem)
            vnSecondCommand = New SqlClient.SqlCommand
            ' The store assignment is added to the batch only when a sales store is set.
            If GlbSalesStore > 0 Then
                vnSecondCommand.Connection = vnGeneralConnection.Business_conn
                vnSecondCommand.Transaction = vnTrans
                vnQuery = vnQuery & " Update Gen_AGInvMast set nSellStore = " & GlbSalesStore & " Where nInvCode = " & vnNewrowID.ToString & ";"

            End If

            vnLastComd = New SqlClient.SqlCommand
            vnLastComd.Connection = vnGeneralConnection.Business_conn
            vnLastComd.Transaction = vnTrans
            ' nPayOn becomes 2 when both the balance and the credit note have text, and 0
            ' otherwise.
            vnPaymentOn = 0
            If txtBalance.Text.Trim.Length > 0 Then
                If txtCreditNote.Text.Trim.Length > 0 Then
                    vnPaymentOn = 2
                End If
            End If
            pnPreviousInvNo = vnNewrowID
            ' For a new invoice, when GlbSrNo is 0 the serial is the largest nYSrNo dated between
            ' pdST_DT and pdED_DT plus 1 (max 41 gives 42). Otherwise it is today's largest nYSrNo
            ' plus 1, or GlbSrNoFrom when today has none (max 7 gives 8). @vnToken is today's
            ' largest nCounterNo plus 1. Text fields have single quotes doubled.
            If pnOrderNo = 0 Then
                vnLastComd.CommandText = vnQuery & " Declare @vnYMax as Bigint;" _
                            & "Declare @vnToken as bigint;" _
                            & "  " & IIf(GlbSrNo = 0, " SET @vnYMax = isnull((Select max(isnull(nYSrNo,0)) from  Gen_AGInvMast where " & clsAllString.Get_Date_yyyyMMdd("dDate", "") & " BETWEEN Convert(Datetime,'" & pdST_DT.ToString("yyyy-MM-dd") & "') And Convert(Datetime,'" & pdED_DT.ToString("yyyy-MM-dd") & "')),0) + 1", " SET @vnYMax = isnull((Select max(isnull(nYSrNo,0)) from  Gen_AGInvMast " _
                    & "where  Month(dDate) = " & Now.Date.Month & " And Year(dDate) = " & Now.Date.Year & " And day(dDate) = " & Now.Date.Day & "),0); ") _
                            & " ; Set @vnToken = isnull((Select max(nCounterNo) from Gen_AGInvMast where " & clsAllString.Get_Date_yyyyMMdd("dDate", "") & " = " & clsAllString.Get_Date_yyyyMMdd("getdate()", "") & " ),0) + 1 ;" _
                            & "Update Gen_AGInvMast set nDelivery = " & IIf(chkDeli.Checked = True, 1, 0) & ",nDeliDate = Convert(Datetime,'" & dtpOrderDate.Value.ToString("yyyy-MM-dd") & "') ," _
                            & "nUserID = " & GlbUserCode & ",nCounterNo = @vnToken ,cCompuName = '" & System.Environment.MachineName & "',cPartyName= '" & IIf(txtPartyName.Text.Trim.Length > 0, txtPartyName.Text.Replace("'", "''"), "") & "'," _
                            & " cMobileNo='" & IIf(txtMobile.Text.Trim.Length > 0, txtMobile.Text.Replace("'", "''"), "") & "',cEmail='" & IIf(txtEmail.Text.Trim.Length > 0, txtEmail.Text.Replace("'", "''"), "") & "'," _
                            & " nCompCode = " & pnCompCode & ",nYSrNo = " & IIf(GlbSrNo = 0, "@vnYMax", " Case when @vnYMax = 0 then " & GlbSrNoFrom & " else @vnYMax + 1 End") _
                            & " ,cCreditNote = '" & txtCreditNote.Text.Replace("'", "''") & "',nPayOn = " & vnPaymentOn & " Where nInvCode = " & vnNewrowID.ToString & ";"
            Else
                ' An existing order only gets delivery, credit note, pay mode and contact fields;
                ' its serial, token and user stay as they were.
                vnLastComd.CommandText = vnQuery & " Update Gen_AGInvMast set nDelivery = " & IIf(chkDeli.Checked = True, 1, 0) & ",nDeliDate = Convert(Datetime,'" & dtpOrderDate.Value.ToString("yyyy-MM-dd") & "') ," _
                         & "cCreditNote = '" & txtCreditNote.Text.Replace("'", "''") & "',nPayOn = " & vnPaymentOn & ",cPartyName= '" & IIf(txtPartyName.Text.Trim.Length > 0, txtPartyName.Text.Replace("'", "''"), "") & "'," _
                            & " cMobileNo='" & IIf(txtMobile.Text.Trim.Length > 0, txtMobile.Text.Replace("'", "''"), "") & "',cEmail='" & IIf(txtEmail.Text.Trim.Length > 0, txtEmail.Text.Replace("'", "''"), "") & "'" _
                            & " Where nInvCode = " & vnNewrowID.ToString & ";"
            End If
            ' The user's current-sale rows are deleted in the same batch, so they are cleared only
            ' if the invoice commits.
            vnLastComd.CommandText = vnLastComd.CommandText & "; Delete from Gen_AG_CurrentSaleEntry  where nUserID = " & GlbUserCode
            vnLastComd.ExecuteNonQuery()

            ' Resetting vnProgres after commit keeps a later payment or print error from calling
            ' Rollback on a committed transaction.
            vnTrans.Commit()
            vnProgres = 0
            pnPreviousInvNo = vnNewrowID
            Dim vnfrmpayment As frmCashCard

            ' Payment and printing happen only for a new invoice. Mode 0 shows the payment dialog
            ' before printing.
            If pnOrderNo = 0 Then
                If GlbPrintMode = 0 Then
                    vnfrmpayment = New frmCashCard
                    vnfrmpayment.pnInvCode = vnNewrowID
                    vnfrmpayment.pnTotal = txtNetAmount.Text
                    Dim vnfomatcol As clsColor
                    vnfomatcol = New clsColor
                    vnfomatcol.Set_Col(vnfrmpayment)
                    vnfrmpayment.ShowDialog()
                    ' The dialog is shown again until it reports pbValid.
                    While vnfrmpayment.pbValid = False
                        vnfrmpayment.ShowDialog()
                    End While
                    pnCASHCREDit = vnfrmpayment.pnNoCash
                    vnfrmpayment.Dispose()
                    Print_Invoice(vnNewrowID, "")
                    ' When pnNoCash is above 1, a second copy is printed with vbPrintKOT turned
                    ' off.
                    If pnCASHCREDit > 1 Then
                        vbPrintKOT = False
                        Print_Invoice(vnNewrowID, "")
                    End If
                ElseIf GlbPrintMode = 1 Then
                    ' Mode 1 prints before asking for payment, then applies the same
                    ' repeat-until-valid dialog and second-copy rule.
                    Print_Invoice(vnNewrowID, "")
                    Dim vnfrmpayment1 As frmCashCard

                    vnfrmpayment1 = New frmCashCard
                    vnfrmpayment1.pnInvCode = vnNewrowID
                    vnfrmpayment1.pnTotal = txtNetAmount.Text
                    Dim vnfomatcol As clsColor
                    vnfomatcol = New clsColor
                    vnfomatcol.Set_Col(vnfrmpayment1)
                    vnfrmpayment1.ShowDialog()
                    While vnfrmpayment1.pbValid = False
                        vnfrmpayment1.ShowDialog()
                    End While
                    pnCASHCREDit = vnfrmpayment1.pnNoCash
                    vnfrmpayment1.Dispose()
                    If pnCASHCREDit > 1 Then
                        vbPrintKOT = False
                        Print_Invoice(vnNewrowID, "")
                    End If
                End If

            End If

            ' Editing an order closes the form. Opening from a table also closes it and sets
            ' pbTableSucess for the caller.
            If pnOrderNo > 0 Then
                Me.Close()
            End If
            If pbFromTable Then
                pbTableSucess = True
                Me.Close()
            End If
            Refresh_form()
        Catch ex As Exception
            ' Any failure before commit rolls back the master, item and batch changes, and the
            ' error text is shown.
            If vnProgres = 1 Then
                vnTrans.Rollback()
            End If
            MsgBox(ex.Message, , "Save Click")
        Finally
            ' The connection is closed on every path, whether the save succeeded or failed.
            vnGeneralConnection.Business_conn.Close()
        End Try
    End Sub

#End Region 'SAVE BUTTON CODING ENDs *********************************************************************************************
End Class
