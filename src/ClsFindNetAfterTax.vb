' Computes an order's item totals, discounts and cascaded taxes, where each tax row is either a
' percentage or a flat amount and may carry a formula that bases it on other tax rows. FindNetVal
' runs a tax table over one cost and returns that cost plus the counted taxes. Get_Total_Tax first
' totals the order lines with item discounts, then applies a bill discount and adds material and
' possibly labour cost. It then runs the same kind of cascade over the group table and packs the
' figures into All_Tax_Detail. Every calculator makes two passes over its tax table: the first
' collects codes whose formula has a "$" row, and the second computes each row's nTaxTotal in
' table order. A formula therefore sees the fresh totals of earlier rows and the stored totals of
' later ones. Each method has an overload that hands a connection and transaction to the formula
' parser, and tax rows are rewritten in place.
Imports System.Data.SqlClient

Public Class ClsFindNetAfterTax


    ''' <summary>
    ''' Input bundle for Get_Total_Tax: the order lines, the tax group table and the settings that
    ''' steer discounts, rounding and extra costs.
    ''' </summary>
    Public Structure All_Tax_Table

        ''' <summary>
        ''' Each non-deleted row is read for DORN and the named columns; the overload without a
        ''' connection also reads nCGST, nSGST, nIGST and nCess and writes their matching AMT
        ''' columns.
        ''' </summary>
        Public DT_Order_Table As DataTable
        ''' <summary>
        ''' Processed row by row in table order; needs nTaxCode, cFormula, fTaxRate, fTaxAmt,
        ''' nTaxTotal and nNotConsider columns, and is updated in place.
        ''' </summary>
        Public DT_TaxGroup_Table As DataTable
        ''' <summary>
        ''' Column names in DT_Order_Table for quantity, rate, discount percentage and discount
        ''' amount, so callers can point the calculation at their own columns.
        ''' </summary>
        Public cQty_Fld_Name As String
        Public cRate_Fld_Name As String
        Public cDisRate_Fld_Name As String
        Public cDisAmt_Fld_Name As String
        ''' <summary>
        ''' A bill-level discount: a percentage of the item total when nDisc_Para is 0, otherwise a
        ''' flat amount subtracted as is.
        ''' </summary>
        Public Disocunt_Rate As Double
        Public nDisc_Para As Integer
        ''' <summary>
        ''' 0 makes each item discount a percentage read from cDisRate_Fld_Name; any other value
        ''' takes the amount in cDisAmt_Fld_Name.
        ''' </summary>
        Public nItDisc_Per_Amt As Integer
        Public nItDiscAmtOnly As Double
        ''' <summary>
        ''' Decimal places used for null-DORN line costs, the bill discount and the final tax and
        ''' net rounding.
        ''' </summary>
        Public nRound_Upto As Integer
        Public nLabourcost As Double
        ''' <summary>
        ''' When 0, nLabourcost joins the taxable base; labour is added to Gross_Total and
        ''' Net_Amount in either case.
        ''' </summary>
        Public nIncludeLabourTax As Integer
        ''' <summary>
        ''' Always joins the taxable base and both returned totals.
        ''' </summary>
        Public nMatCost As Double
    End Structure
    ''' <summary>
    ''' Results of Get_Total_Tax; when the calculation throws, the caller receives this structure
    ''' with default values, meaning zero totals and no table.
    ''' </summary>
    Public Structure All_Tax_Detail
        Public Gross_Total As Double
        Public Tax_Total As Double
        Public DiscountAmt As Double
        Public Net_Amount As Double
        ''' <summary>
        ''' The same DataTable object that came in, now holding the recomputed nTaxTotal and
        ''' nNotConsider values.
        ''' </summary>
        Public DT_TaxGroup_Return_Table As DataTable
    End Structure
    ''' <summary>
    ''' Applies the rows of DT_Cost to nCost and returns nCost plus the rounded sum of counted
    ''' taxes. Worked case: nCost 1000, row one at 10% and row two at 5%, neither with a formula.
    ''' Row one taxes 1000 for 100, raising the running cost to 1100; row two taxes 1100 for 55, so
    ''' the result is 1155. Each row's nTaxTotal and nNotConsider are written back into DT_Cost.
    ''' </summary>
    Public Function FindNetVal(ByVal DT_Cost As DataTable, ByVal nCost As Double) As Double
        Dim cObjGetFormula As clsGetFormulaTable

        Dim cObjClsRecNo As clsRowFunctions
        Dim lTaxRecNo As Integer
        Dim DT_FrmlTbl As New DataTable
        Dim nSAddCount, LAddRecNo, lInclOthers, MAddRecNo As Integer
        Dim SAddLst() As Integer
        Dim lNotConsider As Boolean
        Dim pActualCost, reStockcost, repActcost, nTaxTotal, gCost As Double
        Dim pBasicCost As Double
        Dim ctr1, ctr, i, AddRecNo As Integer
        Dim AddTotal As Double = 0
        Dim LessTotal As Double = 0
        Dim bCost As Double = 0
        Dim NetTotal As Double = 0
        Dim nNetF1DiscountAmount As Double = 0
        Dim TaxTotal As Double = 0
        Dim Discountamt As Double = 0

        '----- Assign cost ------
        bCost = nCost : Discountamt = 0
        pBasicCost = 0 : nTaxTotal = 0
        lTaxRecNo = 0 : repActcost = 0
        ' pBasicCost keeps the untaxed cost, while pActualCost grows by each counted tax and
        ' serves as the default base of the next row.
        pBasicCost = bCost
        pActualCost = pBasicCost
        reStockcost = pBasicCost
        '-------------------------

        LAddRecNo = -1 : lInclOthers = -1 : MAddRecNo = -1
        nSAddCount = 0
        ' The list starts as one -1 entry, which the second pass reads as "nothing excluded"; the
        ' first recorded code overwrites index 0 because nSAddCount is still 0.
        ReDim SAddLst(0)
        SAddLst(0) = -1

        '----- find no.of add-less rec -----
        For ctr = 0 To DT_Cost.Rows.Count - 1
            ' First pass: parse each non-blank formula and record the row's nTaxCode when any
            ' formula row has cCalc "$". Doing this before the main pass makes the exclusion known
            ' for every row, whatever its position.
            If Not IsDBNull(DT_Cost.Rows(ctr).Item("cFormula")) Then
                If Len(Trim(DT_Cost.Rows(ctr).Item("cFormula"))) > 0 Then
                    cObjGetFormula = New clsGetFormulaTable
                    DT_FrmlTbl = New DataTable
                    ' Get_Table builds formula rows from the cFormula text; the code below reads
                    ' their cCalc and nTaxNo columns.
                    cObjGetFormula.Get_Table(DT_Cost.Rows(ctr).Item("cFormula"))
                    DT_FrmlTbl = cObjGetFormula.DT_Formula
                    If DT_FrmlTbl.Rows.Count > 0 Then
                        cObjClsRecNo = New clsRowFunctions
                        cObjClsRecNo.DT_table = DT_FrmlTbl
                        ' Get_Recno returns a row index for a column and value; any result above
                        ' -1 is treated as a match.
                        MAddRecNo = cObjClsRecNo.Get_Recno("cCalc", "$")
                        If MAddRecNo > -1 Then
                            ReDim Preserve SAddLst(nSAddCount)
                            SAddLst(nSAddCount) = DT_Cost.Rows(ctr).Item("nTaxCode")
                            nSAddCount = nSAddCount + 1
                        End If
                    End If
                End If
            End If
        Next
        '-----------------------------------------------------

        lNotConsider = False
        ' Second pass, in table order: choose the base gCost, compute the row's tax, store it, and
        ' either add it to the running cost or flag it as not considered.
        For ctr = 0 To DT_Cost.Rows.Count - 1

            ' The default base is the running cost, that is nCost plus every counted tax of
            ' earlier rows.
            gCost = pActualCost
            lNotConsider = False

            '-----------------------------
            If SAddLst(0) <> -1 Then
                ' A match against the recorded codes sets lNotConsider, so this row's tax is
                ' stored but not accumulated.
                For ctr1 = 0 To UBound(SAddLst)
                    If SAddLst(ctr1) = DT_Cost.Rows(ctr).Item("nTaxCode") Then
                        lNotConsider = True
                        Exit For
                    End If
                Next
            End If
            '-----------------------------

            If Not IsDBNull(DT_Cost.Rows(ctr).Item("cFormula")) Then
                If Len(Trim(DT_Cost.Rows(ctr).Item("cFormula"))) > 0 Then
                    cObjGetFormula = New clsGetFormulaTable
                    DT_FrmlTbl = New DataTable
                    cObjGetFormula.Get_Table(DT_Cost.Rows(ctr).Item("cFormula"))
                    DT_FrmlTbl = cObjGetFormula.DT_Formula

                    If DT_FrmlTbl.Rows.Count > 0 Then
                        cObjClsRecNo = New clsRowFunctions
                        cObjClsRecNo.DT_table = DT_FrmlTbl

                        ' "@" keeps a base taken from referenced rows. "?" switches the base to
                        ' the untaxed cost when it is the formula's only row; alongside other rows
                        ' it instead adds the untaxed cost to the base.
                        lTaxRecNo = cObjClsRecNo.Get_Recno("cCalc", "@")

                        LAddRecNo = cObjClsRecNo.Get_Recno("cCalc", "?")
                        If LAddRecNo > -1 Then
                            If DT_FrmlTbl.Rows.Count > 1 Then
                                lInclOthers = 1
                                LAddRecNo = -1
                            End If
                        End If

                    End If
                    ' Each formula row names a tax code in nTaxNo; when that code is found in
                    ' DT_Cost, gCost becomes the found row's nTaxTotal. Matches overwrite rather
                    ' than add, so with several references the last match in formula order wins.
                    ' Example: a 2% row referencing a code taxed at 100 gets a base of 100 and a
                    ' tax of 2.
                    For i = 0 To DT_FrmlTbl.Rows.Count - 1
                        cObjClsRecNo = New clsRowFunctions
                        cObjClsRecNo.DT_table = DT_Cost
                        ' The lookup runs over DT_Cost itself, so a referenced row later in the
                        ' table contributes whatever nTaxTotal it held before this call.
                        AddRecNo = cObjClsRecNo.Get_Recno("ntaxcode", DT_FrmlTbl.Rows(i).Item("nTaxNo"))
                        If AddRecNo > -1 Then
                            gCost = DT_Cost.Rows(AddRecNo).Item("nTaxTotal")
                        End If
                        cObjClsRecNo = Nothing
                    Next
                Else
                    ' Formula text that is blank after trimming: use the running cost.
                    gCost = pActualCost
                End If

                ' Without an "@" row, any referenced total is dropped and the running cost becomes
                ' the base again.
                If lTaxRecNo >= 0 Then
                    gCost = gCost
                Else
                    gCost = pActualCost
                End If

                ' A lone "?" row bases the tax on the untaxed nCost and ignores earlier taxes.
                If LAddRecNo >= 0 Then
                    gCost = pBasicCost
                End If

                ' "?" mixed with other rows adds the untaxed cost to the chosen base; with "@", a
                ' referenced total of 100 and nCost of 1000 give a base of 1100.
                If lInclOthers > -1 Then
                    gCost = gCost + pBasicCost
                End If
                ' The markers are cleared so the next row starts without them.
                lInclOthers = -1 : LAddRecNo = -1 : lTaxRecNo = -1
            Else
                gCost = pActualCost
            End If


            ' A positive rate wins, and the flat fTaxAmt is used only when the rate is null or not
            ' positive. The rate is a percentage, so base 1100 at 5 gives 55. When neither is
            ' positive, nTaxTotal stays at the 0 left by the reset at the end of the previous row.
            If (Not IsDBNull(DT_Cost.Rows(ctr).Item("fTaxRate")) AndAlso DT_Cost.Rows(ctr).Item("fTaxRate") > 0) Then

                If DT_Cost.Rows(ctr).Item("fTaxRate") > 0 Then
                    nTaxTotal = (gCost * DT_Cost.Rows(ctr).Item("fTaxRate")) / 100
                End If

            ElseIf (Not IsDBNull(DT_Cost.Rows(ctr).Item("fTaxAmt")) AndAlso DT_Cost.Rows(ctr).Item("fTaxAmt") > 0) Then
                If DT_Cost.Rows(ctr).Item("fTaxAmt") > 0 Then
                    nTaxTotal = DT_Cost.Rows(ctr).Item("fTaxAmt")
                End If
            End If

            ' Stored rounded to 2 places, while pActualCost accumulates the unrounded figure.
            DT_Cost.Rows(ctr).Item("nTaxTotal") = Math.Round(nTaxTotal, 2)

            If lNotConsider = False Then

                DT_Cost.Rows(ctr).Item("nNotConsider") = 0
                ' Counted taxes compound: this tax becomes part of the default base of every later
                ' row. repActcost is a separately rounded tax sum used for the result.
                pActualCost = pActualCost + nTaxTotal
                repActcost = Math.Round(repActcost + nTaxTotal, GlbRound1)

            Else

                ' Excluded rows leave the running cost unchanged. When such a row has neither rate
                ' nor amount, its nTaxTotal becomes the running cost itself, a subtotal that later
                ' formulas can reference.
                DT_Cost.Rows(ctr).Item("nNotConsider") = 1

                If DT_Cost.Rows(ctr).Item("fTaxRate") = 0 And DT_Cost.Rows(ctr).Item("fTaxAmt") = 0 Then
                    DT_Cost.Rows(ctr).Item("nTaxTotal") = Math.Round(pActualCost, GlbRound1)
                End If

            End If

            ' Reset so that a row with no positive rate or amount records 0.
            nTaxTotal = 0
            nTaxTotal = 0
        Next ctr

        TaxTotal = Format(Val(Math.Round(repActcost, 2)), "0.00")
        ' nNetF1DiscountAmount stays 0 here, so the result is nCost plus the tax sum rounded to 2
        ' places. Format yields text that is converted back to Double on assignment; for example,
        ' 1155 goes to "1155.00" and back to 1155.
        NetTotal = Format(nCost + Math.Round(repActcost, 2) - nNetF1DiscountAmount, "0.00")
        FindNetVal = NetTotal

    End Function

    ''' <summary>
    ''' Same calculation and rules as the FindNetVal above, except that every formula parse hands
    ''' conn1 and Trn to Get_Table; the worked example there holds here unchanged.
    ''' </summary>
    Public Function FindNetVal(ByVal conn1 As SqlClient.SqlConnection, ByVal Trn As SqlClient.SqlTransaction, ByVal DT_Cost As DataTable, ByVal nCost As Double) As Double
        Dim cObjGetFormula As clsGetFormulaTable

        Dim cObjClsRecNo As clsRowFunctions
        Dim lTaxRecNo As Integer
        Dim DT_FrmlTbl As New DataTable
        Dim nSAddCount, LAddRecNo, lInclOthers, MAddRecNo As Integer
        Dim SAddLst() As Integer
        Dim lNotConsider As Boolean
        Dim pActualCost, reStockcost, repActcost, nTaxTotal, gCost As Double
        Dim pBasicCost As Double
        Dim ctr1, ctr, i, AddRecNo As Integer
        Dim AddTotal As Double = 0
        Dim LessTotal As Double = 0
        Dim bCost As Double = 0
        Dim NetTotal As Double = 0
        Dim nNetF1DiscountAmount As Double = 0
        Dim TaxTotal As Double = 0
        Dim Discountamt As Double = 0

        '----- Assign cost ------
        bCost = nCost : Discountamt = 0
        pBasicCost = 0 : nTaxTotal = 0
        lTaxRecNo = 0 : repActcost = 0
        pBasicCost = bCost
        pActualCost = pBasicCost
        reStockcost = pBasicCost
        '-------------------------

        LAddRecNo = -1 : lInclOthers = -1 : MAddRecNo = -1
        nSAddCount = 0
        ReDim SAddLst(0)
        SAddLst(0) = -1

        '----- find no.of add-less rec -----
        For ctr = 0 To DT_Cost.Rows.Count - 1
            If Not IsDBNull(DT_Cost.Rows(ctr).Item("cFormula")) Then
                If Len(Trim(DT_Cost.Rows(ctr).Item("cFormula"))) > 0 Then
                    cObjGetFormula = New clsGetFormulaTable
                    DT_FrmlTbl = New DataTable
                    ' The connection and transaction go to Get_Table in both passes, so the
                    ' exclusion list and the bases come from the same parsing call.
                    cObjGetFormula.Get_Table(conn1, Trn, DT_Cost.Rows(ctr).Item("cFormula"))
                    DT_FrmlTbl = cObjGetFormula.DT_Formula
                    If DT_FrmlTbl.Rows.Count > 0 Then
                        cObjClsRecNo = New clsRowFunctions
                        cObjClsRecNo.DT_table = DT_FrmlTbl
                        MAddRecNo = cObjClsRecNo.Get_Recno("cCalc", "$")
                        If MAddRecNo > -1 Then
                            ReDim Preserve SAddLst(nSAddCount)
                            SAddLst(nSAddCount) = DT_Cost.Rows(ctr).Item("nTaxCode")
                            nSAddCount = nSAddCount + 1
                        End If
                    End If
                End If
            End If
        Next
        '-----------------------------------------------------

        lNotConsider = False
        For ctr = 0 To DT_Cost.Rows.Count - 1

            gCost = pActualCost
            lNotConsider = False

            '-----------------------------
            If SAddLst(0) <> -1 Then
                For ctr1 = 0 To UBound(SAddLst)
                    If SAddLst(ctr1) = DT_Cost.Rows(ctr).Item("nTaxCode") Then
                        lNotConsider = True
                        Exit For
                    End If
                Next
            End If
            '-----------------------------

            If Not IsDBNull(DT_Cost.Rows(ctr).Item("cFormula")) Then
                If Len(Trim(DT_Cost.Rows(ctr).Item("cFormula"))) > 0 Then
                    cObjGetFormula = New clsGetFormulaTable
                    DT_FrmlTbl = New DataTable
                    cObjGetFormula.Get_Table(conn1, Trn, DT_Cost.Rows(ctr).Item("cFormula"))
                    DT_FrmlTbl = cObjGetFormula.DT_Formula
                    If DT_FrmlTbl.Rows.Count > 0 Then
                        cObjClsRecNo = New clsRowFunctions
                        cObjClsRecNo.DT_table = DT_FrmlTbl
                        lTaxRecNo = cObjClsRecNo.Get_Recno("cCalc", "@")
                        LAddRecNo = cObjClsRecNo.Get_Recno("cCalc", "?")
                        If LAddRecNo > -1 Then
                            If DT_FrmlTbl.Rows.Count > 1 Then
                                lInclOthers = 1
                                LAddRecNo = -1
                            End If
                        End If

                    End If
                    For i = 0 To DT_FrmlTbl.Rows.Count - 1
                        cObjClsRecNo = New clsRowFunctions
                        cObjClsRecNo.DT_table = DT_Cost
                        AddRecNo = cObjClsRecNo.Get_Recno("ntaxcode", DT_FrmlTbl.Rows(i).Item("nTaxNo"))
                        If AddRecNo > -1 Then
                            ' As in the other overload, a later match overwrites gCost rather than
                            ' adding to it.
                            gCost = DT_Cost.Rows(AddRecNo).Item("nTaxTotal")
                        End If
                        cObjClsRecNo = Nothing
                    Next
                Else
                    gCost = pActualCost
                End If

                If lTaxRecNo >= 0 Then
                    gCost = gCost
                Else
                    gCost = pActualCost
                End If

                If LAddRecNo >= 0 Then
                    gCost = pBasicCost
                End If

                If lInclOthers > -1 Then
                    gCost = gCost + pBasicCost
                End If
                lInclOthers = -1 : LAddRecNo = -1 : lTaxRecNo = -1
            Else
                gCost = pActualCost
            End If


            If (Not IsDBNull(DT_Cost.Rows(ctr).Item("fTaxRate")) AndAlso DT_Cost.Rows(ctr).Item("fTaxRate") > 0) Then

                If DT_Cost.Rows(ctr).Item("fTaxRate") > 0 Then
                    nTaxTotal = (gCost * DT_Cost.Rows(ctr).Item("fTaxRate")) / 100
                End If

            ElseIf (Not IsDBNull(DT_Cost.Rows(ctr).Item("fTaxAmt")) AndAlso DT_Cost.Rows(ctr).Item("fTaxAmt") > 0) Then
                If DT_Cost.Rows(ctr).Item("fTaxAmt") > 0 Then
                    nTaxTotal = DT_Cost.Rows(ctr).Item("fTaxAmt")
                End If
            End If

            DT_Cost.Rows(ctr).Item("nTaxTotal") = Math.Round(nTaxTotal, 2)

            If lNotConsider = False Then

                DT_Cost.Rows(ctr).Item("nNotConsider") = 0
                pActualCost = pActualCost + nTaxTotal
                repActcost = Math.Round(repActcost + nTaxTotal, GlbRound1)

            Else

                DT_Cost.Rows(ctr).Item("nNotConsider") = 1

                If DT_Cost.Rows(ctr).Item("fTaxRate") = 0 And DT_Cost.Rows(ctr).Item("fTaxAmt") = 0 Then
                    ' The subtotal value is rounded to GlbRound1 places, while taxed rows are
                    ' stored to 2.
                    DT_Cost.Rows(ctr).Item("nTaxTotal") = Math.Round(pActualCost, GlbRound1)
                End If

            End If

            nTaxTotal = 0
            nTaxTotal = 0
        Next ctr

        TaxTotal = Format(Val(Math.Round(repActcost, 2)), "0.00")
        NetTotal = Format(nCost + Math.Round(repActcost, 2) - nNetF1DiscountAmount, "0.00")



        FindNetVal = NetTotal

    End Function

    ''' <summary>
    ''' Totals the order lines, applies item and bill discounts, and computes per-line GST. It then
    ''' builds a taxable base, runs the group cascade on it and returns the gross, discount, tax and
    ''' net figures. Worked case: one line of 50 x 4 = 200 with a 10% item discount of 20, and CGST
    ''' and SGST at 9% each on 180, gives 16.20 each. The item total is then 212.40, and a 5% bill
    ''' discount removes 10.62, leaving a base of 201.78 before material and labour.
    ''' </summary>
    Public Function Get_Total_Tax(ByVal Tax_Table As All_Tax_Table) As All_Tax_Detail

        Dim cObjGetFormula As clsGetFormulaTable

        Dim cObjClsRecNo As clsRowFunctions
        Dim lTaxRecNo As Integer
        Dim nSAddCount, LAddRecNo, lInclOthers, AddRecNo, MAddRecNo As Integer
        Dim SAddLst() As Integer
        Dim lNotConsider As Boolean
        Dim pActualCost, bCost, repActcost, nTaxTotal, pBasicCost As Double
        Dim TaxTotal, Discountamt, Nettotal1, Itotal, nNetamtall, nNetAmtall1 As Double
        Dim lFederalTaxIsFound As Boolean
        Dim ctr, ctr1 As Integer


        Try
            Dim RowC As Integer = 0
            Dim RowC1 As Integer = 0
            Dim discounttotal As Double = 0
            Dim Itcostdisc As Double = 0
            Dim Itcosttotal As Double = 0
            Dim NetTotal As Double = 0
            Dim LessTotal As Double = 0
            Dim ntaxgroupTotal As Double = 0
            Dim nDiscComper As Double = 0
            Dim DT_FrmlTbl As New DataTable
            Dim TaxWitoutDisc As Double = 0
            Dim pTaxrate As Double = 0
            Dim PBillwisetax As Double = 0

            ' Rows in the Deleted state are skipped, since their current values cannot be read.
            For RowC = 0 To Tax_Table.DT_Order_Table.Rows.Count - 1
                If (Tax_Table.DT_Order_Table.Rows(RowC).RowState <> DataRowState.Deleted) Then


                    ' Cleared per row, so a row whose DORN is neither null nor 0 adds nothing to
                    ' the totals and gets GST amounts of 0.
                    Itcostdisc = 0 : discounttotal = 0
                    ' For a null DORN, the line cost is rounded to nRound_Upto before discounts. A
                    ' DORN of 0 takes the same steps without that rounding.
                    If IsDBNull(Tax_Table.DT_Order_Table.Rows(RowC).Item("DORN")) Then

                        Itcostdisc = 0
                        Itcostdisc = Math.Round(Tax_Table.DT_Order_Table.Rows(RowC).Item(Tax_Table.cRate_Fld_Name) _
                                    * Tax_Table.DT_Order_Table.Rows(RowC).Item(Tax_Table.cQty_Fld_Name), Tax_Table.nRound_Upto)

                        Itcosttotal = Val(Itcosttotal) + Itcostdisc

                        discounttotal = 0.0

                        If Tax_Table.nItDisc_Per_Amt = 0 Then

                            ' Percentage item discount on the line cost, rounded to GlbRound1
                            ' places; 200 at 10 gives 20.
                            discounttotal = Math.Round((Itcostdisc * Tax_Table.DT_Order_Table.Rows(RowC).Item(Tax_Table.cDisRate_Fld_Name)) / 100, GlbRound1)

                        Else
                            discounttotal = Tax_Table.DT_Order_Table.Rows(RowC).Item(Tax_Table.cDisAmt_Fld_Name)
                        End If


                        Itcosttotal = Itcosttotal - discounttotal


                        ' nDiscComper collects item discounts, which are already subtracted from
                        ' Itcosttotal.
                        nDiscComper = nDiscComper + discounttotal

                    ElseIf Tax_Table.DT_Order_Table.Rows(RowC).Item("DORN") = 0 Then

                        Itcostdisc = 0

                        Itcostdisc = Tax_Table.DT_Order_Table.Rows(RowC).Item(Tax_Table.cRate_Fld_Name) * Tax_Table.DT_Order_Table.Rows(RowC).Item(Tax_Table.cQty_Fld_Name)

                        Itcosttotal = Itcosttotal + Itcostdisc

                        discounttotal = 0.0

                        If Tax_Table.nItDisc_Per_Amt = 0 Then

                            discounttotal = (Itcostdisc * Tax_Table.DT_Order_Table.Rows(RowC).Item(Tax_Table.cDisRate_Fld_Name)) / 100

                        Else
                            discounttotal = Tax_Table.DT_Order_Table.Rows(RowC).Item(Tax_Table.cDisAmt_Fld_Name)
                        End If


                        Itcosttotal = Itcosttotal - discounttotal

                        nDiscComper = nDiscComper + discounttotal

                    End If


                    ' GST is charged on the discounted line amount, here 200 - 20 = 180. Each of
                    ' the four amounts is the rate times 180 over 100, rounded to 2 places, so 9
                    ' gives 16.20. All four are added to Itcosttotal, which makes the item total
                    ' GST-inclusive.
                    nNetAmtall1 = Itcostdisc - discounttotal
                    '---GST TAX-----
                    '--CGST
                    Tax_Table.DT_Order_Table.Rows(RowC).Item("nCGSTAMT") = _
                    Math.Round((Tax_Table.DT_Order_Table.Rows(RowC).Item("nCGST") * nNetAmtall1) / 100, 2)
                    '--SGST
                    Tax_Table.DT_Order_Table.Rows(RowC).Item("nSGSTAMT") = _
                    Math.Round((Tax_Table.DT_Order_Table.Rows(RowC).Item("nSGST") * nNetAmtall1) / 100, 2)
                    '--IGST
                    Tax_Table.DT_Order_Table.Rows(RowC).Item("nIGSTAMT") = _
                    Math.Round((Tax_Table.DT_Order_Table.Rows(RowC).Item("nIGST") * nNetAmtall1) / 100, 2)
                    '--CESS
                    Tax_Table.DT_Order_Table.Rows(RowC).Item("nCessAMT") = _
                    Math.Round((Tax_Table.DT_Order_Table.Rows(RowC).Item("nCess") * nNetAmtall1) / 100, 2)
                    'GST TAX END


                    Itcosttotal = Itcosttotal + Tax_Table.DT_Order_Table.Rows(RowC).Item("nCessAMT") + _
                                                Tax_Table.DT_Order_Table.Rows(RowC).Item("nCGSTAMT") + _
                                                Tax_Table.DT_Order_Table.Rows(RowC).Item("nSGSTAMT") + _
                                                Tax_Table.DT_Order_Table.Rows(RowC).Item("nIGSTAMT")

                End If

            Next

            Itotal = Itcosttotal
            ' This item-discount sum is replaced further down by the bill discount alone, so item
            ' discounts are not subtracted a second time from the net.
            LessTotal = LessTotal + nDiscComper

            nDiscComper = 0.0
            nNetamtall = 0.0
            nTaxTotal = 0

            '        ---- Discount % Calculation ----
            If Tax_Table.nDisc_Para = 0 Then
                ' The percentage bill discount applies to the GST-inclusive item total and is
                ' rounded to nRound_Upto: 212.40 at 5 gives 10.62.
                nDiscComper = Math.Round((Itcosttotal * Tax_Table.Disocunt_Rate / 100), Tax_Table.nRound_Upto)
                nNetamtall = Itcosttotal - Math.Round((Itcosttotal * Tax_Table.Disocunt_Rate / 100), Tax_Table.nRound_Upto)
            Else
                nDiscComper = Tax_Table.Disocunt_Rate
                nNetamtall = Itcosttotal - Tax_Table.Disocunt_Rate
            End If

            ' Material cost always enters the taxable base.
            nNetamtall = nNetamtall + Tax_Table.nMatCost

            '        --------- Add labour cost ----------
            If Tax_Table.nIncludeLabourTax = 0 Then
                ' Labour enters the base only when nIncludeLabourTax is 0.
                nNetamtall = nNetamtall + Tax_Table.nLabourcost
            End If

            LessTotal = nDiscComper
            ' Discountamt reports only the bill discount; item discounts show up only as a lower
            ' Gross_Total.
            Discountamt = LessTotal

            lTaxRecNo = 0 : repActcost = 0
            ' The group cascade starts from the discounted base, and pActualCost then grows by
            ' each counted group tax.
            pActualCost = nNetamtall
            bCost = nNetamtall
            LAddRecNo = -1 : lInclOthers = -1 : AddRecNo = -1 : MAddRecNo = -1
            nSAddCount = 0
            ReDim SAddLst(0)
            SAddLst(0) = -1

            '----- find no.of add-less rec -----
            For RowC = 0 To Tax_Table.DT_TaxGroup_Table.Rows.Count - 1
                If Not IsDBNull(Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("cFormula")) Then
                    If Len(Trim(Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("cFormula"))) > 0 Then
                        cObjGetFormula = New clsGetFormulaTable
                        DT_FrmlTbl = New DataTable
                        cObjGetFormula.Get_Table(Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("cFormula"))
                        DT_FrmlTbl = cObjGetFormula.DT_Formula
                        If DT_FrmlTbl.Rows.Count > 0 Then
                            cObjClsRecNo = New clsRowFunctions
                            cObjClsRecNo.DT_table = DT_FrmlTbl
                            MAddRecNo = cObjClsRecNo.Get_Recno("cCalc", "$")
                            If MAddRecNo > -1 Then
                                ReDim Preserve SAddLst(nSAddCount)
                                SAddLst(nSAddCount) = Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("nTaxCode")
                                nSAddCount = nSAddCount + 1
                            End If
                        End If
                    End If
                End If
            Next
            '-----------------------------------------------------

            lNotConsider = False
            lFederalTaxIsFound = False
            For RowC = 0 To Tax_Table.DT_TaxGroup_Table.Rows.Count - 1

                ' The default base for this row is the running cost.
                pBasicCost = pActualCost
                lNotConsider = False
                lFederalTaxIsFound = False

                '-----------------------------
                If SAddLst(0) <> -1 Then
                    For ctr1 = 0 To UBound(SAddLst)
                        If SAddLst(ctr1) = Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("nTaxCode") Then
                            lNotConsider = True
                            Exit For
                        End If
                    Next
                End If
                '-----------------------------------
                Dim nCalcReverseIsFound As Integer = 0
                ' nCalcReverseIsFound is declared inside the loop, so it restarts at 0 for each
                ' row; a "-" formula row sets it and turns this row's tax into a deduction.
                If Not IsDBNull(Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("cFormula")) Then
                    If Len(Trim(Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("cFormula"))) > 0 Then
                        cObjGetFormula = New clsGetFormulaTable
                        DT_FrmlTbl = New DataTable
                        cObjGetFormula.Get_Table(Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("cFormula"))
                        DT_FrmlTbl = cObjGetFormula.DT_Formula
                        If DT_FrmlTbl.Rows.Count > 0 Then
                            cObjClsRecNo = New clsRowFunctions
                            cObjClsRecNo.DT_table = DT_FrmlTbl
                            lTaxRecNo = cObjClsRecNo.Get_Recno("cCalc", "@")
                            LAddRecNo = cObjClsRecNo.Get_Recno("cCalc", "?")
                            If LAddRecNo > -1 Then
                                If DT_FrmlTbl.Rows.Count > 1 Then
                                    lInclOthers = 1
                                    LAddRecNo = -1
                                End If
                            End If
                        End If


                        ' With a formula, the base is rebuilt from the referenced rows' nTaxTotal.
                        ' "+" or any other mark adds, "-" subtracts, and codes not found are
                        ' skipped. Unlike FindNetVal, several references are summed.
                        pBasicCost = 0
                        For RowC1 = 0 To DT_FrmlTbl.Rows.Count - 1
                            lFederalTaxIsFound = True
                            cObjClsRecNo = New clsRowFunctions
                            cObjClsRecNo.DT_table = Tax_Table.DT_TaxGroup_Table
                            ctr = cObjClsRecNo.Get_Recno("ntaxcode", DT_FrmlTbl.Rows(RowC1).Item("nTaxNo"))
                            ' A "-" row is handled before the lookup result is used and subtracts
                            ' the current row's own nTaxTotal, which still holds its value from
                            ' before this pass.
                            If DT_FrmlTbl.Rows(RowC1).Item("cCalc") = "-" Then
                                nCalcReverseIsFound = 1
                                pBasicCost = pBasicCost - Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("nTaxTotal")
                            Else
                                If ctr > -1 Then
                                    If Trim(DT_FrmlTbl.Rows(RowC1).Item("cCalc")) = "+" Then
                                        pBasicCost = pBasicCost + Tax_Table.DT_TaxGroup_Table.Rows(ctr).Item("nTaxTotal")

                                    ElseIf Trim(DT_FrmlTbl.Rows(RowC1).Item("cCalc")) = "-" Then
                                        pBasicCost = pBasicCost - Tax_Table.DT_TaxGroup_Table.Rows(ctr).Item("nTaxTotal")


                                    Else
                                        pBasicCost = pBasicCost + Tax_Table.DT_TaxGroup_Table.Rows(ctr).Item("nTaxTotal")
                                    End If
                                End If
                            End If
                            cObjClsRecNo = Nothing
                        Next
                    Else
                        pBasicCost = pActualCost
                    End If
                    ' With "@", the summed totals alone form the base. Otherwise a formula with
                    ' rows gives nNetamtall plus the sum, and one with no rows keeps the running
                    ' cost. Example: with a base of 1000, row A at 10% gives 100. Row B at 2%
                    ' referencing A then gives 2 with "@", and 22 without, since 1000 + 100 =
                    ' 1100.
                    If lTaxRecNo >= 0 Then
                        pBasicCost = pBasicCost
                    Else
                        If lFederalTaxIsFound = True Then
                            pBasicCost = nNetamtall + pBasicCost
                        Else
                            pBasicCost = pActualCost
                        End If

                    End If
                    ' A lone "?" row takes the discounted base nNetamtall, before any group tax,
                    ' as its base.
                    If LAddRecNo >= 0 Then

                        pBasicCost = nNetamtall
                    End If

                    If lInclOthers > -1 Then
                        pBasicCost = pBasicCost
                    End If
                    ' The markers and flag are cleared for the next row.
                    lInclOthers = -1 : LAddRecNo = -1 : lTaxRecNo = -1
                    lFederalTaxIsFound = False
                Else
                    pBasicCost = pActualCost
                End If

                ' The rate is a percentage rounded to GlbRound1 places. Flat amounts are accepted
                ' when positive or strictly between -1 and 0, so an amount of 0, or of -1 or
                ' below, yields no tax.
                If (Not IsDBNull(Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("fTaxRate")) AndAlso Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("fTaxRate") > 0) Then

                    If Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("fTaxRate") > 0 Then
                        nTaxTotal = Math.Round((pBasicCost * Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("fTaxRate")) / 100, GlbRound1)
                    End If


                ElseIf (Not IsDBNull(Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("fTaxAmt")) AndAlso (Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("fTaxAmt") > 0 Or (Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("fTaxAmt") < 0 And Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("fTaxAmt") > -1))) Then
                    If Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("fTaxAmt") > 0 Or (Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("fTaxAmt") < 0 And Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("fTaxAmt") > -1) Then
                        nTaxTotal = Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("fTaxAmt")
                    End If
                End If

                ' Stored rounded to 2 places; later formula rows reference this stored value.
                Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("nTaxTotal") = Math.Round(nTaxTotal, 2)

                If lNotConsider = False Then

                    Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("nNotConsider") = 0
                    ' A counted row raises the running cost and the tax sum, or lowers both when
                    ' its formula had a "-" row.
                    If nCalcReverseIsFound = 0 Then
                        pActualCost = pActualCost + nTaxTotal
                        repActcost = Math.Round(repActcost + nTaxTotal, 2)
                    Else
                        pActualCost = pActualCost - nTaxTotal
                        repActcost = Math.Round(repActcost - nTaxTotal, 2)
                    End If
                Else

                    ' For an excluded row with a zero rate and a non-negative amount, both
                    ' nTaxTotal and fTaxAmt take the running cost as a subtotal. This override
                    ' runs after the flat-amount branch, so the row stays a subtotal on later
                    ' calls even though its fTaxAmt is then positive.
                    Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("nNotConsider") = 1

                    If Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("fTaxRate") = 0 And Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("fTaxAmt") >= 0 Then
                        Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("nTaxTotal") = Math.Round(pActualCost, Tax_Table.nRound_Upto)
                        Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("fTaxAmt") = Math.Round(pActualCost, Tax_Table.nRound_Upto)
                    End If

                End If
                nTaxTotal = 0
            Next RowC

            ' TaxWitoutDisc, pTaxrate and PBillwisetax stay 0 in the shown code, so the tax total
            ' equals the rounded group sum.
            ntaxgroupTotal = Math.Round(repActcost, Tax_Table.nRound_Upto) + TaxWitoutDisc + pTaxrate + PBillwisetax

            TaxTotal = ntaxgroupTotal
            ' Net is the GST-inclusive item total plus group taxes minus the bill discount. Labour
            ' and material are added to both returned totals regardless of nIncludeLabourTax.
            NetTotal = Itcosttotal + Math.Round(repActcost, Tax_Table.nRound_Upto) - Math.Round(LessTotal, Tax_Table.nRound_Upto)
            Nettotal1 = NetTotal

            Get_Total_Tax = New All_Tax_Detail With _
                                    {.DiscountAmt = Discountamt _
                                    , .DT_TaxGroup_Return_Table = Tax_Table.DT_TaxGroup_Table _
                                    , .Gross_Total = Itcosttotal + Tax_Table.nLabourcost + Tax_Table.nMatCost _
                                    , .Net_Amount = Nettotal1 + Tax_Table.nLabourcost + Tax_Table.nMatCost _
                                    , .Tax_Total = ntaxgroupTotal}

        Catch ex As Exception
            ' Any exception is shown in a message box and not rethrown; the caller gets a default
            ' All_Tax_Detail. Rows written before the failure keep their new values.
            MsgBox(ex.Message, , "DuringTax_Calculation")
        End Try

    End Function

    ''' <summary>
    ''' Same flow as the overload above, with three differences. Formula parsing goes through conn1
    ''' and Trn, and order lines get no GST amounts. A "-" formula row subtracts a referenced row's
    ''' total only when that row is found, and every counted tax adds to the running cost. The tax
    ''' total is just the rounded group sum.
    ''' </summary>
    Public Function Get_Total_Tax(ByVal conn1 As SqlClient.SqlConnection, ByVal Trn As SqlClient.SqlTransaction, ByVal Tax_Table As All_Tax_Table) As All_Tax_Detail

        Dim cObjGetFormula As clsGetFormulaTable

        Dim cObjClsRecNo As clsRowFunctions
        Dim lTaxRecNo As Integer
        Dim nSAddCount, LAddRecNo, lInclOthers, AddRecNo, MAddRecNo As Integer
        Dim SAddLst() As Integer
        Dim lNotConsider As Boolean
        Dim pActualCost, bCost, repActcost, nTaxTotal, pBasicCost As Double
        Dim TaxTotal, Discountamt, Nettotal1, Itotal, nNetamtall As Double
        Dim lFederalTaxIsFound As Boolean
        Dim ctr, ctr1 As Integer


        Try
            Dim RowC As Integer = 0
            Dim RowC1 As Integer = 0
            Dim discounttotal As Double = 0
            Dim Itcostdisc As Double = 0
            Dim Itcosttotal As Double = 0
            Dim NetTotal As Double = 0
            Dim LessTotal As Double = 0
            Dim ntaxgroupTotal As Double = 0
            Dim nDiscComper As Double = 0
            Dim DT_FrmlTbl As New DataTable

            For RowC = 0 To Tax_Table.DT_Order_Table.Rows.Count - 1
                If (Tax_Table.DT_Order_Table.Rows(RowC).RowState <> DataRowState.Deleted) Then


                    ' Without GST, the item total here is line costs less item discounts, so a
                    ' percentage bill discount applies to that figure.
                    If IsDBNull(Tax_Table.DT_Order_Table.Rows(RowC).Item("DORN")) Then

                        Itcostdisc = 0
                        Itcostdisc = Math.Round(Tax_Table.DT_Order_Table.Rows(RowC).Item(Tax_Table.cRate_Fld_Name) _
                                    * Tax_Table.DT_Order_Table.Rows(RowC).Item(Tax_Table.cQty_Fld_Name), Tax_Table.nRound_Upto)

                        Itcosttotal = Val(Itcosttotal) + Itcostdisc

                        discounttotal = 0.0

                        If Tax_Table.nItDisc_Per_Amt = 0 Then

                            discounttotal = Math.Round((Itcostdisc * Tax_Table.DT_Order_Table.Rows(RowC).Item(Tax_Table.cDisRate_Fld_Name)) / 100, GlbRound1)

                        Else
                            discounttotal = Tax_Table.DT_Order_Table.Rows(RowC).Item(Tax_Table.cDisAmt_Fld_Name)
                        End If


                        Itcosttotal = Itcosttotal - discounttotal


                        nDiscComper = nDiscComper + discounttotal

                    ElseIf Tax_Table.DT_Order_Table.Rows(RowC).Item("DORN") = 0 Then

                        Itcostdisc = 0

                        Itcostdisc = Tax_Table.DT_Order_Table.Rows(RowC).Item(Tax_Table.cRate_Fld_Name) * Tax_Table.DT_Order_Table.Rows(RowC).Item(Tax_Table.cQty_Fld_Name)

                        Itcosttotal = Itcosttotal + Itcostdisc

                        discounttotal = 0.0

                        If Tax_Table.nItDisc_Per_Amt = 0 Then

                            discounttotal = (Itcostdisc * Tax_Table.DT_Order_Table.Rows(RowC).Item(Tax_Table.cDisRate_Fld_Name)) / 100

                        Else
                            discounttotal = Tax_Table.DT_Order_Table.Rows(RowC).Item(Tax_Table.cDisAmt_Fld_Name)
                        End If


                        Itcosttotal = Itcosttotal - discounttotal

                        nDiscComper = nDiscComper + discounttotal

                    End If


                End If


            Next

            Itotal = Itcosttotal
            LessTotal = LessTotal + nDiscComper

            nDiscComper = 0.0
            nNetamtall = 0.0
            nTaxTotal = 0

            '        ---- Discount % Calculation ----
            If Tax_Table.nDisc_Para = 0 Then
                ' Example: an item total of 180 at 5 gives a bill discount of 9 and a base of 171
                ' before material and labour.
                nDiscComper = Math.Round((Itcosttotal * Tax_Table.Disocunt_Rate / 100), Tax_Table.nRound_Upto)
                nNetamtall = Itcosttotal - Math.Round((Itcosttotal * Tax_Table.Disocunt_Rate / 100), Tax_Table.nRound_Upto)
            Else
                nDiscComper = Tax_Table.Disocunt_Rate
                nNetamtall = Itcosttotal - Tax_Table.Disocunt_Rate
            End If

            nNetamtall = nNetamtall + Tax_Table.nMatCost

            '        --------- Add labour cost ----------
            If Tax_Table.nIncludeLabourTax = 0 Then
                nNetamtall = nNetamtall + Tax_Table.nLabourcost
            End If

            LessTotal = nDiscComper
            Discountamt = LessTotal

            lTaxRecNo = 0 : repActcost = 0
            pActualCost = nNetamtall
            bCost = nNetamtall
            LAddRecNo = -1 : lInclOthers = -1 : AddRecNo = -1 : MAddRecNo = -1
            nSAddCount = 0
            ReDim SAddLst(0)
            SAddLst(0) = -1

            '----- find no.of add-less rec -----
            For RowC = 0 To Tax_Table.DT_TaxGroup_Table.Rows.Count - 1
                If Not IsDBNull(Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("cFormula")) Then
                    If Len(Trim(Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("cFormula"))) > 0 Then
                        cObjGetFormula = New clsGetFormulaTable
                        DT_FrmlTbl = New DataTable
                        cObjGetFormula.Get_Table(conn1, Trn, Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("cFormula"))
                        DT_FrmlTbl = cObjGetFormula.DT_Formula
                        If DT_FrmlTbl.Rows.Count > 0 Then
                            cObjClsRecNo = New clsRowFunctions
                            cObjClsRecNo.DT_table = DT_FrmlTbl
                            MAddRecNo = cObjClsRecNo.Get_Recno("cCalc", "$")
                            If MAddRecNo > -1 Then
                                ReDim Preserve SAddLst(nSAddCount)
                                SAddLst(nSAddCount) = Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("nTaxCode")
                                nSAddCount = nSAddCount + 1
                            End If
                        End If
                    End If
                End If
            Next
            '-----------------------------------------------------
            lNotConsider = False
            lFederalTaxIsFound = False
            For RowC = 0 To Tax_Table.DT_TaxGroup_Table.Rows.Count - 1

                pBasicCost = pActualCost
                lNotConsider = False
                lFederalTaxIsFound = False

                '-----------------------------
                If SAddLst(0) <> -1 Then
                    For ctr1 = 0 To UBound(SAddLst)
                        If SAddLst(ctr1) = Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("nTaxCode") Then
                            lNotConsider = True
                            Exit For
                        End If
                    Next
                End If
                '-----------------------------------
                If Not IsDBNull(Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("cFormula")) Then
                    If Len(Trim(Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("cFormula"))) > 0 Then
                        cObjGetFormula = New clsGetFormulaTable
                        DT_FrmlTbl = New DataTable
                        cObjGetFormula.Get_Table(conn1, Trn, Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("cFormula"))
                        DT_FrmlTbl = cObjGetFormula.DT_Formula
                        If DT_FrmlTbl.Rows.Count > 0 Then
                            cObjClsRecNo = New clsRowFunctions
                            cObjClsRecNo.DT_table = DT_FrmlTbl
                            lTaxRecNo = cObjClsRecNo.Get_Recno("cCalc", "@")
                            LAddRecNo = cObjClsRecNo.Get_Recno("cCalc", "?")
                            If LAddRecNo > -1 Then
                                If DT_FrmlTbl.Rows.Count > 1 Then
                                    lInclOthers = 1
                                    LAddRecNo = -1
                                End If
                            End If
                        End If


                        pBasicCost = 0
                        ' References are summed here too; a found "-" reference lowers the base,
                        ' for instance 100 and then -20 give 80.
                        For RowC1 = 0 To DT_FrmlTbl.Rows.Count - 1
                            lFederalTaxIsFound = True
                            cObjClsRecNo = New clsRowFunctions
                            cObjClsRecNo.DT_table = Tax_Table.DT_TaxGroup_Table
                            ctr = cObjClsRecNo.Get_Recno("ntaxcode", DT_FrmlTbl.Rows(RowC1).Item("nTaxNo"))
                            If ctr > -1 Then
                                If Trim(DT_FrmlTbl.Rows(RowC1).Item("cCalc")) = "+" Then
                                    pBasicCost = pBasicCost + Tax_Table.DT_TaxGroup_Table.Rows(ctr).Item("nTaxTotal")

                                ElseIf Trim(DT_FrmlTbl.Rows(RowC1).Item("cCalc")) = "-" Then
                                    pBasicCost = pBasicCost - Tax_Table.DT_TaxGroup_Table.Rows(ctr).Item("nTaxTotal")

                                Else
                                    pBasicCost = pBasicCost + Tax_Table.DT_TaxGroup_Table.Rows(ctr).Item("nTaxTotal")
                                End If
                            End If

                            cObjClsRecNo = Nothing
                        Next
                    Else
                        pBasicCost = pActualCost
                    End If
                    If lTaxRecNo >= 0 Then
                        pBasicCost = pBasicCost
                    Else
                        If lFederalTaxIsFound = True Then
                            pBasicCost = nNetamtall + pBasicCost
                        Else
                            pBasicCost = pActualCost
                        End If

                    End If
                    If LAddRecNo >= 0 Then

                        pBasicCost = nNetamtall
                    End If

                    If lInclOthers > -1 Then
                        pBasicCost = pBasicCost
                    End If
                    lInclOthers = -1 : LAddRecNo = -1 : lTaxRecNo = -1
                    lFederalTaxIsFound = False
                Else
                    pBasicCost = pActualCost
                End If

                If (Not IsDBNull(Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("fTaxRate")) AndAlso Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("fTaxRate") > 0) Then

                    If Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("fTaxRate") > 0 Then
                        nTaxTotal = Math.Round((pBasicCost * Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("fTaxRate")) / 100, GlbRound1)
                    End If


                ElseIf (Not IsDBNull(Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("fTaxAmt")) AndAlso (Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("fTaxAmt") > 0 Or (Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("fTaxAmt") < 0 And Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("fTaxAmt") > -1))) Then
                    If Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("fTaxAmt") > 0 Or (Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("fTaxAmt") < 0 And Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("fTaxAmt") > -1) Then
                        nTaxTotal = Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("fTaxAmt")
                    End If
                End If

                Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("nTaxTotal") = Math.Round(nTaxTotal, 2)

                If lNotConsider = False Then

                    Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("nNotConsider") = 0
                    ' Every counted row adds to the running cost, including rows whose formula has
                    ' "-" references.
                    pActualCost = pActualCost + nTaxTotal
                    repActcost = Math.Round(repActcost + nTaxTotal, 2)

                Else

                    Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("nNotConsider") = 1

                    ' Subtotal rows behave as in the other overload: nTaxTotal and fTaxAmt both
                    ' take the running cost.
                    If Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("fTaxRate") = 0 And Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("fTaxAmt") >= 0 Then
                        Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("nTaxTotal") = Math.Round(pActualCost, Tax_Table.nRound_Upto)
                        Tax_Table.DT_TaxGroup_Table.Rows(RowC).Item("fTaxAmt") = Math.Round(pActualCost, Tax_Table.nRound_Upto)
                    End If

                End If
                nTaxTotal = 0
            Next RowC

            ntaxgroupTotal = Math.Round(repActcost, Tax_Table.nRound_Upto)

            TaxTotal = ntaxgroupTotal
            ' Net is the item total after item discounts, plus group taxes, minus the rounded bill
            ' discount.
            NetTotal = Itcosttotal + Math.Round(repActcost, Tax_Table.nRound_Upto) - Math.Round(LessTotal, Tax_Table.nRound_Upto)
            Nettotal1 = NetTotal

            ' The returned table is the same object as the input group table, so callers already
            ' holding it see the updates.
            Get_Total_Tax = New All_Tax_Detail With _
                                    {.DiscountAmt = Discountamt _
                                    , .DT_TaxGroup_Return_Table = Tax_Table.DT_TaxGroup_Table _
                                    , .Gross_Total = Itcosttotal + Tax_Table.nLabourcost + Tax_Table.nMatCost _
                                    , .Net_Amount = Nettotal1 + Tax_Table.nLabourcost + Tax_Table.nMatCost _
                                    , .Tax_Total = ntaxgroupTotal}

        Catch ex As Exception
            ' Failures are reported in a message box, and the default result is returned.
            MsgBox(ex.Message, , "DuringTax_Calculation")
        End Try


    End Function


End Class
