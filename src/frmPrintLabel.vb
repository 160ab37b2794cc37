' Lists item groups in a combo box and loads the items of the chosen group into the
' GenAGItemMaster1 table of a shared dataset. On Generate, it expands those rows into
' GenAGItemMaster and binds a new label report to the viewer. The report gets the printer and
' paper size picked in PrinterCombo1. Every handler catches its own errors and shows them in a
' message box titled with the step's name, so a failure never stops the form.
Imports System.Data.SqlClient

Public Class frmPrintLabel

#Region "Common Functions"
    ''' <summary>
    ''' Runs the query on a fresh connection and fills the named table of DsMaterialManagement1,
    ''' adding to rows already there. Callers clear the table first when they want a clean load. On
    ''' error it only shows a message, and the caller goes on with whatever rows the table holds.
    ''' </summary>
    Private Sub Fill_Adp(ByVal Str As String, ByVal cTableName As String)
        Dim cn As GeneralConnection
        Dim adp As SqlDataAdapter
        Try
            cn = New GeneralConnection
            cn.cnn("OPEN")
            adp = New SqlDataAdapter(Str, cn.Business_conn)
            adp.Fill(DsMaterialManagement1, cTableName)
            cn.cnn("CLS")
        Catch ex As Exception
            MsgBox(ex.Message, , "Fill_Adp")
        End Try
    End Sub

    Private Sub Fill_ItemGroup()
        Try
            DsMaterialManagement1.GenAGItemPrimary.Clear()
            ' The "NA" row with code 0 goes in before the fill. The combo therefore has an entry
            ' even when the query returns nothing, and group 0 also matches items whose nitGrp1 is
            ' null, through isnull(nitGrp1,0).
            DsMaterialManagement1.GenAGItemPrimary.AddGenAGItemPrimaryRow(0, "NA", "", "")
            DsMaterialManagement1.GenAGItemPrimary1.Clear()
            ' GenAGItemPrimary1 is only reset to its single "NA" row here and is not filled from
            ' the database.
            DsMaterialManagement1.GenAGItemPrimary1.AddGenAGItemPrimary1Row(0, "NA", "", "")
            Call Fill_Adp("Select nItPrimaryCode,cItPrimary,cPrimarySImage,cPrimaryBImage from GenAGItemPrimary Order by nItPrimaryCode", DsMaterialManagement1.GenAGItemPrimary.TableName)
            With cmbGroup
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
            ' Skips the load unless a numeric group code is selected, since the value is
            ' concatenated straight into the SQL text.
            If IsNumeric(cmbGroup.SelectedValue) = True Then
                DsMaterialManagement1.GenAGItemMaster1.Clear()
                ' nItPrimaryCode comes back as the constant 1 and nLanding as 0. cmdGenerate_Click
                ' reads them as the copy count and the include flag, so a row is printed only once
                ' its nLanding is above zero.
                Fill_Adp("SELECT nItCode, cItName, cItDesc, 1 as nItPrimaryCode, cItImage, cItImageBig, nPrice, 0 as nLanding, " & _
                         " cItUnit, isnull(nitGrp1,0) as nitGrp1, isnull(cHSNCode,'') as cHSNCode, " & _
                         " isnull(nSGST,0) as nSGST, " & _
                         " isnull(nCGST,0) as nCGST, " & _
                         " isnull(nIGST,0) as nIGST, isnull(nCess,0) as nCess, " & _
                         " isnull(nMOQ,0) as nMOQ, isnull(nMinQty,0) as nMinQty  " & _
                         " FROM GenAGItemMaster where isnull(nitGrp1,0) = " & cmbGroup.SelectedValue & " Order by cItName", DsMaterialManagement1.GenAGItemMaster1.TableName)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Fill Item Group")
        End Try
    End Sub
    Private Sub RefreshForm()
        Try
            ' Groups must load first, because Fill_ItemMaster reads the group that cmbGroup has
            ' selected.
            Call Fill_ItemGroup()
            Call Fill_ItemMaster()
        Catch ex As Exception
            MsgBox(ex.Message, , "Refresh Form")
        End Try

    End Sub
#End Region

    Private Sub frmPrintLabel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Call RefreshForm()
        Catch ex As Exception
            MsgBox(ex.Message, , "Load")
        End Try

    End Sub

    Private Sub cmdSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearch.Click
        Call Fill_ItemMaster()
    End Sub

    Private Sub cmdGenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGenerate.Click
        Dim rpt As rptLabal
        Try
            ' The report table is rebuilt from scratch on each click, so labels from an earlier
            ' run are not repeated.
            DsMaterialManagement1.GenAGItemMaster.Clear()
            For i As Integer = 0 To DsMaterialManagement1.GenAGItemMaster1.Count - 1
                With DsMaterialManagement1.GenAGItemMaster1(i)
                    If .nLanding > 0 Then

                        ' Adds one label row per unit of nItPrimaryCode. For example, nLanding 5
                        ' with nItPrimaryCode 3 adds three identical rows, while nItPrimaryCode 0
                        ' adds none.
                        For j As Integer = 1 To .nItPrimaryCode
                            DsMaterialManagement1.GenAGItemMaster.AddGenAGItemMasterRow(.cItDesc, .cItDesc, 0, "", "", .nPrice, .nItCode, .cItUnit, .nItGrp1, .cHSNCode, .nSGST, .nCGST, .nIGST, .nCess, .nMOQ, .nMinQty, 0, 0, 0, 0, 0, 0, 0)
                        Next
                    End If

                End With
            Next
            ' The previous report is detached from the viewer, then closed and disposed, so
            ' repeated clicks don't keep old report documents open.
            If TypeOf CrystalReportViewer1.ReportSource Is rptLabal Then
                Dim oldRpt As rptLabal = CType(CrystalReportViewer1.ReportSource, rptLabal)
                CrystalReportViewer1.ReportSource = Nothing
                oldRpt.Close()
                oldRpt.Dispose()
            End If
            rpt = New rptLabal
            ' The printer is set only when one is selected. The paper size is set only when a page
            ' name is also chosen and matches one of that printer's paper names; otherwise the
            ' report keeps its defaults.
            If PrinterCombo1.cmbPrinter.SelectedIndex > -1 Then
                rpt.PrintOptions.PrinterName = PrinterCombo1.cmbPrinter.Text
                If PrinterCombo1.cmbPages.SelectedIndex > -1 Then
                    Dim pd As New Printing.PrintDocument
                    pd.PrinterSettings.PrinterName = rpt.PrintOptions.PrinterName
                    Dim iPaperKind As Integer
                    For j As Integer = 0 To pd.PrinterSettings.PaperSizes.Count - 1

                        If pd.PrinterSettings.PaperSizes.Item(j).PaperName = PrinterCombo1.cmbPages.Text Then
                            ' Reading RawKind takes the value stored in the
                            ' PaperSize, not what the Kind property reports.
                            iPaperKind = pd.PrinterSettings.PaperSizes.Item(j).RawKind
                            rpt.PrintOptions.PaperSize = iPaperKind
                            Exit For
                        End If
                    Next
                End If
            End If
            ' The dataset is bound after the print options, and the report reads the freshly built
            ' GenAGItemMaster rows.
            rpt.SetDataSource(DsMaterialManagement1)
            CrystalReportViewer1.ReportSource = rpt
            CrystalReportViewer1.Show()
        Catch ex As Exception
            MsgBox(ex.Message, , "Generate Report")
        End Try
    End Sub
End Class
