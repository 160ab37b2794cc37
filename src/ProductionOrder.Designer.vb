<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ProductionOrder")>  _
Partial Public Class ProductionOrder
    Inherits Global.System.Data.DataSet
    
    Private tableGen_AccessMatIssuePro_Item As Gen_AccessMatIssuePro_ItemDataTable
    
    Private tableGen_AccessMatIssuePro_Mast As Gen_AccessMatIssuePro_MastDataTable
    
    Private tableGen_MatInfo As Gen_MatInfoDataTable
    
    Private tableGen_ProductionItem_Pro As Gen_ProductionItem_ProDataTable
    
    Private tableGen_ProductionMast_Pro As Gen_ProductionMast_ProDataTable
    
    Private tableGenItemMaster As GenItemMasterDataTable
    
    Private tableGenBOM As GenBOMDataTable
    
    Private tableGen_Producton_Batch As Gen_Producton_BatchDataTable
    
    Private tableGen_ProductionScrap_Pro As Gen_ProductionScrap_ProDataTable
    
    Private tableGenGodown As GenGodownDataTable
    
    Private tableGenReckMaster As GenReckMasterDataTable
    
    Private tableRpt_ProductionOrder_Single As Rpt_ProductionOrder_SingleDataTable
    
    Private tableGen_ProductionItem_Ind As Gen_ProductionItem_IndDataTable
    
    Private tableGen_ProductionMast_Ind As Gen_ProductionMast_IndDataTable
    
    Private tableGen_DirectIssue_Item As Gen_DirectIssue_ItemDataTable
    
    Private tableGen_DirectIssue_Mast As Gen_DirectIssue_MastDataTable
    
    Private tableGenGodown_Trn As GenGodown_TrnDataTable
    
    Private tableGen_DirectStoreIssue_Item As Gen_DirectStoreIssue_ItemDataTable
    
    Private tableGen_DirectStoreIssue_Mast As Gen_DirectStoreIssue_MastDataTable
    
    Private tableRPT_PRO_INW_VIEW As RPT_PRO_INW_VIEWDataTable
    
    Private tableConsumtion_Amount As Consumtion_AmountDataTable
    
    Private tablePOOnly As POOnlyDataTable
    
    Private tableRPT_Consumtion_PRO_ALL As RPT_Consumtion_PRO_ALLDataTable
    
    Private tableRpt_Gen_DirectIssue_Item As Rpt_Gen_DirectIssue_ItemDataTable
    
    Private tableGen_JobOrder As Gen_JobOrderDataTable
    
    Private tableGen_ProInw_PackQty As Gen_ProInw_PackQtyDataTable
    
    Private tableGenItemWiseSalesPack As GenItemWiseSalesPackDataTable
    
    Private tableGenItemWiseSalesPackDetail As GenItemWiseSalesPackDetailDataTable
    
    Private tableGenProcessDefination As GenProcessDefinationDataTable
    
    Private tableGen_PurInwConsum As Gen_PurInwConsumDataTable
    
    Private tableGenMatRequest As GenMatRequestDataTable
    
    Private tableGen_Pro_PackQty As Gen_Pro_PackQtyDataTable
    
    Private tableGen_MatInfo_Packing As Gen_MatInfo_PackingDataTable
    
    Private tableGen_PurInw_Stock As Gen_PurInw_StockDataTable
    
    Private tableGen_MatInfo_Shortage As Gen_MatInfo_ShortageDataTable
    
    Private tableGenItemMaster_AlterName As GenItemMaster_AlterNameDataTable
    
    Private tableRPT_Consumtion_PACK_ALL1 As RPT_Consumtion_PACK_ALL1DataTable
    
    Private tableGenMatReq As GenMatReqDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_AccessMatIssuePro_Item() As Gen_AccessMatIssuePro_ItemDataTable
        Get
            Return Me.tableGen_AccessMatIssuePro_Item
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_AccessMatIssuePro_Mast() As Gen_AccessMatIssuePro_MastDataTable
        Get
            Return Me.tableGen_AccessMatIssuePro_Mast
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_MatInfo() As Gen_MatInfoDataTable
        Get
            Return Me.tableGen_MatInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_ProductionItem_Pro() As Gen_ProductionItem_ProDataTable
        Get
            Return Me.tableGen_ProductionItem_Pro
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_ProductionMast_Pro() As Gen_ProductionMast_ProDataTable
        Get
            Return Me.tableGen_ProductionMast_Pro
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenItemMaster() As GenItemMasterDataTable
        Get
            Return Me.tableGenItemMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenBOM() As GenBOMDataTable
        Get
            Return Me.tableGenBOM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_Producton_Batch() As Gen_Producton_BatchDataTable
        Get
            Return Me.tableGen_Producton_Batch
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_ProductionScrap_Pro() As Gen_ProductionScrap_ProDataTable
        Get
            Return Me.tableGen_ProductionScrap_Pro
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenGodown() As GenGodownDataTable
        Get
            Return Me.tableGenGodown
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenReckMaster() As GenReckMasterDataTable
        Get
            Return Me.tableGenReckMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Rpt_ProductionOrder_Single() As Rpt_ProductionOrder_SingleDataTable
        Get
            Return Me.tableRpt_ProductionOrder_Single
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_ProductionItem_Ind() As Gen_ProductionItem_IndDataTable
        Get
            Return Me.tableGen_ProductionItem_Ind
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_ProductionMast_Ind() As Gen_ProductionMast_IndDataTable
        Get
            Return Me.tableGen_ProductionMast_Ind
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_DirectIssue_Item() As Gen_DirectIssue_ItemDataTable
        Get
            Return Me.tableGen_DirectIssue_Item
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_DirectIssue_Mast() As Gen_DirectIssue_MastDataTable
        Get
            Return Me.tableGen_DirectIssue_Mast
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenGodown_Trn() As GenGodown_TrnDataTable
        Get
            Return Me.tableGenGodown_Trn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_DirectStoreIssue_Item() As Gen_DirectStoreIssue_ItemDataTable
        Get
            Return Me.tableGen_DirectStoreIssue_Item
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_DirectStoreIssue_Mast() As Gen_DirectStoreIssue_MastDataTable
        Get
            Return Me.tableGen_DirectStoreIssue_Mast
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RPT_PRO_INW_VIEW() As RPT_PRO_INW_VIEWDataTable
        Get
            Return Me.tableRPT_PRO_INW_VIEW
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Consumtion_Amount() As Consumtion_AmountDataTable
        Get
            Return Me.tableConsumtion_Amount
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property POOnly() As POOnlyDataTable
        Get
            Return Me.tablePOOnly
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RPT_Consumtion_PRO_ALL() As RPT_Consumtion_PRO_ALLDataTable
        Get
            Return Me.tableRPT_Consumtion_PRO_ALL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Rpt_Gen_DirectIssue_Item() As Rpt_Gen_DirectIssue_ItemDataTable
        Get
            Return Me.tableRpt_Gen_DirectIssue_Item
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_JobOrder() As Gen_JobOrderDataTable
        Get
            Return Me.tableGen_JobOrder
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_ProInw_PackQty() As Gen_ProInw_PackQtyDataTable
        Get
            Return Me.tableGen_ProInw_PackQty
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenItemWiseSalesPack() As GenItemWiseSalesPackDataTable
        Get
            Return Me.tableGenItemWiseSalesPack
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenItemWiseSalesPackDetail() As GenItemWiseSalesPackDetailDataTable
        Get
            Return Me.tableGenItemWiseSalesPackDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenProcessDefination() As GenProcessDefinationDataTable
        Get
            Return Me.tableGenProcessDefination
        End Get
    End Property
    
End Class
