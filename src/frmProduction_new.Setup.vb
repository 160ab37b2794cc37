' Sets up the data and grids for a production-order form: it loads order items and their material
' needs, shows them in two read-only DataGrids, and fills the factory, material and alternate-item
' pickers. Refresh_Form runs on Load and sets the required order. It resets the connection, builds
' the item and material DataSets, and only then lays out the grids that bind to them. Form-level
' fields such as DSItemDetail, DSMItemDetail, DT_Item, nCompCode and ADDEDIT carry state between
' these methods and the form's other code. Choosing a pending indent through the indent box
' reloads DT_Item and re-binds the item grid.
Imports System.Data.SqlClient
Partial Public Class frmProduction_new
    Inherits System.Windows.Forms.Form

#Region "Method Declaration"

    ''' <summary>
    ''' Loads the production item lines of one order for one company, joined to the item master for
    ''' the unit. The result replaces DSItemDetail, whose first table Set_OrderItem binds to, so
    ''' this must run before that method. The default view is locked against add, edit and delete
    ''' because the grid only displays these rows. With both arguments 0, as Refresh_Form passes,
    ''' the filter asks for order 0 of company 0.
    ''' </summary>
    Private Sub Create_Item_Stru(Optional ByVal vnProNo As Double = 0, Optional ByVal vnCompCode As Double = 0)
        Dim Strsql As String = ""
        Dim objData As New clsTestDataSet

        ' Both keys are Doubles turned into text and joined into the WHERE clause, so the query
        ' matches on their plain numeric form, e.g. order 15 becomes "nProOrd_No = 15".
        Strsql = " SELECT Gen_ProductionItem_Pro.nUcode, " & _
                 " Gen_ProductionItem_Pro.nQty, GenItemMaster.nItCode , " & _
                 " Convert(varchar,GenItemMaster.nItCode) as cItemCode, " & _
                 " Gen_ProductionItem_Pro.cItDesc, GenItemMaster.cItUnit, " & _
                 " Gen_ProductionItem_Pro.nSendQty, Gen_ProductionItem_Pro.nRound , " & _
                 " Gen_ProductionItem_Pro.nFactCode  " & _
                 " FROM Gen_ProductionItem_Pro , GenAGItemMaster as GenItemMaster " & _
                 " Where Gen_ProductionItem_Pro.nItCode = GenItemMaster.nItCode " & _
                 " and Gen_ProductionItem_Pro.nProOrd_No = " & vnProNo.ToString & " and Gen_ProductionItem_Pro.nCompCode = " & vnCompCode.ToString

        DSItemDetail = New DataSet
        objData.call_datset(Strsql, "OrderItem", " ", 0)
        DSItemDetail = objData.TempDataset

        With DSItemDetail.Tables(0).DefaultView
            .AllowDelete = False
            .AllowEdit = False
            .AllowNew = False
        End With
    End Sub

    ''' <summary>
    ''' Reads godown stock movements (quantity, godown, rack, date) for an order. The read runs on
    ''' the caller's connection and transaction, so it sees rows that transaction has not yet
    ''' committed. It returns True on success. On any exception it shows the message and returns
    ''' False, so callers must check the result before using DT_Qty1.
    ''' </summary>
    Private Function create_God_Trn_Stru(ByVal SqlConn As SqlConnection, ByVal SqlTrn As SqlTransaction, Optional ByVal nOrd As Double = 0) As Boolean
        Try
            Dim objData As SqlDataAdapter
            Dim objCmd As SqlCommand
            Dim TsDs As DataSet
            Dim strSql As String
            ' An order number of 0 filters on nOrderNo = -1 instead of on nOrd. The company filter
            ' comes from the form's nCompCode field, not from a parameter.
            If nOrd = 0 Then
                strSql = "SELECT GenGodown_Trn.nUcode , GenGodown_Trn.nGDCode , " & vbCrLf & _
                         "GenGodown.cGodownName , " & vbCrLf & _
                         " GenGodown_Trn.nQty , GenGodown_Trn.nType , GenGodown_Trn.nOrderNo , " & vbCrLf & _
                         " GenGodown_Trn.nItCode , GenReckMaster.cRackName , " & vbCrLf & _
                         " GenGodown_Trn.nCompCode, " & _
                         "GenGodown_Trn.dDate , " & vbCrLf & _
                         "0.00 as fQty ," & vbCrLf & _
                         "0.00 as fOpbal , " & vbCrLf & _
                         " GenGodown_Trn.nGDCode, GenGodown_Trn.nRackCode," & _
                         "GenGodown_Trn.nQty as fOldQty  " & _
                         "FROM GenReckMaster INNER JOIN GenGodown_Trn ON GenReckMaster.nUcode = " & vbCrLf & _
                         " GenGodown_Trn.nRackCode INNER JOIN GenGodown ON GenGodown_Trn.nGDCode = GenGodown.nUCode " & vbCrLf & _
                         "Where GenGodown_Trn.nOrderNo = -1  AND GenGodown_Trn.nCompCode = " & nCompCode.ToString
            Else
                strSql = "SELECT GenGodown_Trn.nUcode , GenGodown_Trn.nGDCode , " & _
                         "GenGodown.cGodownName , " & _
                         "GenGodown_Trn.nQty , GenGodown_Trn.nType , GenGodown_Trn.nOrderNo , " & vbCrLf & _
                         "GenGodown_Trn.nItCode , GenReckMaster.cRackName , " & _
                         "GenGodown_Trn.nCompCode , GenGodown_Trn.dDate , " & vbCrLf & _
                         "0.00 as fQty ," & vbCrLf & _
                         "0.00 as fOpbal , " & vbCrLf & _
                         " GenGodown_Trn.nGDCode, GenGodown_Trn.nRackCode," & _
                         "GenGodown_Trn.nQty as fOldQty  " & _
                         "FROM GenReckMaster INNER JOIN GenGodown_Trn ON GenReckMaster.nUcode = " & vbCrLf & _
                         "GenGodown_Trn.nRackCode INNER JOIN GenGodown ON GenGodown_Trn.nGDCode = GenGodown.nUCode " & vbCrLf & _
                         "WHERE GenGodown_Trn.nOrderNo = " & nOrd & " and " & _
                         " GenGodown_Trn.nCompCode = " & nCompCode.ToString
            End If

            objCmd = New SqlCommand
            objData = New SqlDataAdapter(objCmd)
            TsDs = New DataSet
            With objData.SelectCommand
                .CommandType = CommandType.Text
                .Connection = SqlConn
                ' ADO.NET requires a command run inside a transaction to have that transaction
                ' set, and to use the transaction's own connection.
                .Transaction = SqlTrn
                .CommandText = strSql
            End With
            objData.Fill(TsDs)
            DT_Qty1 = TsDs.Tables(0)

            ' Only in edit mode (ADDEDIT True) is DT_QtyOld set, and then it refers to the same
            ' DataTable object as DT_Qty1, not a separate copy.
            If ADDEDIT = False Then

            Else
                DT_QtyOld = TsDs.Tables(0)
            End If
            Return True
        Catch ex As Exception
            create_God_Trn_Stru = False
            MsgBox(ex.Message)
        End Try

    End Function


    ''' <summary>
    ''' Builds the material list shown in grdMaterialItem. For a saved production order (vnProNo
    ''' &gt; 0) it reads the stored Gen_MatInfo rows. Otherwise it works out needs from the bill of
    ''' materials of item vnItCode, scaled by vnItQty. DSMItemDetail and DT_MItem end up as the same
    ''' table.
    ''' </summary>
    Private Sub Create_MItem_Struc(Optional ByVal vnItCode As Double = 0, _
                                   Optional ByVal vnProNo As Double = 0, _
                                   Optional ByVal vnItQty As Double = 0)
        Dim StrSql As String
        Dim objData As New clsTestDataSet
        StrSql = ""
        If vnProNo > 0 Then

            ' Saved orders keep both the required quantity (nQty as Req) and the final issued
            ' quantity (nQtyFinal as Issue). Missing job and alternate codes are turned into 0 by
            ' isnull.
            StrSql = "SELECT Gen_MatInfo.nIt_MCode , " & _
            "isnull(Gen_MatInfo.nJob,0) as nJob , Convert(varchar,GenItemMaster.nItCode) as cItemCode , " & _
            " GenItemMaster.cItName as cItDesc , GenItemMaster.cItUnit , Gen_MatInfo.nQty as Req, " & _
            " Gen_MatInfo.nQtyFinal as Issue, " & _
            "Gen_MatInfo.nItCode, Gen_MatInfo.nProceeCode, GenProcessDefination.cProcess , " & _
            "isnull(Gen_MatInfo.nAlterProcessCode,0.00) as nAlterProcessCode , " & _
            "isnull(Gen_MatInfo.nAlterItemCode,0.00) as nAlterItemCode, Gen_MatInfo.nUcode  " & _
            "FROM GenAGItemMaster as GenItemMaster INNER JOIN " & _
            " Gen_MatInfo ON GenItemMaster.nItCode = " & _
            " Gen_MatInfo.nIt_MCode LEFT OUTER JOIN GenProcessDefination ON " & _
            " Gen_MatInfo.nProceeCode = GenProcessDefination.nProceeCode Where " & _
            " Gen_MatInfo.nProNo = " & vnProNo & "  ORDER BY GenItemMaster.cItName "

        Else

            ' Req and Issue both start as BOM quantity × ordered quantity. For example, a BOM line
            ' of 2.5 per unit with vnItQty = 4 gives Req = Issue = 10. Every line is given process
            ' code 1, "Common Process", with no alternates. The BOM's finished-item code is
            ' aliased nIt_code, the column the material grid's row filter names.
            StrSql = "SELECT GenBOM.nItMCode as nIt_MCode ,0 as nJob , GenBOM.nItCode as nIt_code , " & _
                     "Convert(varchar,GenItemMaster.nItCode) as cItemCode , " & _
                     " GenItemMaster.cItName as cItDesc , 0.00 as nAlterProcessCode ,0.00 as nAlterItemCode, " & _
                     " GenItemMaster.cItUnit ,GenBOM.nQty as fIt_qty , 1 as nProceeCode, " & _
                     "'Common Process' as cProcess , " & _
                     "GenBOM.nQty * " & vnItQty & " As Req , " & _
                     " GenBOM.nQty * " & vnItQty & " As Issue " & _
                     " FROM GenTortaLioBOM as GenBOM INNER JOIN " & _
                     " GenAGItemMaster as GenItemMaster ON GenBOM.nItMCode = GenItemMaster.nItCode " & _
                     " Where GenBOM.nItCode = " & vnItCode & " ORDER BY GenItemMaster.cItName"

        End If

        DSMItemDetail = New DataSet
        objData.call_datset(StrSql, " ", " ", 0)
        DSMItemDetail = objData.TempDataset
        ' DT_MItem is the same DataTable object as DSMItemDetail.Tables(0), so the two columns
        ' added next appear in both.
        DT_MItem = objData.TempDataset.Tables(0)
        ' Stk and Stk_Unclear are not in either query. They are added here so the grid's Stock and
        ' UnClear Stock columns have fields to map to.
        DSMItemDetail.Tables(0).Columns.Add("Stk", GetType(System.Double)).DefaultValue = 0
        DSMItemDetail.Tables(0).Columns.Add("Stk_Unclear", GetType(System.Double)).DefaultValue = 0

        With DSMItemDetail.Tables(0).DefaultView
            .AllowDelete = False
            .AllowEdit = False
            .AllowNew = False
        End With
    End Sub

    ''' <summary>
    ''' Lays out grdMaterialItem over DSMItemDetail.Tables(0), so Create_MItem_Struc must have run
    ''' first. Every column is read-only. Any exception is shown in a message box rather than
    ''' thrown, leaving the grid as far as it got.
    ''' </summary>
    Private Sub Set_MaterialItem(Optional ByVal nOrder_No As Double = 0, Optional ByVal nItCode As Double = 0)
        Dim TextcolGrid As System.Windows.Forms.DataGridTextBoxColumn
        Dim grdStyle As System.Windows.Forms.DataGridTableStyle
        Try
            TextcolGrid = New System.Windows.Forms.DataGridTextBoxColumn
            With TextcolGrid
                .HeaderText = "Process"
                .MappingName = "cProcess"
                .Width = 100
                .ReadOnly = True
            End With

            Dim TextcolNm As New System.Windows.Forms.DataGridTextBoxColumn
            With TextcolNm
                .HeaderText = "Materil Code"
                .MappingName = "cItemCode"
                .Width = 150
                .ReadOnly = True
            End With

            Dim TextcolDesc As New System.Windows.Forms.DataGridTextBoxColumn
            With TextcolDesc
                .HeaderText = "Description"
                .MappingName = "cItDesc"
                .Width = 250
                .ReadOnly = True
            End With

            Dim TextcolUnit As New System.Windows.Forms.DataGridTextBoxColumn
            With TextcolUnit
                .HeaderText = "Unit"
                .MappingName = "cItUnit"
                .Width = 100
                .ReadOnly = True
            End With

            Dim TextCol As New System.Windows.Forms.DataGridTextBoxColumn
            With TextCol
                .HeaderText = "Quantity(Req)"
                .MappingName = "Req"
                .Width = 100
                .ReadOnly = True
            End With

            Dim TextCol1 As New System.Windows.Forms.DataGridTextBoxColumn
            With TextCol1
                .HeaderText = "Stock"
                .MappingName = "Stk"
                .Width = 100
                .ReadOnly = True
            End With

            Dim TextColIss As New System.Windows.Forms.DataGridTextBoxColumn
            With TextColIss
                .HeaderText = "Issue"
                .MappingName = "Issue"
                .Width = 100
                .ReadOnly = True
            End With

            Dim TextColUnClear As New System.Windows.Forms.DataGridTextBoxColumn
            With TextColUnClear
                .HeaderText = "UnClear Stock"
                .MappingName = "Stk_Unclear"
                .Width = 100
                .ReadOnly = True
            End With
            ' The array holds eight column styles, indexes 0 to 7. Process is built first but
            ' stored last, at index 7.
            Dim GridColStyle(7) As Object

            GridColStyle(0) = TextcolNm
            GridColStyle(1) = TextcolDesc
            GridColStyle(2) = TextcolUnit
            GridColStyle(3) = TextCol
            GridColStyle(4) = TextCol1
            GridColStyle(5) = TextColIss
            GridColStyle(6) = TextColUnClear
            GridColStyle(7) = TextcolGrid

            With grdMaterialItem
                .BackColor = Color.GhostWhite
                .BorderStyle = BorderStyle.None
                .Font = New Font("Tahoma", 10)
                .DataSource = DSMItemDetail.Tables(0)
            End With
            grdStyle = New DataGridTableStyle

            With grdStyle
                .AlternatingBackColor = Color.GhostWhite
                .BackColor = Color.GhostWhite
                .ForeColor = Color.MidnightBlue
                .GridLineColor = Color.RoyalBlue
                .HeaderBackColor = Color.MidnightBlue
                .HeaderFont = New Font("Tahoma", 10, FontStyle.Bold)
                .HeaderForeColor = Color.Lavender
                .SelectionBackColor = Color.Teal
                .SelectionForeColor = Color.PaleGreen
                ' A DataGridTableStyle is applied only when its MappingName equals the bound
                ' table's name. If the name does not match, the grid falls back to showing every
                ' column with default layout.
                .MappingName = DSMItemDetail.Tables(0).TableName
                .PreferredColumnWidth = 125
                .PreferredRowHeight = 15
            End With

            ' The order given to AddRange is the display order, so Process (index 7) appears as
            ' the first column, ahead of the material code.
            With grdStyle.GridColumnStyles
                'add each column object from the gridtextboxcolumn array
                .AddRange(New DataGridColumnStyle() {GridColStyle(7), GridColStyle(0), GridColStyle(1), GridColStyle(2), _
                                                     GridColStyle(3), GridColStyle(4), GridColStyle(5), GridColStyle(6)})
            End With


            With DSItemDetail.Tables(0)
                .DefaultView.AllowNew = False
                .DefaultView.AllowDelete = False
                .DefaultView.AllowEdit = False
            End With

            ' The old style is cleared first because a DataGrid throws if two table styles share
            ' one MappingName, and this method runs on every refresh.
            grdMaterialItem.TableStyles.Clear()
            grdMaterialItem.TableStyles.Add(grdStyle)
            grdMaterialItem.Text = "Material Detail"
            grdMaterialItem.CaptionText = "Material Detail"

            ' Str() puts a leading space before a non-negative number, so Trim is needed to get,
            ' for example, "nIt_Code = 1203". The filter uses the item combo's current value, not
            ' the nItCode argument, which only decides whether to filter.
            If nItCode > 0 Then
                DSMItemDetail.Tables(0).DefaultView.RowFilter = "nIt_Code = " & Str(cmbItemCode.SelectedValue).Trim()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Lays out grdItemDetail over DSItemDetail.Tables(0) with four read-only columns. It depends
    ''' on Create_Item_Stru having filled DSItemDetail, and Show_Indent calls it again after an
    ''' indent is chosen.
    ''' </summary>
    Private Sub Set_OrderItem(Optional ByVal nOrder_No As Double = 0)
        Dim TextcolNm As New System.Windows.Forms.DataGridTextBoxColumn
        Dim grdItemStyle As System.Windows.Forms.DataGridTableStyle
        With TextcolNm
            .HeaderText = "Item Name"
            .MappingName = "cItemCode"
            .Width = 150
            .ReadOnly = True
        End With

        Dim TextcolDesc As New System.Windows.Forms.DataGridTextBoxColumn
        With TextcolDesc
            .HeaderText = "Description"
            .MappingName = "cItDesc"
            .Width = 250
            .ReadOnly = True
        End With

        Dim TextcolUnit As New System.Windows.Forms.DataGridTextBoxColumn
        With TextcolUnit
            .HeaderText = "Unit"
            .MappingName = "cItUnit"
            .Width = 100
            .ReadOnly = True
        End With


        Dim TextcolQty As New System.Windows.Forms.DataGridTextBoxColumn
        With TextcolQty
            .HeaderText = "Quantity"
            .MappingName = "nQty"
            .Width = 100
            .ReadOnly = True
        End With

        ' The four styles are added below in array order, so the displayed column order follows
        ' the indexes 0 to 3.
        Dim GridColStyle(3) As Object

        GridColStyle(0) = TextcolNm
        GridColStyle(1) = TextcolDesc
        GridColStyle(2) = TextcolUnit
        GridColStyle(3) = TextcolQty
        With grdItemDetail
            .BackColor = Color.GhostWhite
            .BorderStyle = BorderStyle.None
            .Font = New Font("Tahoma", 10)
            .DataSource = DSItemDetail.Tables(0)
        End With

        grdItemStyle = New DataGridTableStyle

        With grdItemStyle
            .AlternatingBackColor = Color.GhostWhite
            .BackColor = Color.GhostWhite
            .ForeColor = Color.MidnightBlue
            .GridLineColor = Color.RoyalBlue
            .HeaderBackColor = Color.MidnightBlue
            .HeaderFont = New Font("Tahoma", 10, FontStyle.Bold)
            .HeaderForeColor = Color.Lavender
            .SelectionBackColor = Color.Teal
            .SelectionForeColor = Color.PaleGreen
            .MappingName = DSItemDetail.Tables(0).TableName
            .PreferredColumnWidth = 125
            .PreferredRowHeight = 15
        End With

        With grdItemStyle.GridColumnStyles
            'add each column object from the gridtextboxcolumn array
            .AddRange(New DataGridColumnStyle() {GridColStyle(0), GridColStyle(1), GridColStyle(2), GridColStyle(3)})
        End With


        With DSItemDetail.Tables(0)
            .DefaultView.AllowNew = False
            .DefaultView.AllowDelete = False
            .DefaultView.AllowEdit = False
        End With

        ' Clearing before adding avoids the duplicate-MappingName exception when the grid is set
        ' up again.
        grdItemDetail.TableStyles.Clear()
        grdItemDetail.TableStyles.Add(grdItemStyle)
        grdItemDetail.Text = "Item Detail"
        grdItemDetail.CaptionText = "Item Detail"
    End Sub

    ''' <summary>
    ''' Builds DT_MStock with one row per item code in vcItemList, a comma-separated list placed
    ''' straight inside IN (...). An empty list produces "in ()", which SQL Server rejects. If the
    ''' item query fails, DT_MStock is left as it was.
    ''' </summary>
    Private Sub Get_stock_Info_para(ByVal vcItemList As String)
        Dim tsds As clsTestDataSet
        Dim cnt As Integer = 0
        Dim strSQL As String

        tsds = New clsTestDataSet
        strSQL = "Select nItCode,cItName from GenAGItemMaster where nItCode in (" & vcItemList & ")"
        If tsds.call_datset(strSQL, " ", " ", 0) Then
            DT_MStock = tsds.TempDataset.Tables(0)
            ' These working columns are not in the item master. They are added here to hold
            ' quantity, opening balance, stock, new quantity, date, ids and uncleared stock for
            ' each item.
            DT_MStock.Columns.Add("fQty", GetType(System.Double)).DefaultValue = 0
            DT_MStock.Columns.Add("fOpbal", GetType(System.Double)).DefaultValue = 0
            DT_MStock.Columns.Add("fStk", GetType(System.Double)).DefaultValue = 0
            DT_MStock.Columns.Add("nNewQty", GetType(System.Double)).DefaultValue = 0
            DT_MStock.Columns.Add("nQty", GetType(System.Double)).DefaultValue = 0
            DT_MStock.Columns.Add("dDate", GetType(System.DateTime)).DefaultValue = Now.Date
            DT_MStock.Columns.Add("NewId", GetType(System.Double)).DefaultValue = 0
            DT_MStock.Columns.Add("nUcode", GetType(System.Double)).DefaultValue = 0
            DT_MStock.Columns.Add("nUnclear", GetType(System.Double)).DefaultValue = 0
            ' Each item makes its own stock lookup for the single day dtpDate.Value (from and to
            ' are the same date), against GlbSalesStore and the current company.
            For cnt = 0 To DT_MStock.Rows.Count - 1
                DT_MStock.Rows(cnt)("fOpbal") = 0
                Dim objstock As New clsGetStockDetail()
                Dim DsMMan As New DSMaterialManagement
                DsMMan = objstock.Get_StockTable(DT_MStock.Rows(cnt)("nItCode"), dtpDate.Value, _
                                                     dtpDate.Value, GlbSalesStore, nCompCode, 0)
                ' Only when the lookup returns a day-close row is the stock set. Both fStk and
                ' nNewQty take the first row's nCloseQty, and the other working fields are reset
                ' to 0 and today.
                If DsMMan.Gen_DayClose.Count > 0 Then
                    DT_MStock.Rows(cnt)("fQty") = 0
                    DT_MStock.Rows(cnt)("fStk") = DsMMan.Gen_DayClose(0).nCloseQty
                    DT_MStock.Rows(cnt)("nNewQty") = DsMMan.Gen_DayClose(0).nCloseQty
                    DT_MStock.Rows(cnt)("nQty") = 0
                    DT_MStock.Rows(cnt)("dDate") = Now.Date
                    DT_MStock.Rows(cnt)("NewId") = 0
                    DT_MStock.Rows(cnt)("nUcode") = 0
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Calls the general connection helper's open step, then leaves the form's SqlConn closed and
    ''' pointing at GlbConnectionString.
    ''' </summary>
    Private Sub Get_Connect()
        Try
            Dim objGen As New GeneralConnection

            objGen.cnn("OPEN")
            ' An open connection is closed first because ADO.NET does not allow ConnectionString
            ' to be changed while the connection is open.
            If SqlConn.State = ConnectionState.Open Then
                SqlConn.Close()
            End If
            If SqlConn.State = ConnectionState.Closed Then
                SqlConn.ConnectionString = GlbConnectionString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Fill_Process()
        Try
        Catch ex As Exception
            MsgBox(ex.Message, , "Fill Process")
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the typed alternate-item table with every item, then binds the alternate combo and
    ''' five text boxes to that same table. Because they share one data source, the text boxes
    ''' follow the row selected in the combo.
    ''' </summary>
    Private Sub Fill_AlternateItemCombo()
        Try
            Dim ObjCon As New clsTestDataSet
            ' The table is cleared before filling so repeated refreshes do not add a second copy
            ' of every item.
            ProductionOrder1.GenItemMaster_AlterName.Clear()
            ObjCon.call_datset_Type("Select nItCode,cItName as cItDesc,cItUnit " & _
                                    "from GenAGItemMaster ", _
                                    ProductionOrder1.GenItemMaster_AlterName, 0)
            With cmbAlterNameItem
                .DataSource = ProductionOrder1.GenItemMaster_AlterName
                .ValueMember = "nItCode"
                .DisplayMember = "cItDesc"
            End With
            ' Each binding is cleared before it is added, because binding the same property twice
            ' throws. Refresh_Form calls this on every refresh.
            txtAltUnit.DataBindings.Clear()
            txtAltUnit.DataBindings.Add("TEXT", ProductionOrder1.GenItemMaster_AlterName, "cItUnit")

            txtAlterIssue.DataBindings.Clear()
            ' nIssue, nStk, nPerQty and nTotalReq are not in the query. These bindings depend on
            ' the typed table's own schema defining those columns.
            txtAlterIssue.DataBindings.Add("TEXT", ProductionOrder1.GenItemMaster_AlterName, "nIssue")

            txtAlterNateStock.DataBindings.Clear()
            txtAlterNateStock.DataBindings.Add("TEXT", ProductionOrder1.GenItemMaster_AlterName, "nStk")

            txtAlterPerUnit.DataBindings.Clear()
            txtAlterPerUnit.DataBindings.Add("TEXT", ProductionOrder1.GenItemMaster_AlterName, "nPerQty")

            txtAlterTotalRequired.DataBindings.Clear()
            txtAlterTotalRequired.DataBindings.Add("TEXT", ProductionOrder1.GenItemMaster_AlterName, "nTotalReq")

        Catch ex As Exception
            MsgBox(ex.Message, , "AlterName Combo")
        End Try
    End Sub

    ''' <summary>
    ''' Puts the form back into its starting state. It resets the connection, clears the header
    ''' fields, leaves edit mode and rebuilds both grids. It then reloads the factory list, the
    ''' additional-material combo and the alternate-item combo. The Create_* calls must come before
    ''' the Set_* calls, because the grids bind to the DataSets those calls create.
    ''' </summary>
    Private Sub Refresh_Form()
        Get_Connect()
        vnProOrno = 0
        vnUnsufficient = 0
        txtIndent.Text = ""
        txtDesc.Text = ""
        txtOrderNo.Text = ""
        txtQty.Text = ""
        txtUnit.Text = ""
        ' ADDEDIT False marks new-entry mode, which create_God_Trn_Stru checks before keeping a
        ' second reference in DT_QtyOld.
        ADDEDIT = False
        lstFactory.Visible = False
        ' All-zero arguments load the item lines of order 0, company 0, and the BOM of item 0
        ' scaled by 0. This gives the grids their columns before any indent is picked.
        Create_Item_Stru(0, 0)
        Create_MItem_Struc(0, 0, 0)
        Set_OrderItem(0)
        Set_MaterialItem(0, 0)
        '/*******   SET THE FACTORY NAME  ********/
        Dim ObjGen As New clsTestDataSet
        ObjGen.call_datset("Select cFactName,nUCode from GenFactoryMaster where nCompCode = " _
                            & nCompCode, " ", " ", 0)
        ' The form cannot work without a factory. If the current company has none, it reports this
        ' and closes.
        If ObjGen.TempDataset.Tables(0).Rows.Count > 0 Then
            DT_Factory = ObjGen.TempDataset.Tables(0)
            With cmbFactory
                .DataSource = DT_Factory
                .DisplayMember = "cFactName"
                .ValueMember = "nUCode"
            End With
        Else
            MsgBox("Factory Needed")
            Me.Close()
        End If
        ' All Item is the starting mode; a refresh keeps Based on Indent once chosen.
        If Not rdBaseOnident.Checked Then rdAllItem.Checked = True
        Try
            ObjGen = New clsTestDataSet
            ObjGen.call_datset("Select cItName as cItDesc, nItCode, cItUnit from GenAGItemMaster Order by cItName", " ", " ", 0)
            ' DT_AdditionalMaterial is replaced by the helper's own table on the next line. The
            ' combo and the unit text box then bind to that table.
            DT_AdditionalMaterial = New DataTable
            DT_AdditionalMaterial = ObjGen.TempDataset.Tables(0)

            With cmbAddMaterialName
                .DataSource = DT_AdditionalMaterial
                .DisplayMember = "cItDesc"
                .ValueMember = "nItCode"
            End With

            txtAddItemUnit.DataBindings.Clear()
            ' The unit box binds to the table's DefaultView while the combo binds to the table
            ' itself.
            txtAddItemUnit.DataBindings.Add("TEXT", DT_AdditionalMaterial.DefaultView, "cItUnit")

            Fill_AlternateItemCombo()

        Catch ex As Exception
            MsgBox(ex.Message, , "Refresh")
        End Try


    End Sub

    ''' <summary>
    ''' Holds only an error handler that reports under the caption "Set Production Parameter".
    ''' </summary>
    Private Sub Set_ProductionParameter()
        Try

        Catch ex As Exception
            MsgBox(ex.Message, , "Set Production Parameter")
        End Try

    End Sub

#End Region

    Private Sub frmProduction_new_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Refresh_Form()
    End Sub

    Private Sub Set_FactoryName()
    End Sub


    Private Sub txtFactory_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    End Sub

    ''' <summary>
    ''' While the form-level Cnt is 0, entering the indent box prompts the user to press F3 for the
    ''' pending-indent list and keeps focus there.
    ''' </summary>
    Private Sub txtIndent_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIndent.Enter
        If Cnt = 0 Then
            MsgBox("Please Press 'F3' then Select the Pending Indent")
            Me.txtIndent.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Linear search of DT_Item for the first row whose nITCode equals nItCode, returning that
    ''' row's index, or -1 if there is none or the table is empty. For example, with codes 101, 205,
    ''' 300, asking for 205 returns 1.
    ''' </summary>
    Private Function Get_Rec_No(Optional ByVal nItCode As Double = 0) As Double
        Dim mRecno As Double = -1
        Dim i As Double = 0
        Dim mpos As Double
        mpos = DT_Item.Rows.Count - 1
        If DT_Item.Rows.Count > 0 Then
            For i = 0 To mpos
                ' The comparison is numeric, so 205 and 205.0 match.
                If DT_Item.Rows(i)("nITCode") = nItCode Then
                    mRecno = i
                    Exit For
                End If
            Next
        End If
        Return mRecno
    End Function


    ''' <summary>
    ''' Lets the user pick a pending indent for the company. If one is chosen (pnIndent_no &gt; 0),
    ''' it loads that indent's items into DT_Item and the item combo and shows the first item's
    ''' details. Any error, including a -1 row index from Get_Rec_No, is caught and shown.
    ''' </summary>
    Private Sub Show_Indent()
        Try
            Dim objCon As New clsProduction
            objCon.List_Indent(nCompCode)
            If objCon.pnIndent_no > 0 Then
                txtIndent.Text = objCon.pnIndent_no
                DT_Item = objCon.Get_Item(objCon.pnIndent_no, nCompCode)
                DV_Item = DT_Item.DefaultView
                If DT_Item.Rows.Count > 0 Then
                    cmbItemCode.Enabled = True
                    With cmbItemCode
                        .DataSource = DV_Item
                        .ValueMember = "nITCode"
                        .DisplayMember = "cItDesc"
                    End With

                    ' Selecting index 0 makes SelectedValue the first item's nITCode. Get_Rec_No
                    ' then maps that code back to its DT_Item row.
                    cmbItemCode.SelectedIndex = 0
                    txtDesc.Text = DT_Item.Rows(Get_Rec_No(cmbItemCode.SelectedValue))("cItDesc")
                    txtUnit.Text = DT_Item.Rows(Get_Rec_No(cmbItemCode.SelectedValue))("cItUnit")
                    ' The quantity shown is what is still to be made: ordered minus completed. For
                    ' example, 50 ordered with 20 completed shows 30.
                    txtQty.Text = DT_Item.Rows(Get_Rec_No(cmbItemCode.SelectedValue))("nQty") - DT_Item.Rows(Get_Rec_No(cmbItemCode.SelectedValue))("nCompleted")
                    cmdSave.Enabled = True

                    If txtIndent.Text.Length > 0 Then
                        cmbItemCode.Enabled = True
                        ' The item grid is laid out again now that an indent has been chosen.
                        Set_OrderItem()
                        dtpDate.Focus()
                    End If
                Else
                    MsgBox("No Data Found")
                    ' An indent with no item rows blocks saving and disables the item combo.
                    cmdSave.Enabled = False
                    cmbItemCode.Enabled = False
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Show Indent")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the indent picker automatically when the indent box gets focus while it is still
    ''' empty.
    ''' </summary>
    Private Sub txtIndent_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIndent.GotFocus
        Try
            ' cnt_Ind is set to 1 while Show_Indent runs, so a GotFocus raised during the picker
            ' does not open it a second time. Show_Indent catches its own errors, so the flag is
            ' always reset to 0 afterwards.
            If cnt_Ind = 0 And txtIndent.Text.Trim.Length <= 0 Then
                cnt_Ind = 1
                Show_Indent()
                cnt_Ind = 0
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Indent Focus")
        End Try
    End Sub

End Class
