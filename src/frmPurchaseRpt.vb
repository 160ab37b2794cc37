' A Windows form that builds a purchase report for a chosen date range, optionally filtered by
' item, store and supplier, and shows it in a Crystal Reports viewer. On load it sets the range to
' the first of the current month through today and fills three filter tables, each with a leading
' ALL row, in the shared typed dataset PurchaseDetail1. Generating runs a SQL query into that same
' dataset's Gen_PurchaseView table and totals it into txtTotal. It then binds the whole dataset to
' one of two report classes, chosen by the rdNormal radio button. Most methods catch their own
' exceptions and show them in a message box rather than passing them up.
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.SqlClient
Public Class frmPurchaseRpt
    Public pdST_DT, pdED_DT As Date
    Public pnCompCode As Integer = 1


    ''' <summary>
    ''' Opens a connection through GeneralConnection, runs the query and fills the named table of
    ''' PurchaseDetail1. Fill adds rows to whatever the table already holds, which is why each
    ''' caller clears its table or seeds an ALL row just before calling.
    ''' </summary>
    Private Sub Fill_Adp(ByVal Str As String, ByVal cTableName As String)
        Try
            Dim GenObj As New GeneralConnection
            Dim adp As SqlDataAdapter
            GenObj.cnn("OPEN")
            adp = New SqlDataAdapter(Str, GenObj.Business_conn)
            adp.Fill(Me.PurchaseDetail1, cTableName)
            GenObj.cnn("CLS")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Fill_Adp")
        End Try
    End Sub
    ''' <summary>
    ''' Builds one of two queries over the same joins. The detail form returns one row per purchase
    ''' line, and the total form returns one row per store and item.
    ''' </summary>
    Private Sub Fill_PurchaseReport()
        Try
            PurchaseDetail1.Gen_PurchaseView.Clear()
            ' The WHERE clause rebuilds dDate from its year, month and day, so the time of day is
            ' dropped and BETWEEN covers both end days in full. For example, a purchase stamped in
            ' the afternoon of the To date compares as midnight of that day and is still included.
            Dim stQry As String = "SELECT     Gen_PurchaseItem_Pur.nItCode, isnull(Gen_PurchaseItem_Pur.nQty,0) as nQty, " _
                                 + " isnull(Gen_PurchaseItem_Pur.nRate,0) as nRate, " _
                                 + " isnull(Gen_PurchaseMast_Pur.nQuat_no,0) as nQuat_no, " _
                                 + " GenPartyInfo.cPartyName, GenAGItemMaster.cItName, " _
                                 + " isnull(Gen_PurchaseMast_Pur.cPONO,'') as cPONO, " _
                                 + " Gen_PurchaseMast_Pur.nUcode, Gen_PurchaseMast_Pur.dDate , " _
                                 + " GenSalesStore.cSellStoreName, Gen_PurchaseItem_Pur.nLocation" _
                                 + " FROM Gen_PurchaseMast_Pur INNER JOIN " _
                                 + " Gen_PurchaseItem_Pur ON Gen_PurchaseMast_Pur.nUcode = Gen_PurchaseItem_Pur.nPOrd_No INNER JOIN " _
                                 + " GenAGItemMaster ON Gen_PurchaseItem_Pur.nItCode = GenAGItemMaster.nItCode INNER JOIN " _
                                 + " GenPartyInfo ON Gen_PurchaseMast_Pur.nPartycode = GenPartyInfo.nPartyCode INNER JOIN " _
                                 + " GenSalesStore ON Gen_PurchaseItem_Pur.nLocation = GenSalesStore.nSellStore" _
                                 + " Where convert(datetime,convert(varchar,year(Gen_PurchaseMast_Pur.dDate))+'-'+ " _
                                 + "convert(varchar,month(Gen_PurchaseMast_Pur.dDate))+'-'+convert(Varchar,day(dDate))) " _
                                 + " between convert(datetime,'" _
                                 + Format(dtpFromDate.Value, "yyyy-MM-dd") + "') and convert(datetime,'" _
                                 + Format(dtpToDate.Value, "yyyy-MM-dd") + "') "
            ' In total mode the query is replaced entirely, and nRate then holds the summed line
            ' value, rate times quantity, not a unit rate.
            If rdTotalPurchase.Checked = True Then
                stQry = "SELECT     Gen_PurchaseItem_Pur.nItCode, sum(isnull(Gen_PurchaseItem_Pur.nQty,0)) as nQty, " _
                                      + " sum(isnull(Gen_PurchaseItem_Pur.nRate,0)*isnull(Gen_PurchaseItem_Pur.nQty,0)) as nRate, " _
                                      + " GenAGItemMaster.cItName, " _
                                      + " GenSalesStore.cSellStoreName" _
                                      + " FROM Gen_PurchaseMast_Pur INNER JOIN " _
                                      + " Gen_PurchaseItem_Pur ON Gen_PurchaseMast_Pur.nUcode = Gen_PurchaseItem_Pur.nPOrd_No INNER JOIN " _
                                      + " GenAGItemMaster ON Gen_PurchaseItem_Pur.nItCode = GenAGItemMaster.nItCode INNER JOIN " _
                                      + " GenPartyInfo ON Gen_PurchaseMast_Pur.nPartycode = GenPartyInfo.nPartyCode INNER JOIN " _
                                      + " GenSalesStore ON Gen_PurchaseItem_Pur.nLocation = GenSalesStore.nSellStore" _
                                      + " Where convert(datetime,convert(varchar,year(Gen_PurchaseMast_Pur.dDate))+'-'+ " _
                                      + "convert(varchar,month(Gen_PurchaseMast_Pur.dDate))+'-'+convert(Varchar,day(dDate))) " _
                                      + " between convert(datetime,'" _
                                      + Format(dtpFromDate.Value, "yyyy-MM-dd") + "') and convert(datetime,'" _
                                      + Format(dtpToDate.Value, "yyyy-MM-dd") + "') "
            End If
            ' A filter is added only for a positive selected value, so a selection of zero or less
            ' adds no condition. Each condition is ANDed onto the date clause and has to be
            ' appended before the Group by or Order by below.
            If cmbItem.SelectedValue > 0 Then
                stQry &= " And Gen_PurchaseItem_Pur.nItCode = " & CLng(cmbItem.SelectedValue)
            End If
            If cmbStore.SelectedValue > 0 Then
                stQry &= " And GenSalesStore.nSellStore = " & CLng(cmbStore.SelectedValue)
            End If
            If cmbSupplier.SelectedValue > 0 Then
                stQry &= " And Gen_PurchaseMast_Pur.nPartycode = " & CLng(cmbSupplier.SelectedValue)
            End If
            ' The Group by lists every non-aggregated column of the total query: store name, item
            ' code and item name. Removing one of them would make SQL Server reject the query.
            If rdTotalPurchase.Checked = True Then
                stQry &= " Group by GenSalesStore.cSellStoreName, Gen_PurchaseItem_Pur.nItCode, GenAGItemMaster.cItName " _
                            & " Order by GenAGItemMaster.cItName "
            Else
                ' Ordering by nUcode keeps the lines of one purchase together in the detail
                ' report.
                stQry &= " Order by Gen_PurchaseMast_Pur.nUcode "
            End If
            Fill_Adp(stQry, PurchaseDetail1.Gen_PurchaseView.TableName)
            ' The total follows the query shape. Normal mode multiplies rate by quantity on each
            ' line, while total mode adds nRate as is, because that query already multiplied it.
            ' Two lines of 5 at 10 and 2 at 30 give 50 + 60 = 110 either way.
            Dim dblTotal As Double = 0
            Dim i As Integer
            For i = 0 To PurchaseDetail1.Gen_PurchaseView.Count - 1
                If rdNormal.Checked = True Then
                    dblTotal = dblTotal + (PurchaseDetail1.Gen_PurchaseView(i).nRate * PurchaseDetail1.Gen_PurchaseView(i).nQty)
                Else
                    dblTotal = dblTotal + (PurchaseDetail1.Gen_PurchaseView(i).nRate)
                End If

            Next
            ' An empty result leaves the total at 0.
            txtTotal.Text = dblTotal.ToString
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Fill Purchase Report")
        End Try
    End Sub


    ''' <summary>
    ''' The data is filled before any report is created, so SetDataSource below binds the fresh
    ''' rows.
    ''' </summary>
    Private Sub cmdGenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGenerate.Click
        Try
            Fill_PurchaseReport()
            ' The old report is detached from the viewer before it is closed and disposed, so the
            ' viewer never holds a disposed document. On the first click ReportSource is Nothing
            ' and this block is skipped.
            If TypeOf CrystalReportViewer1.ReportSource Is ReportClass Then
                Dim oldRpt As ReportClass = CType(CrystalReportViewer1.ReportSource, ReportClass)
                CrystalReportViewer1.ReportSource = Nothing
                oldRpt.Close()
                oldRpt.Dispose()
            End If

            ' A checked rdNormal picks the line-by-line report; any other state falls to the
            ' item-wise report.
            If rdNormal.Checked = True Then
                Dim rpt As New rptPurchase_Guj

                ' The printer is set only when one is picked, and the paper only when both a
                ' printer and a page are picked. The PrintDocument exists only to list that
                ' printer's paper sizes.
                If Me.PrinterCombo1.cmbPrinter.SelectedIndex > -1 Then
                    rpt.PrintOptions.PrinterName = PrinterCombo1.cmbPrinter.Text
                    If Me.PrinterCombo1.cmbPages.SelectedIndex > -1 Then
                        Dim PrintDoc As New System.Drawing.Printing.PrintDocument
                        PrintDoc.PrinterSettings.PrinterName = rpt.PrintOptions.PrinterName
                        Dim PgSizeIndex As Integer
                        For PgSizeIndex = 0 To PrintDoc.PrinterSettings.PaperSizes.Count - 1
                            If PrintDoc.PrinterSettings.PaperSizes.Item(PgSizeIndex).PaperName = PrinterCombo1.cmbPages.Text Then
                                ' The paper is matched by its display name against the page combo,
                                ' and the first match wins. Its RawKind integer is cast
                                ' straight to the Crystal paper size enum, so the two enums must
                                ' share numbering. With no match, the report keeps its own paper
                                ' size.
                                Dim PaperKind As Integer = PrintDoc.PrinterSettings.PaperSizes.Item(PgSizeIndex).RawKind
                                rpt.PrintOptions.PaperSize = CType(PaperKind, Global.CrystalDecisions.Shared.PaperSize)
                                Exit For
                            End If
                        Next
                    End If
                End If
                ' Print options are set before the data and parameters. The whole dataset is
                ' passed, including the filter tables.
                rpt.SetDataSource(Me.PurchaseDetail1)
                rpt.SetParameterValue("cCompName", MdlParameter.GlbCompName)
                ' The parameter names must match those defined in the report exactly. The title
                ' shows both dates as dd-MMM-yyyy.
                rpt.SetParameterValue("cTital", "Purchase Report From " + Format(dtpFromDate.Value, "dd-MMM-yyyy") + " To " + Format(dtpToDate.Value, "dd-MMM-yyyy"))
                CrystalReportViewer1.ReportSource = rpt
                CrystalReportViewer1.Show()
            Else
                ' Same printer and paper selection as the normal branch, applied to the item-wise
                ' report.
                Dim rpt1 As New rptPurchase_ItemWise_Guj

                If Me.PrinterCombo1.cmbPrinter.SelectedIndex > -1 Then
                    rpt1.PrintOptions.PrinterName = PrinterCombo1.cmbPrinter.Text
                    If Me.PrinterCombo1.cmbPages.SelectedIndex > -1 Then
                        Dim PrintDoc As New System.Drawing.Printing.PrintDocument
                        PrintDoc.PrinterSettings.PrinterName = rpt1.PrintOptions.PrinterName
                        Dim PgSizeIndex As Integer
                        For PgSizeIndex = 0 To PrintDoc.PrinterSettings.PaperSizes.Count - 1
                            If PrintDoc.PrinterSettings.PaperSizes.Item(PgSizeIndex).PaperName = PrinterCombo1.cmbPages.Text Then
                                Dim PaperKind As Integer = PrintDoc.PrinterSettings.PaperSizes.Item(PgSizeIndex).RawKind
                                rpt1.PrintOptions.PaperSize = CType(PaperKind, Global.CrystalDecisions.Shared.PaperSize)
                                Exit For
                            End If
                        Next
                    End If
                End If
                rpt1.SetDataSource(Me.PurchaseDetail1)
                rpt1.SetParameterValue("cCompName", MdlParameter.GlbCompName)
                ' The title differs from the normal report only by the words Item wise.
                rpt1.SetParameterValue("cTital", "Purchase Report Item wise From " + Format(dtpFromDate.Value, "dd-MMM-yyyy") + " To " + Format(dtpToDate.Value, "dd-MMM-yyyy"))
                CrystalReportViewer1.ReportSource = rpt1
                CrystalReportViewer1.Show()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Generate Click")
        End Try
    End Sub
    ''' <summary>
    ''' The ALL row is added before the fetched items, so it comes first in the table and in any
    ''' list bound to it.
    ''' </summary>
    Private Sub Fill_RawMaterial()
        Try
            PurchaseDetail1.GenItemMaster.Clear()
            ' Arguments are positional and must follow the typed table's column order and count,
            ' so a schema change to GenItemMaster breaks this line.
            PurchaseDetail1.GenItemMaster.AddGenItemMasterRow("ALL", "ALL", -1, "", "", 0, 0, "", 0, 0)
            Fill_Adp(clsAllString.Get_AllItemMaster(0, 0), PurchaseDetail1.GenItemMaster.TableName)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Fill Raw Material")
        End Try
    End Sub
    Private Sub Fill_Supplyer()
        Try
            PurchaseDetail1.GenPartyInfo.Clear()
            ' This row fills every GenPartyInfo column by position, with 0 in the first column and
            ' ALL in the second. Adding or reordering columns in the typed table means updating
            ' this call.
            PurchaseDetail1.GenPartyInfo.AddGenPartyInfoRow(0, "ALL", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", 0, 0, 0, "", "", 0, "", 0, "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "")
            Fill_Adp(clsAllString.Get_Party_Detail(0), PurchaseDetail1.GenPartyInfo.TableName)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Fill Supplyer")
        End Try
    End Sub
    Private Sub Fill_Store()
        Try
            PurchaseDetail1.GenSalesStore.Clear()
            ' The store ALL row has code 0, so choosing it adds no store filter in
            ' Fill_PurchaseReport.
            PurchaseDetail1.GenSalesStore.AddGenSalesStoreRow(0, "ALL", 0)
            ' Only stores whose nactive is null or 0 are listed.
            Fill_Adp("Select * from GenSalesStore where isnull(nactive,0) = 0", PurchaseDetail1.GenSalesStore.TableName)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Fill Store")
        End Try
    End Sub
    ''' <summary>
    ''' The three lists are independent. Each catches its own errors, so one failing fill does not
    ''' stop the others.
    ''' </summary>
    Private Sub Refresh_Form()
        Try
            Fill_RawMaterial()
            Fill_Supplyer()
            Fill_Store()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Refresh Form")
        End Try
    End Sub

    Private Sub frmPurchaseRpt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Builds the first of the current month from a year-month-1 string; for example, month
            ' 3 gives year-3-1, which parses to the first of March at midnight.
            Me.dtpFromDate.Value = Convert.ToDateTime(Now.Date.Year & "-" & Now.Date.Month & "-1")
            ' The To date is today with no time part, so it matches the date-only comparison in
            ' the query.
            Me.dtpToDate.Value = Now.Date
            Refresh_Form()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Purchase Report Load")
        End Try
    End Sub

    ''' <summary>
    ''' Closing the form ends this report screen.
    ''' </summary>
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub
End Class
