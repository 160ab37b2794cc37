''' <summary>
''' Builds T-SQL SELECT text for item, group, purchase, order, invoice, stock, transfer and
''' consumption lookups, and returns it as a string for the caller to run. Argument values are
''' concatenated straight into the text. Numeric filters are added only when the argument is above
''' zero, and text filters only when they are non-blank. Date ranges are compared against a day-only
''' value rebuilt from year, month and day, mostly through Get_Date_yyyyMMdd, so BETWEEN covers
''' whole end days. Some members query through clsTestDataSet while building: a GenPrimaryStore row
''' count decides whether GlbSalesStore filters apply, Get_Close_Valid answers directly, and
''' Get_Sale_ItemWise first fills a per-user table that its returned SELECT then reads.
''' </summary>
Public Class clsAllString
    ''' <summary>
    ''' Returns every row of GenAGItemPrimary with both image columns, ordered by code, with no
    ''' filter. Unlike Get_ItemGroup_Only, it ignores the current sales store.
    ''' </summary>
    Public Shared Property Get_ItemGroup()
        Get
            Get_ItemGroup = "SELECT nItPrimaryCode, cItPrimary, cPrimarySImage, cPrimaryBImage " &
                            " FROM GenAGItemPrimary Order by nItPrimaryCode"
        End Get
        Set(value)
        End Set
    End Property
    ''' <summary>
    ''' Narrows the group list by two conditions. A group must be the nItGrp1 of at least one item
    ''' in GenAGItemMaster. It must also be mapped to the current GlbSalesStore in GenPrimaryStore.
    ''' GlbSalesStore is read each time the property is read, so the text follows the store selected
    ''' at that moment.
    ''' </summary>
    Public Shared Property Get_ItemGroup_Only()
        Get
            ' Only the small image column is passed through isnull, so callers get '' instead of
            ' NULL there, while cPrimaryBImage can still be NULL. If GenPrimaryStore has no rows
            ' for the current store, the IN subquery is empty and no groups come back.
            Get_ItemGroup_Only = "SELECT nItPrimaryCode, cItPrimary, isnull(cPrimarySImage,'') as cPrimarySImage, cPrimaryBImage " &
                            " FROM GenAGItemPrimary where nItPrimaryCode in " &
                            " (Select nItGrp1 from GenAGItemMaster) and nItPrimaryCode in " &
                            " (Select nItPrimaryCode from GenPrimaryStore where nSellStore = " & GlbSalesStore & ")" &
                            " Order by nItPrimaryCode"
        End Get
        Set(value)
        End Set
    End Property

    ''' <summary>
    ''' Lists every consumption line in the date range, together with its master line's item, both
    ''' item names, the invoice date and the invoice code. GenAGItemMaster is joined twice: once as
    ''' MastItem for the master line's item, and once under its own name for the consumed item.
    ''' </summary>
    Public Shared Property Get_InvConsumtion(vdST_DT As Date, vdED_DT As Date, vnItCode As Double) As String
        Get
            Get_InvConsumtion = ""
            ' All joins are inner, so a consumption line drops out if its master, invoice or
            ' either item row is missing. The WHERE rebuilds the invoice date from its year, month
            ' and day, which discards the time. A line whose invoice was stamped at 18:30 on the
            ' end day still matches the end bound formatted as yyyy-MM-dd, whereas the raw
            ' datetime would be later than that midnight bound and be left out.
            Get_InvConsumtion = "SELECT Gen_TortaLioConsumtionMast.nItCode AS MastItCode, Gen_TortaLioConsumtionItem.nItCode, " &
                " MastItem.cItName AS MastItName, GenAGItemMaster.cItName, Gen_TortaLioConsumtionItem.nQty, " &
                " Gen_TortaLioConsumtionItem.nConsumtionItem, Gen_TortaLioConsumtionItem.nConsumtion, " &
                " Gen_AGInvMast.dDate,Gen_AGInvMast.nInvCode" &
                " FROM Gen_TortaLioConsumtionItem INNER JOIN Gen_TortaLioConsumtionMast ON " &
                " Gen_TortaLioConsumtionItem.nConsumtion = Gen_TortaLioConsumtionMast.nConsumtion INNER JOIN " &
                " Gen_AGInvMast ON Gen_TortaLioConsumtionMast.nInvCode = Gen_AGInvMast.nInvCode INNER JOIN " &
                " GenAGItemMaster AS MastItem ON Gen_TortaLioConsumtionMast.nItCode = MastItem.nItCode INNER JOIN " &
                " GenAGItemMaster ON Gen_TortaLioConsumtionItem.nItCode = GenAGItemMaster.nItCode" &
                " where " &
                " convert(datetime,convert(varchar,year(Gen_AGInvMast.dDate))+'-'+ convert(varchar,month(Gen_AGInvMast.dDate))+'-'+convert(varchar,Day(Gen_AGInvMast.dDate))) " &
                "BETWEEN convert(datetime,'" & Format(vdST_DT, "yyyy-MM-dd") & "') and " &
                "convert(datetime,'" & Format(vdED_DT, "yyyy-MM-dd") & "')  "
            ' The item filter applies to the consumed item, not the master item. Zero or a
            ' negative code keeps every item.
            If vnItCode > 0 Then
                Get_InvConsumtion = Get_InvConsumtion & " and Gen_TortaLioConsumtionItem.nItCode = " & vnItCode
            End If

            ' Ordering by nConsumtion keeps the lines of one consumption record next to each
            ' other.
            Get_InvConsumtion = Get_InvConsumtion & " ORder by Gen_TortaLioConsumtionItem.nConsumtion "
        End Get
        Set(value As String)
        End Set
    End Property

    ''' <summary>
    ''' Returns one row for every item in GenAGItemMaster, because the outer query has no WHERE.
    ''' Each row carries the quantity of that item consumed on invoices dated within the range.
    ''' </summary>
    Public Shared Property Get_InvConsumtion_Total(vdST_DT As Date, vdED_DT As Date) As String
        Get
            Dim vcCriteria As String = ""
            Dim vsSelect As String = ""
            ' The text is left open after "nItCode = " on purpose, so that it can be spliced in
            ' front of "a.nItCode" below. That turns it into a subquery correlated to each outer
            ' item row. The day-only date comparison matches the one in Get_InvConsumtion.
            vcCriteria = "SELECT sum(Gen_TortaLioConsumtionItem.nQty)" &
                        " FROM Gen_TortaLioConsumtionItem INNER JOIN Gen_TortaLioConsumtionMast ON " &
                        " Gen_TortaLioConsumtionItem.nConsumtion = Gen_TortaLioConsumtionMast.nConsumtion INNER JOIN " &
                        " Gen_AGInvMast ON Gen_TortaLioConsumtionMast.nInvCode = Gen_AGInvMast.nInvCode" &
                        " where " &
                        " convert(datetime,convert(varchar,year(Gen_AGInvMast.dDate))+'-'+ convert(varchar,month(Gen_AGInvMast.dDate))+'-'+convert(varchar,Day(Gen_AGInvMast.dDate))) " &
                        "BETWEEN convert(datetime,'" & Format(vdST_DT, "yyyy-MM-dd") & "') and " &
                        "convert(datetime,'" & Format(vdED_DT, "yyyy-MM-dd") & "') and Gen_TortaLioConsumtionItem.nItCode = "
            vsSelect = ""

            ' SUM over no rows yields NULL, so isnull turns items with no consumption into 0. For
            ' example, an item with consumption lines of 2 and 3 in the range gets nQty 5, and an
            ' item never consumed gets 0.
            vsSelect = "SELECT a.nItCode, a.cItName, a.cItDesc, a.nItPrimaryCode, a.cItImage, " &
                     " a.cItImageBig, a.nPrice, a.nLanding, a.cItUnit, " &
                     " isnull((" & vcCriteria & "a.nItCode),0) as nQty" &
                     " FROM GenAGItemMaster as a"
            Get_InvConsumtion_Total = vsSelect
        End Get
        Set(value As String)
        End Set
    End Property
    ''' <summary>
    ''' Builds an item list from up to four optional conditions: a name substring, membership in a
    ''' purchase quotation, an exact item code, and the current sales store. It queries
    ''' GenPrimaryStore while building the text. Each condition is added with " Where " if nothing
    ''' precedes it, or with " and " otherwise.
    ''' </summary>
    Public Shared Property Get_Item_Detail(cItName As String, Optional vnItemCode As Double = 0, Optional vnAllItem As Integer = 0, Optional vnQuatNo As Long = 0)
        Get
            Dim vcCriteria As String = ""
            ' nLanding falls back to nPrice when it is NULL, and to 0 when both are NULL. nPrice
            ' itself also falls back to 0.
            vcCriteria = " SELECT nItCode,cItName,cItDesc,nItPrimaryCode,cItImage,cItImageBig,isnull(nPrice,0) as nPrice , " &
                        " isnull(nLanding,isnull(nPrice,0)) as nLanding,cItUnit " &
                        " FROM GenAGItemMaster "
            Dim vsWhere As String = ""
            ' The trimmed name is wrapped in % wildcards for a substring match, and single quotes
            ' are doubled so that the literal stays intact. For example, Baker's becomes
            ' '%Baker''s%'.
            If cItName.Trim.Length > 0 Then
                If vsWhere.Trim.Length > 0 Then
                    vsWhere = vsWhere & " and cItName like '%" & cItName.Trim.Replace("'", "''") & "%'"
                Else
                    vsWhere = " Where cItName like '%" & cItName.Trim.Replace("'", "''") & "%'"
                End If
            End If
            ' A quotation number above zero limits the list to items that appear on that
            ' quotation's lines in Gen_PurchaseItem_Quat.
            If vnQuatNo > 0 Then
                If vsWhere.Trim.Length > 0 Then
                    vsWhere = vsWhere & " and nItCode in " &
                            " (Select nItCode from Gen_PurchaseItem_Quat " &
                            " where nQuat_No = " & vnQuatNo & ") "
                Else
                    vsWhere = " Where nItCode in " &
                            " (Select nItCode from Gen_PurchaseItem_Quat " &
                            " where nQuat_No = " & vnQuatNo & ") "
                End If
            End If
            ' An item code above zero pins the list to that single item, on top of any earlier
            ' conditions.
            If vnItemCode > 0 Then
                If vsWhere.Trim.Length > 0 Then
                    vsWhere = vsWhere & " and nItCode = " & vnItemCode.ToString
                Else
                    vsWhere = " Where nItCode = " & vnItemCode.ToString
                End If
            End If
            ' Counts the GenPrimaryStore mapping rows. If call_datset returns False, vPrimCnt
            ' stays 0, and the store condition below is left off.
            Dim voData As New clsTestDataSet
            Dim vPrimCnt As Integer = 0
            If voData.call_datset("Select nItPrimaryCode from GenPrimaryStore", " ", " ", 0) Then
                vPrimCnt = voData.TempDataset.Tables(0).Rows.Count
            End If
            ' The store condition is added only when GlbSalesStore is positive and the mapping
            ' table has rows. It compares the item's nItPrimaryCode directly with GlbSalesStore.
            ' For example, with store 3 and no earlier conditions, the text gains " Where
            ' nItPrimaryCode = 3". IIf evaluates both branches before choosing one, which is
            ' harmless here because both are plain strings.
            vsWhere = vsWhere & IIf(GlbSalesStore > 0 And vPrimCnt > 0, IIf(vsWhere.Trim.Length > 0, " and ", " Where ") & " nItPrimaryCode = " & GlbSalesStore & "", "")
            ' The ORDER BY always goes after the assembled WHERE, so the list is sorted by item
            ' name whichever conditions were added.
            vcCriteria = vcCriteria & vsWhere & " ORder by cItName"

            Get_Item_Detail = vcCriteria
        End Get
        Set(value)
        End Set
    End Property

    ''' <summary>
    ''' Returns purchase quotation lines with party address, item name, contact, discount and
    ''' per-line tax, for one company and a date range. The quotation number, item and party filters
    ''' are each optional.
    ''' </summary>
    Public Shared Property Get_Purchase_Detail(vnCompCode As Integer, vdST_DT As Date, vdED_Dt As Date, Optional vnPONo As Double = 0, Optional vnPartyCode As Double = 0, Optional vnItemCode As Double = 0) As String
        Get
            ' The nested join first pairs items with quotation lines, then attaches those lines to
            ' their master through nUcode = nQuat_No. The contact is a LEFT OUTER JOIN, so
            ' quotations without a contact still appear with NULL contact columns. NULL line taxes
            ' are returned as 0. Ordering by nUcode keeps each quotation's lines together.
            Get_Purchase_Detail = "SELECT GenPartyInfo.cPartyName, GenPartyInfo.cPartyAdd1," &
                " GenPartyInfo.cPartyAdd2, GenPartyInfo.cPartyAdd3, GenPartyInfo.cPartyCity, " &
                " GenPartyInfo.cPartyState,  " &
                " GenPartyInfo.cPartyNation, GenPartyInfo.cPartyPin, GenPartyInfo.cPartyGST,  " &
                " GenAGItemMaster.cItName, GenPartyContact.cContPrefix,  " &
                " GenPartyContact.cContName, Gen_PurchaseMast_Quat.nUcode,  " &
                " Gen_PurchaseMast_Quat.nPartycode, Gen_PurchaseMast_Quat.nContcode,  " &
                " Gen_PurchaseMast_Quat.dDate, Gen_PurchaseMast_Quat.cRef_no,  " &
                " Gen_PurchaseMast_Quat.nDiscPer, Gen_PurchaseMast_Quat.nDiscAmt,  " &
                " Gen_PurchaseMast_Quat.cDel_Place, Gen_PurchaseMast_Quat.nValidity,  " &
                " Gen_PurchaseMast_Quat.cComment, Gen_PurchaseMast_Quat.nCompCode,  " &
                " Gen_PurchaseMast_Quat.nComp_Srno, Gen_PurchaseMast_Quat.cComp_Srno,  " &
                " Gen_PurchaseMast_Quat.cTrnThrough, Gen_PurchaseMast_Quat.nPayMode,  " &
                " Gen_PurchaseMast_Quat.nPayDays, Gen_PurchaseMast_Quat.nDropDown,  " &
                " Gen_PurchaseMast_Quat.nDropDownReson, Gen_PurchaseMast_Quat.nCurrency,  " &
                " Gen_PurchaseItem_Quat.nQty, Gen_PurchaseItem_Quat.nItCode,  " &
                " Gen_PurchaseItem_Quat.nDiscAmt AS nItDiscAmt,  " &
                " isnull(Gen_PurchaseItem_Quat.nSGST,0) as nSGST, " &
                " isnull(Gen_PurchaseItem_Quat.nCGST,0) as nCGST, " &
                " isnull(Gen_PurchaseItem_Quat.nIGST,0) as nIGST, " &
                " isnull(Gen_PurchaseItem_Quat.nCess,0) as nCess, " &
                " Gen_PurchaseItem_Quat.nDiscPer AS nItDiscPer,  " &
                " Gen_PurchaseItem_Quat.nRate" &
                " FROM GenPartyInfo INNER JOIN  " &
                " Gen_PurchaseMast_Quat ON GenPartyInfo.nPartyCode =   " &
                " Gen_PurchaseMast_Quat.nPartycode INNER JOIN  " &
                " GenAGItemMaster INNER JOIN Gen_PurchaseItem_Quat ON  " &
                " GenAGItemMaster.nItCode = Gen_PurchaseItem_Quat.nItCode ON  " &
                " Gen_PurchaseMast_Quat.nUcode = Gen_PurchaseItem_Quat.nQuat_No  " &
                " LEFT OUTER JOIN GenPartyContact ON Gen_PurchaseMast_Quat.nContcode =  " &
                " GenPartyContact.nPContCode" &
                " Where " & Get_Date_yyyyMMdd("Gen_PurchaseMast_Quat.dDate", "") &
                " BETWEEN Convert(Datetime,'" & vdST_DT.ToString("yyyy-MM-dd") & "')" &
                " AND Convert(Datetime,'" & vdED_Dt.ToString("yyyy-MM-dd") & "') " &
                " And Gen_PurchaseMast_Quat.nCompCode = " & vnCompCode &
                IIf(vnPONo > 0, " And Gen_PurchaseMast_Quat.nUcode =" & vnPONo, "") &
                IIf(vnItemCode > 0, " And Gen_PurchaseItem_Quat.nItCode = " & vnItemCode, "") &
                IIf(vnPartyCode > 0, " And Gen_PurchaseMast_Quat.nPartycode = " & vnPartyCode, "") &
                " Order by Gen_PurchaseMast_Quat.nUcode"
        End Get
        Set(value As String)
        End Set
    End Property

    ''' <summary>
    ''' Returns the tax rows of one purchase order number, with each tax name taken from GenTaxMast.
    ''' There is no ORDER BY, so the rows come back in whatever order the server returns; nSrNo is
    ''' selected and can be used to sort them.
    ''' </summary>
    Public Shared Property Get_Purchase_Detail_tax(vnPONo As Double) As String
        Get
            Get_Purchase_Detail_tax = "SELECT GenTaxMast.cTaxName, Gen_PurchaseTax_Quat.nTaxAmt, " &
                " Gen_PurchaseTax_Quat.nNotConsider, Gen_PurchaseTax_Quat.nSrNo, " &
                " Gen_PurchaseTax_Quat.nTaxPer FROM GenTaxMast INNER JOIN " &
                " Gen_PurchaseTax_Quat ON GenTaxMast.ntaxcode = " &
                " Gen_PurchaseTax_Quat.nTaxCode where " &
                " Gen_PurchaseTax_Quat.nPurOrdNo = " & vnPONo
        End Get
        Set(value As String)
        End Set
    End Property
    ''' <summary>
    ''' Returns SQL expression text, not a value. The expression rebuilds the date in vsField as a
    ''' datetime at midnight of the same day, which drops the time of day. For example, with vsField
    ''' "T.dDate" and an empty vsOutField, the result is " Convert(datetime,
    ''' convert(varchar,year(T.dDate))+'-'+
    ''' convert(varchar,Month(T.dDate))+'-'+convert(varchar,Day(T.dDate)))". Month and day are not
    ''' zero-padded.
    ''' </summary>
    Public Shared Property Get_Date_yyyyMMdd(ByVal vsField As String, ByVal vsOutField As String) As String
        Get
            Get_Date_yyyyMMdd = ""
            Get_Date_yyyyMMdd = " Convert(datetime, convert(varchar,year(" & vsField & "))+'-'" &
                                "+ convert(varchar,Month(" & vsField & "))+'-'" &
                                "+convert(varchar,Day(" & vsField & ")))"
            ' An alias is appended only when vsOutField is non-blank, for use in a select list.
            ' Every caller in this class passes "" and places the expression in a WHERE clause.
            If vsOutField.Trim.Length > 0 Then
                Get_Date_yyyyMMdd = Get_Date_yyyyMMdd & " as " & vsOutField & " "
            End If
        End Get
        Set(value As String)
        End Set
    End Property
    ''' <summary>
    ''' Returns day-close rows from before vdDate (strictly earlier, so a close on vdDate itself is
    ''' excluded), whose nActive is 0 or NULL, for one company. The item and store filters are
    ''' optional. The rows are ordered by item and then newest date first, so the first row for each
    ''' item is its latest earlier close.
    ''' </summary>
    Public Shared Property Get_Opening_stk(vdDate As Date, vnItCode As Double, vnStore As Integer, vnCompCode As Integer) As String
        Get
            ' With an item code, TOP 1 keeps only that latest close. For example, with closes on
            ' days 1, 4 and 7 and vdDate on day 7, the day-4 row is returned. Without an item
            ' code, every matching row is returned and the caller must take the first one per
            ' item. nTodaySale is a constant 0.00, and nQty repeats nCloseQty under a second name.
            Get_Opening_stk = "SELECT" & IIf(vnItCode > 0, " Top 1 ", "") & " Gen_DayClose_Main.nDayCloseCode, Gen_DayClose_Main.nUserID, " &
                              " Gen_DayClose_Main.dDate, Gen_DayClose_Main.dEnterDate, " &
                              " Gen_DayClose_Main.nSellStore, " &
                              " Gen_DayClose.nDisposeQty,  isnull(Gen_DayClose.nPro,0) as nPro, Gen_DayClose.nActive, " &
                              " Gen_DayClose.nOutQty,0.00 as nTodaySale, Gen_DayClose.nInQty, " &
                              " Gen_DayClose.nCloseQty,Gen_DayClose.nCloseQty as nQty, Gen_DayClose.nItCode, " &
                              " Gen_DayClose.nDayClose" &
                              " FROM Gen_DayClose_Main " &
                              " INNER JOIN Gen_DayClose ON Gen_DayClose_Main.nDayCloseCode = Gen_DayClose.nDayCloseCode " &
                              " Where " & Get_Date_yyyyMMdd("Gen_DayClose_Main.dDate", "") & " < Convert(Datetime,'" & vdDate.ToString("yyyy-MM-dd") & "')" &
                              " and " &
                              " isnull(Gen_DayClose.nActive,0) = 0" &
                              " and Gen_DayClose_Main.nCompCode = " & vnCompCode &
                              IIf(vnItCode > 0, " And Gen_DayClose.nItCode = " & vnItCode, "") &
                              IIf(vnStore > 0, " And Gen_DayClose_Main.nSellStore = " & vnStore, "") &
                              " Order by Gen_DayClose.nItCode, Gen_DayClose_Main.dDate DESC "
        End Get
        Set(value As String)
        End Set
    End Property
    ''' <summary>
    ''' Runs a query rather than returning text. It reports False when any day close exists on or
    ''' after vdDate, for the given store or for all stores when vnStore is 0, and True when none
    ''' exists.
    ''' </summary>
    Public Shared Property Get_Close_Valid(vdDate As Date, vnStore As Integer) As Boolean
        Get
            Dim vcSel As String = ""
            ' The >= comparison on the day-only date means that a close recorded on vdDate itself
            ' also makes the result False.
            vcSel = "SELECT nDayCloseCode, nUserID, dDate, dEnterDate, nSellStore " &
                " FROM Gen_DayClose_Main where " & Get_Date_yyyyMMdd("dDate", "") & " >= Convert(Datetime,'" & vdDate.ToString("yyyy-MM-dd") & "')" &
                IIf(vnStore > 0, " and nSellStore = " & vnStore.ToString, "")
            Dim voTempSql As New clsTestDataSet
            ' If call_datset returns False, neither assignment runs, and the Boolean property
            ' returns its default value, False.
            If voTempSql.call_datset(vcSel, " ", " ", 0) Then
                If voTempSql.TempDataset.Tables(0).Rows.Count > 0 Then
                    Get_Close_Valid = False
                    Exit Property
                Else
                    Get_Close_Valid = True
                    Exit Property
                End If
            End If
        End Get
        Set(value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Lists store-to-store transfers in a date range, with the item name and unit. GenSalesStore
    ''' is joined twice, once for the source store name and once, aliased GenSalesStore_1, for the
    ''' destination store name. These are inner joins, so a transfer whose item or either store is
    ''' missing is left out.
    ''' </summary>
    Public Shared Property Get_Trnafer(vdFromDT As Date, vdToDt As Date, vnItemCode As Integer, Optional vnTrnFrom As Integer = 0, Optional vnTrnTo As Integer = 0) As String
        Get
            Get_Trnafer = ""
            Get_Trnafer = "SELECT Gen_StoreTransfer.nTransferCode, Gen_StoreTransfer.nFromStore, Gen_StoreTransfer.nToStore, " &
                " Gen_StoreTransfer.nItCode,Gen_StoreTransfer.nUserID, Gen_StoreTransfer.nQty, Gen_StoreTransfer.dDate, " &
                " GenAGItemMaster.cItName,  " &
                " GenAGItemMaster.cItUnit, GenSalesStore.cSellStoreName AS cSellStoreNameFrom, " &
                "  GenSalesStore_1.cSellStoreName AS cSellStoreNameTo  " &
                "  FROM Gen_StoreTransfer INNER JOIN GenAGItemMaster ON Gen_StoreTransfer.nItCode = " &
                "  GenAGItemMaster.nItCode INNER JOIN GenSalesStore ON Gen_StoreTransfer.nFromStore = " &
                "  GenSalesStore.nSellStore INNER JOIN GenSalesStore AS GenSalesStore_1 ON Gen_StoreTransfer.nToStore = " &
                "  GenSalesStore_1.nSellStore where " &
                Get_Date_yyyyMMdd("Gen_StoreTransfer.dDate", "") & " BETWEEN Convert(Datetime,'" & vdFromDT.ToString("yyyy-MM-dd") & "')" &
                " And Convert(Datetime,'" & vdToDt.ToString("yyyy-MM-dd") & "') "

            ' Each filter is appended only when its argument is above zero. Giving both the
            ' from-store and the to-store narrows the list to one direction between a single pair
            ' of stores.
            If vnItemCode > 0 Then
                Get_Trnafer = Get_Trnafer & " And Gen_StoreTransfer.nItCode = " & vnItemCode
            End If

            If vnTrnFrom > 0 Then
                Get_Trnafer = Get_Trnafer & " And Gen_StoreTransfer.nFromStore = " & vnTrnFrom
            End If

            If vnTrnTo > 0 Then
                Get_Trnafer = Get_Trnafer & " And Gen_StoreTransfer.nToStore = " & vnTrnTo
            End If

            ' Sorted by transfer date first, then by item name within the same timestamp.
            Get_Trnafer = Get_Trnafer & " Order by Gen_StoreTransfer.dDate, GenAGItemMaster.cItName "
        End Get
        Set(value As String)
        End Set
    End Property

    ''' <summary>
    ''' A simpler overload of Get_Item_Detail. It supports only the item-code filter, makes no
    ''' database call, and applies no store condition. A call that passes a name string as its first
    ''' argument selects the other overload.
    ''' </summary>
    Public Shared Property Get_Item_Detail(Optional vnItemCode As Double = 0, Optional vnAllItem As Integer = 0)
        Get
            Dim vcCriteria As String = ""
            vcCriteria = " SELECT nItCode,cItName,cItDesc,nItPrimaryCode,cItImage,cItImageBig,isnull(nPrice,0) as nPrice ," &
                        "isnull(nLanding,isnull(nPrice,0)) as nLanding,cItUnit FROM GenAGItemMaster "
            Dim vsWhere As String = ""
            ' vsWhere is always empty at this point, so a code above zero produces " Where nItCode
            ' = …", and zero lists every item.
            If vnItemCode > 0 Then
                If vsWhere.Trim.Length > 0 Then
                    vsWhere = vsWhere & " and nItCode = " & vnItemCode.ToString
                Else
                    vsWhere = " Where nItCode = " & vnItemCode.ToString
                End If
            End If
            ' The list is always ordered by item name, whether or not a code filter was added.
            vcCriteria = vcCriteria & vsWhere & " ORder by cItName"

            Get_Item_Detail = vcCriteria
        End Get
        Set(value)
        End Set
    End Property

    ''' <summary>
    ''' Returns every tax group with its nDefPur, nDefSal and nDefSub columns, ordered by group
    ''' name.
    ''' </summary>
    Public Shared Property Get_Tax_Group_Master()
        Get
            Get_Tax_Group_Master = "SELECT cGroupName, nUCode, nDefPur, nDefSal, nDefSub FROM GenTaxGroupMaster ORder by cGroupName"
        End Get
        Set(value)
        End Set
    End Property
    ''' <summary>
    ''' Returns the tax lines of one tax group, in nSrNo order. The WHERE clause is always present,
    ''' so the default group code 0 matches only lines stored with nMastcode 0; it does not list all
    ''' groups.
    ''' </summary>
    Public Shared Property Get_Tax_Group_Item(Optional vnGropuCode As Double = 0)
        Get
            Dim vcCriteria As String = ""
            ' fTaxAmt and fTaxRate are each selected twice, the second time under the names
            ' nTaxAmt and nTaxPer, so that readers can use either name. A NULL cFormula comes back
            ' as ''.
            vcCriteria = "SELECT     GenTaxGroupItem.nUCode, GenTaxGroupItem.nMastcode, GenTaxGroupItem.nTaxCode, " &
                " GenTaxGroupItem.nPer, GenTaxGroupItem.nSrNo,GenTaxMast.fTaxAmt ,GenTaxMast.fTaxAmt as nTaxAmt, " &
                " GenTaxMast.cTaxName,GenTaxMast.fTaxRate ,GenTaxMast.fTaxRate as nTaxPer, isnull(GenTaxMast.cFormula,'') as cFormula " &
                " FROM GenTaxGroupItem INNER JOIN GenTaxMast ON " &
                " GenTaxGroupItem.nTaxCode = GenTaxMast.ntaxcode " &
                " Where GenTaxGroupItem.nMastcode = " & vnGropuCode.ToString & " Order by GenTaxGroupItem.nSrNo "
            Get_Tax_Group_Item = vcCriteria
        End Get
        Set(value)
        End Set
    End Property

    ''' <summary>
    ''' Returns all parties, or the single party whose code is above zero, always ordered by party
    ''' name.
    ''' </summary>
    Public Shared Property Get_Party_Detail(Optional vnPartyCode As Double = 0)
        Get
            Dim vcCriteria As String = ""
            vcCriteria = "SELECT nPartyCode, cPartyName, cPartyAdd1, cPartyAdd2, " &
                " cPartyAdd3, cPartyCity, cPartyState, cPartyNation, cPartyPin, cPartyCST, cPartyGST, cPartySTD, " &
                " cPartyTel1, cPartyTel2, cPartyTelR1, cPartyTelR2, cPartyMob1, cPartyMob2, cPartyFax, cPartyFax2, " &
                " nPartyType, nPartyGrp1, nPartyGrp2, cPartyWeb, cPartyMail, nPartyCast, cPartycomment, " &
                " nDeact, cVendorCode, cShpAdd1, cShpAdd2, cShpAdd3, cShpCity, cShpState, cShpPinCode, " &
                " cShpNation, cRegAdd1, cRegadd2, cRegAdd3, cRegCity, cRegState, cRegPinCode, cRegNation " &
                " FROM GenPartyInfo "
            If vnPartyCode > 0 Then
                vcCriteria = vcCriteria & " Where nPartyCode = " & vnPartyCode
            End If
            vcCriteria = vcCriteria & " Order by cPartyName "
            Get_Party_Detail = vcCriteria
        End Get
        Set(value)
        End Set
    End Property
    ''' <summary>
    ''' Returns party contacts filtered by party, by contact code, by both, or by neither when both
    ''' are 0. No ORDER BY is added.
    ''' </summary>
    Public Shared Property Get_Contact_Detail(Optional vnPartyCode As Double = 0, Optional vnContCode As Double = 0)
        Get
            Dim vcCriteria As String = ""
            vcCriteria = "SELECT nPContCode, nPartyCode, cContPrefix, cContName, cContAdd1, cContAdd2, " &
                " cContAdd3, cContCity, cContStat, ccontNametion, cContPin, cContDesign, " &
                " cContPger, cContMobile, cContHomeno, cContofficeNo, cContFaxNo, cContEmail, nDel  " &
                " FROM GenPartyContact "
            Dim vsWhere As String = ""
            ' The party condition is tried first, so the contact code joins it with " and ", or
            ' starts its own WHERE when no party was given.
            If vnPartyCode > 0 Then
                vsWhere = " Where nPartyCode = " & vnPartyCode.ToString
            End If
            If vnContCode > 0 Then
                If vsWhere.Trim.Length > 0 Then
                    vsWhere = vsWhere & " and nPContCode = " & vnContCode.ToString
                Else
                    vsWhere = " Where  nPContCode = " & vnContCode.ToString
                End If
            End If
            vcCriteria = vcCriteria & vsWhere
            Get_Contact_Detail = vcCriteria
        End Get
        Set(value)
        End Set
    End Property

    ''' <summary>
    ''' Builds the print query for one order's lines. Both branches join GenSalesStore under the
    ''' alias GenAGItemPrimary, matched to the item's nItPrimaryCode, so the cItPrimary column holds
    ''' the store name. Because that join is inner, items whose code matches no store drop out.
    ''' </summary>
    Public Shared Function Get_Print_Order(OrderID As Double, Optional vnGrp As Integer = 0) As String
        Get_Print_Order = ""
        If vnGrp = 0 Then
            ' With vnGrp 0, only lines still marked nPrint = 0 are returned, one row per line.
            Get_Print_Order = "SELECT Gen_AGOrderItem.nOrderItemCode, Gen_AGOrderItem.nOrderCode, " &
                        " Gen_AGOrderItem.nItCode, " &
                        " Gen_AGOrderItem.nQty, Gen_AGOrderItem.nPrint, Gen_AGOrderItem.nRate, " &
                        " Gen_AGOrderItem.cComment,Gen_AGOrderItem.nOrderItemCode as nInvItemCode, " &
                        " Gen_AGOrderItem.nStatus, Gen_AGOrderMast.nTableCode, Gen_AGOrderMast.dDate, " &
                        " Gen_AGOrderMast.nOpen, GenAGItemPrimary.cSellStoreName  as cItPrimary, " &
                        " GenAGTable.cTableName, GenAGItemMaster.cItName, " &
                        " GenAGItemMaster.cItDesc" &
                        " FROM GenSalesStore AS GenAGItemPrimary " &
                        " INNER JOIN GenAGItemMaster ON " &
                        " GenAGItemPrimary.nSellStore = GenAGItemMaster.nItPrimaryCode INNER JOIN " &
                        " Gen_AGOrderItem ON GenAGItemMaster.nItCode = Gen_AGOrderItem.nItCode INNER JOIN " &
                        " GenAGTable INNER JOIN Gen_AGOrderMast ON GenAGTable.nTableCode = " &
                        " Gen_AGOrderMast.nTableCode ON Gen_AGOrderItem.nOrderCode = " &
                        " Gen_AGOrderMast.nOrderCode" &
                        " Where Gen_AGOrderItem.nPrint = 0 " &
                        " and Gen_AGOrderItem.nOrderCode = " & OrderID
        Else
            ' With any other vnGrp, the print flag is not checked and quantities are summed.
            ' nOrderItemCode is among the grouping columns, so rows merge only when every grouped
            ' column, including that code, matches. For lines with distinct codes, nQty equals
            ' each line's own quantity.
            Get_Print_Order = "SELECT Gen_AGOrderItem.nOrderCode, " &
                " Gen_AGOrderItem.nItCode, " &
                " sum(Gen_AGOrderItem.nQty) as nQty, Gen_AGOrderItem.nPrint, Gen_AGOrderItem.nRate, " &
                " Gen_AGOrderItem.cComment,Gen_AGOrderItem.nOrderItemCode as nInvItemCode, " &
                " Gen_AGOrderItem.nStatus, Gen_AGOrderMast.nTableCode, Gen_AGOrderMast.dDate, " &
                " Gen_AGOrderMast.nOpen, GenAGItemPrimary.cSellStoreName  as cItPrimary, " &
                " GenAGTable.cTableName, GenAGItemMaster.cItName, " &
                " GenAGItemMaster.cItDesc" &
                " FROM GenSalesStore AS GenAGItemPrimary " &
                " INNER JOIN GenAGItemMaster ON " &
                " GenAGItemPrimary.nSellStore = GenAGItemMaster.nItPrimaryCode INNER JOIN " &
                " Gen_AGOrderItem ON GenAGItemMaster.nItCode = Gen_AGOrderItem.nItCode INNER JOIN " &
                " GenAGTable INNER JOIN Gen_AGOrderMast ON GenAGTable.nTableCode = " &
                " Gen_AGOrderMast.nTableCode ON Gen_AGOrderItem.nOrderCode = " &
                " Gen_AGOrderMast.nOrderCode" &
                " Where " &
                " Gen_AGOrderItem.nOrderCode = " & OrderID &
                " Group by Gen_AGOrderItem.nOrderCode, " &
                " Gen_AGOrderItem.nItCode, " &
                " Gen_AGOrderItem.nPrint, Gen_AGOrderItem.nRate, " &
                " Gen_AGOrderItem.cComment, Gen_AGOrderItem.nOrderItemCode, " &
                " Gen_AGOrderItem.nStatus, Gen_AGOrderMast.nTableCode, " &
                " Gen_AGOrderMast.dDate, " &
                " Gen_AGOrderMast.nOpen, GenAGItemPrimary.cSellStoreName, " &
                " GenAGTable.cTableName, GenAGItemMaster.cItName, " &
                " GenAGItemMaster.cItDesc "
        End If


    End Function
    ''' <summary>
    ''' Returns the lines of one order whose master has nOpen 0 or NULL, with no print-flag filter.
    ''' Unlike Get_Print_Order, it joins the GenAGItemPrimary table itself on nItPrimaryCode, so
    ''' cItPrimary is the group name from that table.
    ''' </summary>
    Public Shared Function Get_Print_Order_View(OrderID As Double) As String
        Get_Print_Order_View = ""
        Get_Print_Order_View = "SELECT Gen_AGOrderItem.nOrderItemCode, Gen_AGOrderItem.nOrderCode, Gen_AGOrderItem.nItCode, " &
                                " Gen_AGOrderItem.nQty, Gen_AGOrderItem.nPrint, Gen_AGOrderItem.nRate, Gen_AGOrderItem.cComment, " &
                                " Gen_AGOrderItem.nStatus, Gen_AGOrderMast.nTableCode, Gen_AGOrderMast.dDate, " &
                                " Gen_AGOrderMast.nOpen, GenAGItemPrimary.cItPrimary, GenAGTable.cTableName, GenAGItemMaster.cItName, " &
                                " GenAGItemMaster.cItDesc" &
                                " FROM GenAGItemPrimary INNER JOIN GenAGItemMaster ON " &
                                " GenAGItemPrimary.nItPrimaryCode = GenAGItemMaster.nItPrimaryCode INNER JOIN " &
                                " Gen_AGOrderItem ON GenAGItemMaster.nItCode = Gen_AGOrderItem.nItCode INNER JOIN " &
                                " GenAGTable INNER JOIN Gen_AGOrderMast ON GenAGTable.nTableCode = " &
                                " Gen_AGOrderMast.nTableCode ON Gen_AGOrderItem.nOrderCode = " &
                                " Gen_AGOrderMast.nOrderCode Where isnull(Gen_AGOrderMast.nOpen,0) = 0 " &
                                " and Gen_AGOrderMast.nOrderCode = " & OrderID
    End Function
    ''' <summary>
    ''' Aggregates an open order (nOpen 0 or NULL) into invoice-ready rows. The rate comes from the
    ''' item master's nPrice, not from the order line's nRate. Lines merge when their item, comment,
    ''' status, print flag and the other grouped columns all match. For example, two lines of the
    ''' same item with quantities 1 and 2 and the same comment become one row with quantity 3.
    ''' nStock 0.00 and nSel 0 are constants, and a NULL nDisc1 comes back as 0.
    ''' </summary>
    Public Shared Function Get_Print_Order_View_inv(OrderID As Double) As String
        Get_Print_Order_View_inv = ""
        Get_Print_Order_View_inv = "SELECT Gen_AGOrderItem.nOrderCode, Gen_AGOrderItem.nItCode, " &
                                " Sum(Gen_AGOrderItem.nQty) as nQty, Gen_AGOrderItem.nPrint, " &
                                " GenAGItemMaster.nPrice as nRate, Gen_AGOrderItem.cComment, " &
                                " Gen_AGOrderItem.nStatus, Gen_AGOrderMast.nTableCode,  " &
                                " Gen_AGOrderMast.dDate, Gen_AGOrderMast.nOpen,  " &
                                " GenAGItemMaster.cHSNCode, GenAGItemMaster.nCGST,  " &
                                " 0.00 AS nStock, 0 AS nSel, " &
                                " isnull(GenAGItemMaster.nDisc1,0) AS nDisc1, " &
                                " GenAGItemMaster.nSGST, GenAGItemMaster.nCess,  " &
                                " GenAGItemMaster.nIGST, GenAGItemMaster.nACSGST,  " &
                                " GenAGItemMaster.nACCGST, GenAGItemMaster.nACCess, " &
                                " GenAGTable.cTableName, GenAGItemMaster.cItName,  " &
                                " GenAGItemMaster.cItDesc" &
                                " FROM GenSalesStore AS GenAGItemPrimary INNER JOIN  " &
                                " GenAGItemMaster ON GenAGItemPrimary.nSellStore =  " &
                                " GenAGItemMaster.nItPrimaryCode INNER JOIN Gen_AGOrderItem  " &
                                " ON GenAGItemMaster.nItCode = Gen_AGOrderItem.nItCode INNER JOIN " &
                                " GenAGTable INNER JOIN Gen_AGOrderMast ON GenAGTable.nTableCode =  " &
                                " Gen_AGOrderMast.nTableCode ON Gen_AGOrderItem.nOrderCode =  " &
                                " Gen_AGOrderMast.nOrderCode WHERE ISNULL(Gen_AGOrderMast.nOpen, 0) = 0  " &
                                " AND (Gen_AGOrderMast.nOrderCode = " & OrderID & ") Group by Gen_AGOrderItem.nOrderCode, " &
                                " Gen_AGOrderItem.nItCode,  " &
                                " Gen_AGOrderItem.nPrint,  GenAGItemMaster.nPrice,  " &
                                " Gen_AGOrderItem.cComment, Gen_AGOrderItem.nStatus,  " &
                                " Gen_AGOrderMast.nTableCode, Gen_AGOrderMast.dDate,  " &
                                " Gen_AGOrderMast.nOpen, GenAGItemMaster.cHSNCode,  " &
                                " GenAGItemMaster.nCGST, GenAGItemMaster.nSGST,  " &
                                " GenAGItemMaster.nCess, GenAGItemMaster.nIGST,  " &
                                " GenAGItemMaster.nACSGST, GenAGItemMaster.nACCGST,  " &
                                " GenAGItemMaster.nACCess, GenAGTable.cTableName,  " &
                                " GenAGItemMaster.cItName, GenAGItemMaster.cItDesc,GenAGItemMaster.nDisc1 "
    End Function

    ''' <summary>
    ''' Returns one invoice's lines for printing, with quantities and deposits summed across lines
    ''' whose grouped columns all match. nAFDRate is the rate reduced by nDisc taken as a
    ''' percentage; for example, rate 200 with nDisc 10 gives 200 × 0.9 = 180. The store is a LEFT
    ''' OUTER JOIN, so items without a store still print, with nItPrimaryCode 0.
    ''' </summary>
    Public Shared Function Get_Print_Bill(BillID As Double) As String
        Get_Print_Bill = ""
        Dim vsOrderBy As String = ""
        Get_Print_Bill = "SELECT GenAGItemMaster.cItName, isnull(Gen_AGInvMast.nCounterNo,0) as nCounterNo, " &
                        "isnull(Gen_AGInvMast.cCompuName,'') as cCompuName, " &
                        " isnull(Gen_AGInvMast.nYSrNo,0) as nYSrNo,GenAGItemMaster.cItDesc, " &
                        " Gen_AGInvMast.dDate, Gen_AGInvMast.nTableCode, " &
                        " Gen_AGInvMast.nDisc, ISNULL(Gen_AGInvMast.nInvType, 1) AS nInvType, " &
                        " ISNULL(Gen_AGInvMast.nDiscType, 0) AS nDiscType, " &
                        " ISNULL(Gen_AGInvMast.nVat, 0) AS nVat, ISNULL(Gen_AGInvMast.nAVat, 0) AS nAVat, " &
                        " Gen_AGInvMast.nOhter, " &
                        " Gen_AGInvItem.nInvCode, Gen_AGInvItem.nOrderCode, " &
                        " isnull(Gen_AGInvMast.cPartyName,'') as cPartyName, " &
                        " isnull(Gen_AGInvMast.cMobileNo,'') as cMobileNo,isnull(Gen_AGInvMast.cEmail,'') as cEmail," &
                        " Gen_AGInvItem.nItCode, sum(Gen_AGInvItem.nQty) as nQty, isnull(Gen_AGInvItem.cHSNCode,'') as cHSNCode, " &
                        " isnull(Gen_AGInvItem.nSGST,0) as nSGST, isnull(Gen_AGInvItem.nCGST,0) as nCGST , " &
                        " isnull(Gen_AGInvItem.nIGST,0) as nIGST, isnull(Gen_AGInvItem.nCess,0) as nCess, " &
                        " Gen_AGInvItem.nPrint, Gen_AGInvItem.nRate,  " &
                        " sum(isnull(GenAGItemMaster.nDeposit,0)) as nDeposit, " &
                        "(Gen_AGInvItem.nRate*(1-(isnull(Gen_AGInvMast.nDisc,0)/100))) as nAFDRate," &
                        " ISNULL(Gen_AGInvMast.nStax, 0) AS nStax, Gen_AGInvItem.nStatus,  " &
                        " GenAGItemPrimary.cSellStoreName as cItPrimary, isnull(GenAGItemPrimary.nSellStore,0) as nItPrimaryCode" &
                        " FROM Gen_AGInvItem  " &
                        " INNER JOIN Gen_AGInvMast ON Gen_AGInvItem.nInvCode = " &
                        " Gen_AGInvMast.nInvCode INNER JOIN  " &
                        " GenAGItemMaster ON Gen_AGInvItem.nItCode = GenAGItemMaster.nItCode " &
                        "LEFT OUTER JOIN " &
                        " GenSalesStore as GenAGItemPrimary ON GenAGItemMaster.nItPrimaryCode = " &
                        " GenAGItemPrimary.nSellStore " &
                        "where " &
                        " Gen_AGInvItem.nInvCode = " & BillID
        ' SQL Server requires every non-aggregated select expression to appear in GROUP BY, so
        ' these entries repeat the SELECT's isnull forms exactly. Any column added to the select
        ' list must be added here too. Ordering by the store code groups the printout by store,
        ' and items without a store come first as 0.
        Get_Print_Bill = Get_Print_Bill & " Group by  GenAGItemMaster.cItName, " &
                " GenAGItemMaster.cItDesc, " &
                " Gen_AGInvMast.dDate, Gen_AGInvMast.nTableCode, " &
                " Gen_AGInvMast.nDisc, ISNULL(Gen_AGInvMast.nInvType, 1) , " &
                " ISNULL(Gen_AGInvMast.nDiscType, 0) , " &
                " ISNULL(Gen_AGInvMast.nVat, 0) , ISNULL(Gen_AGInvMast.nAVat, 0)," &
                " Gen_AGInvMast.nOhter, " &
                " Gen_AGInvItem.nInvCode, isnull(Gen_AGInvMast.cPartyName,''), " &
                " isnull(Gen_AGInvMast.cMobileNo,'') ,isnull(Gen_AGInvMast.cEmail,'') , " &
                " isnull(Gen_AGInvMast.nYSrNo,0), Gen_AGInvItem.nOrderCode, " &
                "  Gen_AGInvItem.nItCode,  " &
                "isnull(Gen_AGInvItem.cHSNCode,'') ,  " &
                " isnull(Gen_AGInvItem.nSGST,0) , isnull(Gen_AGInvItem.nCGST,0), " &
                " isnull(Gen_AGInvItem.nIGST,0) , isnull(Gen_AGInvItem.nCess,0), " &
                " Gen_AGInvItem.nPrint, Gen_AGInvItem.nRate, " &
                "  ISNULL(Gen_AGInvMast.nStax, 0) , Gen_AGInvItem.nStatus, " &
                " GenAGItemPrimary.cSellStoreName, isnull(GenAGItemPrimary.nSellStore,0), " &
                " isnull(Gen_AGInvMast.nCounterNo,0), isnull(Gen_AGInvMast.cCompuName,'')  " &
                " ORder by isnull(GenAGItemPrimary.nSellStore,0)"

    End Function
    Public Shared Function Get_Print_Bill(BillID As Double, vnGrpCode As Integer, Optional vnInvItemCode As Long = 0) As String
        Get_Print_Bill = ""
        Dim vsOrderBy As String = ""
        Get_Print_Bill = "SELECT GenAGItemMaster.cItName, isnull(Gen_AGInvMast.nCounterNo,0) as nCounterNo, " &
                        "isnull(Gen_AGInvMast.cCompuName,'') as cCompuName," &
                        " isnull(Gen_AGInvMast.nYSrNo,0) as nYSrNo, " &
                        " GenAGItemMaster.cItDesc, Gen_AGInvMast.dDate, Gen_AGInvMast.nTableCode, " &
                        " Gen_AGInvMast.nDisc, ISNULL(Gen_AGInvMast.nInvType, 1) AS nInvType, " &
                        " ISNULL(Gen_AGInvMast.nDiscType, 0) AS nDiscType, " &
                        " ISNULL(Gen_AGInvMast.nVat, 0) AS nVat, " &
                        " ISNULL(Gen_AGInvMast.nAVat, 0) AS nAVat, Gen_AGInvMast.nOhter, " &
                        " Gen_AGInvItem.nInvItemCode, Gen_AGInvItem.nInvCode, Gen_AGInvItem.nOrderCode,  " &
                        " Gen_AGInvItem.nItCode, Gen_AGInvItem.nQty, Gen_AGInvItem.nPrint, " &
                        " (Gen_AGInvItem.nRate) as nRate,  " &
                        " isnull(GenAGItemMaster.nDeposit,0) as nDeposit, " &
                        "        ISNULL(Gen_AGInvMast.nStax, 0) AS nStax, Gen_AGInvItem.nStatus,  " &
                        " GenSalesStore.cSellStoreName as cItPrimary, isnull(Gen_AGInvItem.cHSNCode,'') as cHSNCode, " &
                        " isnull(Gen_AGInvItem.nSGST,0) as nSGST, isnull(Gen_AGInvItem.nCGST,0) as nCGST , " &
                        " isnull(Gen_AGInvItem.nIGST,0) as nIGST, isnull(Gen_AGInvItem.nCess,0) as nCess, " &
                        "  isnull(GenSalesStore.nSellStore,0) as nItPrimaryCode" &
                        " FROM Gen_AGInvItem  " &
                        " INNER JOIN Gen_AGInvMast ON Gen_AGInvItem.nInvCode =  " &
                        " Gen_AGInvMast.nInvCode INNER JOIN  " &
                        " GenAGItemMaster ON Gen_AGInvItem.nItCode = GenAGItemMaster.nItCode " &
                        " LEFT OUTER JOIN " &
                        " GenSalesStore ON GenAGItemMaster.nItPrimaryCode = " &
                        " GenSalesStore.nSellStore where " &
                        " Gen_AGInvItem.nInvCode = " & BillID &
                        IIf(vnInvItemCode = 0, " And GenAGItemMaster.nItPrimaryCode = " & vnGrpCode, " And Gen_AGInvItem.nInvItemCode = " & vnInvItemCode)
        ' Ordered by store and then by line code, so lines print in entry order within each store.
        Get_Print_Bill = Get_Print_Bill & " ORder by isnull(GenSalesStore.nSellStore,0),Gen_AGInvItem.nInvItemCode "

    End Function

    ''' <summary>
    ''' Lists every invoice line dated within the range for one company. A NULL nCompCode counts as
    ''' company 1. No cancellation filter is applied in this overload.
    ''' </summary>
    Public Shared Function Get_Print_Bill(pdST_DT As Date, pdED_DT As Date, pnCompCode As Integer, vnItCode As Double) As String
        Get_Print_Bill = ""
        Dim vsOrderBy As String = ""
        ' The select list is built in two assignments; this first part ends just before the nIGST
        ' column, which the next assignment adds.
        Get_Print_Bill = "SELECT     GenAGItemMaster.cItName, isnull(Gen_AGInvMast.nYSrNo,0) as nYSrNo," &
                            "isnull(Gen_AGInvMast.cCreditNote,'') as cCreditNote, GenAGItemMaster.cItDesc, Gen_AGInvMast.dDate, " &
                         " Gen_AGInvMast.nTableCode, Gen_AGInvMast.nDisc, isnull(Gen_AGInvMast.nVat,0) as nVAT, " &
                         " isnull(Gen_AGInvMast.nAVat,0) as nAVAT, " &
                         " Gen_AGInvMast.nOhter, Gen_AGInvItem.nInvItemCode, Gen_AGInvItem.nInvCode, " &
                         " Gen_AGInvItem.nOrderCode, Gen_AGInvItem.nItCode, Gen_AGInvItem.nQty, isnull(Gen_AGInvItem.cHSNCode,'') as cHSNCode, " &
                         " isnull(Gen_AGInvItem.nSGST,0) as nSGST, isnull(Gen_AGInvItem.nCGST,0) as nCGST , " & ""
        ' The second part completes the select list, then adds the joins and the day-only date
        ' range.
        Get_Print_Bill = Get_Print_Bill & " isnull(Gen_AGInvItem.nIGST,0) as nIGST, isnull(Gen_AGInvItem.nCess,0) as nCess, Gen_AGInvItem.nPrint, " &
                            " Gen_AGInvItem.nRate, Gen_AGInvItem.nStatus" &
                            " FROM Gen_AGInvItem INNER JOIN Gen_AGInvMast ON " &
                            " Gen_AGInvItem.nInvCode = Gen_AGInvMast.nInvCode INNER JOIN " &
                            " GenAGItemMaster ON Gen_AGInvItem.nItCode = GenAGItemMaster.nItCode where " &
                            " convert(datetime, convert(varchar,year(Gen_AGInvMast.dDate))+'-'" &
                            "+ convert(varchar,Month(Gen_AGInvMast.dDate))+'-'" &
                            "+convert(varchar,Day(Gen_AGInvMast.dDate))) " &
                            " between convert(datetime,'" & Format(pdST_DT, "yyyy-MM-dd") & "') and " &
                            " convert(datetime,'" & Format(pdED_DT, "yyyy-MM-dd") & "') and isnull(Gen_AGInvMast.nCompCode,1) = " & pnCompCode
        ' An item code above zero keeps only that item's lines. The result is then ordered by
        ' invoice code.
        If vnItCode > 0 Then
            Get_Print_Bill = Get_Print_Bill & " And Gen_AGInvItem.nItCode = " & vnItCode
        End If

        Get_Print_Bill = Get_Print_Bill & " ORder by  Gen_AGInvMast.nInvCode "

    End Function

    ''' <summary>
    ''' Adds a payment filter and a constant nDel column of 0 to the date-range overload. A vnPay of
    ''' 1 keeps only invoices whose nPayOn is 2, with NULL treated as 0 and so excluded. Any other
    ''' vnPay adds no condition.
    ''' </summary>
    Public Shared Function Get_Print_Bill(pdST_DT As Date, pdED_DT As Date, pnCompCode As Integer, vnItCode As Double, vnPay As Integer) As String
        Get_Print_Bill = ""
        Dim vsOrderBy As String = ""
        Get_Print_Bill = "SELECT     GenAGItemMaster.cItName, isnull(Gen_AGInvMast.cCreditNote,'') as cCreditNote,GenAGItemMaster.cItDesc, Gen_AGInvMast.dDate, " &
                         " Gen_AGInvMast.nTableCode, Gen_AGInvMast.nDisc, isnull(Gen_AGInvMast.nVat,0) as nVAT, " &
                         " isnull(Gen_AGInvMast.nAVat,0) as nAVAT, " &
                         " Gen_AGInvMast.nOhter, Gen_AGInvItem.nInvItemCode, Gen_AGInvItem.nInvCode, " &
                         " Gen_AGInvItem.nOrderCode, Gen_AGInvItem.nItCode, Gen_AGInvItem.nQty, isnull(Gen_AGInvItem.cHSNCode,'') as cHSNCode, " &
                         " isnull(Gen_AGInvItem.nSGST,0) as nSGST, isnull(Gen_AGInvItem.nCGST,0) as nCGST , " &
                         " isnull(Gen_AGInvItem.nIGST,0) as nIGST, isnull(Gen_AGInvItem.nCess,0) as nCess, Gen_AGInvItem.nPrint, " &
                         " Gen_AGInvItem.nRate, Gen_AGInvItem.nStatus,0 as nDel " &
                         " FROM Gen_AGInvItem INNER JOIN Gen_AGInvMast ON " &
                         " Gen_AGInvItem.nInvCode = Gen_AGInvMast.nInvCode INNER JOIN " &
                         " GenAGItemMaster ON Gen_AGInvItem.nItCode = GenAGItemMaster.nItCode where " &
                         " convert(datetime, convert(varchar,year(Gen_AGInvMast.dDate))+'-'" &
                         "+ convert(varchar,Month(Gen_AGInvMast.dDate))+'-'" &
                         "+convert(varchar,Day(Gen_AGInvMast.dDate))) " &
                         " between convert(datetime,'" & Format(pdST_DT, "yyyy-MM-dd") & "') and " &
                         " convert(datetime,'" & Format(pdED_DT, "yyyy-MM-dd") & "') and isnull(Gen_AGInvMast.nCompCode,1) = " & pnCompCode
        If vnItCode > 0 Then
            Get_Print_Bill = Get_Print_Bill & " And Gen_AGInvItem.nItCode = " & vnItCode
        End If
        If vnPay = 1 Then
            Get_Print_Bill = Get_Print_Bill & " And isnull(Gen_AGInvMast.nPayOn,0) = 2"
        End If
        Get_Print_Bill = Get_Print_Bill & " ORder by  Gen_AGInvMast.nInvCode "

    End Function

    ''' <summary>
    ''' Extends the previous overload with a store filter, applied only when vnStore is above zero.
    ''' It also adds the nDiscType and nInvCancel columns, with NULL returned as 0.
    ''' </summary>
    Public Shared Function Get_Print_Bill(pdST_DT As Date, pdED_DT As Date, pnCompCode As Integer, vnItCode As Double, vnPay As Integer, vnStore As Integer) As String
        Get_Print_Bill = ""
        Dim vsOrderBy As String = ""
        Get_Print_Bill = "SELECT     GenAGItemMaster.cItName, isnull(Gen_AGInvMast.cCreditNote,'') as cCreditNote,GenAGItemMaster.cItDesc, Gen_AGInvMast.dDate, " &
                         " Gen_AGInvMast.nTableCode, Gen_AGInvMast.nDisc, isnull(Gen_AGInvMast.nVat,0) as nVAT, " &
                         " isnull(Gen_AGInvMast.nAVat,0) as nAVAT, " &
                         " Gen_AGInvMast.nOhter, Gen_AGInvItem.nInvItemCode, Gen_AGInvItem.nInvCode, " &
                         " Gen_AGInvItem.nOrderCode, Gen_AGInvItem.nItCode, Gen_AGInvItem.nQty, isnull(Gen_AGInvItem.cHSNCode,'') as cHSNCode, " &
                         " isnull(Gen_AGInvItem.nSGST,0) as nSGST, isnull(Gen_AGInvItem.nCGST,0) as nCGST , " &
                         " isnull(Gen_AGInvItem.nIGST,0) as nIGST, isnull(Gen_AGInvItem.nCess,0) as nCess, Gen_AGInvItem.nPrint, " &
                         " Gen_AGInvItem.nRate, Gen_AGInvItem.nStatus,0 as nDel,ISNULL(Gen_AGInvMast.nDiscType, 0) AS nDiscType,isnull(Gen_AGInvMast.nInvCancel,0) as nInvCancel " &
                         " FROM Gen_AGInvItem INNER JOIN Gen_AGInvMast ON " &
                         " Gen_AGInvItem.nInvCode = Gen_AGInvMast.nInvCode INNER JOIN " &
                         " GenAGItemMaster ON Gen_AGInvItem.nItCode = GenAGItemMaster.nItCode where " &
                         " convert(datetime, convert(varchar,year(Gen_AGInvMast.dDate))+'-'" &
                         "+ convert(varchar,Month(Gen_AGInvMast.dDate))+'-'" &
                         "+convert(varchar,Day(Gen_AGInvMast.dDate))) " &
                          " between convert(datetime,'" & Format(pdST_DT, "yyyy-MM-dd") & "') and " &
                          " convert(datetime,'" & Format(pdED_DT, "yyyy-MM-dd") & "') and isnull(Gen_AGInvMast.nCompCode,1) = " & pnCompCode &
                           IIf(vnStore > 0, " and Gen_AGInvMast.nSellStore = " & vnStore, "")
        If vnItCode > 0 Then
            Get_Print_Bill = Get_Print_Bill & " And Gen_AGInvItem.nItCode = " & vnItCode
        End If
        If vnPay = 1 Then
            Get_Print_Bill = Get_Print_Bill & " And isnull(Gen_AGInvMast.nPayOn,0) = 2"
        End If
        Get_Print_Bill = Get_Print_Bill & " ORder by  Gen_AGInvMast.nInvCode "

    End Function

    ''' <summary>
    ''' The most general invoice-line search. Cancelled invoices are always excluded. Which date
    ''' condition applies depends on vnPay and the two hours, and the discount, negative-quantity,
    ''' type, text, payment and user filters can each be added independently. nAFDRate applies nDisc
    ''' as a percentage, and ndDay gives the invoice's day of the month.
    ''' </summary>
    Public Shared Function Get_Print_Bill(pdST_DT As Date, pdED_DT As Date, pnCompCode As Integer, vnItCode As Double, vnPay As Integer, vnStore As Integer, vnDisc As Integer, vnDiscType As Integer, Optional vnUserID As Integer = 0, Optional vnType As Integer = 0, Optional vnNegative As Integer = -1, Optional vcPartyName As String = "", Optional vcEmail As String = "", Optional vcMobile As String = "", Optional vnFromTime As Integer = 0, Optional vnToTime As Integer = 0) As String
        Get_Print_Bill = ""
        Dim vsOrderBy As String = ""
        Dim vcMainSele As String = ""
        vcMainSele = "SELECT     GenAGItemMaster.cItName, isnull(Gen_AGInvMast.cCreditNote,'') as cCreditNote,GenAGItemMaster.cItDesc, " &
                         " Gen_AGInvMast.dDate, isnull(Gen_AGInvMast.nYSrNo,0) as nYSrNo, Gen_AGInvMast.nTableCode, Gen_AGInvMast.nDisc, isnull(Gen_AGInvMast.nVat,0) as nVAT, " &
                         " isnull(Gen_AGInvMast.nAVat,0) as nAVAT, " &
                         " Gen_AGInvMast.nOhter, Gen_AGInvItem.nInvItemCode, Gen_AGInvItem.nInvCode, " &
                         " isnull(Gen_AGInvMast.cPartyName,'') as cPartyName, isnull(Gen_AGInvMast.cMobileNo,'') as cMobileNo," &
                         " isnull(Gen_AGInvMast.cEmail,'') as cEmail, Gen_AGInvItem.nOrderCode, " &
                         " Gen_AGInvItem.nItCode, Gen_AGInvItem.nQty, isnull(Gen_AGInvItem.cHSNCode,'') as cHSNCode, " &
                         " isnull(Gen_AGInvItem.nSGST,0) as nSGST, isnull(Gen_AGInvItem.nCGST,0) as nCGST , " &
                         " isnull(Gen_AGInvItem.nIGST,0) as nIGST, isnull(Gen_AGInvItem.nCess,0) as nCess, " &
                         " Gen_AGInvItem.nPrint, " &
                         " Gen_AGInvItem.nRate ,(Gen_AGInvItem.nRate *(1-(isnull(Gen_AGInvMast.nDisc,0)/100))) as nAFDRate, " &
                         "  Gen_AGInvItem.nStatus,0 as nDel,ISNULL(Gen_AGInvMast.nDiscType, 0) AS nDiscType, isnull(Gen_AGInvMast.nInvCancel,0) as nInvCancel, " &
                         " isnull(GenAGItemMaster.nItGrp1,0) as nItGrp1, " &
                         " GenAGItemMaster.nItPrimaryCode, Day(Gen_AGInvMast.dDate) as ndDay  " &
                         " FROM Gen_AGInvItem INNER JOIN Gen_AGInvMast ON " &
                         " Gen_AGInvItem.nInvCode = Gen_AGInvMast.nInvCode "
        ' vbAll selects the plain day-range filter. It holds only when vnPay is 0 and both hours
        ' are 0.
        Dim vbAll As Boolean = False
        vbAll = (vnPay = 0 And vnFromTime = 0 And vnToTime = 0)

        ' nInvCancel != 1 treats NULL as not cancelled. When vbAll is false, no day-range
        ' condition is added here.
        Get_Print_Bill = vcMainSele & " INNER JOIN GenAGItemMaster ON " &
                         " Gen_AGInvItem.nItCode = GenAGItemMaster.nItCode where " &
                         " isnull(Gen_AGInvMast.nInvCancel,0) != 1 " &
                         IIf(vbAll, " and convert(datetime, convert(varchar,year(Gen_AGInvMast.dDate))+'-'" &
                         "+ convert(varchar,Month(Gen_AGInvMast.dDate))+'-'" &
                         "+convert(varchar,Day(Gen_AGInvMast.dDate))) " &
                         " between convert(datetime,'" & Format(pdST_DT, "yyyy-MM-dd") & "') and " &
                         " convert(datetime,'" & Format(pdED_DT, "yyyy-MM-dd") & "')", "")
        ' vbTimewise holds only when vnPay is 0 and both hours are above zero. If vnPay is
        ' nonzero, or only one hour is given, neither vbAll nor vbTimewise holds, and no date
        ' condition is added at all.
        Dim vbTimewise As Boolean = False
        vbTimewise = (vnPay = 0 And vnFromTime > 0 And vnToTime > 0)
        ' The time-wise range runs continuously from the start day at vnFromTime:00:00 to the end
        ' day at vnToTime:00:00, using minute resolution. For example, with hours 9 and 17, a bill
        ' at 17:00 on the end day matches, a bill at 17:01 does not, and overnight bills between
        ' the two days match. Discount rules: vnDisc above 0 with vnDiscType 0 matches that exact
        ' nDisc; vnDisc -1 keeps any positive discount; vnDiscType 1 keeps positive discounts of
        ' type 1.
        Get_Print_Bill = Get_Print_Bill & IIf(vbTimewise, " and convert(datetime, convert(varchar,year(Gen_AGInvMast.dDate))+'-'" &
                         "+ convert(varchar,Month(Gen_AGInvMast.dDate))+'-'" &
                         "+convert(varchar,Day(Gen_AGInvMast.dDate)) + ' '  " &
                         " + convert(varchar,datepart(HH,Gen_AGInvMast.dDate)) + ':' + " &
                         " convert(varchar,datepart(MI,Gen_AGInvMast.dDate)) + ':00'  ) " &
                         " between convert(datetime,'" & Format(pdST_DT, "yyyy-MM-dd") & " " & vnFromTime & ":00:00') and " &
                         " convert(datetime,'" & Format(pdED_DT, "yyyy-MM-dd") & " " & vnToTime & ":00:00')", "") _
                            & " and isnull(Gen_AGInvMast.nCompCode,1) = " & pnCompCode _
                            & IIf(vnDisc > 0 And vnDiscType = 0, " And Gen_AGInvMast.nDisc = " & vnDisc, "") _
                            & IIf(vnDisc = -1, " And Gen_AGInvMast.nDisc > 0 ", "") _
                            & IIf(vnDiscType = 1, " And Gen_AGInvMast.nDisc > 0 and isnull(Gen_AGInvMast.nDiscType,0) = 1 ", "") _
                           & IIf(vnStore > 0, " and Gen_AGInvMast.nSellStore = " & vnStore, "")
        ' With the default vnNegative of -1, no quantity filter is added. Any value of 0 or above
        ' keeps only lines with a quantity of zero or less.
        If vnNegative >= 0 Then
            Get_Print_Bill = Get_Print_Bill & " and Gen_AGInvItem.nQty <= 0 "
        End If
        If vnItCode > 0 Then
            Get_Print_Bill = Get_Print_Bill & " And Gen_AGInvItem.nItCode = " & vnItCode
        End If
        ' A positive vnType keeps invoices of that nInvType, with NULL treated as 0.
        If vnType > 0 Then
            Get_Print_Bill = Get_Print_Bill & " And isnull(Gen_AGInvMast.nInvType,0) = " & vnType
        End If
        ' The party name, mobile and e-mail filters each match a substring. Single quotes are
        ' doubled, as in Get_Item_Detail, and a NULL column compares as ''.
        If vcPartyName.Trim.Length > 0 Then
            Get_Print_Bill = Get_Print_Bill & " And isnull(Gen_AGInvMast.cPartyName,'') like '%" & vcPartyName.Replace("'", "''") & "%'"
        End If
        If vcMobile.Trim.Length > 0 Then
            Get_Print_Bill = Get_Print_Bill & " And isnull(Gen_AGInvMast.cMobileNo,'') like " &
                                     " '%" & vcMobile.Replace("'", "''") & "%'"
        End If
        If vcEmail.Trim.Length > 0 Then
            Get_Print_Bill = Get_Print_Bill & " And isnull(Gen_AGInvMast.cEmail,'') like " &
                                     "'%" & vcEmail.Replace("'", "''") & "%'"
        End If
        ' As in the shorter overloads, vnPay 1 keeps only invoices whose nPayOn is 2. Setting
        ' vnPay to 1 also switched off both date conditions above.
        If vnPay = 1 Then
            Get_Print_Bill = Get_Print_Bill & " And isnull(Gen_AGInvMast.nPayOn,0) = 2"
        End If
        ' A positive vnUserID keeps the invoices entered by that user, with NULL treated as 0. All
        ' rows are then ordered by invoice code.
        If vnUserID > 0 Then
            Get_Print_Bill = Get_Print_Bill & " And isnull(Gen_AGInvMast.nUserID,0) = " & vnUserID.ToString
        End If

        Get_Print_Bill = Get_Print_Bill & " ORder by  Gen_AGInvMast.nInvCode "

    End Function

    ''' <summary>
    ''' Returns one row per item, with the summed quantity and summed quantity × rate from
    ''' uncancelled invoices in the range for one company. For example, lines of 2 at 50 and 1 at 60
    ''' give nQty 3 and nTotSal 160. The inner join to GenAGItemMaster drops lines whose item is
    ''' missing.
    ''' </summary>
    Public Shared Function Get_Sales_Only(vdST_DT As Date, vdED_DT As Date, vnStore As Integer, vnCompCode As Integer, vnItCode As Double) As String
        Get_Sales_Only = "SELECT     Gen_AGInvItem.nItCode, sum(Gen_AGInvItem.nQty) as nQty, " &
                        " sum(Gen_AGInvItem.nQty * Gen_AGInvItem.nRate) as nTotSal" &
                        " FROM Gen_AGInvMast INNER JOIN Gen_AGInvItem ON " &
                        " Gen_AGInvMast.nInvCode = Gen_AGInvItem.nInvCode INNER JOIN " &
                        " GenAGItemMaster ON Gen_AGInvItem.nItCode = GenAGItemMaster.nItCode" &
                        " where " &
                        " isnull(Gen_AGInvMast.nInvCancel,0) = 0 and " & Get_Date_yyyyMMdd("Gen_AGInvMast.dDate", "") &
                        " BETWEEN Convert(Datetime,'" & vdST_DT.ToString("yyyy-MM-dd") & "') And " &
                        " Convert(Datetime,'" & vdED_DT.ToString("yyyy-MM-dd") & "') and " &
                        " Gen_AGInvMast.nCompCode = " & vnCompCode &
                        IIf(vnStore > 0, " and Gen_AGInvMast.nSellStore = " & vnStore, "") &
                        IIf(vnItCode > 0, " and Gen_AGInvItem.nItCode = " & vnItCode, "") &
                        " Group by Gen_AGInvItem.nItCode"
    End Function

    ''' <summary>
    ''' Returns uncancelled invoice lines one per row, with a line total that treats NULL quantity
    ''' or rate as 0. The group and invoice-type tables are LEFT OUTER JOINs, so they add no
    ''' filtering. dDate is selected twice, and the rows are ordered by invoice code.
    ''' </summary>
    Public Shared Function Get_Sales(vdST_DT As Date, vdED_DT As Date, vnStore As Integer, vnCompCode As Integer, vnItCode As Double) As String
        Get_Sales = "SELECT     Gen_AGInvItem.nItCode, Gen_AGInvItem.nQty, Gen_AGInvItem.nRate, " &
                        " (isnull(Gen_AGInvItem.nQty,0)*isnull(Gen_AGInvItem.nRate,0)) as nTotSal, Gen_AGInvMast.nInvCode, " &
                        " Gen_AGInvMast.nTableCode, Gen_AGInvMast.dDate,Gen_AGInvMast.dDate,isnull(Gen_AGInvMast.nDisc,0) as nDisc, " &
                        "  Gen_AGInvMast.nCompCode, Gen_AGInvMast.nSellStore, GenAGItemMaster.cItName, " &
                        "  isnull(Gen_AGInvMast.nDiscType,0) as nDiscType, GenAGItemMaster.nItPrimaryCode, GenAGItemPrimary.cItPrimary, " &
                        "  GenAGItemMaster.cItUnit, GenAGItemMaster.nLanding, GenAGItemMaster.nPrice  " &
                        "  FROM Gen_AGInvMast INNER JOIN Gen_AGInvItem ON Gen_AGInvMast.nInvCode = Gen_AGInvItem.nInvCode INNER JOIN " &
                        "  GenAGItemMaster ON Gen_AGInvItem.nItCode = GenAGItemMaster.nItCode LEFT OUTER JOIN " &
                        "  GenAGItemPrimary ON GenAGItemMaster.nItPrimaryCode = GenAGItemPrimary.nItPrimaryCode  LEFT OUTER JOIN " &
                        "  Gen_TortaLioType ON Gen_AGInvMast.nInvType = Gen_TortaLioType.nInvType  where " &
                        "  isnull(Gen_AGInvMast.nInvCancel,0) = 0 and " & Get_Date_yyyyMMdd("Gen_AGInvMast.dDate", "") &
                        " BETWEEN Convert(Datetime,'" & vdST_DT.ToString("yyyy-MM-dd") & "') And " &
                        " Convert(Datetime,'" & vdED_DT.ToString("yyyy-MM-dd") & "') and " &
                        " Gen_AGInvMast.nCompCode = " & vnCompCode &
                        IIf(vnStore > 0, " and Gen_AGInvMast.nSellStore = " & vnStore, "") &
                        IIf(vnItCode > 0, " and Gen_AGInvItem.nItCode = " & vnItCode, "") &
                        " Order by Gen_AGInvMast.nInvCode"
    End Function
    ''' <summary>
    ''' The same rows as Get_Sales, without the invoice-type join and without an ORDER BY, so the
    ''' row order is up to the server.
    ''' </summary>
    Public Shared Function Get_Sales_InvWise(vdST_DT As Date, vdED_DT As Date, vnStore As Integer, vnCompCode As Integer, vnItCode As Double) As String
        Get_Sales_InvWise = "SELECT     Gen_AGInvItem.nItCode, Gen_AGInvItem.nQty, Gen_AGInvItem.nRate, " &
                        " (isnull(Gen_AGInvItem.nQty,0)*isnull(Gen_AGInvItem.nRate,0)) as nTotSal, Gen_AGInvMast.nInvCode, " &
                        " Gen_AGInvMast.nTableCode, Gen_AGInvMast.dDate,Gen_AGInvMast.dDate,isnull(Gen_AGInvMast.nDisc,0) as nDisc, " &
                        "  Gen_AGInvMast.nCompCode, Gen_AGInvMast.nSellStore, GenAGItemMaster.cItName, " &
                        "  isnull(Gen_AGInvMast.nDiscType,0) as nDiscType, GenAGItemMaster.nItPrimaryCode, GenAGItemPrimary.cItPrimary, " &
                        "  GenAGItemMaster.cItUnit, GenAGItemMaster.nLanding, GenAGItemMaster.nPrice  " &
                        "  FROM Gen_AGInvMast INNER JOIN Gen_AGInvItem ON Gen_AGInvMast.nInvCode = Gen_AGInvItem.nInvCode INNER JOIN " &
                        "  GenAGItemMaster ON Gen_AGInvItem.nItCode = GenAGItemMaster.nItCode LEFT OUTER JOIN " &
                        "  GenAGItemPrimary ON GenAGItemMaster.nItPrimaryCode = GenAGItemPrimary.nItPrimaryCode where " &
                        "  isnull(Gen_AGInvMast.nInvCancel,0) = 0 and " & Get_Date_yyyyMMdd("Gen_AGInvMast.dDate", "") &
                        " BETWEEN Convert(Datetime,'" & vdST_DT.ToString("yyyy-MM-dd") & "') And " &
                        " Convert(Datetime,'" & vdED_DT.ToString("yyyy-MM-dd") & "') and " &
                        " Gen_AGInvMast.nCompCode = " & vnCompCode &
                        IIf(vnStore > 0, " and Gen_AGInvMast.nSellStore = " & vnStore, "") &
                        IIf(vnItCode > 0, " and Gen_AGInvItem.nItCode = " & vnItCode, "")
    End Function

    ''' <summary>
    ''' Returns purchase lines, linked to their master through nPOrd_No = nUcode, for a date range
    ''' and company. The vnStore filter matches the line's nLocation. The group is a LEFT OUTER
    ''' JOIN, so items without a group still appear.
    ''' </summary>
    Public Shared Function Get_Purchase(vdST_DT As Date, vdED_DT As Date, vnStore As Integer, vnCompCode As Integer, vnItCode As Double) As String
        Get_Purchase = "SELECT Gen_PurchaseMast_Pur.nUcode, Gen_PurchaseMast_Pur.nPartycode, " &
                        " Gen_PurchaseMast_Pur.cRef_no, Gen_PurchaseMast_Pur.dDate, " &
                        " Gen_PurchaseMast_Pur.nCompCode, GenAGItemMaster.cItName, Gen_PurchaseItem_Pur.nItCode, " &
                        " Gen_PurchaseItem_Pur.nQty, GenAGItemPrimary.cItPrimary, GenAGItemMaster.cItUnit, " &
                        " Gen_PurchaseItem_Pur.nLocation FROM Gen_PurchaseMast_Pur INNER JOIN " &
                        " Gen_PurchaseItem_Pur ON Gen_PurchaseMast_Pur.nUcode = Gen_PurchaseItem_Pur.nPOrd_No " &
                        " INNER JOIN GenAGItemMaster ON Gen_PurchaseItem_Pur.nItCode = GenAGItemMaster.nItCode " &
                        "LEFT OUTER JOIN " &
                         " GenAGItemPrimary ON GenAGItemMaster.nItPrimaryCode = GenAGItemPrimary.nItPrimaryCode" &
                        " where " &
                         Get_Date_yyyyMMdd("Gen_PurchaseMast_Pur.dDate", "") &
                        " BETWEEN Convert(Datetime,'" & vdST_DT.ToString("yyyy-MM-dd") & "') And " &
                        " Convert(Datetime,'" & vdED_DT.ToString("yyyy-MM-dd") & "') and " &
                        " Gen_PurchaseMast_Pur.nCompCode = " & vnCompCode &
                        IIf(vnStore > 0, " and Gen_PurchaseItem_Pur.nLocation = " & vnStore, "") &
                        IIf(vnItCode > 0, " and Gen_PurchaseItem_Pur.nItCode = " & vnItCode, "")
    End Function

    ''' <summary>
    ''' vnType chooses the direction relative to vnStore. 1 keeps transfers into vnStore, 2 keeps
    ''' transfers out of it, and any other value keeps transfers between all stores. For example,
    ''' store 5 with type 1 adds "nToStore = 5". The item filter applies only when the code is above
    ''' zero.
    ''' </summary>
    Public Shared Function Get_Transfer(vdST_DT As Date, vdED_DT As Date, vnStore As Integer, vnCompCode As Integer, vnItCode As Double, vnType As Integer) As String
        Get_Transfer = "SELECT Gen_StoreTransfer.nTransferCode, Gen_StoreTransfer.nFromStore, " &
                        " Gen_StoreTransfer.nToStore, Gen_StoreTransfer.nItCode, Gen_StoreTransfer.nQty, " &
                        " Gen_StoreTransfer.dDate, GenSalesStore.cSellStoreName AS cFromStore, " &
                        " GenSalesStore_1.cSellStoreName AS cToSter, GenAGItemMaster.cItName, GenAGItemMaster.cItDesc " &
                        " FROM Gen_StoreTransfer INNER JOIN GenAGItemMaster ON Gen_StoreTransfer.nItCode = " &
                        " GenAGItemMaster.nItCode INNER JOIN GenSalesStore ON Gen_StoreTransfer.nFromStore = " &
                        " GenSalesStore.nSellStore INNER JOIN GenSalesStore AS GenSalesStore_1 ON Gen_StoreTransfer.nToStore = " &
                        " GenSalesStore_1.nSellStore where " &
                        Get_Date_yyyyMMdd("Gen_StoreTransfer.dDate", "") &
                        " BETWEEN Convert(Datetime,'" & vdST_DT.ToString("yyyy-MM-dd") & "')" &
                        " AND Convert(Datetime,'" & vdED_DT.ToString("yyyy-MM-dd") & "') " &
                        IIf(vnType = 1, " AND Gen_StoreTransfer.nToStore = " & vnStore.ToString, IIf(vnType = 2, " AND Gen_StoreTransfer.nFromStore = " & vnStore.ToString, "")) &
                        IIf(vnItCode > 0, " And Gen_StoreTransfer.nItCode = " & vnItCode, "")
    End Function
    ''' <summary>
    ''' Lists stock-difference rows in the range for exactly vnStore. The store condition is always
    ''' added, even when vnStore is 0. The joins are LEFT OUTER JOINs, so rows with an unknown item
    ''' or store still appear with NULL names. The rows are ordered by difference code and then by
    ''' date.
    ''' </summary>
    Public Shared Function Get_Diff(vdST_DT As Date, vdED_DT As Date, vnStore As Integer, vnCompCode As Integer, vnItCode As Double) As String
        Get_Diff = "SELECT Gen_CALDEZODiff.nDiffCode, Gen_CALDEZODiff.nItCode, " &
                   " Gen_CALDEZODiff.dDate, Gen_CALDEZODiff.nQty, Gen_CALDEZODiff.nStoreCode,  " &
                   " Gen_CALDEZODiff.nUserID, Gen_CALDEZODiff.cReason, GenSalesStore.cSellStoreName,  " &
                   " GenAGItemMaster.cItName, GenAGItemMaster.cItUnit FROM  " &
                   " Gen_CALDEZODiff LEFT OUTER JOIN GenAGItemMaster ON Gen_CALDEZODiff.nItCode =  " &
                   " GenAGItemMaster.nItCode LEFT OUTER JOIN GenSalesStore ON  " &
                   " Gen_CALDEZODiff.nStoreCode = GenSalesStore.nSellStore LEFT OUTER JOIN " &
                  " Gen_TortaLioUser ON Gen_CALDEZODiff.nUserID = Gen_TortaLioUser.nUserID  " &
                  " where " &
                  Get_Date_yyyyMMdd("Gen_CALDEZODiff.dDate", "") &
                  " BETWEEN Convert(Datetime,'" & vdST_DT.ToString("yyyy-MM-dd") & "')" &
                  " AND Convert(Datetime,'" & vdED_DT.ToString("yyyy-MM-dd") & "') " &
                    " AND Gen_CALDEZODiff.nStoreCode = " & vnStore.ToString & "" &
                    IIf(vnItCode > 0, " And Gen_CALDEZODiff.nItCode = " & vnItCode, "") &
                    " Order by Gen_CALDEZODiff.nDiffCode, Gen_CALDEZODiff.dDate "
    End Function

    ''' <summary>
    ''' Lists disposal rows in the range for one company, with optional store and item filters. The
    ''' group is a LEFT OUTER JOIN, so an item without a group still appears, with a NULL
    ''' cItPrimary.
    ''' </summary>
    Public Shared Function Get_Dispose_Mat(vdST_DT As Date, vdED_DT As Date, vnStore As Integer, vnCompCode As Integer, vnItCode As Double) As String
        Get_Dispose_Mat = "SELECT GenTortaLio_MatDispo.nDisposeCode, GenTortaLio_MatDispo.dDisposeDate, " &
                        " GenTortaLio_MatDispo.nItCode, GenTortaLio_MatDispo.cReson,  " &
                        " GenTortaLio_MatDispo.nQty, GenTortaLio_MatDispo.nSellStore, GenAGItemMaster.cItName, " &
                        " GenAGItemMaster.cItUnit, GenAGItemPrimary.cItPrimary FROM GenTortaLio_MatDispo INNER JOIN " &
                        " GenAGItemMaster ON GenTortaLio_MatDispo.nItCode = GenAGItemMaster.nItCode LEFT OUTER JOIN " &
                        " GenAGItemPrimary ON GenAGItemMaster.nItPrimaryCode = GenAGItemPrimary.nItPrimaryCode " &
                        " where " &
                        Get_Date_yyyyMMdd("GenTortaLio_MatDispo.dDisposeDate", "") &
                        " BETWEEN Convert(Datetime,'" & vdST_DT.ToString("yyyy-MM-dd") & "') And " &
                        " Convert(Datetime,'" & vdED_DT.ToString("yyyy-MM-dd") & "') and " &
                        " GenTortaLio_MatDispo.nCompCode = " & vnCompCode &
                        IIf(vnStore > 0, " and GenTortaLio_MatDispo.nSellStore = " & vnStore, "") &
                        IIf(vnItCode > 0, " and GenTortaLio_MatDispo.nItCode = " & vnItCode, "")
    End Function
    ''' <summary>
    ''' Reads the material issue table under the disposal alias, and renames nIssueCode and
    ''' dIssueDate to nDisposeCode and dDisposeDate. The result therefore has the same column names
    ''' as Get_Dispose_Mat, and one reader can handle both.
    ''' </summary>
    Public Shared Function Get_Issue_Mat(vdST_DT As Date, vdED_DT As Date, vnStore As Integer, vnCompCode As Integer, vnItCode As Double) As String
        Get_Issue_Mat = "SELECT GenTortaLio_MatDispo.nIssueCode as nDisposeCode, GenTortaLio_MatDispo.dIssueDate as dDisposeDate, " &
                        " GenTortaLio_MatDispo.nItCode, GenTortaLio_MatDispo.cReson,  " &
                        " GenTortaLio_MatDispo.nQty, GenTortaLio_MatDispo.nSellStore, GenAGItemMaster.cItName, " &
                        " GenAGItemMaster.cItUnit, GenAGItemPrimary.cItPrimary FROM " &
                        " GenTortaLio_MatIssue as GenTortaLio_MatDispo INNER JOIN " &
                        " GenAGItemMaster ON GenTortaLio_MatDispo.nItCode = GenAGItemMaster.nItCode LEFT OUTER JOIN " &
                        " GenAGItemPrimary ON GenAGItemMaster.nItPrimaryCode = GenAGItemPrimary.nItPrimaryCode " &
                        " where " &
                        Get_Date_yyyyMMdd("GenTortaLio_MatDispo.dIssueDate", "") &
                        " BETWEEN Convert(Datetime,'" & vdST_DT.ToString("yyyy-MM-dd") & "') And " &
                        " Convert(Datetime,'" & vdED_DT.ToString("yyyy-MM-dd") & "') and " &
                        " GenTortaLio_MatDispo.nCompCode = " & vnCompCode &
                        IIf(vnStore > 0, " and GenTortaLio_MatDispo.nSellStore = " & vnStore, "") &
                        IIf(vnItCode > 0, " and GenTortaLio_MatDispo.nItCode = " & vnItCode, "")
    End Function
    ''' <summary>
    ''' Reads the production table with the same aliasing, mapping nProCode to nDisposeCode, so the
    ''' result matches the Get_Dispose_Mat column layout.
    ''' </summary>
    Public Shared Function Get_Production(vdST_DT As Date, vdED_DT As Date, vnStore As Integer, vnCompCode As Integer, vnItCode As Double) As String
        Get_Production = "SELECT GenTortaLio_MatDispo.nProCode as nDisposeCode, GenTortaLio_MatDispo.dIssueDate as dDisposeDate, " &
                        " GenTortaLio_MatDispo.nItCode, GenTortaLio_MatDispo.cReson,  " &
                        " GenTortaLio_MatDispo.nQty, GenTortaLio_MatDispo.nSellStore, GenAGItemMaster.cItName, " &
                        " GenAGItemMaster.cItUnit, GenAGItemPrimary.cItPrimary FROM " &
                        " GenTortaLio_Pro as GenTortaLio_MatDispo INNER JOIN " &
                        " GenAGItemMaster ON GenTortaLio_MatDispo.nItCode = GenAGItemMaster.nItCode LEFT OUTER JOIN " &
                        " GenAGItemPrimary ON GenAGItemMaster.nItPrimaryCode = GenAGItemPrimary.nItPrimaryCode " &
                        " where " &
                        Get_Date_yyyyMMdd("GenTortaLio_MatDispo.dIssueDate", "") &
                        " BETWEEN Convert(Datetime,'" & vdST_DT.ToString("yyyy-MM-dd") & "') And " &
                        " Convert(Datetime,'" & vdED_DT.ToString("yyyy-MM-dd") & "') and " &
                        " GenTortaLio_MatDispo.nCompCode = " & vnCompCode &
                        IIf(vnStore > 0, " and GenTortaLio_MatDispo.nSellStore = " & vnStore, "") &
                        IIf(vnItCode > 0, " and GenTortaLio_MatDispo.nItCode = " & vnItCode, "")
    End Function
    ''' <summary>
    ''' Works in two phases. It first runs a batch that drops and recreates
    ''' dbo.Gen_Inv_Item_Wise_Total_ with GlbUserCode appended, filling it with per-item sales
    ''' totals and quantities. It then returns a SELECT that reads that table. The returned text
    ''' must be run before the same user calls this again, because a second call replaces the table
    ''' that the first SELECT reads.
    ''' </summary>
    Public Shared Function Get_Sale_ItemWise(pdST_DT As Date, pdED_DT As Date, pnCompCode As Integer, vnItCode As Double, vnSaleStore As Integer, vnCompCode As Integer, Optional vnUserID As Integer = 0, Optional vnGroupWise As Integer = 0, Optional vnGroupTotal As Boolean = False) As String
        ' The batch drops the table only if sysobjects shows it exists as a user table, so a first
        ' call does not fail on DROP. SELECT … INTO then creates the table afresh from uncancelled
        ' invoices for pnCompCode in the day range. A NULL company counts as 1, and the store and
        ' user filters are optional.
        Dim vcMainSele As String = "if (SELECT Count(*) FROM dbo.sysobjects WHERE Name = 'Gen_Inv_Item_Wise_Total_" & GlbUserCode & "' AND " &
                        " Objectproperty(id,N'IsUserTable') = 1) > 0 " &
                        " begin " &
                            " DROP Table [dbo].[Gen_Inv_Item_Wise_Total_" & GlbUserCode & "];" &
                        " end " &
                        " SELECT SUM(ISNULL(dbo.Gen_AGInvItem.nQty, 0) * " &
                        " ISNULL(dbo.Gen_AGInvItem.nRate, 0)) AS nTotal, " &
                        " dbo.Gen_AGInvItem.nItCode, " &
                        " isnull(sum(ISNULL(dbo.Gen_AGInvItem.nQty, 0)),0) as nQty " &
                        " into dbo.Gen_Inv_Item_Wise_Total_" & GlbUserCode & " FROM dbo.Gen_AGInvItem INNER JOIN " &
                        " dbo.Gen_AGInvMast ON dbo.Gen_AGInvItem.nInvCode = " &
                        " dbo.Gen_AGInvMast.nInvCode " &
                        " WHERE " &
                        " (ISNULL(dbo.Gen_AGInvMast.nInvCancel, 0) = 0) " &
                        " AND (ISNULL(dbo.Gen_AGInvMast.nCompCode, 1) = " & pnCompCode & ") " &
                              IIf(vnSaleStore > 0, " and Gen_AGInvMast.nSellStore = " & vnSaleStore, "") &
                              IIf(vnUserID > 0, " and Gen_AGInvMast.nUserID = " & vnUserID, "") &
                               " And " & Get_Date_yyyyMMdd("Gen_AGInvMast.dDate", "") &
                                " between Convert(Datetime,'" & pdST_DT.ToString("yyyy-MM-dd") & "') " &
                                " And convert(Datetime,'" & pdED_DT.ToString("yyyy-MM-dd") & "')" &
                        " GROUP BY dbo.Gen_AGInvItem.nItCode "
        Dim vl As New clsTestDataSet
        ' The Boolean returned by call_datset is not checked, so the text is returned whether or
        ' not the work table was rebuilt.
        vl.call_datset(vcMainSele, " ", " ", 0)
        Dim vsTotalQty As String = ""
        ' A correlated subquery that picks up this item's total from the work table, with 0 when
        ' the item had no sales. Items without sales therefore still appear, with 0 totals.
        vsTotalQty = "isnull((SELECT sum(B.nTotal) FROM  Gen_Inv_Item_Wise_Total_" & GlbUserCode & " as B where B.nItCode = GenAGItemMaster.nItCode),0)"
        Dim vsQty As String = ""
        vsQty = "isnull((SELECT sum(B.nQty) FROM  Gen_Inv_Item_Wise_Total_" & GlbUserCode & " as B where B.nItCode = GenAGItemMaster.nItCode),0)"
        Dim vcTotalNet As String = ""
        vcTotalNet = vsTotalQty & " - (case when Gen_AGInvMast.nDisc > 0 then case when isnull(Gen_AGInvMast.nDiscType,0) = 0 then Round(((" & vsTotalQty & " * Gen_AGInvMast.nDisc)/100),0) else Gen_AGInvMast.nDisc end " &
                      " else 0 end)"

        Dim vsTotal As String = ""
        ' vsTotal is the same expression as vsTotalQty, so the columns nTotal1 and nTotal always
        ' hold the same value.
        vsTotal = "isnull((SELECT sum(B.nTotal) FROM  Gen_Inv_Item_Wise_Total_" & GlbUserCode & " as B where B.nItCode = GenAGItemMaster.nItCode),0)"

        Get_Sale_ItemWise = ""
        ' With vnGroupWise 0, each item is joined to its store through GenSalesStore, and to its
        ' group through GenAGItemPrimary under the alias ItGrp. Both joins are inner, so items
        ' lacking either are dropped. The other branch joins only the group.
        If vnGroupWise = 0 Then
            Get_Sale_ItemWise = "SELECT GenAGItemMaster.cItName, " & vsQty & " as nQty, " & vsTotal & " as nTotal1 , " & vsTotalQty & " as nTotal, " &
                               " GenAGItemMaster.nItCode, isnull(GenAGItemMaster.cItUnit,'') as cItUnit, " &
                               " isnull(GenAGItemMaster.cItDesc,'') as cItDesc, " &
                               " GenAGItemMaster.nItPrimaryCode as nItPrimaryCode, " &
                               " isnull(GenAGItemMaster.nPrice,0) as nPrice, " &
                               " isnull(GenAGItemMaster.nLanding,0) as nLanding, " &
                               " GenAGItemPrimary.cSellStoreName as cItPrimary, " &
                               " GenAGItemMaster.nItGrp1,ItGrp.cItPrimary AS cGrp1 " &
                               " FROM GenAGItemMaster INNER JOIN " &
                               " GenSalesStore AS GenAGItemPrimary ON GenAGItemMaster.nItPrimaryCode = " &
                               " GenAGItemPrimary.nSellStore INNER JOIN GenAGItemPrimary AS ItGrp ON " &
                               " GenAGItemMaster.nItGrp1 = ItGrp.nItPrimaryCode "
        Else
            Get_Sale_ItemWise = "SELECT GenAGItemMaster.cItName, " & vsQty & " as nQty, " & vsTotal & " as nTotal1 , " & vsTotalQty & " as nTotal, " &
                                " GenAGItemMaster.nItCode, isnull(GenAGItemMaster.cItUnit,'') as cItUnit, " &
                                " isnull(GenAGItemMaster.cItDesc,'') as cItDesc, " &
                                " GenAGItemMaster.nItPrimaryCode, " &
                                " isnull(GenAGItemMaster.nPrice,0) as nPrice, " &
                                " isnull(GenAGItemMaster.nLanding,0) as nLanding, " &
                                " GenAGItemPrimary.cItPrimary ,GenAGItemMaster.nItGrp1 " &
                               " FROM GenAGItemMaster INNER JOIN GenAGItemPrimary ON GenAGItemMaster.nItGrp1 = " &
                               " GenAGItemPrimary.nItPrimaryCode "
        End If
        ' vnGroupTotal replaces whichever select was built above. Rows stay one per item, because
        ' there is no GROUP BY, but they are labelled with the group name, and nItGrp1 is returned
        ' as nItCode. Any summing per group is left to the reader.
        If vnGroupTotal Then

            Get_Sale_ItemWise = "SELECT GenAGItemPrimary.cItPrimary as cItName, " & vsQty & "  as nQty, " & vsTotal & "  as nTotal1 , " & vsTotalQty & " as nTotal, " &
                                " GenAGItemMaster.nItGrp1 as nItCode, " &
                                " isnull(GenAGItemPrimary.cItPrimary ,'') as cItDesc, " &
                                " GenAGItemMaster.nItPrimaryCode  " &
                               " FROM GenAGItemMaster INNER JOIN GenAGItemPrimary ON GenAGItemMaster.nItGrp1 = " &
                               " GenAGItemPrimary.nItPrimaryCode "
        End If
        Dim vcCrit As String = ""
        vcCrit = ""
        ' The item filter is the only part that starts a WHERE clause here.
        If vnItCode > 0 Then
            vcCrit = " Where GenAGItemMaster.nItCode = " & vnItCode
        End If
        Get_Sale_ItemWise = Get_Sale_ItemWise & vcCrit
        ' A positive vnSaleStore is compared with the item's nItPrimaryCode, not with the invoice
        ' store used in the work table batch.
        If vnSaleStore > 0 Then
            Get_Sale_ItemWise = Get_Sale_ItemWise & " And GenAGItemMaster.nItPrimaryCode = " & vnSaleStore
        End If

        ' The rows are ordered by item code, whichever of the three select shapes was chosen.
        Get_Sale_ItemWise = Get_Sale_ItemWise & " order by GenAGItemMaster.nItCode"

    End Function

    ''' <summary>
    ''' Returns one row per uncancelled invoice, newest code first. nGross1 is the sum of quantity ×
    ''' rate over the invoice's lines. The inner join to the invoice-type table drops invoices whose
    ''' nInvType has no match. Tables are a LEFT OUTER JOIN, so invoices with no table get
    ''' cTableName ''.
    ''' </summary>
    Public Shared Function Get_All_InvoiceList(vnInvID As Double, pdST_DT As Date, pdED_DT As Date, pnCompCode As Integer, Optional vnTableCode As Integer = 0, Optional vnDiscCode As Integer = 0, Optional vnItCode As Double = 0, Optional vnStoreCode As Double = 0, Optional vnUserID As Double = 0, Optional vnSaleType As Integer = 0) As String
        Get_All_InvoiceList = ""
        Dim vcCriteria As String = ""
        Dim vsGross As String = ""
        ' A correlated subquery over the invoice's own lines, with 0 when the invoice has none. It
        ' is reused three times in the select list, so a change here affects nGross1 and both
        ' places in the SalTotal formula.
        vsGross = "isnull((Select sum(a.nQty * a.nRate) from Gen_AGInvItem as a where a.nInvCode = Gen_AGInvMast.nInvCode),0)"
        ' SalTotal subtracts the discount from the gross. With nDiscType 0, nDisc is a percentage
        ' rounded to whole units; for example, gross 1234 with 10 gives 1234 − 123 = 1111. With
        ' any other type, nDisc is a flat amount; for example, 1234 with 100 gives 1134. A zero or
        ' NULL nDisc subtracts nothing.
        Get_All_InvoiceList = "SELECT    isnull(Gen_AGInvMast.nDelivery,0) as nDelivery, isnull(Gen_AGInvMast.nCancel,0) as nCancel," &
                              "isnull(Gen_AGInvMast.nCancel,0) as nCancel,isnull(nPayOn,0) as nPayOn," &
                              "isnull(Gen_AGInvMast.nYSrNo,0) as nYSrNo,Gen_AGInvMast.nInvCode, Gen_AGInvMast.nTableCode, Gen_AGInvMast.dDate, " &
                              " isnull(Gen_AGInvMast.nCash,0) as nCash, isnull(Gen_AGInvMast.nCredit,0) as nCredit, " &
                              " isnull(Gen_AGInvMast.nOther,0) as nOther, isnull(nStax,0) as nStax, Gen_AGInvMast.nDisc," &
                              "isnull(Gen_AGInvMast.nDiscType,0) as nDiscType,isnull(Gen_AGInvMast.nInvType,1) as nInvType, " &
                              " isnull(Gen_AGInvMast.nVat,0) as nVAT, isnull(Gen_AGInvMast.nAVat,0) as nAVAT, " &
                              " " & vsGross & " As nGross1 ," & vsGross &
                              " - (case when Gen_AGInvMast.nDisc > 0 then case when isnull(Gen_AGInvMast.nDiscType,0) = 0 then Round(((" & vsGross & " * Gen_AGInvMast.nDisc)/100),0) else Gen_AGInvMast.nDisc end " &
                              " else 0 end) as SalTotal, " &
                              " Gen_AGInvMast.nOhter,isnull(nInvCancel,0) as nInvCancel ,isnull(GenAGTable.cTableName,'') as cTableName " &
                              " ,Gen_TortaLioType.cInvType FROM Gen_AGInvMast INNER JOIN Gen_TortaLioType ON " &
                              "  Gen_AGInvMast.nInvType = Gen_TortaLioType.nInvType LEFT OUTER JOIN GenAGTable ON " &
                              " Gen_AGInvMast.nTableCode = GenAGTable.nTableCode Where isnull(Gen_AGInvMast.nInvCancel,0) = 0 "
        Dim vsWhere As String = ""
        ' Giving an invoice ID does not bypass the other conditions. Both branches below still add
        ' the same date range and company test, so the range must cover that invoice's date.
        If vnInvID > 0 Then
            vsWhere = " " &
                       " And Gen_AGInvMast.nInvCode = " & vnInvID
        End If
        If vsWhere.Trim.Length > 0 Then
            vsWhere = vsWhere & " and  convert(datetime, convert(varchar,year(Gen_AGInvMast.dDate))+'-'" &
                                 "+ convert(varchar,Month(Gen_AGInvMast.dDate))+'-'" &
                                 "+convert(varchar,Day(Gen_AGInvMast.dDate))) " &
                                 " between convert(datetime,'" & Format(pdST_DT, "yyyy-MM-dd") & "') and " &
                                 " convert(datetime,'" & Format(pdED_DT, "yyyy-MM-dd") & "') and isnull(Gen_AGInvMast.nCompCode,1) = " & pnCompCode
        Else
            vsWhere = vsWhere & " AND  convert(datetime, convert(varchar,year(Gen_AGInvMast.dDate))+'-'" &
                                 "+ convert(varchar,Month(Gen_AGInvMast.dDate))+'-'" &
                                 "+convert(varchar,Day(Gen_AGInvMast.dDate))) " &
                                 " between convert(datetime,'" & Format(pdST_DT, "yyyy-MM-dd") & "') and " &
                                 " convert(datetime,'" & Format(pdED_DT, "yyyy-MM-dd") & "') and isnull(Gen_AGInvMast.nCompCode,1) = " & pnCompCode

        End If
        ' Each remaining filter applies only when its argument is above zero. vnDiscCode is
        ' compared with the nDisc value itself.
        If vnUserID > 0 Then
            vsWhere = vsWhere & " and isnull(Gen_AGInvMast.nUserID,0) = " & vnUserID
        End If
        If vnSaleType > 0 Then
            vsWhere = vsWhere & " and isnull(Gen_AGInvMast.nInvType,0) = " & vnSaleType
        End If
        If vnTableCode > 0 Then
            vsWhere = vsWhere & " and Gen_AGInvMast.nTableCode = " & vnTableCode
        End If
        If vnDiscCode > 0 Then
            vsWhere = vsWhere & " and Gen_AGInvMast.nDisc = " & vnDiscCode
        End If
        If vnStoreCode > 0 Then
            vsWhere = vsWhere & " and isnull(Gen_AGInvMast.nSellStore,0) = " & vnStoreCode
        End If
        vcCriteria = vcCriteria & vsWhere

        ' Descending invoice code puts the most recently numbered invoices first.
        Get_All_InvoiceList = Get_All_InvoiceList & vcCriteria & " ORder by Gen_AGInvMast.nInvCode DESC"

    End Function
    ''' <summary>
    ''' Returns every consumption line, with no WHERE. It includes the master item's description as
    ''' MastItem, the line item's description from the GenAGItemMaster_1 alias, and the linked
    ''' invoice's date. The nested join pairs lines with their items before attaching them to the
    ''' master, so lines whose item is missing are dropped.
    ''' </summary>
    Public Shared Function Get_AllConsumedMat(pdST_DT As Date, pdED_DT As Date, pnCompCode As Integer, vnItCode As Double) As String
        Get_AllConsumedMat = "SELECT Gen_TortaLioConsumtionItem.nItCode, Gen_TortaLioConsumtionItem.nQty, " &
            " Gen_TortaLioConsumtionItem.nConsumtion, Gen_TortaLioConsumtionItem.nConsumtionItem, " &
            " Gen_TortaLioConsumtionMast.nInvCode, Gen_TortaLioConsumtionMast.nItCode AS MastCode, " &
            " GenAGItemMaster.cItDesc AS MastItem, GenAGItemMaster_1.cItDesc, Gen_AGInvMast.dDate " &
            " FROM GenAGItemMaster INNER JOIN Gen_TortaLioConsumtionMast ON GenAGItemMaster.nItCode = " &
            " Gen_TortaLioConsumtionMast.nItCode INNER JOIN Gen_TortaLioConsumtionItem INNER JOIN " &
            " GenAGItemMaster AS GenAGItemMaster_1 ON Gen_TortaLioConsumtionItem.nItCode = GenAGItemMaster_1.nItCode ON " &
            " Gen_TortaLioConsumtionMast.nConsumtion = Gen_TortaLioConsumtionItem.nConsumtion INNER JOIN " &
            " Gen_AGInvMast ON Gen_TortaLioConsumtionMast.nInvCode = Gen_AGInvMast.nInvCode "
    End Function

    ''' <summary>
    ''' Returns item master rows with tax, discount, minimum-quantity and deposit columns, where
    ''' NULLs come back as 0 or ''. A vnGrpCode of 0 keeps every item whose nItPrimaryCode is
    ''' non-zero, with NULL counted as 0. Any other value keeps only that code. Get_AllMaterial
    ''' returns the complementary rows.
    ''' </summary>
    Public Shared Function Get_AllItemMaster_CodeItem(Optional vnGrpCode As Integer = 0) As String
        Get_AllItemMaster_CodeItem = "SELECT cItName, nItCode, cItDesc, nItPrimaryCode, nPrice, " &
                        " nLanding, isnull(nitGrp1,0) as nitGrp1," &
                        " isnull(cHSNCode,'') as cHSNCode, " &
                        " isnull(nSGST,0) as nSGST, " &
                        " isnull(nCGST,0) as nCGST, " &
                        " isnull(nDisc1,0) as nDisc1,  " &
                        " isnull(nIGST,0) as nIGST, isnull(nCess,0) as nCess, " &
                        " isnull(nACSGST,0) as nACSGST, " &
                        " isnull(nACCGST,0) as nACCGST, " &
                        " isnull(nACCess,0) as nACCess, " &
                        " isnull(nMOQ,0) as nMOQ, " &
                        " isnull(nMinQty,0) as nMinQty, isnull(nDeposit,0) as nDeposit " &
                        " FROM GenAGItemMaster "
        Dim vsGrpCri As String = ""
        If vnGrpCode = 0 Then
            vsGrpCri = " where isnull(nItPrimaryCode,0) <> 0 "
        Else
            vsGrpCri = " where isnull(nItPrimaryCode,0) =" & vnGrpCode
        End If
        ' The same GenPrimaryStore row count as in Get_Item_Detail. A failed call leaves vPrimCnt
        ' at 0, and the store condition is then skipped.
        Dim voData As New clsTestDataSet
        Dim vPrimCnt As Integer = 0
        If voData.call_datset("Select nItPrimaryCode from GenPrimaryStore", " ", " ", 0) Then
            vPrimCnt = voData.TempDataset.Tables(0).Rows.Count
        End If

        ' The store condition compares nItPrimaryCode directly with GlbSalesStore. For example,
        ' with store 2 and group code 0, the text gains "where isnull(nItPrimaryCode,0) <> 0  and
        ' nItPrimaryCode = 2".
        Get_AllItemMaster_CodeItem = Get_AllItemMaster_CodeItem & vsGrpCri _
            & IIf(GlbSalesStore > 0 And vPrimCnt > 0, " and nItPrimaryCode = " & GlbSalesStore & "", "") _
            & " order by cItName "
    End Function
    ''' <summary>
    ''' Like Get_AllItemMaster_CodeItem, but it selects by nitGrp1 instead of nItPrimaryCode. A
    ''' vnOnlyMaster of 1 adds the two image columns to the select list.
    ''' </summary>
    Public Shared Function Get_AllItemMaster(Optional vnGrpCode As Integer = 0, Optional vnOnlyMaster As Integer = 0) As String

        ' The IIf fragment opens with its own comma, and the next piece opens with ",nPrice". The
        ' select list therefore stays well formed whether or not the image columns are included.
        Get_AllItemMaster = "SELECT cItName, nItCode, cItDesc, nItPrimaryCode " &
                            IIf(vnOnlyMaster = 1, " , cItImage, cItImageBig ", "") &
                            ",nPrice, " &
                        " nLanding, isnull(nitGrp1,0) as nitGrp1," &
                        " isnull(cHSNCode,'') as cHSNCode, " &
                        " isnull(nSGST,0) as nSGST, " &
                        " isnull(nCGST,0) as nCGST, " &
                        " isnull(nDisc1,0) as nDisc1,  " &
                        " isnull(nIGST,0) as nIGST, isnull(nCess,0) as nCess, " &
                        " isnull(nACSGST,0) as nACSGST, " &
                        " isnull(nACCGST,0) as nACCGST, " &
                        " isnull(nACCess,0) as nACCess, " &
                        " isnull(nMOQ,0) as nMOQ, " &
                        " isnull(nMinQty,0) as nMinQty, isnull(nDeposit,0) as nDeposit " &
                        " FROM GenAGItemMaster "
        Dim vsGrpCri As String = ""
        If vnGrpCode = 0 Then
            vsGrpCri = " where isnull(nitGrp1,0) <> 0 "
        Else
            vsGrpCri = " where isnull(nitGrp1,0) =" & vnGrpCode
        End If
        Dim voData As New clsTestDataSet
        Dim vPrimCnt As Integer = 0
        If voData.call_datset("Select nItPrimaryCode from GenPrimaryStore", " ", " ", 0) Then
            vPrimCnt = voData.TempDataset.Tables(0).Rows.Count
        End If

        ' Here the current store goes through the GenPrimaryStore mapping rather than a direct
        ' comparison. For example, with store 2 and mappings (group 10 to store 2) and (group 11
        ' to store 3), only group-10 items remain.
        Get_AllItemMaster = Get_AllItemMaster & vsGrpCri &
            IIf(GlbSalesStore > 0 And vPrimCnt > 0, " and nItGrp1 in " &
                        " (Select nItPrimaryCode from GenPrimaryStore where nSellStore = " & GlbSalesStore & ")", "") _
                        & " order by cItName "
    End Function
    ''' <summary>
    ''' Returns the items whose nItPrimaryCode is 0 or NULL, which are exactly the rows that
    ''' Get_AllItemMaster_CodeItem drops by default. The list is ordered by name.
    ''' </summary>
    Public Shared Function Get_AllMaterial() As String
        Get_AllMaterial = "SELECT cItName, nItCode, cItDesc, nItPrimaryCode, cItImage, cItImageBig, nPrice, " &
                        " nLanding FROM GenAGItemMaster where isnull(nItPrimaryCode,0) = 0 order by cItName"

    End Function
    ''' <summary>
    ''' Returns all lines of one invoice with their item names. The inner join drops lines whose
    ''' item is missing, and there is no ORDER BY.
    ''' </summary>
    Public Shared Function Get_All_Invoice_Item(vnInvId As Double) As String
        Get_All_Invoice_Item = "SELECT     Gen_AGInvItem.nInvItemCode, Gen_AGInvItem.nInvCode, " &
                                " Gen_AGInvItem.nOrderCode, Gen_AGInvItem.nItCode, Gen_AGInvItem.nQty, Gen_AGInvItem.nPrint, " &
                                " Gen_AGInvItem.nRate, Gen_AGInvItem.cComment, Gen_AGInvItem.nStatus, GenAGItemMaster.cItName " &
                                " FROM Gen_AGInvItem INNER JOIN GenAGItemMaster ON Gen_AGInvItem.nItCode = " &
                                " GenAGItemMaster.nItCode " &
                                " where Gen_AGInvItem.nInvCode = " & vnInvId
    End Function

End Class
