' Drives the tax and totals side of the purchase quotation form, loads its lookup lists and moves
' the user between its tabs. Choosing a tax group rebuilds the tax grid over DT_TaxGroupDetail,
' and once there is a gross amount Calculate_Tax_Total passes that table and the quotation item
' table to ClsFindNetAfterTax, then writes the gross, tax, discount and net figures back to the
' form. The rate-of-tax dialog edits the same tax table and then triggers the same recalculation.
' Leaving the discount or transport box also recalculates. Importing an inquiry replaces all rows
' of DS_QuatItem and leaves its view read-only. vbTaxGroupBound is shared state: the tax group
' handler does nothing unless it is set, and it decides whether the grid gets the chosen tax code
' or code 0.
Imports System.Data

Partial Public Class frmPurchaseQuatation1
    Inherits System.Windows.Forms.Form

#Region "Form Related"
    ' Create_TaxGroupGrd_Stru
    Private Sub Create_TaxGroupGrd_Stru(Optional ByVal vn_TaxCode As Double = 0)
        ' The tax code is used only while vbTaxGroupBound is set. Otherwise the structure is built for code
        ' 0, so the grid shows an empty tax group until a group is picked after loading.
        Create_TaxGroup_Stru(IIf(vbTaxGroupBound, vn_TaxCode, 0))
        ' Cols keeps the five column styles in display order: code, name, rate, amount, total.
        ' They are added to the table style by index in that same order.
        Dim Cols() As Object
        ' With a width of 1 the tax code stays bound to each row but is almost invisible in the
        ' grid.
        Dim A As New DataGridTextBoxColumn
        Dim B, C, Z, QT As DataGridTextBoxColumn
        With A
            .HeaderText = "taxCode"
            .MappingName = "ntaxcode"
            .Width = 1
            .ReadOnly = True
        End With
        B = New DataGridTextBoxColumn
        With B
            .HeaderText = "Tax Name"
            .MappingName = "cTaxName"
            .Width = 360
            .ReadOnly = True
        End With
        C = New DataGridTextBoxColumn
        With C
            .HeaderText = "Tax"
            .MappingName = "fTaxRate"
            .Width = 80
            .ReadOnly = True
        End With
        Z = New DataGridTextBoxColumn
        With Z
            .HeaderText = "Amount"
            .MappingName = "fTaxAmt"
            .Width = 80
            .ReadOnly = True
        End With
        QT = New DataGridTextBoxColumn
        With QT
            .HeaderText = "TaxTotal"
            .MappingName = "nTaxTotal"
            .Width = 100
            .ReadOnly = True
        End With
        ' Add Column to Collection of grid Column 
        Cols = New Object() {A, B, C, Z, QT}
        With grdTax
            .BackColor = Color.GhostWhite
            .BorderStyle = BorderStyle.None
            .Font = New Font("Verdana", 10)
            ' The grid is bound to DT_TaxGroupDetail here. The table style below only takes effect
            ' because its MappingName is set to that table's TableName.
            .DataSource = DT_TaxGroupDetail
        End With
        ' Set Table  Style ' 
        Dim G As New DataGridTableStyle
        With G
            .AlternatingBackColor = Color.GhostWhite
            .BackColor = Color.GhostWhite
            .ForeColor = Color.MidnightBlue
            .GridLineColor = Color.RoyalBlue
            .HeaderBackColor = Color.MidnightBlue
            .HeaderFont = New Font("Verdana", 10, FontStyle.Bold)
            .HeaderForeColor = Color.Lavender
            .SelectionBackColor = Color.Teal
            .SelectionForeColor = Color.PaleGreen
            .MappingName = DT_TaxGroupDetail.TableName
            .PreferredColumnWidth = 125
            .PreferredRowHeight = 13
        End With
        With G.GridColumnStyles
            .AddRange(New DataGridColumnStyle() {Cols(0), Cols(1), Cols(2), Cols(3), Cols(4)})
        End With
        ' The tax rows are locked against grid edits, so rates can change only through the
        ' rate-of-tax dialog and the recalculation.
        With DT_TaxGroupDetail
            .DefaultView.AllowNew = False
            .DefaultView.AllowDelete = False
            .DefaultView.AllowEdit = False
        End With
        ' This method runs again on every tax group change. Clearing first matters because the
        ' DataGrid rejects a second table style with the same MappingName.
        grdTax.TableStyles.Clear()
        grdTax.TableStyles.Add(G)
        grdTax.Text = "Tax Detail"
        grdTax.CaptionText = "Tax Detail"
    End Sub
#End Region

    Private Function Set_Names_All(Optional ByVal vcPrtName As String = "", Optional ByVal vcContName As String = "", Optional ByVal vcSalesExec As String = "")

    End Function
#Region "Sales Order Detail"

#Region "Set Item From Inquary"
    ' Set_InqToQuat_Item
    Private Sub Set_InqToQuat_Item(Optional ByVal nInqNo As Double = 0)
        ' Replaces the quotation's item rows with the items of inquiry nInqNo. It only does so
        ' when the inquiry returns at least one row; otherwise the current items are left as they
        ' are.
        Dim S As Integer = 0, I As Integer
        Dim ObjR As clsTestDataSet = New clsTestDataSet
        ' The join with GenAGItemMaster supplies each item's unit. The master's nItCode is
        ' returned under the alias cItemCode, so the item code column holds the numeric code.
        Dim C_Str As String = "SELECT Gen_PurchaseItem_Inq.nUcode, Gen_PurchaseItem_Inq.nInqNo, " & _
                            " Gen_PurchaseItem_Inq.nIt_Code, Gen_PurchaseItem_Inq.cIt_Desc, Gen_PurchaseItem_Inq.nIt_Qty, " & _
                            " GenAGItemMaster.nItCode as cItemCode, GenAGItemMaster.cItUnit " & _
                            " FROM Gen_PurchaseItem_Inq,GenAGItemMaster where GenAGItemMaster.nItCode = Gen_PurchaseItem_Inq.nIt_code and Gen_PurchaseItem_Inq.nInqNo = " & nInqNo
        Dim DS As New DataSet
        Dim DR As DataRow
        ' The query result is read back from ObjR.TempDataset, so it is only available after this
        ' call.
        ObjR.call_datset(C_Str, "InqItem", " ", 0)
        DS = ObjR.TempDataset
        If DS.Tables(0).Rows.Count > 0 Then
            ' The item view is opened for the replacement and closed again at the end, so the grid
            ' stays read-only for the user afterwards.
            With DS_QuatItem.Tables(0).DefaultView
                .AllowDelete = True
                .AllowEdit = True
                .AllowNew = True
            End With
            ' First Delete the Record upto the Inquary table
            I = DS_QuatItem.Tables(0).Rows.Count - 1
            If DS_QuatItem.Tables(0).Rows.Count > 0 Then
                For S = I To 0 Step -1
                    DS_QuatItem.Tables(0).Rows(S).Delete()
                    DS_QuatItem.Tables(0).AcceptChanges()
                Next
            End If
            ' Add Record
            I = DS.Tables(0).Rows.Count - 1
            ' Each imported row gets rate 0 and discount 0, so the user has to price it. DORN is
            ' set to 0, and that is the value Validate_Seq counts.
            For S = 0 To I Step 1
                DR = DS_QuatItem.Tables(0).NewRow()
                DR("nITcode") = DS.Tables(0).Rows(S).Item("nIT_Code")
                DR("cItemCode") = DS.Tables(0).Rows(S).Item("cItemCode")
                DR("cItDesc") = DS.Tables(0).Rows(S).Item("cIt_Desc")
                DR("nQty") = DS.Tables(0).Rows(S).Item("nIt_Qty")
                DR("cITUnit") = DS.Tables(0).Rows(S).Item("cItUnit")
                DR("nRate") = 0.0
                DR("nDiscPer") = 0.0
                DR("DORN") = 0
                DS_QuatItem.Tables(0).Rows.Add(DR)
            Next
            ' Set Grid to NO Add for User 
            With DS_QuatItem.Tables(0).DefaultView
                .AllowDelete = False
                .AllowEdit = False
                .AllowNew = False
            End With
        End If
    End Sub
#End Region

    Private Sub TxtInqNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtInqNo.KeyDown
        If e.KeyCode = Keys.F3 Then
        End If
    End Sub

    ''' <summary>
    ''' RdDays and RdOther work as a pair: each handler clears the other. Days terms enable the day
    ''' count and disable the payment mode combo; other terms do the reverse.
    ''' </summary>
    Private Sub RdDays_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RdDays.CheckedChanged
        If RdDays.Checked = True Then
            TxtDays.Enabled = True
            RdOther.Checked = False
            cmbPayMode.Enabled = False
        End If
    End Sub

    Private Sub RdOther_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RdOther.CheckedChanged
        If RdOther.Checked = True Then
            TxtDays.Enabled = False
            ' The day count is blanked so that an old number of days is not kept once the terms
            ' switch to a payment mode.
            TxtDays.Text = ""
            RdDays.Checked = False
            cmbPayMode.Enabled = True
        End If
    End Sub

    Private Sub txtComment_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtComment.TextChanged
    End Sub

    Private Sub txtComment_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtComment.KeyDown
        Try
            If e.KeyCode = Keys.F3 Then
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmdChgGrp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChgGrp.Click
        ' The MsgBoxResult is compared as an integer. Only Yes reopens the tax group combo, hides
        ' this button and clears ADD_EDIT_TAX; any other answer changes nothing.
        Dim i As Integer = MsgBox("This will Remove the Old Tax Group Effect Like to Proceed", MsgBoxStyle.YesNo, "Conformation")
        Select Case i
            Case MsgBoxResult.Yes
                cmdChgGrp.Enabled = False
                cmbTaxGroup.Enabled = True
                cmdChgGrp.Visible = False
                ADD_EDIT_TAX = False
            Case Else
        End Select

    End Sub

    Private Sub cmdRateofTax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRateofTax.Click
        Try
            Dim Obj As New frmChangeRateofTax
            Dim RObj As New clsRowFunctions, XR As Integer = 0, R As Double = 0

            ' Accepting changes first sets a baseline. The dialog receives this same DataTable
            ' object, so RejectChanges on cancel undoes only the edits made in the dialog.
            DT_TaxGroupDetail.AcceptChanges()
            Obj.DT_TaxTable = DT_TaxGroupDetail
            Obj.DV_TaxTable = Obj.DT_TaxTable.DefaultView
            ' The dialog's tax combo is bound only when the tax table has rows.
            If Obj.DT_TaxTable.Rows.Count > 0 Then
                With Obj.cmbTax
                    .DataSource = Obj.DV_TaxTable
                    .ValueMember = "nTaxCode"
                    .DisplayMember = "cTaxName"
                End With
            End If
            Obj.ShowDialog()
            If Obj.OKCancle = True Then
                ADD_EDIT_TAX = False
                ' Each row returned by the dialog is found in DT_TaxGroupDetail by nTaxCode
                ' through clsRowFunctions. Its new rate and amount are then written into that row.
                For R = 0 To Obj.DT_TaxTable.Rows.Count - 1
                    RObj.DT_table = DT_TaxGroupDetail
                    XR = RObj.Get_Recno("nTaxCode", Obj.DT_TaxTable.Rows(R).Item("nTaxCode"))
                    RObj.Update_row(XR, "fTaxRate", Obj.DT_TaxTable.Rows(R).Item("fTaxRate"), "fTaxAmt", Obj.DT_TaxTable.Rows(R).Item("fTaxAmt"))
                    DT_TaxGroupDetail = RObj.DT_table
                Next
                DT_TaxGroupDetail.AcceptChanges()
                ' Totals are recomputed only after the new rates have been accepted.
                Calculate_Tax_Total()
            Else
                DT_TaxGroupDetail.RejectChanges()
            End If
            Obj.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Builds an All_Tax_Table that names the item table's quantity, rate and discount columns and
    ''' carries the form discount, rounding setting and item discount parameter. The helper's result
    ''' is shown in paired text boxes on the different tabs, and DT_TaxGroupDetail is replaced by
    ''' the tax table it returns.
    ''' </summary>
    Private Sub Calculate_Tax_Total()
        Try
            Dim objNetTax As New ClsFindNetAfterTax, vTaxResult As ClsFindNetAfterTax.All_Tax_Detail
            Dim vTaxInput As ClsFindNetAfterTax.All_Tax_Table
            vTaxInput.DT_TaxGroup_Table = DT_TaxGroupDetail
            vTaxInput.DT_Order_Table = DS_QuatItem.Tables(0)
            ' Val turns empty or non-numeric discount text into 0. For example "abc" gives 0, and
            ' "12.5%" gives 12.5.
            vTaxInput.Disocunt_Rate = Val(txtDisc.Text)
            vTaxInput.cDisAmt_Fld_Name = "nDiscAmt"
            vTaxInput.cDisRate_Fld_Name = "nDiscPer"
            vTaxInput.cQty_Fld_Name = "nQty"
            vTaxInput.cRate_Fld_Name = "nRate"
            vTaxInput.nRound_Upto = GlbRound1
            vTaxInput.nItDisc_Per_Amt = pItDisc_Para
            vTaxResult = objNetTax.Get_Total_Tax(vTaxInput)
            txtGross1.Text = vTaxResult.Gross_Total
            txtGrossAmt.Text = vTaxResult.Gross_Total
            txtCharges.Text = vTaxResult.Tax_Total
            txtAmt1.Text = vTaxResult.Tax_Total
            txtNetAmt.Text = vTaxResult.Net_Amount
            txtNet.Text = vTaxResult.Net_Amount
            txtDiscAmt.Text = vTaxResult.DiscountAmt
            txtDis1.Text = vTaxResult.DiscountAmt
            DT_TaxGroupDetail = vTaxResult.DT_TaxGroup_Return_Table
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtRefNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRefNo.TextChanged

    End Sub

    Private Sub TxtDiscItem_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtDiscItem.TextChanged

    End Sub

    Private Sub cmbTaxGroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTaxGroup.SelectedIndexChanged
        ' vbTaxGroupBound keeps this handler idle while the combos are being bound. Totals are redone only
        ' once there is a gross amount to tax.
        If vbTaxGroupBound = True Then
            ' The handler stops when cmbTax holds no items, even while the tax group binding flag
            ' is set.
            If Not (cmbTax.Items.Count > 0) Then Exit Sub
            ' SelectedValue is converted implicitly to the Double tax code parameter.
            Create_TaxGroupGrd_Stru(cmbTaxGroup.SelectedValue)
            If Val(txtGrossAmt.Text) > 0 Then
                Calculate_Tax_Total()
            End If
        End If
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub

    Private Sub txtTransport_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTransport.TextChanged

    End Sub

    ''' <summary>
    ''' Recalculation runs when the user leaves the transport or discount box, not on each
    ''' keystroke; the matching TextChanged handlers are empty.
    ''' </summary>
    Private Sub txtTransport_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTransport.LostFocus
        Call Calculate_Tax_Total()
    End Sub

    Private Sub txtDisc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDisc.TextChanged

    End Sub

    Private Sub txtDisc_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDisc.LostFocus
        Call Calculate_Tax_Total()
    End Sub


#End Region


#Region "Control Section"

    Private Sub cmdCancle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancle.Click
        ' Cancel resets the form through Refresh_Form.
        Call Refresh_Form()
    End Sub
    Private Sub txtPartyName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        lstPrtName.Visible = True
    End Sub
    Private Sub txtContPerson_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        lstContName.Visible = True
    End Sub
    Private Sub txtPartyName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        lstPrtName.Visible = False
    End Sub
    Private Sub txtContPerson_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub TxtSalesExec_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TxtSalesExec_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        LstSalesExe.Visible = True
    End Sub

    Private Sub TxtSalesExec_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        LstSalesExe.Visible = False
    End Sub

    Private Sub cmdNewParty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Opens the party entry form as a modal dialog, then reloads the party list with Set_AllParty.
    ''' Focus returns to the list so a newly added party can be picked straight away.
    ''' </summary>
    Private Sub Add_Party()
        Dim Obj As New frmPartyInformation
        Dim ocolor As New clsColor
        ocolor.Set_Col(Obj)
        Obj.isShowDilog = True
        Obj.ShowDialog()
        Obj.Dispose()
        Call Set_AllParty()
        lstPrtName.Focus()
    End Sub

    Private Sub Label30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label30.Click
        Call Add_Party()
    End Sub

    Private Sub txtPartyName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
    End Sub
#End Region
    ''' <summary>
    ''' The print form gets the company code and the start and end dates before it is shown modally.
    ''' </summary>
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Dim frmPrint As New frm_SalesQuatation_Single
        frmPrint.nCompCode = nCompCode
        frmPrint.dED_Dt = dEd_date
        frmPrint.dSt_Dt = dSt_date
        frmPrint.ShowDialog()
        frmPrint.Dispose()
    End Sub

    Private Sub Label31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label31.Click

    End Sub
    ''' <summary>
    ''' Loads every currency and binds the combo to it. If the query returns no rows, the combo is
    ''' left unbound and DT_Currency stays an empty new table.
    ''' </summary>
    Private Sub Set_Currency()
        Dim OBj As New clsTestDataSet
        DT_Currency = New DataTable
        OBj.call_datset("SELECT nUCode, cShortName, cSign FROM GenCurrencyMaster", " ", " ", 0)
        If OBj.TempDataset.Tables(0).Rows.Count > 0 Then
            DT_Currency = OBj.TempDataset.Tables(0)
            DV_Currency = DT_Currency.DefaultView
            With cmbCurrency
                .DataSource = DV_Currency
                .DisplayMember = "cShortName"
                .ValueMember = "nUCode"
            End With
            If DT_Currency.Rows.Count > 0 Then
                Set_Currency_inCombo(nCurrncy)
            End If
        End If
        OBj = Nothing
    End Sub
    ''' <summary>
    ''' Finds the row whose nUCode equals nCurr. When a row is found, the combo item is chosen by
    ''' FindString on its short name, which picks the first item that starts with that text,
    ''' ignoring case. A result of -1 or lower leaves the selection unchanged.
    ''' </summary>
    Private Sub Set_Currency_inCombo(Optional ByVal nCurr As Integer = 0)
        Dim Ro As New clsRowFunctions
        Ro.DT_table = DT_Currency
        Dim I As Integer = Ro.Get_Recno("nUCode", nCurr)
        If I > -1 Then
            cmbCurrency.SelectedIndex = (cmbCurrency.FindString(DT_Currency.Rows(I).Item("cShortName")))
        End If
        Ro = Nothing
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label33.Click
    End Sub

    Private Sub TxtInqNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtInqNo.TextChanged

    End Sub

    Private Sub txtPartyName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub frmGeneral_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles frmGeneral.Enter
    End Sub

    ''' <summary>
    ''' PrtFill gates contact filtering, so the contacts are only refiltered when it is True.
    ''' </summary>
    Private Sub lstPrtName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstPrtName.SelectedIndexChanged
        If PrtFill = True Then
            Set_Cont_Filt()
        End If
    End Sub

    Private Sub lstPrtName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstPrtName.KeyDown
        ' Ctrl+N adds a new party from the party list.
        If e.KeyCode = Keys.N And e.Control = True Then
            Add_Party()
        End If
    End Sub

    ''' <summary>
    ''' The tab indices run 0 for the header (quotation date), 1 for items and 2 for tax and
    ''' charges. Each navigation button selects one tab and focuses its first field.
    ''' </summary>
    Private Sub cmdHeader_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdHeader.Click
        TabQuatCtrl.SelectedIndex = 1
        cmbItemName.Focus()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        TabQuatCtrl.SelectedIndex = 2
        TBTaxandCharges.SelectedIndex = 0
        txtDisc.Focus()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        TabQuatCtrl.SelectedIndex = 0
        txtQuatDate.Focus()
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        TabQuatCtrl.SelectedIndex = 1
        cmbItemName.Focus()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        TabQuatCtrl.SelectedIndex = 0
        txtQuatDate.Focus()
    End Sub

    ''' <summary>
    ''' When the party list loses focus, it reselects the full party name that GetPrtName matches to
    ''' the typed text.
    ''' </summary>
    Private Sub lstPrtName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstPrtName.LostFocus
        lstPrtName.SelectedIndex = lstPrtName.FindString(GetPrtName)
    End Sub
    ''' <summary>
    ''' Scans DT_Name in order and returns the first cPartyName whose leading characters match the
    ''' list text, ignoring case. For example, the text "ab" matches "Abc Traders".
    ''' </summary>
    Private Function GetPrtName() As String
        Dim S As Integer = 0, I As Integer
        Dim Res1 As String
        For S = 0 To DT_Name.Rows.Count - 1
            Res1 = Microsoft.VisualBasic.Left(DT_Name.Rows(S).Item("cPartyName"), lstPrtName.Text.Trim.Length)

            If UCase(Res1) = UCase(lstPrtName.Text) Then
                GetPrtName = DT_Name.Rows(S).Item("cPartyName")
                Exit For
            End If
        Next
    End Function

    ''' <summary>
    ''' On closing, the form is handed to clsColor.Set_cmdColor_Form through Lost_Form. On
    ''' activation it is handed over through Get_Form, after Tag is set to "2".
    ''' </summary>
    Private Sub frmPurchaseQuatation1_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Dim Objc As New clsColor.Set_cmdColor_Form
        Objc.Lost_Form = Me
    End Sub

    Private Sub frmPurchaseQuatation1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Dim Objc As New clsColor.Set_cmdColor_Form

        Me.Tag = "2"
        Objc.Get_Form = Me
    End Sub

    ''' <summary>
    ''' Counts the item rows whose DORN is 0, and only a count of exactly one passes. For example,
    ''' rows with DORN 0, 1, 0 give a count of 2, so the "More then One" message appears and the
    ''' result is False. With no rows the count is 0, which asks the user to select an item.
    ''' </summary>
    Private Function Validate_Seq() As Boolean
        Dim S As Integer = 0, I As Integer, R As Integer = 0
        I = DS_QuatItem.Tables(0).Rows.Count - 1

        For R = 0 To I
            If DS_QuatItem.Tables(0).Rows(R).Item("DORN") = 0 Then
                S = S + 1
            End If
        Next
        If S = 1 Then
            Validate_Seq = True
        ElseIf S > 1 Then
            MsgBox("More then One item Selected")
            Validate_Seq = False
        Else
            MsgBox("Select Quatation Item")
            Validate_Seq = False
        End If
        Return Validate_Seq
    End Function

    ''' <summary>
    ''' When checked, the item combo lists every item; when unchecked, it lists only items with nRaw
    ''' = 1, where a null nRaw counts as 0. Items are sorted by name, and the combo is rebound to a
    ''' new view each time.
    ''' </summary>
    Private Sub chkALL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkALL.CheckedChanged
        Try
            Dim C_Str As String = ""
            Dim Obj As New clsTestDataSet
            C_Str = "SELECT nItCode, cItName as cItDesc, cItUnit FROM GenAGItemMaster  " & IIf(chkALL.Checked, " ", " where isnull(nRaw,0) = 1 ") & " Order By cItName"
            Obj.call_datset(C_Str, "DT_ITem", " ", 0)
            DT_Item = New DataTable
            DV_Item = New DataView
            DT_Item = Obj.TempDataset.Tables(0)
            DV_Item = DT_Item.DefaultView
            With cmbItemName
                .DataSource = DV_Item
                .ValueMember = "nItCode"
                .DisplayMember = "cItDesc"
            End With
        Catch ex As Exception
            MsgBox(ex.Message, , "ALL")
        End Try
    End Sub


#Region "Item Related"
    ' Item_Disc
    Private Sub Item_Disc()
        ' Computes the item discount amount as quantity times rate times the discount percent over
        ' 100, rounded to 2 places. For example, qty 10, rate 25.5 and 5% give 255 × 5 / 100 =
        ' 12.75. The amount is only set when all three fields are filled and numeric; otherwise
        ' the previous amount is kept.
        Try
            If TxtDiscItem.Text.Trim.Length > 0 Then
                If IsNumeric(TxtDiscItem.Text) Then
                    If TxtQty.Text.Trim.Length > 0 And TxtRate.Text.Trim.Length > 0 Then
                        If IsNumeric(TxtQty.Text) And IsNumeric(TxtRate.Text) Then
                            Dim Z As Double = 0
                            Z = Val(TxtQty.Text) * Val(TxtRate.Text)
                            ' The discount text is converted implicitly to a number. Math.Round
                            ' uses to-even rounding at a midpoint by default.
                            txtItemDiscAmt.Text = Math.Round(Z * TxtDiscItem.Text / 100, 2)
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Changes to the rate or quantity recompute the item discount. TxtDiscItem_TextChanged is
    ''' empty, so editing the percent alone does not.
    ''' </summary>
    Private Sub TxtRate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtRate.TextChanged
        Try
            Item_Disc()
        Catch ex As Exception
            MsgBox(ex.Message, , "Rate")
        End Try
    End Sub

    Private Sub TxtQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtQty.TextChanged
        Try
            Item_Disc()
        Catch ex As Exception
            MsgBox(ex.Message, , "Qty")
        End Try
    End Sub
    Private Sub txtItemDiscAmt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemDiscAmt.TextChanged

    End Sub

    ''' <summary>
    ''' Every key pressed in the search box opens the item search dialog. The chosen code is applied
    ''' to the combo only when the dialog reports pbValid.
    ''' </summary>
    Private Sub txtSearchItem_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearchItem.KeyDown
        Try
            Dim frmSearch As New SearchItem
            Dim ocolor As New clsColor
            ocolor.Set_Col(frmSearch)
            frmSearch.ShowDialog()
            If frmSearch.pbValid = True Then
                If DT_Item.Rows.Count > 0 Then
                    ' The item code is concatenated into the DataTable.Select filter to check that
                    ' the item exists in the loaded list.
                    Dim drItems() As DataRow = DT_Item.Select("nItCode = " & frmSearch.pnItCode, "nItCode")
                    If drItems.Length > 0 Then
                        cmbItemName.SelectedValue = frmSearch.pnItCode
                    End If
                End If
                cmbItemName.SelectedValue = frmSearch.pnItCode
            End If
            frmSearch.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message, , "Search Item")
        End Try
    End Sub

    Private Sub txtSearchItem_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearchItem.Leave
    End Sub

    Private Sub txtSearchItem_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearchItem.TextChanged

    End Sub

    ''' <summary>
    ''' The delete confirmation is asked only while ADDEDIT is True.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If ADDEDIT = True Then
                If MsgBox("Delete Purchase", MsgBoxStyle.YesNoCancel, "Delete Purchase") = MsgBoxResult.Yes Then

                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

#End Region


 End Class
