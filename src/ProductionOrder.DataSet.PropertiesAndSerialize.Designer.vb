Option Strict Off
Option Explicit On

Partial Public Class ProductionOrder
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_PurInwConsum() As Gen_PurInwConsumDataTable
        Get
            Return Me.tableGen_PurInwConsum
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenMatRequest() As GenMatRequestDataTable
        Get
            Return Me.tableGenMatRequest
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_Pro_PackQty() As Gen_Pro_PackQtyDataTable
        Get
            Return Me.tableGen_Pro_PackQty
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_MatInfo_Packing() As Gen_MatInfo_PackingDataTable
        Get
            Return Me.tableGen_MatInfo_Packing
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_PurInw_Stock() As Gen_PurInw_StockDataTable
        Get
            Return Me.tableGen_PurInw_Stock
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_MatInfo_Shortage() As Gen_MatInfo_ShortageDataTable
        Get
            Return Me.tableGen_MatInfo_Shortage
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenItemMaster_AlterName() As GenItemMaster_AlterNameDataTable
        Get
            Return Me.tableGenItemMaster_AlterName
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RPT_Consumtion_PACK_ALL1() As RPT_Consumtion_PACK_ALL1DataTable
        Get
            Return Me.tableRPT_Consumtion_PACK_ALL1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenMatReq() As GenMatReqDataTable
        Get
            Return Me.tableGenMatReq
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ProductionOrder = CType(MyBase.Clone,ProductionOrder)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Gen_AccessMatIssuePro_Item")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_AccessMatIssuePro_ItemDataTable(ds.Tables("Gen_AccessMatIssuePro_Item")))
            End If
            If (Not (ds.Tables("Gen_AccessMatIssuePro_Mast")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_AccessMatIssuePro_MastDataTable(ds.Tables("Gen_AccessMatIssuePro_Mast")))
            End If
            If (Not (ds.Tables("Gen_MatInfo")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_MatInfoDataTable(ds.Tables("Gen_MatInfo")))
            End If
            If (Not (ds.Tables("Gen_ProductionItem_Pro")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_ProductionItem_ProDataTable(ds.Tables("Gen_ProductionItem_Pro")))
            End If
            If (Not (ds.Tables("Gen_ProductionMast_Pro")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_ProductionMast_ProDataTable(ds.Tables("Gen_ProductionMast_Pro")))
            End If
            If (Not (ds.Tables("GenItemMaster")) Is Nothing) Then
                MyBase.Tables.Add(New GenItemMasterDataTable(ds.Tables("GenItemMaster")))
            End If
            If (Not (ds.Tables("GenBOM")) Is Nothing) Then
                MyBase.Tables.Add(New GenBOMDataTable(ds.Tables("GenBOM")))
            End If
            If (Not (ds.Tables("Gen_Producton_Batch")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_Producton_BatchDataTable(ds.Tables("Gen_Producton_Batch")))
            End If
            If (Not (ds.Tables("Gen_ProductionScrap_Pro")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_ProductionScrap_ProDataTable(ds.Tables("Gen_ProductionScrap_Pro")))
            End If
            If (Not (ds.Tables("GenGodown")) Is Nothing) Then
                MyBase.Tables.Add(New GenGodownDataTable(ds.Tables("GenGodown")))
            End If
            If (Not (ds.Tables("GenReckMaster")) Is Nothing) Then
                MyBase.Tables.Add(New GenReckMasterDataTable(ds.Tables("GenReckMaster")))
            End If
            If (Not (ds.Tables("Rpt_ProductionOrder_Single")) Is Nothing) Then
                MyBase.Tables.Add(New Rpt_ProductionOrder_SingleDataTable(ds.Tables("Rpt_ProductionOrder_Single")))
            End If
            If (Not (ds.Tables("Gen_ProductionItem_Ind")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_ProductionItem_IndDataTable(ds.Tables("Gen_ProductionItem_Ind")))
            End If
            If (Not (ds.Tables("Gen_ProductionMast_Ind")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_ProductionMast_IndDataTable(ds.Tables("Gen_ProductionMast_Ind")))
            End If
            If (Not (ds.Tables("Gen_DirectIssue_Item")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_DirectIssue_ItemDataTable(ds.Tables("Gen_DirectIssue_Item")))
            End If
            If (Not (ds.Tables("Gen_DirectIssue_Mast")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_DirectIssue_MastDataTable(ds.Tables("Gen_DirectIssue_Mast")))
            End If
            If (Not (ds.Tables("GenGodown_Trn")) Is Nothing) Then
                MyBase.Tables.Add(New GenGodown_TrnDataTable(ds.Tables("GenGodown_Trn")))
            End If
            If (Not (ds.Tables("Gen_DirectStoreIssue_Item")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_DirectStoreIssue_ItemDataTable(ds.Tables("Gen_DirectStoreIssue_Item")))
            End If
            If (Not (ds.Tables("Gen_DirectStoreIssue_Mast")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_DirectStoreIssue_MastDataTable(ds.Tables("Gen_DirectStoreIssue_Mast")))
            End If
            If (Not (ds.Tables("RPT_PRO_INW_VIEW")) Is Nothing) Then
                MyBase.Tables.Add(New RPT_PRO_INW_VIEWDataTable(ds.Tables("RPT_PRO_INW_VIEW")))
            End If
            If (Not (ds.Tables("Consumtion_Amount")) Is Nothing) Then
                MyBase.Tables.Add(New Consumtion_AmountDataTable(ds.Tables("Consumtion_Amount")))
            End If
            If (Not (ds.Tables("POOnly")) Is Nothing) Then
                MyBase.Tables.Add(New POOnlyDataTable(ds.Tables("POOnly")))
            End If
            If (Not (ds.Tables("RPT_Consumtion_PRO_ALL")) Is Nothing) Then
                MyBase.Tables.Add(New RPT_Consumtion_PRO_ALLDataTable(ds.Tables("RPT_Consumtion_PRO_ALL")))
            End If
            If (Not (ds.Tables("Rpt_Gen_DirectIssue_Item")) Is Nothing) Then
                MyBase.Tables.Add(New Rpt_Gen_DirectIssue_ItemDataTable(ds.Tables("Rpt_Gen_DirectIssue_Item")))
            End If
            If (Not (ds.Tables("Gen_JobOrder")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_JobOrderDataTable(ds.Tables("Gen_JobOrder")))
            End If
            If (Not (ds.Tables("Gen_ProInw_PackQty")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_ProInw_PackQtyDataTable(ds.Tables("Gen_ProInw_PackQty")))
            End If
            If (Not (ds.Tables("GenItemWiseSalesPack")) Is Nothing) Then
                MyBase.Tables.Add(New GenItemWiseSalesPackDataTable(ds.Tables("GenItemWiseSalesPack")))
            End If
            If (Not (ds.Tables("GenItemWiseSalesPackDetail")) Is Nothing) Then
                MyBase.Tables.Add(New GenItemWiseSalesPackDetailDataTable(ds.Tables("GenItemWiseSalesPackDetail")))
            End If
            If (Not (ds.Tables("GenProcessDefination")) Is Nothing) Then
                MyBase.Tables.Add(New GenProcessDefinationDataTable(ds.Tables("GenProcessDefination")))
            End If
            If (Not (ds.Tables("Gen_PurInwConsum")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_PurInwConsumDataTable(ds.Tables("Gen_PurInwConsum")))
            End If
            If (Not (ds.Tables("GenMatRequest")) Is Nothing) Then
                MyBase.Tables.Add(New GenMatRequestDataTable(ds.Tables("GenMatRequest")))
            End If
            If (Not (ds.Tables("Gen_Pro_PackQty")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_Pro_PackQtyDataTable(ds.Tables("Gen_Pro_PackQty")))
            End If
            If (Not (ds.Tables("Gen_MatInfo_Packing")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_MatInfo_PackingDataTable(ds.Tables("Gen_MatInfo_Packing")))
            End If
            If (Not (ds.Tables("Gen_PurInw_Stock")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_PurInw_StockDataTable(ds.Tables("Gen_PurInw_Stock")))
            End If
            If (Not (ds.Tables("Gen_MatInfo_Shortage")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_MatInfo_ShortageDataTable(ds.Tables("Gen_MatInfo_Shortage")))
            End If
            If (Not (ds.Tables("GenItemMaster_AlterName")) Is Nothing) Then
                MyBase.Tables.Add(New GenItemMaster_AlterNameDataTable(ds.Tables("GenItemMaster_AlterName")))
            End If
            If (Not (ds.Tables("RPT_Consumtion_PACK_ALL1")) Is Nothing) Then
                MyBase.Tables.Add(New RPT_Consumtion_PACK_ALL1DataTable(ds.Tables("RPT_Consumtion_PACK_ALL1")))
            End If
            If (Not (ds.Tables("GenMatReq")) Is Nothing) Then
                MyBase.Tables.Add(New GenMatReqDataTable(ds.Tables("GenMatReq")))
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
        Me.tableGen_AccessMatIssuePro_Item = CType(MyBase.Tables("Gen_AccessMatIssuePro_Item"),Gen_AccessMatIssuePro_ItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGen_AccessMatIssuePro_Item) Is Nothing) Then
                Me.tableGen_AccessMatIssuePro_Item.InitVars
            End If
        End If
        Me.tableGen_AccessMatIssuePro_Mast = CType(MyBase.Tables("Gen_AccessMatIssuePro_Mast"),Gen_AccessMatIssuePro_MastDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGen_AccessMatIssuePro_Mast) Is Nothing) Then
                Me.tableGen_AccessMatIssuePro_Mast.InitVars
            End If
        End If
        Me.tableGen_MatInfo = CType(MyBase.Tables("Gen_MatInfo"),Gen_MatInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGen_MatInfo) Is Nothing) Then
                Me.tableGen_MatInfo.InitVars
            End If
        End If
        Me.tableGen_ProductionItem_Pro = CType(MyBase.Tables("Gen_ProductionItem_Pro"),Gen_ProductionItem_ProDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGen_ProductionItem_Pro) Is Nothing) Then
                Me.tableGen_ProductionItem_Pro.InitVars
            End If
        End If
        Me.tableGen_ProductionMast_Pro = CType(MyBase.Tables("Gen_ProductionMast_Pro"),Gen_ProductionMast_ProDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGen_ProductionMast_Pro) Is Nothing) Then
                Me.tableGen_ProductionMast_Pro.InitVars
            End If
        End If
        Me.tableGenItemMaster = CType(MyBase.Tables("GenItemMaster"),GenItemMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenItemMaster) Is Nothing) Then
                Me.tableGenItemMaster.InitVars
            End If
        End If
        Me.tableGenBOM = CType(MyBase.Tables("GenBOM"),GenBOMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenBOM) Is Nothing) Then
                Me.tableGenBOM.InitVars
            End If
        End If
        Me.tableGen_Producton_Batch = CType(MyBase.Tables("Gen_Producton_Batch"),Gen_Producton_BatchDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGen_Producton_Batch) Is Nothing) Then
                Me.tableGen_Producton_Batch.InitVars
            End If
        End If
        Me.tableGen_ProductionScrap_Pro = CType(MyBase.Tables("Gen_ProductionScrap_Pro"),Gen_ProductionScrap_ProDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGen_ProductionScrap_Pro) Is Nothing) Then
                Me.tableGen_ProductionScrap_Pro.InitVars
            End If
        End If
        Me.tableGenGodown = CType(MyBase.Tables("GenGodown"),GenGodownDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenGodown) Is Nothing) Then
                Me.tableGenGodown.InitVars
            End If
        End If
        Me.tableGenReckMaster = CType(MyBase.Tables("GenReckMaster"),GenReckMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenReckMaster) Is Nothing) Then
                Me.tableGenReckMaster.InitVars
            End If
        End If
        Me.tableRpt_ProductionOrder_Single = CType(MyBase.Tables("Rpt_ProductionOrder_Single"),Rpt_ProductionOrder_SingleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRpt_ProductionOrder_Single) Is Nothing) Then
                Me.tableRpt_ProductionOrder_Single.InitVars
            End If
        End If
        Me.tableGen_ProductionItem_Ind = CType(MyBase.Tables("Gen_ProductionItem_Ind"),Gen_ProductionItem_IndDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGen_ProductionItem_Ind) Is Nothing) Then
                Me.tableGen_ProductionItem_Ind.InitVars
            End If
        End If
        Me.tableGen_ProductionMast_Ind = CType(MyBase.Tables("Gen_ProductionMast_Ind"),Gen_ProductionMast_IndDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGen_ProductionMast_Ind) Is Nothing) Then
                Me.tableGen_ProductionMast_Ind.InitVars
            End If
        End If
        Me.tableGen_DirectIssue_Item = CType(MyBase.Tables("Gen_DirectIssue_Item"),Gen_DirectIssue_ItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGen_DirectIssue_Item) Is Nothing) Then
                Me.tableGen_DirectIssue_Item.InitVars
            End If
        End If
        Me.tableGen_DirectIssue_Mast = CType(MyBase.Tables("Gen_DirectIssue_Mast"),Gen_DirectIssue_MastDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGen_DirectIssue_Mast) Is Nothing) Then
                Me.tableGen_DirectIssue_Mast.InitVars
            End If
        End If
        Me.tableGenGodown_Trn = CType(MyBase.Tables("GenGodown_Trn"),GenGodown_TrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenGodown_Trn) Is Nothing) Then
                Me.tableGenGodown_Trn.InitVars
            End If
        End If
        Me.tableGen_DirectStoreIssue_Item = CType(MyBase.Tables("Gen_DirectStoreIssue_Item"),Gen_DirectStoreIssue_ItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGen_DirectStoreIssue_Item) Is Nothing) Then
                Me.tableGen_DirectStoreIssue_Item.InitVars
            End If
        End If
        Me.tableGen_DirectStoreIssue_Mast = CType(MyBase.Tables("Gen_DirectStoreIssue_Mast"),Gen_DirectStoreIssue_MastDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGen_DirectStoreIssue_Mast) Is Nothing) Then
                Me.tableGen_DirectStoreIssue_Mast.InitVars
            End If
        End If
        Me.tableRPT_PRO_INW_VIEW = CType(MyBase.Tables("RPT_PRO_INW_VIEW"),RPT_PRO_INW_VIEWDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRPT_PRO_INW_VIEW) Is Nothing) Then
                Me.tableRPT_PRO_INW_VIEW.InitVars
            End If
        End If
        Me.tableConsumtion_Amount = CType(MyBase.Tables("Consumtion_Amount"),Consumtion_AmountDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConsumtion_Amount) Is Nothing) Then
                Me.tableConsumtion_Amount.InitVars
            End If
        End If
        Me.tablePOOnly = CType(MyBase.Tables("POOnly"),POOnlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePOOnly) Is Nothing) Then
                Me.tablePOOnly.InitVars
            End If
        End If
        Me.tableRPT_Consumtion_PRO_ALL = CType(MyBase.Tables("RPT_Consumtion_PRO_ALL"),RPT_Consumtion_PRO_ALLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRPT_Consumtion_PRO_ALL) Is Nothing) Then
                Me.tableRPT_Consumtion_PRO_ALL.InitVars
            End If
        End If
        Me.tableRpt_Gen_DirectIssue_Item = CType(MyBase.Tables("Rpt_Gen_DirectIssue_Item"),Rpt_Gen_DirectIssue_ItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRpt_Gen_DirectIssue_Item) Is Nothing) Then
                Me.tableRpt_Gen_DirectIssue_Item.InitVars
            End If
        End If
        Me.tableGen_JobOrder = CType(MyBase.Tables("Gen_JobOrder"),Gen_JobOrderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGen_JobOrder) Is Nothing) Then
                Me.tableGen_JobOrder.InitVars
            End If
        End If
        Me.tableGen_ProInw_PackQty = CType(MyBase.Tables("Gen_ProInw_PackQty"),Gen_ProInw_PackQtyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGen_ProInw_PackQty) Is Nothing) Then
                Me.tableGen_ProInw_PackQty.InitVars
            End If
        End If
        Me.tableGenItemWiseSalesPack = CType(MyBase.Tables("GenItemWiseSalesPack"),GenItemWiseSalesPackDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenItemWiseSalesPack) Is Nothing) Then
                Me.tableGenItemWiseSalesPack.InitVars
            End If
        End If
        Me.tableGenItemWiseSalesPackDetail = CType(MyBase.Tables("GenItemWiseSalesPackDetail"),GenItemWiseSalesPackDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenItemWiseSalesPackDetail) Is Nothing) Then
                Me.tableGenItemWiseSalesPackDetail.InitVars
            End If
        End If
        Me.tableGenProcessDefination = CType(MyBase.Tables("GenProcessDefination"),GenProcessDefinationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenProcessDefination) Is Nothing) Then
                Me.tableGenProcessDefination.InitVars
            End If
        End If
        Me.tableGen_PurInwConsum = CType(MyBase.Tables("Gen_PurInwConsum"),Gen_PurInwConsumDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGen_PurInwConsum) Is Nothing) Then
                Me.tableGen_PurInwConsum.InitVars
            End If
        End If
        Me.tableGenMatRequest = CType(MyBase.Tables("GenMatRequest"),GenMatRequestDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenMatRequest) Is Nothing) Then
                Me.tableGenMatRequest.InitVars
            End If
        End If
        Me.tableGen_Pro_PackQty = CType(MyBase.Tables("Gen_Pro_PackQty"),Gen_Pro_PackQtyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGen_Pro_PackQty) Is Nothing) Then
                Me.tableGen_Pro_PackQty.InitVars
            End If
        End If
        Me.tableGen_MatInfo_Packing = CType(MyBase.Tables("Gen_MatInfo_Packing"),Gen_MatInfo_PackingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGen_MatInfo_Packing) Is Nothing) Then
                Me.tableGen_MatInfo_Packing.InitVars
            End If
        End If
        Me.tableGen_PurInw_Stock = CType(MyBase.Tables("Gen_PurInw_Stock"),Gen_PurInw_StockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGen_PurInw_Stock) Is Nothing) Then
                Me.tableGen_PurInw_Stock.InitVars
            End If
        End If
        Me.tableGen_MatInfo_Shortage = CType(MyBase.Tables("Gen_MatInfo_Shortage"),Gen_MatInfo_ShortageDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGen_MatInfo_Shortage) Is Nothing) Then
                Me.tableGen_MatInfo_Shortage.InitVars
            End If
        End If
        Me.tableGenItemMaster_AlterName = CType(MyBase.Tables("GenItemMaster_AlterName"),GenItemMaster_AlterNameDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenItemMaster_AlterName) Is Nothing) Then
                Me.tableGenItemMaster_AlterName.InitVars
            End If
        End If
        Me.tableRPT_Consumtion_PACK_ALL1 = CType(MyBase.Tables("RPT_Consumtion_PACK_ALL1"),RPT_Consumtion_PACK_ALL1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableRPT_Consumtion_PACK_ALL1) Is Nothing) Then
                Me.tableRPT_Consumtion_PACK_ALL1.InitVars
            End If
        End If
        Me.tableGenMatReq = CType(MyBase.Tables("GenMatReq"),GenMatReqDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenMatReq) Is Nothing) Then
                Me.tableGenMatReq.InitVars
            End If
        End If
    End Sub
    
End Class
