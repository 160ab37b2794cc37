' Lists one company's quotations dated within a date range in a combo, shows the party, contact
' and date of the chosen one, lets the user jump to one by reference number, and prints it as a
' report. On Load, Refresh_Form runs the query and binds the combo to the rows in DT_Quat. Each
' selection change then calls Set_detail, which looks up the chosen nUcode in that same table.
' cmdGenerate fills two tables of PurchaseDetail1, totals the order and shows the report in Crv1.
' The caller must set dSt_Dt, dED_Dt and nCompCode before the form loads, because Load reads them.
Imports System.Data.SqlClient

Public Class frm_SalesQuatation_Single

#Region " DECLARATIONS "

    ''' <summary>
    ''' Holds the rows loaded by Refresh_Form; the combo is bound to its unsorted, unfiltered
    ''' DefaultView, so combo index i is row i, which cmdSearch relies on.
    ''' </summary>
    Dim DT_Quat As New DataTable
    Dim DV_Quat As New DataView
    ''' <summary>
    ''' Set_detail does nothing until this is True.
    ''' </summary>
    Dim vbQuatBound As Boolean = False

    ''' <summary>
    ''' Only the date part of each bound is used, and BETWEEN includes both ends, so a quotation
    ''' dated on the end day is listed.
    ''' </summary>
    Public dSt_Dt As Date
    Public dED_Dt As Date
    Public nCompCode As Integer
    Public pbDirect As Boolean = False

#End Region

    Dim cComp, cAdd1, cAdd2, cAdd3, cCity, cState, Ph1, Gst, Cst, cPinCode, cNation, cEmail, cWeb As String

#Region " FUNCTIONS "

    Private Sub Refresh_Form()
        Dim StrSql As String
        ' Rows come back in descending nUcode order, so the highest nUcode is first in the combo
        ' and is the one shown after loading.
        StrSql = "SELECT Gen_SalesMast_Quat.nUcode, Gen_SalesMast_Quat.nComp_Srno, Gen_SalesMast_Quat.dDate, " & _
                " GenPartyInfo.cPartyName, GenPartyContact.cContName, Gen_SalesMast_Quat.cRef_no " & _
                " FROM Gen_PurchaseMast_Quat as Gen_SalesMast_Quat INNER JOIN " & _
                " GenPartyInfo ON Gen_SalesMast_Quat.nPartycode = GenPartyInfo.nPartyCode INNER JOIN " & _
                " GenPartyContact ON Gen_SalesMast_Quat.nContcode = GenPartyContact.nPContCode " & _
                " WHERE " & clsAllString.Get_Date_yyyyMMdd("Gen_SalesMast_Quat.dDate", "") & _
                " BETWEEN  CONVERT(DATETIME, '" & Me.dSt_Dt.Date.ToString("yyyy-MM-dd") & "') AND  " & _
                " Convert(DATETIME,'" & Me.dED_Dt.Date.ToString("yyyy-MM-dd") & "') AND " & _
                " Gen_SalesMast_Quat.nCompCode = " & Me.nCompCode & " Order by Gen_SalesMast_Quat.nUcode DESC "

        Dim DsTemp As New clsTestDataSet
        DsTemp.call_datset(StrSql, " ", " ", 0)
        ' When no orders fall in the range, the combo is not bound and vbQuatBound stays False, so the
        ' detail fields stay blank.
        If DsTemp.TempDataset.Tables(0).Rows.Count > 0 Then
            DT_Quat = New DataTable
            DT_Quat = DsTemp.TempDataset.Tables(0)
            DV_Quat = DT_Quat.DefaultView

            With cmbQuatation
                .DataSource = DV_Quat
                .DisplayMember = "nComp_Srno"
                .ValueMember = "nUcode"
            End With
            ' vbQuatBound is set only after binding, so SelectedIndexChanged events raised while
            ' binding skip Set_detail.
            vbQuatBound = True
        End If

        ' Runs after binding, when the flag is already set, so the first quotation's details
        ' appear without any user selection.
        Call Set_detail()
        Call Get_CompInfo()
    End Sub


    Private Sub Set_detail()
        If vbQuatBound = True Then
            Dim obj As New clsRowFunctions
            obj.DT_table = DT_Quat
            ' The row is found by matching nUCode to the combo's value; a negative result leaves
            ' the three fields as they were.
            Dim RowNo As Integer = obj.Get_Recno(New Object() {"nUCode", cmbQuatation.SelectedValue})
            If RowNo > -1 Then
                txtContectName.Text = DT_Quat.Rows(RowNo)("cContName")
                txtPartyName.Text = DT_Quat.Rows(RowNo)("cPartyName")
                txtDate.Value = DT_Quat.Rows(RowNo)("dDate")
            End If

        End If
    End Sub

#End Region

#Region " FORM "

    Private Sub frm_SalesQuatation_Single_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Refresh_Form()

    End Sub


    Private Sub cmbQuatation_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbQuatation.SelectedIndexChanged
        Call Set_detail()
        ' Filter_Revision is reached only when the selected value is numeric.
        If IsNumeric(cmbQuatation.SelectedValue) = True Then
            Call Filter_Revision()
        End If
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub

#End Region

#Region " REPORTS "

    Private Sub cmdGenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGenerate.Click


        Try
            Dim StrSql As String
            ' The detail query uses the company code, the date range and the selected quotation's
            ' nUcode.
            StrSql = clsAllString.Get_Purchase_Detail(nCompCode, dSt_Dt, dED_Dt, cmbQuatation.SelectedValue, 0, 0)
            Dim DBCon As New GeneralConnection
            DBCon.cnn("OPEN")
            Dim DSCmd As New SqlDataAdapter(StrSql, DBCon.Business_conn)

            ' Clearing before each Fill keeps rows from an earlier Generate from adding to this
            ' report's rows.
            Me.PurchaseDetail1.Gen_POPrint.Clear()

            PurchaseDetail1.Gen_POPrint.AcceptChanges()
            DSCmd.Fill(PurchaseDetail1.Gen_POPrint)

            Me.PurchaseDetail1.Gen_POTax.Clear()
            Me.PurchaseDetail1.Gen_POTax.AcceptChanges()
            ' The tax adapter reuses the connection opened above, and the selected quotation
            ' selects the tax rows.
            DSCmd = New SqlDataAdapter(clsAllString.Get_Purchase_Detail_tax(cmbQuatation.SelectedValue), DBCon.Business_conn)
            DSCmd.Fill(PurchaseDetail1.Gen_POTax)


            Dim Rpt As New rptPOPrint_A5
            Rpt.SetDataSource(PurchaseDetail1)
            Rpt.SetParameterValue("cCompName", MdlParameter.GlbBrandName)
            ' Builds the address block, joining parts with line breaks and skipping blank optional
            ' parts. With an empty manage-by value and a company name set, the block starts with
            ' the name and no leading break.
            Rpt.SetParameterValue("cAdd1", "" & IIf(MdlParameter.GlbManageBy.Trim.Length > 0, MdlParameter.GlbManageBy, "") & IIf(MdlParameter.GlbCompName.Trim.Length > 0, "" & IIf(MdlParameter.GlbManageBy.Trim.Length > 0, vbCrLf, "") & "" & MdlParameter.GlbCompName, "") & vbCrLf & "" & MdlParameter.GlbCompAdd1 & IIf(MdlParameter.GlbCompAdd2.Trim.Length > 0, vbCrLf & "" & MdlParameter.GlbCompAdd2, "") & "" & IIf(MdlParameter.GlbCompAdd3.Trim.Length > 0, vbCrLf & "" & MdlParameter.GlbCompAdd3, "") & vbCrLf & MdlParameter.GlbCompCity & IIf(MdlParameter.GlbWebSite.Trim.Length > 0, vbCrLf & "" & MdlParameter.GlbWebSite, "") & IIf(MdlParameter.GlbEmail.Trim.Length > 0, vbCrLf & "" & MdlParameter.GlbEmail, ""))


            Dim nAmount As Double = 0.0, nNetAmt As Double = 0.0
            ' Each line's net is qty × rate × (1 − discount%/100), and CGST, SGST and cess are
            ' each rounded to 2 decimals before being added. For example, qty 2, rate 100 and 10%
            ' discount give 180; 9% CGST and 9% SGST add 16.2 each, so the line adds 212.4.
            For n As Integer = 0 To PurchaseDetail1.Gen_POPrint.Count - 1

                With PurchaseDetail1.Gen_POPrint(n)
                    nNetAmt = 0.0
                    nNetAmt = .nQty * (.nRate * (1 - (.nItDiscPer / 100)))
                    nAmount = nAmount + nNetAmt
                    nAmount = nAmount + System.Math.Round(nNetAmt * .nCGST / 100, 2) + System.Math.Round(nNetAmt * .nSGST / 100, 2) + System.Math.Round(nNetAmt * .nCess / 100, 2)
                End With
            Next

            Dim nTaxTotal As Double = 0.0
            Dim ova As Object
            ' Sums tax rows only where nNotConsider is 0; when no row matches, Compute returns
            ' DBNull and the extra tax stays 0.
            ova = PurchaseDetail1.Gen_POTax.Compute("sum(nTaxAmt)", "nNotConsider = 0")
            If Not IsDBNull(ova) Then
                nTaxTotal = Convert.ToDouble(ova)
            End If
            ' The order's net, as the order screen totals it, includes these taxes.
            nAmount = nAmount + nTaxTotal

            Rpt.SetParameterValue("cGSTNo", MdlParameter.GlbGSTNo)

            Dim objWord As New clsAmounttoWord
            ' The words use the amount rounded to whole rupees, while nNetTotal receives the
            ' unrounded value, so 212.4 prints as 212.4 with words for 212.
            Rpt.SetParameterValue("cAmountinWord", objWord.ConvertWord(Math.Round(nAmount, 0), "Rs.", "Paise"))
            Rpt.SetParameterValue("nNetTotal", nAmount)
            Crv1.ReportSource = Rpt
            Crv1.Show()

        Catch ex As Exception
            ' Any failure in loading or building shows its message, and the viewer keeps its
            ' previous report.
            MsgBox(ex.Message, , "Print")

        End Try
    End Sub

#End Region

#Region " COMPANY INFORMATION "

    Private Sub Get_CompInfo()
        Dim objTmpConnection As New clsTestDataSet
    End Sub

#End Region

#Region " Filtering New Quotation "

    Private Sub Filter_Revision()
        If IsNumeric(cmbQuatation.SelectedValue) Then
        End If

    End Sub

#End Region

#Region " ESTIMATE Fill "

    Private Sub Fill_Estimate()

    End Sub

    Private Function Get_EstimateDate() As Boolean

    End Function

#End Region
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub grpDirectFalse_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grpDirectFalse.Enter

    End Sub

    ''' <summary>
    ''' Matching is exact and case-sensitive against the untrimmed text, and the first match wins.
    ''' Setting SelectedIndex raises SelectedIndexChanged, which refreshes the details. A blank box,
    ''' no loaded rows, or no match all end at the message below.
    ''' </summary>
    Private Sub cmdSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearch.Click
        If txtRefNo.Text.Trim.Length > 0 Then
            For iLoop As Integer = 0 To DT_Quat.Rows.Count - 1
                If DT_Quat.Rows(iLoop)("cRef_no").ToString() = txtRefNo.Text Then
                    cmbQuatation.SelectedIndex = iLoop
                    Exit Sub
                End If
            Next
        End If
        MsgBox("Refrence Not Found or Refrence is Blank")
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
