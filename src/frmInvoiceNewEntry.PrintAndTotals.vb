' Prints an invoice through Crystal Reports and recomputes the totals shown on the invoice entry
' form. Print_Invoice can first print kitchen slips, either one per selling store or one per
' invoice line, and then prints the customer bill with a GST summary and group notifications.
' Every report reads the same DSSODetail dataset, which is cleared and refilled through Fill_Adp
' before each print. Calcualte_tota walks the form's Gen_AGInvItem rows, applies the discount and
' the two extra percentage boxes, and writes the amounts and payment split into the form's text
' boxes. Both methods read MdlParameter.GlbTaxMode, which decides whether GST is inside the price
' or added on top of it.
Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class frmInvoiceNewEntry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Progress is tracked in cMsg, a step label set before each risky call, so the single outer
    ''' catch can report where printing stopped. Everything runs inside one Try, so an exception
    ''' ends the whole print and any later slips and the bill are skipped. vcDuplicate is passed to
    ''' each report's cDuplicate parameter.
    ''' </summary>
    Private Sub Print_Invoice(ByVal vnInvNo As Double, Optional ByVal vcDuplicate As String = "")
        Dim cMsg As String = ""
        Try
            Dim DSPrint As New DSSODetail
            Dim vcPrintQuery As String = ""

            ' Slips print only when both the vbPrintKOT setting and the form's checkbox are on.
            ' Otherwise control falls straight through to the bill.
            If vbPrintKOT = True Then
                cMsg = "1st"
                If chkPrintKOT.Checked = True Then

                    ' Lists each distinct selling store reached through the items' primary code. A
                    ' NULL from the outer join becomes 0 and forms its own group, so it gets its
                    ' own slip. The invoice number is joined into the text as a number.
                    Dim cSqlString As String = "SELECT isnull(GenAGItemPrimary.nSellStore,0) as nItPrimaryCode" _
                                   & " FROM Gen_AGInvItem   INNER JOIN Gen_AGInvMast ON Gen_AGInvItem.nInvCode = Gen_AGInvMast.nInvCode" _
                                   & " INNER JOIN   GenAGItemMaster ON Gen_AGInvItem.nItCode = GenAGItemMaster.nItCode" _
                                   & " LEFT OUTER JOIN  GenSalesStore as GenAGItemPrimary ON GenAGItemMaster.nItPrimaryCode = GenAGItemPrimary.nSellStore" _
                                   & " where  Gen_AGInvItem.nInvCode = " & vnInvNo & " Group by GenAGItemPrimary.nSellStore"
                    ' vnItemwise chooses the split: 0 prints one slip per store found above, and
                    ' any other value prints one slip per invoice line.
                    If vnItemwise = 0 Then
                        Dim clsDs As New clsTestDataSet
                        Dim i As Integer
                        If clsDs.call_datset(cSqlString, " ", " ", 0) = True Then
                            For i = 0 To clsDs.TempDataset.Tables(0).Rows.Count - 1
                                ' The bill total adds each line's deposit to its rate before
                                ' multiplying by quantity, e.g. rate 40, deposit 5 and quantity 3
                                ' give 135. The query has no store filter, so each slip carries
                                ' the total of the whole invoice.
                                Dim cSqlString1 As String = "SELECT sum(((isnull(Gen_AGInvItem.nRate,0)" _
                                    & "+  isnull(GenAGItemMaster.nDeposit,0)) * isnull(Gen_AGInvItem.nQty,0))) as ntot1 " _
                                    & " FROM Gen_AGInvItem   INNER JOIN Gen_AGInvMast ON Gen_AGInvItem.nInvCode = Gen_AGInvMast.nInvCode" _
                                    & " INNER JOIN   GenAGItemMaster ON Gen_AGInvItem.nItCode = GenAGItemMaster.nItCode " _
                                    & " where  Gen_AGInvItem.nInvCode = " & vnInvNo
                                Dim clsDs1 As New clsTestDataSet
                                Dim cnTot As Double = 0

                                If clsDs1.call_datset(cSqlString1, " ", " ", 0) = True Then
                                    If clsDs1.TempDataset.Tables(0).Rows.Count > 0 Then
                                        cnTot = clsDs1.TempDataset.Tables(0).Rows.Item(0).Item("ntot1")
                                    End If
                                End If
                                ' A new report object is made for each slip and is closed and
                                ' disposed in Finally. A failed slip therefore still frees its
                                ' report before the exception reaches the outer catch.
                                Dim RptPrintKOT_grp As New RptPrintKOT_Grp
                                Try

                                cMsg = "2nd"
                                ' Passes this row's store code with 0 as the third argument. The
                                ' item-wise branch below passes the opposite pair.
                                vcPrintQuery = clsAllString.Get_Print_Bill(vnInvNo, clsDs.TempDataset.Tables(0).Rows.Item(i).Item("nItPrimaryCode"), 0)

                                ' Both tables are cleared because DSPrint is reused across slips;
                                ' without this, the previous slip's rows would print again.
                                DSPrint.Rpt_PrintBill_Grp.Clear()
                                DSPrint.Rpt_PrintBill.Clear()
                                Fill_Adp(vcPrintQuery, DSPrint.Rpt_PrintBill_Grp.TableName, DSPrint)
                                Dim jj As Integer
                                ' Deposit is folded into the rate so the slip shows a
                                ' deposit-inclusive unit price, which agrees with the nBilltot sum
                                ' above.
                                For jj = 0 To DSPrint.Rpt_PrintBill_Grp.Count - 1
                                    Dim drr As DSSODetail.Rpt_PrintBill_GrpRow = DSPrint.Rpt_PrintBill_Grp.Item(jj)
                                    drr.nRate = drr.nRate + drr.nDeposit
                                Next
                                cMsg = "3rd"
                                RptPrintKOT_grp.SetDataSource(DSPrint)
                                cMsg = "4th"
                                RptPrintKOT_grp.SetParameterValue("cCompName", MdlParameter.GlbBrandName)
                                cMsg = "5th"
                                ' Each optional company field starts a new line only when it has
                                ' non-blank text, so empty fields leave no blank lines. Add1 and
                                ' City are always included.
                                RptPrintKOT_grp.SetParameterValue("cAddress", _
                                                                  IIf(MdlParameter.GlbManageBy.Trim.Length > 0, vbCrLf & MdlParameter.GlbManageBy, "") _
                                                                  & IIf(MdlParameter.GlbCompName.Trim.Length > 0, vbCrLf & MdlParameter.GlbCompName, "") _
                                                                  & vbCrLf & MdlParameter.GlbCompAdd1 & vbCrLf _
                                                                  & IIf(MdlParameter.GlbCompAdd2.Trim.Length > 0, MdlParameter.GlbCompAdd2 & vbCrLf, "") _
                                                                  & IIf(MdlParameter.GlbCompAdd3.Trim.Length > 0, MdlParameter.GlbCompAdd3 & vbCrLf, "") _
                                                                  & MdlParameter.GlbCompCity _
                                                                  & IIf(MdlParameter.GlbWebSite.Trim.Length > 0, vbCrLf & MdlParameter.GlbWebSite, "") _
                                                                  & IIf(MdlParameter.GlbEmail.Trim.Length > 0, vbCrLf & MdlParameter.GlbEmail, ""))
                                cMsg = "6th"
                                RptPrintKOT_grp.SetParameterValue("cWeb", IIf(MdlParameter.GlbWebSite.Trim.Length > 0, " on " & vbCrLf & MdlParameter.GlbWebSite, ""))
                                cMsg = "7th"
                                RptPrintKOT_grp.SetParameterValue("cSlogan", IIf(MdlParameter.GlbSlogan.Trim.Length > 0, vbCrLf & MdlParameter.GlbSlogan, ""))
                                cMsg = "8th"
                                RptPrintKOT_grp.SetParameterValue("cEnterPrise", "")
                                cMsg = "9th"
                                RptPrintKOT_grp.SetParameterValue("nBilltot", cnTot)
                                cMsg = "10th"
                                RptPrintKOT_grp.SetParameterValue("cDuplicate", vcDuplicate.Trim)
                                ' Prints one copy, uncollated; page bounds of 0 and 0 print every
                                ' page.
                                RptPrintKOT_grp.PrintToPrinter(1, False, 0, 0)
                                cMsg = "11th"
                                Finally
                                RptPrintKOT_grp.Close()
                                RptPrintKOT_grp.Dispose()
                                End Try


                            Next i
                        End If
                    Else
                        ' Item-wise mode keys slips on each invoice line's nInvItemCode instead of
                        ' on stores.
                        cSqlString = "SELECT nInvItemCode FROM Gen_AGInvItem   where  Gen_AGInvItem.nInvCode = " & vnInvNo & " "
                        Dim clsDs As New clsTestDataSet
                        Dim i As Integer
                        If clsDs.call_datset(cSqlString, " ", " ", 0) = True Then
                            For i = 0 To clsDs.TempDataset.Tables(0).Rows.Count - 1
                                ' Gives the same deposit-inclusive total as the store branch. The
                                ' added outer join applies no filter, so the figure again covers
                                ' the whole invoice.
                                Dim cSqlString1 As String = "SELECT sum(((isnull(Gen_AGInvItem.nRate,0)" _
                                    & " + isnull(GenAGItemMaster.nDeposit,0)) * isnull(Gen_AGInvItem.nQty,0))) as ntot1" _
                                    & " FROM Gen_AGInvItem   INNER JOIN Gen_AGInvMast ON Gen_AGInvItem.nInvCode = Gen_AGInvMast.nInvCode" _
                                    & " INNER JOIN   GenAGItemMaster ON Gen_AGInvItem.nItCode = GenAGItemMaster.nItCode" _
                                    & " LEFT OUTER JOIN  GenSalesStore as GenAGItemPrimary ON GenAGItemMaster.nItPrimaryCode = GenAGItemPrimary.nSellStore" _
                                    & " where  Gen_AGInvItem.nInvCode = " & vnInvNo
                                Dim clsDs1 As New clsTestDataSet
                                Dim cnTot As Double = 0

                                If clsDs1.call_datset(cSqlString1, " ", " ", 0) = True Then
                                    If clsDs1.TempDataset.Tables(0).Rows.Count > 0 Then
                                        cnTot = clsDs1.TempDataset.Tables(0).Rows.Item(0).Item("ntot1")
                                    End If

                                End If
                                cMsg = "12th"
                                Dim RptPrintKOT_grp As New RptPrintKOT_Grp
                                Try

                                ' Here the store argument is 0 and the line code is passed, the
                                ' reverse of the store branch.
                                vcPrintQuery = clsAllString.Get_Print_Bill(vnInvNo, 0, clsDs.TempDataset.Tables(0).Rows.Item(i).Item("nInvItemCode"))
                                cMsg = "13th"
                                DSPrint.Rpt_PrintBill_Grp.Clear()
                                cMsg = "14th"
                                DSPrint.Rpt_PrintBill.Clear()
                                cMsg = "15th"
                                Fill_Adp(vcPrintQuery, DSPrint.Rpt_PrintBill_Grp.TableName, DSPrint)
                                cMsg = "16th"
                                Dim jj As Integer
                                For jj = 0 To DSPrint.Rpt_PrintBill_Grp.Count - 1
                                    Dim drr As DSSODetail.Rpt_PrintBill_GrpRow = DSPrint.Rpt_PrintBill_Grp.Item(jj)
                                    drr.nRate = drr.nRate + drr.nDeposit
                                Next
                                cMsg = "17th"
                                RptPrintKOT_grp.SetDataSource(DSPrint)
                                cMsg = "18th"
                                RptPrintKOT_grp.SetParameterValue("cCompName", MdlParameter.GlbBrandName)
                                cMsg = "19th"
                                RptPrintKOT_grp.SetParameterValue("cAddress", _
                                                                  IIf(MdlParameter.GlbManageBy.Trim.Length > 0, vbCrLf & MdlParameter.GlbManageBy, "") _
                                                                  & IIf(MdlParameter.GlbCompName.Trim.Length > 0, vbCrLf & MdlParameter.GlbCompName, "") _
                                                                  & vbCrLf & MdlParameter.GlbCompAdd1 & vbCrLf _
                                                                  & IIf(MdlParameter.GlbCompAdd2.Trim.Length > 0, MdlParameter.GlbCompAdd2 & vbCrLf, "") _
                                                                  & IIf(MdlParameter.GlbCompAdd3.Trim.Length > 0, MdlParameter.GlbCompAdd3 & vbCrLf, "") _
                                                                  & MdlParameter.GlbCompCity _
                                                                  & IIf(MdlParameter.GlbWebSite.Trim.Length > 0, vbCrLf & MdlParameter.GlbWebSite, "") _
                                                                  & IIf(MdlParameter.GlbEmail.Trim.Length > 0, vbCrLf & MdlParameter.GlbEmail, ""))
                                cMsg = "20th"
                                RptPrintKOT_grp.SetParameterValue("cWeb", IIf(MdlParameter.GlbWebSite.Trim.Length > 0, " on " & vbCrLf & MdlParameter.GlbWebSite, ""))
                                cMsg = "21th"
                                RptPrintKOT_grp.SetParameterValue("cSlogan", IIf(MdlParameter.GlbSlogan.Trim.Length > 0, vbCrLf & MdlParameter.GlbSlogan, ""))
                                cMsg = "22th"
                                RptPrintKOT_grp.SetParameterValue("cEnterPrise", "")
                                cMsg = "23th"
                                RptPrintKOT_grp.SetParameterValue("nBilltot", cnTot)
                                cMsg = "24th"
                                RptPrintKOT_grp.SetParameterValue("cDuplicate", vcDuplicate.Trim)
                                RptPrintKOT_grp.PrintToPrinter(1, False, 0, 0)
                                cMsg = "25th"
                                Finally
                                RptPrintKOT_grp.Close()
                                RptPrintKOT_grp.Dispose()
                                End Try

                            Next i
                        End If

                    End If


                End If
            End If

            ' The bill reloads the full invoice with the one-argument query, replacing whatever
            ' the last slip left in DSPrint. RptTaxAmt is emptied so the tax summary is built
            ' fresh.
            vcPrintQuery = clsAllString.Get_Print_Bill(vnInvNo)

            DSPrint.Rpt_PrintBill_Grp.Clear()
            DSPrint.Rpt_PrintBill.Clear()
            Fill_Adp(vcPrintQuery, DSPrint.Rpt_PrintBill_Grp.TableName, DSPrint)
            DSPrint.RptTaxAmt.Clear()

            ' The reload above runs even when the bill box is unchecked; only the tax summary and
            ' the bill print depend on this box.
            If chkPrintBill.Checked = True Then
                ' vcGrp starts as "0" so the IN list used for notifications is never empty. Each
                ' row's group code is appended, e.g. 0,12,12,7, and duplicates do no harm inside
                ' an IN list.
                Dim vcGrp As String = "0"
                Dim i As Integer

                For i = 0 To DSPrint.Rpt_PrintBill_Grp.Count - 1
                    cMsg = "26th"
                    If vcGrp.Trim.Length > 0 Then
                        vcGrp = vcGrp & "," & DSPrint.Rpt_PrintBill_Grp.Item(i).nItPrimaryCode
                    Else
                        vcGrp = DSPrint.Rpt_PrintBill_Grp.Item(i).nItPrimaryCode
                    End If
                    cMsg = "27th"
                    Dim nSGSTper As Double = DSPrint.Rpt_PrintBill_Grp.Item(i).nCGST
                    Dim nCGSTper As Double = DSPrint.Rpt_PrintBill_Grp.Item(i).nSGST
                    Dim nCessper As Double = DSPrint.Rpt_PrintBill_Grp.Item(i).nCess

                    Dim nSGSTAmt As Double
                    Dim nCGSTAmt As Double
                    Dim nCessAmt As Double
                    Dim nTaxableAmt As Double = 0.0

                    ' Tax mode 0 treats the discounted price as tax-inclusive and backs out the
                    ' base. For example, quantity 2, rate 118, no discount, 9% plus 9% and no cess
                    ' give 236 × 100 / 118 = 200 taxable and 18 per tax. Other modes tax the full
                    ' discounted amount, so the same line gives 236 taxable and 21.24 per tax. At
                    ' this point the rate does not yet include the deposit.
                    If MdlParameter.GlbTaxMode = 0 Then
                        nTaxableAmt = (DSPrint.Rpt_PrintBill_Grp.Item(i).nQty * _
                                         ((DSPrint.Rpt_PrintBill_Grp.Item(i).nRate) * (1 - DSPrint.Rpt_PrintBill_Grp.Item(i).nDisc / 100))) _
                                         * 100 / (100 + (nSGSTper + nCGSTper + nCessper))
                    Else
                        nTaxableAmt = (DSPrint.Rpt_PrintBill_Grp.Item(i).nQty * _
                                            ((DSPrint.Rpt_PrintBill_Grp.Item(i).nRate) * (1 - DSPrint.Rpt_PrintBill_Grp.Item(i).nDisc / 100)))
                    End If
                    ' The tax amounts are kept unrounded.
                    nSGSTAmt = 0.0
                    nSGSTAmt = nTaxableAmt * nSGSTper / 100
                    nCGSTAmt = 0.0
                    nCGSTAmt = nTaxableAmt * nCGSTper / 100
                    nCessAmt = 0.0
                    nCessAmt = nTaxableAmt * nCessper / 100

                    DSPrint.Rpt_PrintBill_Grp.Item(i).nCGSTAmt = nSGSTAmt
                    DSPrint.Rpt_PrintBill_Grp.Item(i).nSGSTAmt = nCGSTAmt
                    ' IGST is set to zero on every line.
                    DSPrint.Rpt_PrintBill_Grp.Item(i).nIGSTAmt = 0
                    Dim nFlSameSGST As Integer = 0
                    Dim nFlSameCGST As Integer = 0
                    Dim nFlSameCess As Integer = 0

                    cMsg = "28th"

                    Dim jj As Integer
                    ' This accumulates the tax summary per rate. An existing RptTaxAmt row with
                    ' the same CGST, SGST and cess rates absorbs this line's amounts. The three
                    ' rates are matched together on one row.
                    For jj = 0 To DSPrint.RptTaxAmt.Count - 1
                        If DSPrint.RptTaxAmt.Item(jj).nCGST = DSPrint.Rpt_PrintBill_Grp.Item(i).nCGST _
                           AndAlso DSPrint.RptTaxAmt.Item(jj).nSGST = DSPrint.Rpt_PrintBill_Grp.Item(i).nSGST _
                           AndAlso DSPrint.RptTaxAmt.Item(jj).nCess = DSPrint.Rpt_PrintBill_Grp.Item(i).nCess Then
                            DSPrint.RptTaxAmt.Item(jj).nCGSTAmt = DSPrint.RptTaxAmt.Item(jj).nCGSTAmt + nSGSTAmt
                            nFlSameSGST = 1
                            DSPrint.RptTaxAmt.Item(jj).nSGSTAmt = DSPrint.RptTaxAmt.Item(jj).nSGSTAmt + nCGSTAmt
                            nFlSameCGST = 1
                            DSPrint.RptTaxAmt.Item(jj).nCessAmt = DSPrint.RptTaxAmt.Item(jj).nCessAmt + nCessAmt
                            nFlSameCess = 1
                        End If
                    Next
                    cMsg = "29th"
                    ' A new summary row is added only when no existing row matched all three
                    ' rates of this line.
                    If nFlSameSGST = 0 And nFlSameCGST = 0 Then
                        ' A new summary row takes this line's rates and amounts. Its combined
                        ' columns hold the sum of the two rates and the sum of the two amounts,
                        ' e.g. 9 + 9 = 18 and 18 + 18 = 36 for the inclusive example above.
                        DSPrint.RptTaxAmt.AddRptTaxAmtRow(nCGSTper, nSGSTper, (nCGSTper + nSGSTper), nCGSTAmt, nSGSTAmt, nCGSTAmt + nSGSTAmt, nCessper, nCessAmt)
                    End If
                Next
                cMsg = "30th"
                Dim vcNote As String = ""

                Dim clsDsNote As New clsTestDataSet
                ' Collects the notification texts for every group seen on the bill. They are
                ' joined with no separator, in the order the query returns them. A failed or empty
                ' query leaves the note blank.
                If clsDsNote.call_datset("SELECT nNotification, nGrpCode, cNotification, " _
                                         & " isnull(nBillOnly,0) as nBillOnly " _
                                         & " FROM GenAGGrpNotification" _
                                         & " where nGrpCode in ( " & vcGrp & ")", " ", " ", 0) = True Then
                    If clsDsNote.TempDataset.Tables(0).Rows.Count > 0 Then
                        Dim ii As Integer
                        For ii = 0 To clsDsNote.TempDataset.Tables(0).Rows.Count - 1
                            vcNote = vcNote & clsDsNote.TempDataset.Tables(0).Rows(ii).Item("cNotification")
                        Next
                    End If
                End If
                cMsg = "31th"
                Dim jj1 As Integer
                ' Deposit is added to the rate only after tax has been worked out. The printed
                ' rate therefore includes the deposit, while the tax summary was based on the rate
                ' without it.
                For jj1 = 0 To DSPrint.Rpt_PrintBill_Grp.Count - 1
                    Dim drr As DSSODetail.Rpt_PrintBill_GrpRow = DSPrint.Rpt_PrintBill_Grp.Item(jj1)
                    drr.nRate = drr.nRate + drr.nDeposit
                Next
                cMsg = "32th"
                ' Finally closes and disposes the bill report whether or not printing succeeds.
                Dim RptPrintKOT As New RptPrintKOT_Grp_Bill
                Try
                cMsg = "33th"
                Dim RptSubReport As New ReportDocument
                cMsg = "34th"
                ' The rptTaxCollected subreport is bound to the same dataset so it can read the
                ' RptTaxAmt rows built above.
                RptSubReport = RptPrintKOT.OpenSubreport("rptTaxCollected")
                RptSubReport.SetDataSource(DSPrint)

                RptPrintKOT.SetDataSource(DSPrint)
                cMsg = "35th"
                ' Mode 1 labels tax as added on top; any other mode labels the price as
                ' tax-inclusive, which matches the split used in the loop above.
                RptPrintKOT.SetParameterValue("cTaxTital", IIf(MdlParameter.GlbTaxMode = 1, "Add Tax", "Above Price Includes Tax"))

                cMsg = "36th"
                RptPrintKOT.SetParameterValue("cCompName", MdlParameter.GlbBrandName)
                cMsg = "37th"
                RptPrintKOT.SetParameterValue("CGST", MdlParameter.GlbGSTNo)
                cMsg = "38th"
                RptPrintKOT.SetParameterValue("nTaxMode", MdlParameter.GlbTaxMode)
                RptPrintKOT.SetParameterValue("cFSSI", IIf(MdlParameter.GlbFssi.Trim.Length > 0, vbCrLf & MdlParameter.GlbFssi, ""))
                ' The bill's address puts a line break between the managed-by name and the company
                ' name only when both are present. It then places Add1, the optional Add2 and
                ' Add3, City, website and email each on its own line.
                RptPrintKOT.SetParameterValue("cAddress", _
                                              IIf(MdlParameter.GlbManageBy.Trim.Length > 0, MdlParameter.GlbManageBy, "") _
                                              & IIf(MdlParameter.GlbCompName.Trim.Length > 0, _
                                                    IIf(MdlParameter.GlbManageBy.Trim.Length > 0, vbCrLf, "") & MdlParameter.GlbCompName, "") _
                                              & vbCrLf & MdlParameter.GlbCompAdd1 _
                                              & IIf(MdlParameter.GlbCompAdd2.Trim.Length > 0, vbCrLf & MdlParameter.GlbCompAdd2, "") _
                                              & IIf(MdlParameter.GlbCompAdd3.Trim.Length > 0, vbCrLf & MdlParameter.GlbCompAdd3, "") _
                                              & vbCrLf & MdlParameter.GlbCompCity _
                                              & IIf(MdlParameter.GlbWebSite.Trim.Length > 0, vbCrLf & MdlParameter.GlbWebSite, "") _
                                              & IIf(MdlParameter.GlbEmail.Trim.Length > 0, vbCrLf & MdlParameter.GlbEmail, ""))
                cMsg = "39th"
                RptPrintKOT.SetParameterValue("cWeb", IIf(MdlParameter.GlbWebSite.Trim.Length > 0, " on " & vbCrLf & MdlParameter.GlbWebSite, ""))
                cMsg = "40th"
                RptPrintKOT.SetParameterValue("cSlogan", IIf(MdlParameter.GlbSlogan.Trim.Length > 0, vbCrLf & MdlParameter.GlbSlogan, ""))
                cMsg = "41th"
                RptPrintKOT.SetParameterValue("cEnterPrise", "")
                cMsg = "42th"
                RptPrintKOT.SetParameterValue("cNotification", vcNote)
                cMsg = "43th"
                RptPrintKOT.SetParameterValue("cDuplicate", vcDuplicate)
                RptPrintKOT.SetParameterValue("cFSSI", MdlParameter.GlbFssi)

                RptPrintKOT.PrintToPrinter(1, False, 0, 0)
                cMsg = "44th"
                Finally
                RptPrintKOT.Close()

                RptPrintKOT.Dispose()
                End Try
            End If

        Catch ex As Exception
            ' The step label shows how far printing got, e.g. an error raised after the third step
            ' is reported with "3rd".
            MsgBox(ex.Message & " Last Status is : " & cMsg, MsgBoxStyle.OkOnly, "Print Invoice")
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes every total from the line grid on each call, so no running totals carry over
    ''' between calls. The only state it keeps is vnDisc1 and the text boxes it writes. Deleted rows
    ''' are skipped by RowState, because reading their fields would throw.
    ''' </summary>
    Private Sub Calcualte_tota()
        Try
            Dim cnTotal As Double
            Dim cnDNET As Double
            Dim cnDDisc As Double
            Dim cnDisc As Double
            Dim cnSubTot As Double
            Dim cnGrossTot As Double
            Dim cnCGST As Double
            Dim cnSGST As Double
            Dim cnCess As Double

            Dim cnCGSTFinal As Double
            Dim cnSGSTFinal As Double
            Dim cnCessFinal As Double

            cnGrossTot = 0.0
            cnSubTot = 0.0
            cnDNET = 0.0
            cnDDisc = 0.0
            cnDisc = 0.0
            cnTotal = 0.0
            cnCGST = 0.0
            cnSGST = 0.0
            cnCess = 0.0

            cnCGSTFinal = 0.0
            cnSGSTFinal = 0.0
            cnCessFinal = 0.0

            ' vnDisc1 starts at 1 and drops to 0 if any line has an nDisc1 of zero. Such a line
            ' also zeroes and disables the invoice discount controls, and nothing in this method
            ' enables them again.
            vnDisc1 = 1

            For i As Integer = 0 To DssoDetail1.Gen_AGInvItem.Count - 1
                If DssoDetail1.Gen_AGInvItem.Item(i).RowState <> DataRowState.Deleted Then
                    ' Each line's nTotal is used as already computed. Deposits are kept apart in
                    ' cnGrossTot, so the invoice discount never applies to them.
                    cnSubTot = cnSubTot + DssoDetail1.Gen_AGInvItem.Item(i).nTotal

                    If DssoDetail1.Gen_AGInvItem.Item(i).IsnDisc1Null = False Then
                        If DssoDetail1.Gen_AGInvItem.Item(i).nDisc1 = 0 Then
                            vnDisc1 = 0
                            txtDiscPer.Text = 0
                            txtDiscPer.Enabled = False
                            cmbDisc.Enabled = False
                        End If

                    End If
                    cnCGST = 0.0
                    cnSGST = 0.0

                    If DssoDetail1.Gen_AGInvItem.Item(i).IsnCGSTNull = False Then
                        ' Each line's CGST and SGST is nTotal times the rate, rounded to two
                        ' decimals per line, e.g. 333.33 at 9% gives 30.00. Both are based on the
                        ' line total before the invoice discount.
                        cnCGST = Math.Round(DssoDetail1.Gen_AGInvItem.Item(i).nTotal * DssoDetail1.Gen_AGInvItem.Item(i).nCGST / 100, 2)
                    End If
                    If DssoDetail1.Gen_AGInvItem.Item(i).IsnSGSTNull = False Then
                        cnSGST = Math.Round(DssoDetail1.Gen_AGInvItem.Item(i).nTotal * DssoDetail1.Gen_AGInvItem.Item(i).nSGST / 100, 2)
                    End If

                    ' GST is added to the net only in tax mode 1. In other modes the price already
                    ' contains it, so the final amounts stay zero.
                    If MdlParameter.GlbTaxMode = 1 Then
                        cnCGSTFinal = cnCGSTFinal + cnCGST
                        cnSGSTFinal = cnSGSTFinal + cnSGST
                    Else
                        cnCGSTFinal = 0.0
                        cnSGSTFinal = 0.0
                    End If

                    If DssoDetail1.Gen_AGInvItem.Item(i).IsnDepositNull = False Then
                        cnGrossTot = cnGrossTot + (DssoDetail1.Gen_AGInvItem.Item(i).nDeposit * DssoDetail1.Gen_AGInvItem.Item(i).nQty)
                    End If

                End If

            Next

            ' Gross shows line totals plus deposits, e.g. 1000 + 50 = 1050.
            txtGrossTotal.Text = (cnSubTot + cnGrossTot)

            cnDisc = 0.0

            ' nDiscType 0 takes the discount as a percent of the subtotal, e.g. 10% of 1000 = 100,
            ' and writes it into txtDisc. Any other type uses the amount typed in txtDisc as it
            ' stands. A non-numeric or non-positive percent gives no discount.
            If nDiscType = 0 Then
                If IsNumeric(txtDiscPer.Text) = True Then
                    If Val(txtDiscPer.Text) > 0 Then
                        cnDisc = cnSubTot * Val(txtDiscPer.Text) / 100
                    End If
                End If
                txtDisc.Text = cnDisc
            Else
                cnDisc = Val(txtDisc.Text)
            End If
            cnDDisc = 0.0
            ' The discounted subtotal excludes deposits; txtAftDisc adds them back, e.g. 900 + 50
            ' = 950.
            cnDDisc = cnSubTot - cnDisc

            txtAftDisc.Text = cnDDisc + cnGrossTot


            cnCess = 0.0
            cnTotal = 0.0

            ' txtVatPer and txtAVatPer are each applied as a percent of the discounted subtotal
            ' and kept in cnCess and cnTotal. A blank, non-numeric or zero box adds nothing.
            If IsNumeric(txtVatPer.Text) = True Then
                If Val(txtVatPer.Text) > 0 Then
                    cnCess = cnDDisc * Val(txtVatPer.Text) / 100
                End If
            End If


            If IsNumeric(txtAVatPer.Text) = True Then
                If Val(txtAVatPer.Text) > 0 Then
                    cnTotal = cnDDisc * Val(txtAVatPer.Text) / 100
                End If
            End If

            ' The net is the discounted subtotal, both extra percentages, deposits and, in mode 1,
            ' GST. With the figures above, 5% in txtVatPer and mode 0, the net is 900 + 45 + 50 =
            ' 995.
            txtNetAmount.Text = (cnDDisc) + cnCess + cnTotal + cnGrossTot + cnCGSTFinal + cnSGSTFinal

            txtReserved.Text = txtNetAmount.Text

            ' The payment type puts the whole net into one box and zeroes the other two. Values
            ' other than 1, 2 and 3 leave the boxes untouched, and the balance is reset to 0
            ' either way.
            If cmbType.SelectedValue = 1 Then
                txtCash.Text = txtNetAmount.Text
                txtCard.Text = "0"
                txtOther.Text = "0"
            ElseIf cmbType.SelectedValue = 2 Then
                txtCard.Text = txtNetAmount.Text
                txtCash.Text = "0"
                txtOther.Text = "0"
            ElseIf cmbType.SelectedValue = 3 Then
                txtOther.Text = txtNetAmount.Text
                txtCard.Text = "0"
                txtCash.Text = "0"
            End If

            txtBalance.Text = 0

            ' Refresh repaints the updated boxes at once.
            Me.Refresh()
        Catch ex As Exception
            ' A failure leaves any boxes already written in place and only shows the message.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Calculate Total")
        End Try

    End Sub

    ''' <summary>
    ''' The handler is empty, so typing a percent changes no totals until Calcualte_tota runs again.
    ''' </summary>
    Private Sub txtDiscPer_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDiscPer.TextChanged

    End Sub

End Class
