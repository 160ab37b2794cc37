Option Strict Off
Option Explicit On

Partial Public Class DSSODetail
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Gen_AGInvItem")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_AGInvItemDataTable(ds.Tables("Gen_AGInvItem")))
            End If
            If (Not (ds.Tables("Gen_AGOrderItem")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_AGOrderItemDataTable(ds.Tables("Gen_AGOrderItem")))
            End If
            If (Not (ds.Tables("Gen_AGOrderMast")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_AGOrderMastDataTable(ds.Tables("Gen_AGOrderMast")))
            End If
            If (Not (ds.Tables("GenAGItemPrimary")) Is Nothing) Then
                MyBase.Tables.Add(New GenAGItemPrimaryDataTable(ds.Tables("GenAGItemPrimary")))
            End If
            If (Not (ds.Tables("GenAGMainLog")) Is Nothing) Then
                MyBase.Tables.Add(New GenAGMainLogDataTable(ds.Tables("GenAGMainLog")))
            End If
            If (Not (ds.Tables("GenAGPassword")) Is Nothing) Then
                MyBase.Tables.Add(New GenAGPasswordDataTable(ds.Tables("GenAGPassword")))
            End If
            If (Not (ds.Tables("GenAGTable")) Is Nothing) Then
                MyBase.Tables.Add(New GenAGTableDataTable(ds.Tables("GenAGTable")))
            End If
            If (Not (ds.Tables("GenAGPelmeria")) Is Nothing) Then
                MyBase.Tables.Add(New GenAGPelmeriaDataTable(ds.Tables("GenAGPelmeria")))
            End If
            If (Not (ds.Tables("GenAGTable1")) Is Nothing) Then
                MyBase.Tables.Add(New GenAGTable1DataTable(ds.Tables("GenAGTable1")))
            End If
            If (Not (ds.Tables("GenAGItemMaster")) Is Nothing) Then
                MyBase.Tables.Add(New GenAGItemMasterDataTable(ds.Tables("GenAGItemMaster")))
            End If
            If (Not (ds.Tables("GenAGDisc")) Is Nothing) Then
                MyBase.Tables.Add(New GenAGDiscDataTable(ds.Tables("GenAGDisc")))
            End If
            If (Not (ds.Tables("Gen_TortaLioType")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_TortaLioTypeDataTable(ds.Tables("Gen_TortaLioType")))
            End If
            If (Not (ds.Tables("Gen_AGInvMast")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_AGInvMastDataTable(ds.Tables("Gen_AGInvMast")))
            End If
            If (Not (ds.Tables("RPT_UserLog")) Is Nothing) Then
                MyBase.Tables.Add(New RPT_UserLogDataTable(ds.Tables("RPT_UserLog")))
            End If
            If (Not (ds.Tables("GenAGItemPrimary1")) Is Nothing) Then
                MyBase.Tables.Add(New GenAGItemPrimary1DataTable(ds.Tables("GenAGItemPrimary1")))
            End If
            If (Not (ds.Tables("GenHSN")) Is Nothing) Then
                MyBase.Tables.Add(New GenHSNDataTable(ds.Tables("GenHSN")))
            End If
            If (Not (ds.Tables("Gen_AGInvDenomation")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_AGInvDenomationDataTable(ds.Tables("Gen_AGInvDenomation")))
            End If
            If (Not (ds.Tables("GenDenomation")) Is Nothing) Then
                MyBase.Tables.Add(New GenDenomationDataTable(ds.Tables("GenDenomation")))
            End If
            If (Not (ds.Tables("GenDenomation_In")) Is Nothing) Then
                MyBase.Tables.Add(New GenDenomation_InDataTable(ds.Tables("GenDenomation_In")))
            End If
            If (Not (ds.Tables("GenDenomation_Out")) Is Nothing) Then
                MyBase.Tables.Add(New GenDenomation_OutDataTable(ds.Tables("GenDenomation_Out")))
            End If
            If (Not (ds.Tables("Rpt_PrintBill")) Is Nothing) Then
                MyBase.Tables.Add(New Rpt_PrintBillDataTable(ds.Tables("Rpt_PrintBill")))
            End If
            If (Not (ds.Tables("Rpt_PrintSO")) Is Nothing) Then
                MyBase.Tables.Add(New Rpt_PrintSODataTable(ds.Tables("Rpt_PrintSO")))
            End If
            If (Not (ds.Tables("GenAGItemMaster1")) Is Nothing) Then
                MyBase.Tables.Add(New GenAGItemMaster1DataTable(ds.Tables("GenAGItemMaster1")))
            End If
            If (Not (ds.Tables("Gen_Happy")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_HappyDataTable(ds.Tables("Gen_Happy")))
            End If
            If (Not (ds.Tables("Rpt_PrintBill_Grp")) Is Nothing) Then
                MyBase.Tables.Add(New Rpt_PrintBill_GrpDataTable(ds.Tables("Rpt_PrintBill_Grp")))
            End If
            If (Not (ds.Tables("GenSalesStore")) Is Nothing) Then
                MyBase.Tables.Add(New GenSalesStoreDataTable(ds.Tables("GenSalesStore")))
            End If
            If (Not (ds.Tables("GenSalesStore1")) Is Nothing) Then
                MyBase.Tables.Add(New GenSalesStore1DataTable(ds.Tables("GenSalesStore1")))
            End If
            If (Not (ds.Tables("Gen_MonthSale")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_MonthSaleDataTable(ds.Tables("Gen_MonthSale")))
            End If
            If (Not (ds.Tables("RptTaxAmt")) Is Nothing) Then
                MyBase.Tables.Add(New RptTaxAmtDataTable(ds.Tables("RptTaxAmt")))
            End If
            If (Not (ds.Tables("GenHSN1")) Is Nothing) Then
                MyBase.Tables.Add(New GenHSN1DataTable(ds.Tables("GenHSN1")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableGen_AGInvItem = CType(MyBase.Tables("Gen_AGInvItem"),Gen_AGInvItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGen_AGInvItem) Is Nothing) Then
                Me.tableGen_AGInvItem.InitVars
            End If
        End If
        Me.tableGen_AGOrderItem = CType(MyBase.Tables("Gen_AGOrderItem"),Gen_AGOrderItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGen_AGOrderItem) Is Nothing) Then
                Me.tableGen_AGOrderItem.InitVars
            End If
        End If
        Me.tableGen_AGOrderMast = CType(MyBase.Tables("Gen_AGOrderMast"),Gen_AGOrderMastDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGen_AGOrderMast) Is Nothing) Then
                Me.tableGen_AGOrderMast.InitVars
            End If
        End If
        Me.tableGenAGItemPrimary = CType(MyBase.Tables("GenAGItemPrimary"),GenAGItemPrimaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenAGItemPrimary) Is Nothing) Then
                Me.tableGenAGItemPrimary.InitVars
            End If
        End If
        Me.tableGenAGMainLog = CType(MyBase.Tables("GenAGMainLog"),GenAGMainLogDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenAGMainLog) Is Nothing) Then
                Me.tableGenAGMainLog.InitVars
            End If
        End If
        Me.tableGenAGPassword = CType(MyBase.Tables("GenAGPassword"),GenAGPasswordDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenAGPassword) Is Nothing) Then
                Me.tableGenAGPassword.InitVars
            End If
        End If
        Me.tableGenAGTable = CType(MyBase.Tables("GenAGTable"),GenAGTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenAGTable) Is Nothing) Then
                Me.tableGenAGTable.InitVars
            End If
        End If
        Me.tableGenAGPelmeria = CType(MyBase.Tables("GenAGPelmeria"),GenAGPelmeriaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenAGPelmeria) Is Nothing) Then
                Me.tableGenAGPelmeria.InitVars
            End If
        End If
        Me.tableGenAGTable1 = CType(MyBase.Tables("GenAGTable1"),GenAGTable1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenAGTable1) Is Nothing) Then
                Me.tableGenAGTable1.InitVars
            End If
        End If
        Me.tableGenAGItemMaster = CType(MyBase.Tables("GenAGItemMaster"),GenAGItemMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenAGItemMaster) Is Nothing) Then
                Me.tableGenAGItemMaster.InitVars
            End If
        End If
        Me.tableGenAGDisc = CType(MyBase.Tables("GenAGDisc"),GenAGDiscDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenAGDisc) Is Nothing) Then
                Me.tableGenAGDisc.InitVars
            End If
        End If
        Me.tableGen_TortaLioType = CType(MyBase.Tables("Gen_TortaLioType"),Gen_TortaLioTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGen_TortaLioType) Is Nothing) Then
                Me.tableGen_TortaLioType.InitVars
            End If
        End If
        Me.tableGen_AGInvMast = CType(MyBase.Tables("Gen_AGInvMast"),Gen_AGInvMastDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGen_AGInvMast) Is Nothing) Then
                Me.tableGen_AGInvMast.InitVars
            End If
        End If
        Me.tableRPT_UserLog = CType(MyBase.Tables("RPT_UserLog"),RPT_UserLogDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRPT_UserLog) Is Nothing) Then
                Me.tableRPT_UserLog.InitVars
            End If
        End If
        Me.tableGenAGItemPrimary1 = CType(MyBase.Tables("GenAGItemPrimary1"),GenAGItemPrimary1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenAGItemPrimary1) Is Nothing) Then
                Me.tableGenAGItemPrimary1.InitVars
            End If
        End If
        Me.tableGenHSN = CType(MyBase.Tables("GenHSN"),GenHSNDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenHSN) Is Nothing) Then
                Me.tableGenHSN.InitVars
            End If
        End If
        Me.tableGen_AGInvDenomation = CType(MyBase.Tables("Gen_AGInvDenomation"),Gen_AGInvDenomationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGen_AGInvDenomation) Is Nothing) Then
                Me.tableGen_AGInvDenomation.InitVars
            End If
        End If
        Me.tableGenDenomation = CType(MyBase.Tables("GenDenomation"),GenDenomationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenDenomation) Is Nothing) Then
                Me.tableGenDenomation.InitVars
            End If
        End If
        Me.tableGenDenomation_In = CType(MyBase.Tables("GenDenomation_In"),GenDenomation_InDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenDenomation_In) Is Nothing) Then
                Me.tableGenDenomation_In.InitVars
            End If
        End If
        Me.tableGenDenomation_Out = CType(MyBase.Tables("GenDenomation_Out"),GenDenomation_OutDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenDenomation_Out) Is Nothing) Then
                Me.tableGenDenomation_Out.InitVars
            End If
        End If
        Me.tableRpt_PrintBill = CType(MyBase.Tables("Rpt_PrintBill"),Rpt_PrintBillDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRpt_PrintBill) Is Nothing) Then
                Me.tableRpt_PrintBill.InitVars
            End If
        End If
        Me.tableRpt_PrintSO = CType(MyBase.Tables("Rpt_PrintSO"),Rpt_PrintSODataTable)
        If (initTable = true) Then
            If (Not (Me.tableRpt_PrintSO) Is Nothing) Then
                Me.tableRpt_PrintSO.InitVars
            End If
        End If
        Me.tableGenAGItemMaster1 = CType(MyBase.Tables("GenAGItemMaster1"),GenAGItemMaster1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenAGItemMaster1) Is Nothing) Then
                Me.tableGenAGItemMaster1.InitVars
            End If
        End If
        Me.tableGen_Happy = CType(MyBase.Tables("Gen_Happy"),Gen_HappyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGen_Happy) Is Nothing) Then
                Me.tableGen_Happy.InitVars
            End If
        End If
        Me.tableRpt_PrintBill_Grp = CType(MyBase.Tables("Rpt_PrintBill_Grp"),Rpt_PrintBill_GrpDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRpt_PrintBill_Grp) Is Nothing) Then
                Me.tableRpt_PrintBill_Grp.InitVars
            End If
        End If
        Me.tableGenSalesStore = CType(MyBase.Tables("GenSalesStore"),GenSalesStoreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenSalesStore) Is Nothing) Then
                Me.tableGenSalesStore.InitVars
            End If
        End If
        Me.tableGenSalesStore1 = CType(MyBase.Tables("GenSalesStore1"),GenSalesStore1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenSalesStore1) Is Nothing) Then
                Me.tableGenSalesStore1.InitVars
            End If
        End If
        Me.tableGen_MonthSale = CType(MyBase.Tables("Gen_MonthSale"),Gen_MonthSaleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGen_MonthSale) Is Nothing) Then
                Me.tableGen_MonthSale.InitVars
            End If
        End If
        Me.tableRptTaxAmt = CType(MyBase.Tables("RptTaxAmt"),RptTaxAmtDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRptTaxAmt) Is Nothing) Then
                Me.tableRptTaxAmt.InitVars
            End If
        End If
        Me.tableGenHSN1 = CType(MyBase.Tables("GenHSN1"),GenHSN1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenHSN1) Is Nothing) Then
                Me.tableGenHSN1.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DSSODetail"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DSSODetail.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableGen_AGInvItem = New Gen_AGInvItemDataTable(false)
        MyBase.Tables.Add(Me.tableGen_AGInvItem)
        Me.tableGen_AGOrderItem = New Gen_AGOrderItemDataTable()
        MyBase.Tables.Add(Me.tableGen_AGOrderItem)
        Me.tableGen_AGOrderMast = New Gen_AGOrderMastDataTable()
        MyBase.Tables.Add(Me.tableGen_AGOrderMast)
        Me.tableGenAGItemPrimary = New GenAGItemPrimaryDataTable()
        MyBase.Tables.Add(Me.tableGenAGItemPrimary)
        Me.tableGenAGMainLog = New GenAGMainLogDataTable()
        MyBase.Tables.Add(Me.tableGenAGMainLog)
        Me.tableGenAGPassword = New GenAGPasswordDataTable()
        MyBase.Tables.Add(Me.tableGenAGPassword)
        Me.tableGenAGTable = New GenAGTableDataTable()
        MyBase.Tables.Add(Me.tableGenAGTable)
        Me.tableGenAGPelmeria = New GenAGPelmeriaDataTable()
        MyBase.Tables.Add(Me.tableGenAGPelmeria)
        Me.tableGenAGTable1 = New GenAGTable1DataTable()
        MyBase.Tables.Add(Me.tableGenAGTable1)
        Me.tableGenAGItemMaster = New GenAGItemMasterDataTable()
        MyBase.Tables.Add(Me.tableGenAGItemMaster)
        Me.tableGenAGDisc = New GenAGDiscDataTable()
        MyBase.Tables.Add(Me.tableGenAGDisc)
        Me.tableGen_TortaLioType = New Gen_TortaLioTypeDataTable()
        MyBase.Tables.Add(Me.tableGen_TortaLioType)
        Me.tableGen_AGInvMast = New Gen_AGInvMastDataTable()
        MyBase.Tables.Add(Me.tableGen_AGInvMast)
        Me.tableRPT_UserLog = New RPT_UserLogDataTable()
        MyBase.Tables.Add(Me.tableRPT_UserLog)
        Me.tableGenAGItemPrimary1 = New GenAGItemPrimary1DataTable()
        MyBase.Tables.Add(Me.tableGenAGItemPrimary1)
        Me.tableGenHSN = New GenHSNDataTable()
        MyBase.Tables.Add(Me.tableGenHSN)
        Me.tableGen_AGInvDenomation = New Gen_AGInvDenomationDataTable()
        MyBase.Tables.Add(Me.tableGen_AGInvDenomation)
        Me.tableGenDenomation = New GenDenomationDataTable()
        MyBase.Tables.Add(Me.tableGenDenomation)
        Me.tableGenDenomation_In = New GenDenomation_InDataTable()
        MyBase.Tables.Add(Me.tableGenDenomation_In)
        Me.tableGenDenomation_Out = New GenDenomation_OutDataTable()
        MyBase.Tables.Add(Me.tableGenDenomation_Out)
        Me.tableRpt_PrintBill = New Rpt_PrintBillDataTable(false)
        MyBase.Tables.Add(Me.tableRpt_PrintBill)
        Me.tableRpt_PrintSO = New Rpt_PrintSODataTable()
        MyBase.Tables.Add(Me.tableRpt_PrintSO)
        Me.tableGenAGItemMaster1 = New GenAGItemMaster1DataTable()
        MyBase.Tables.Add(Me.tableGenAGItemMaster1)
        Me.tableGen_Happy = New Gen_HappyDataTable()
        MyBase.Tables.Add(Me.tableGen_Happy)
        Me.tableRpt_PrintBill_Grp = New Rpt_PrintBill_GrpDataTable()
        MyBase.Tables.Add(Me.tableRpt_PrintBill_Grp)
        Me.tableGenSalesStore = New GenSalesStoreDataTable()
        MyBase.Tables.Add(Me.tableGenSalesStore)
        Me.tableGenSalesStore1 = New GenSalesStore1DataTable()
        MyBase.Tables.Add(Me.tableGenSalesStore1)
        Me.tableGen_MonthSale = New Gen_MonthSaleDataTable()
        MyBase.Tables.Add(Me.tableGen_MonthSale)
        Me.tableRptTaxAmt = New RptTaxAmtDataTable()
        MyBase.Tables.Add(Me.tableRptTaxAmt)
        Me.tableGenHSN1 = New GenHSN1DataTable()
        MyBase.Tables.Add(Me.tableGenHSN1)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGen_AGInvItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGen_AGOrderItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGen_AGOrderMast() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenAGItemPrimary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenAGMainLog() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenAGPassword() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenAGTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenAGPelmeria() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenAGTable1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenAGItemMaster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenAGDisc() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGen_TortaLioType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGen_AGInvMast() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRPT_UserLog() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenAGItemPrimary1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenHSN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGen_AGInvDenomation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenDenomation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenDenomation_In() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenDenomation_Out() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRpt_PrintBill() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRpt_PrintSO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenAGItemMaster1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGen_Happy() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRpt_PrintBill_Grp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenSalesStore() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenSalesStore1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGen_MonthSale() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRptTaxAmt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenHSN1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
