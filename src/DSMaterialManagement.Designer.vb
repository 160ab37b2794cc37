Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DSMaterialManagement"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DSMaterialManagement
    Inherits Global.System.Data.DataSet
    
    Private tableGenAGItemMaster As GenAGItemMasterDataTable
    
    Private tableGenTortaLioBOM As GenTortaLioBOMDataTable
    
    Private tableGenTortaLio_MatIssue As GenTortaLio_MatIssueDataTable
    
    Private tableGenTortaLio_Pro As GenTortaLio_ProDataTable
    
    Private tableGen_DayClose As Gen_DayCloseDataTable
    
    Private tableGen_DayClose_Main As Gen_DayClose_MainDataTable
    
    Private tableGen_StoreTransfer As Gen_StoreTransferDataTable
    
    Private tableGen_TortaLioConsumtionItem As Gen_TortaLioConsumtionItemDataTable
    
    Private tableGenAGItemMaster1 As GenAGItemMaster1DataTable
    
    Private tableGenSalesStore As GenSalesStoreDataTable
    
    Private tableGenTortaLio_MatDispo As GenTortaLio_MatDispoDataTable
    
    Private tableGenAGItemPrimary As GenAGItemPrimaryDataTable
    
    Private tableGen_TortaLioConsumtionMast As Gen_TortaLioConsumtionMastDataTable
    
    Private tableGenSalesStore1 As GenSalesStore1DataTable
    
    Private tableGenMainType As GenMainTypeDataTable
    
    Private tableGenDiscType As GenDiscTypeDataTable
    
    Private tableGenAGItemPrimary1 As GenAGItemPrimary1DataTable
    
    Private tableGenSalesStore2 As GenSalesStore2DataTable
    
    Private tableGenSalesStore3 As GenSalesStore3DataTable
    
    Private tableGen_StoreTransfer_View As Gen_StoreTransfer_ViewDataTable
    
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenAGItemMaster() As GenAGItemMasterDataTable
        Get
            Return Me.tableGenAGItemMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenTortaLioBOM() As GenTortaLioBOMDataTable
        Get
            Return Me.tableGenTortaLioBOM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenTortaLio_MatIssue() As GenTortaLio_MatIssueDataTable
        Get
            Return Me.tableGenTortaLio_MatIssue
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenTortaLio_Pro() As GenTortaLio_ProDataTable
        Get
            Return Me.tableGenTortaLio_Pro
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_DayClose() As Gen_DayCloseDataTable
        Get
            Return Me.tableGen_DayClose
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_DayClose_Main() As Gen_DayClose_MainDataTable
        Get
            Return Me.tableGen_DayClose_Main
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_StoreTransfer() As Gen_StoreTransferDataTable
        Get
            Return Me.tableGen_StoreTransfer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_TortaLioConsumtionItem() As Gen_TortaLioConsumtionItemDataTable
        Get
            Return Me.tableGen_TortaLioConsumtionItem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenAGItemMaster1() As GenAGItemMaster1DataTable
        Get
            Return Me.tableGenAGItemMaster1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenSalesStore() As GenSalesStoreDataTable
        Get
            Return Me.tableGenSalesStore
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenTortaLio_MatDispo() As GenTortaLio_MatDispoDataTable
        Get
            Return Me.tableGenTortaLio_MatDispo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenAGItemPrimary() As GenAGItemPrimaryDataTable
        Get
            Return Me.tableGenAGItemPrimary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_TortaLioConsumtionMast() As Gen_TortaLioConsumtionMastDataTable
        Get
            Return Me.tableGen_TortaLioConsumtionMast
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenSalesStore1() As GenSalesStore1DataTable
        Get
            Return Me.tableGenSalesStore1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenMainType() As GenMainTypeDataTable
        Get
            Return Me.tableGenMainType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenDiscType() As GenDiscTypeDataTable
        Get
            Return Me.tableGenDiscType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenAGItemPrimary1() As GenAGItemPrimary1DataTable
        Get
            Return Me.tableGenAGItemPrimary1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenSalesStore2() As GenSalesStore2DataTable
        Get
            Return Me.tableGenSalesStore2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenSalesStore3() As GenSalesStore3DataTable
        Get
            Return Me.tableGenSalesStore3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_StoreTransfer_View() As Gen_StoreTransfer_ViewDataTable
        Get
            Return Me.tableGen_StoreTransfer_View
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DSMaterialManagement = CType(MyBase.Clone,DSMaterialManagement)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Sub InitVars()
        Me.tableGenAGItemMaster = CType(MyBase.Tables("GenAGItemMaster"),GenAGItemMasterDataTable)
        If (Not (Me.tableGenAGItemMaster) Is Nothing) Then
            Me.tableGenAGItemMaster.InitVars
        End If
        Me.tableGenTortaLioBOM = CType(MyBase.Tables("GenTortaLioBOM"),GenTortaLioBOMDataTable)
        If (Not (Me.tableGenTortaLioBOM) Is Nothing) Then
            Me.tableGenTortaLioBOM.InitVars
        End If
        Me.tableGenTortaLio_MatIssue = CType(MyBase.Tables("GenTortaLio_MatIssue"),GenTortaLio_MatIssueDataTable)
        If (Not (Me.tableGenTortaLio_MatIssue) Is Nothing) Then
            Me.tableGenTortaLio_MatIssue.InitVars
        End If
        Me.tableGenTortaLio_Pro = CType(MyBase.Tables("GenTortaLio_Pro"),GenTortaLio_ProDataTable)
        If (Not (Me.tableGenTortaLio_Pro) Is Nothing) Then
            Me.tableGenTortaLio_Pro.InitVars
        End If
        Me.tableGen_DayClose = CType(MyBase.Tables("Gen_DayClose"),Gen_DayCloseDataTable)
        If (Not (Me.tableGen_DayClose) Is Nothing) Then
            Me.tableGen_DayClose.InitVars
        End If
        Me.tableGen_DayClose_Main = CType(MyBase.Tables("Gen_DayClose_Main"),Gen_DayClose_MainDataTable)
        If (Not (Me.tableGen_DayClose_Main) Is Nothing) Then
            Me.tableGen_DayClose_Main.InitVars
        End If
        Me.tableGen_StoreTransfer = CType(MyBase.Tables("Gen_StoreTransfer"),Gen_StoreTransferDataTable)
        If (Not (Me.tableGen_StoreTransfer) Is Nothing) Then
            Me.tableGen_StoreTransfer.InitVars
        End If
        Me.tableGen_TortaLioConsumtionItem = CType(MyBase.Tables("Gen_TortaLioConsumtionItem"),Gen_TortaLioConsumtionItemDataTable)
        If (Not (Me.tableGen_TortaLioConsumtionItem) Is Nothing) Then
            Me.tableGen_TortaLioConsumtionItem.InitVars
        End If
        Me.tableGenAGItemMaster1 = CType(MyBase.Tables("GenAGItemMaster1"),GenAGItemMaster1DataTable)
        If (Not (Me.tableGenAGItemMaster1) Is Nothing) Then
            Me.tableGenAGItemMaster1.InitVars
        End If
        Me.tableGenSalesStore = CType(MyBase.Tables("GenSalesStore"),GenSalesStoreDataTable)
        If (Not (Me.tableGenSalesStore) Is Nothing) Then
            Me.tableGenSalesStore.InitVars
        End If
        Me.tableGenTortaLio_MatDispo = CType(MyBase.Tables("GenTortaLio_MatDispo"),GenTortaLio_MatDispoDataTable)
        If (Not (Me.tableGenTortaLio_MatDispo) Is Nothing) Then
            Me.tableGenTortaLio_MatDispo.InitVars
        End If
        Me.tableGenAGItemPrimary = CType(MyBase.Tables("GenAGItemPrimary"),GenAGItemPrimaryDataTable)
        If (Not (Me.tableGenAGItemPrimary) Is Nothing) Then
            Me.tableGenAGItemPrimary.InitVars
        End If
        Me.tableGen_TortaLioConsumtionMast = CType(MyBase.Tables("Gen_TortaLioConsumtionMast"),Gen_TortaLioConsumtionMastDataTable)
        If (Not (Me.tableGen_TortaLioConsumtionMast) Is Nothing) Then
            Me.tableGen_TortaLioConsumtionMast.InitVars
        End If
        Me.tableGenSalesStore1 = CType(MyBase.Tables("GenSalesStore1"),GenSalesStore1DataTable)
        If (Not (Me.tableGenSalesStore1) Is Nothing) Then
            Me.tableGenSalesStore1.InitVars
        End If
        Me.tableGenMainType = CType(MyBase.Tables("GenMainType"),GenMainTypeDataTable)
        If (Not (Me.tableGenMainType) Is Nothing) Then
            Me.tableGenMainType.InitVars
        End If
        Me.tableGenDiscType = CType(MyBase.Tables("GenDiscType"),GenDiscTypeDataTable)
        If (Not (Me.tableGenDiscType) Is Nothing) Then
            Me.tableGenDiscType.InitVars
        End If
        Me.tableGenAGItemPrimary1 = CType(MyBase.Tables("GenAGItemPrimary1"),GenAGItemPrimary1DataTable)
        If (Not (Me.tableGenAGItemPrimary1) Is Nothing) Then
            Me.tableGenAGItemPrimary1.InitVars
        End If
        Me.tableGenSalesStore2 = CType(MyBase.Tables("GenSalesStore2"),GenSalesStore2DataTable)
        If (Not (Me.tableGenSalesStore2) Is Nothing) Then
            Me.tableGenSalesStore2.InitVars
        End If
        Me.tableGenSalesStore3 = CType(MyBase.Tables("GenSalesStore3"),GenSalesStore3DataTable)
        If (Not (Me.tableGenSalesStore3) Is Nothing) Then
            Me.tableGenSalesStore3.InitVars
        End If
        Me.tableGen_StoreTransfer_View = CType(MyBase.Tables("Gen_StoreTransfer_View"),Gen_StoreTransfer_ViewDataTable)
        If (Not (Me.tableGen_StoreTransfer_View) Is Nothing) Then
            Me.tableGen_StoreTransfer_View.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DSMaterialManagement"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DSMaterialManagement.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableGenAGItemMaster = New GenAGItemMasterDataTable()
        MyBase.Tables.Add(Me.tableGenAGItemMaster)
        Me.tableGenTortaLioBOM = New GenTortaLioBOMDataTable()
        MyBase.Tables.Add(Me.tableGenTortaLioBOM)
        Me.tableGenTortaLio_MatIssue = New GenTortaLio_MatIssueDataTable()
        MyBase.Tables.Add(Me.tableGenTortaLio_MatIssue)
        Me.tableGenTortaLio_Pro = New GenTortaLio_ProDataTable()
        MyBase.Tables.Add(Me.tableGenTortaLio_Pro)
        Me.tableGen_DayClose = New Gen_DayCloseDataTable()
        MyBase.Tables.Add(Me.tableGen_DayClose)
        Me.tableGen_DayClose_Main = New Gen_DayClose_MainDataTable()
        MyBase.Tables.Add(Me.tableGen_DayClose_Main)
        Me.tableGen_StoreTransfer = New Gen_StoreTransferDataTable()
        MyBase.Tables.Add(Me.tableGen_StoreTransfer)
        Me.tableGen_TortaLioConsumtionItem = New Gen_TortaLioConsumtionItemDataTable()
        MyBase.Tables.Add(Me.tableGen_TortaLioConsumtionItem)
        Me.tableGenAGItemMaster1 = New GenAGItemMaster1DataTable()
        MyBase.Tables.Add(Me.tableGenAGItemMaster1)
        Me.tableGenSalesStore = New GenSalesStoreDataTable()
        MyBase.Tables.Add(Me.tableGenSalesStore)
        Me.tableGenTortaLio_MatDispo = New GenTortaLio_MatDispoDataTable()
        MyBase.Tables.Add(Me.tableGenTortaLio_MatDispo)
        Me.tableGenAGItemPrimary = New GenAGItemPrimaryDataTable()
        MyBase.Tables.Add(Me.tableGenAGItemPrimary)
        Me.tableGen_TortaLioConsumtionMast = New Gen_TortaLioConsumtionMastDataTable()
        MyBase.Tables.Add(Me.tableGen_TortaLioConsumtionMast)
        Me.tableGenSalesStore1 = New GenSalesStore1DataTable()
        MyBase.Tables.Add(Me.tableGenSalesStore1)
        Me.tableGenMainType = New GenMainTypeDataTable()
        MyBase.Tables.Add(Me.tableGenMainType)
        Me.tableGenDiscType = New GenDiscTypeDataTable()
        MyBase.Tables.Add(Me.tableGenDiscType)
        Me.tableGenAGItemPrimary1 = New GenAGItemPrimary1DataTable()
        MyBase.Tables.Add(Me.tableGenAGItemPrimary1)
        Me.tableGenSalesStore2 = New GenSalesStore2DataTable()
        MyBase.Tables.Add(Me.tableGenSalesStore2)
        Me.tableGenSalesStore3 = New GenSalesStore3DataTable()
        MyBase.Tables.Add(Me.tableGenSalesStore3)
        Me.tableGen_StoreTransfer_View = New Gen_StoreTransfer_ViewDataTable()
        MyBase.Tables.Add(Me.tableGen_StoreTransfer_View)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenAGItemMaster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenTortaLioBOM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenTortaLio_MatIssue() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenTortaLio_Pro() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGen_DayClose() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGen_DayClose_Main() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGen_StoreTransfer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGen_TortaLioConsumtionItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenAGItemMaster1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenSalesStore() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenTortaLio_MatDispo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenAGItemPrimary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGen_TortaLioConsumtionMast() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenSalesStore1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenMainType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenDiscType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenAGItemPrimary1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenSalesStore2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenSalesStore3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGen_StoreTransfer_View() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenAGItemMasterRowChangeEventHandler(ByVal sender As Object, ByVal e As GenAGItemMasterRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenTortaLioBOMRowChangeEventHandler(ByVal sender As Object, ByVal e As GenTortaLioBOMRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenTortaLio_MatIssueRowChangeEventHandler(ByVal sender As Object, ByVal e As GenTortaLio_MatIssueRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenTortaLio_ProRowChangeEventHandler(ByVal sender As Object, ByVal e As GenTortaLio_ProRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Gen_DayCloseRowChangeEventHandler(ByVal sender As Object, ByVal e As Gen_DayCloseRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Gen_DayClose_MainRowChangeEventHandler(ByVal sender As Object, ByVal e As Gen_DayClose_MainRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Gen_StoreTransferRowChangeEventHandler(ByVal sender As Object, ByVal e As Gen_StoreTransferRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Gen_TortaLioConsumtionItemRowChangeEventHandler(ByVal sender As Object, ByVal e As Gen_TortaLioConsumtionItemRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenAGItemMaster1RowChangeEventHandler(ByVal sender As Object, ByVal e As GenAGItemMaster1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenSalesStoreRowChangeEventHandler(ByVal sender As Object, ByVal e As GenSalesStoreRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenTortaLio_MatDispoRowChangeEventHandler(ByVal sender As Object, ByVal e As GenTortaLio_MatDispoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenAGItemPrimaryRowChangeEventHandler(ByVal sender As Object, ByVal e As GenAGItemPrimaryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Gen_TortaLioConsumtionMastRowChangeEventHandler(ByVal sender As Object, ByVal e As Gen_TortaLioConsumtionMastRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenSalesStore1RowChangeEventHandler(ByVal sender As Object, ByVal e As GenSalesStore1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenMainTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As GenMainTypeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenDiscTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As GenDiscTypeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenAGItemPrimary1RowChangeEventHandler(ByVal sender As Object, ByVal e As GenAGItemPrimary1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenSalesStore2RowChangeEventHandler(ByVal sender As Object, ByVal e As GenSalesStore2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenSalesStore3RowChangeEventHandler(ByVal sender As Object, ByVal e As GenSalesStore3RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Gen_StoreTransfer_ViewRowChangeEventHandler(ByVal sender As Object, ByVal e As Gen_StoreTransfer_ViewRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class GenAGItemMasterDataTable
        Inherits Global.System.Data.TypedTableBase(Of GenAGItemMasterRow)
        
        Private columnnItCode As Global.System.Data.DataColumn
        
        Private columncItName As Global.System.Data.DataColumn
        
        Private columncItDesc As Global.System.Data.DataColumn
        
        Private columnnItPrimaryCode As Global.System.Data.DataColumn
        
        Private columncItImage As Global.System.Data.DataColumn
        
        Private columncItImageBig As Global.System.Data.DataColumn
        
        Private columnnPrice As Global.System.Data.DataColumn
        
        Private columnnLanding As Global.System.Data.DataColumn
        
        Private columncItUnit As Global.System.Data.DataColumn
        
        Private columnnItGrp1 As Global.System.Data.DataColumn
        
        Private columncHSNCode As Global.System.Data.DataColumn
        
        Private columnnSGST As Global.System.Data.DataColumn
        
        Private columnnCGST As Global.System.Data.DataColumn
        
        Private columnnIGST As Global.System.Data.DataColumn
        
        Private columnnCess As Global.System.Data.DataColumn
        
        Private columnnMOQ As Global.System.Data.DataColumn
        
        Private columnnMinQty As Global.System.Data.DataColumn
        
        Private columnnACSGST As Global.System.Data.DataColumn
        
        Private columnnACCGST As Global.System.Data.DataColumn
        
        Private columnnACCess As Global.System.Data.DataColumn
        
        Private columnnRaw As Global.System.Data.DataColumn
        
        Private columnnDisc1 As Global.System.Data.DataColumn
        
        Private columnnDay1 As Global.System.Data.DataColumn
        
        Private columnnDeposit As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GenAGItemMaster"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nItCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnItCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GenAGItemMasterRow
            Get
                Return CType(Me.Rows(index),GenAGItemMasterRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GenAGItemMasterRowChanging As GenAGItemMasterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GenAGItemMasterRowChanged As GenAGItemMasterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GenAGItemMasterRowDeleting As GenAGItemMasterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GenAGItemMasterRowDeleted As GenAGItemMasterRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGenAGItemMasterRow(ByVal cItName As String, ByVal cItDesc As String, ByVal nItPrimaryCode As Long, ByVal cItImage As String, ByVal cItImageBig As String, ByVal nPrice As Double, ByVal nLanding As Double, ByVal cItUnit As String, ByVal nItGrp1 As Integer, ByVal cHSNCode As String, ByVal nSGST As Double, ByVal nCGST As Double, ByVal nIGST As Double, ByVal nCess As Double, ByVal nMOQ As Double, ByVal nMinQty As Double, ByVal nACSGST As Double, ByVal nACCGST As Double, ByVal nACCess As Double, ByVal nRaw As Integer, ByVal nDisc1 As Integer, ByVal nDay1 As Integer, ByVal nDeposit As Double) As GenAGItemMasterRow
            Dim rowGenAGItemMasterRow As GenAGItemMasterRow = CType(Me.NewRow,GenAGItemMasterRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, cItName, cItDesc, nItPrimaryCode, cItImage, cItImageBig, nPrice, nLanding, cItUnit, nItGrp1, cHSNCode, nSGST, nCGST, nIGST, nCess, nMOQ, nMinQty, nACSGST, nACCGST, nACCess, nRaw, nDisc1, nDay1, nDeposit}
            rowGenAGItemMasterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGenAGItemMasterRow)
            Return rowGenAGItemMasterRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnItCode = MyBase.Columns("nItCode")
            Me.columncItName = MyBase.Columns("cItName")
            Me.columncItDesc = MyBase.Columns("cItDesc")
            Me.columnnItPrimaryCode = MyBase.Columns("nItPrimaryCode")
            Me.columncItImage = MyBase.Columns("cItImage")
            Me.columncItImageBig = MyBase.Columns("cItImageBig")
            Me.columnnPrice = MyBase.Columns("nPrice")
            Me.columnnLanding = MyBase.Columns("nLanding")
            Me.columncItUnit = MyBase.Columns("cItUnit")
            Me.columnnItGrp1 = MyBase.Columns("nItGrp1")
            Me.columncHSNCode = MyBase.Columns("cHSNCode")
            Me.columnnSGST = MyBase.Columns("nSGST")
            Me.columnnCGST = MyBase.Columns("nCGST")
            Me.columnnIGST = MyBase.Columns("nIGST")
            Me.columnnCess = MyBase.Columns("nCess")
            Me.columnnMOQ = MyBase.Columns("nMOQ")
            Me.columnnMinQty = MyBase.Columns("nMinQty")
            Me.columnnACSGST = MyBase.Columns("nACSGST")
            Me.columnnACCGST = MyBase.Columns("nACCGST")
            Me.columnnACCess = MyBase.Columns("nACCess")
            Me.columnnRaw = MyBase.Columns("nRaw")
            Me.columnnDisc1 = MyBase.Columns("nDisc1")
            Me.columnnDay1 = MyBase.Columns("nDay1")
            Me.columnnDeposit = MyBase.Columns("nDeposit")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnItCode = New Global.System.Data.DataColumn("nItCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnItCode)
            Me.columncItName = New Global.System.Data.DataColumn("cItName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncItName)
            Me.columncItDesc = New Global.System.Data.DataColumn("cItDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncItDesc)
            Me.columnnItPrimaryCode = New Global.System.Data.DataColumn("nItPrimaryCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnItPrimaryCode)
            Me.columncItImage = New Global.System.Data.DataColumn("cItImage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncItImage)
            Me.columncItImageBig = New Global.System.Data.DataColumn("cItImageBig", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncItImageBig)
            Me.columnnPrice = New Global.System.Data.DataColumn("nPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPrice)
            Me.columnnLanding = New Global.System.Data.DataColumn("nLanding", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnLanding)
            Me.columncItUnit = New Global.System.Data.DataColumn("cItUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncItUnit)
            Me.columnnItGrp1 = New Global.System.Data.DataColumn("nItGrp1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnItGrp1)
            Me.columncHSNCode = New Global.System.Data.DataColumn("cHSNCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncHSNCode)
            Me.columnnSGST = New Global.System.Data.DataColumn("nSGST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnSGST)
            Me.columnnCGST = New Global.System.Data.DataColumn("nCGST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCGST)
            Me.columnnIGST = New Global.System.Data.DataColumn("nIGST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnIGST)
            Me.columnnCess = New Global.System.Data.DataColumn("nCess", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCess)
            Me.columnnMOQ = New Global.System.Data.DataColumn("nMOQ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnMOQ)
            Me.columnnMinQty = New Global.System.Data.DataColumn("nMinQty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnMinQty)
            Me.columnnACSGST = New Global.System.Data.DataColumn("nACSGST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnACSGST)
            Me.columnnACCGST = New Global.System.Data.DataColumn("nACCGST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnACCGST)
            Me.columnnACCess = New Global.System.Data.DataColumn("nACCess", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnACCess)
            Me.columnnRaw = New Global.System.Data.DataColumn("nRaw", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnRaw)
            Me.columnnDisc1 = New Global.System.Data.DataColumn("nDisc1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDisc1)
            Me.columnnDay1 = New Global.System.Data.DataColumn("nDay1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDay1)
            Me.columnnDeposit = New Global.System.Data.DataColumn("nDeposit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDeposit)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnItCode}, true))
            Me.columnnItCode.AutoIncrement = true
            Me.columnnItCode.AutoIncrementSeed = -1
            Me.columnnItCode.AutoIncrementStep = -1
            Me.columnnItCode.AllowDBNull = false
            Me.columnnItCode.ReadOnly = true
            Me.columnnItCode.Unique = true
            Me.columncItName.MaxLength = 200
            Me.columncItDesc.MaxLength = 300
            Me.columncItImage.MaxLength = 300
            Me.columncItImageBig.MaxLength = 300
            Me.columncItUnit.MaxLength = 50
            Me.columncHSNCode.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GenAGItemMasterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GenAGItemMasterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GenAGItemMasterRowChangedEvent) Is Nothing) Then
                RaiseEvent GenAGItemMasterRowChanged(Me, New GenAGItemMasterRowChangeEvent(CType(e.Row,GenAGItemMasterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GenAGItemMasterRowChangingEvent) Is Nothing) Then
                RaiseEvent GenAGItemMasterRowChanging(Me, New GenAGItemMasterRowChangeEvent(CType(e.Row,GenAGItemMasterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GenAGItemMasterRowDeletedEvent) Is Nothing) Then
                RaiseEvent GenAGItemMasterRowDeleted(Me, New GenAGItemMasterRowChangeEvent(CType(e.Row,GenAGItemMasterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GenAGItemMasterRowDeletingEvent) Is Nothing) Then
                RaiseEvent GenAGItemMasterRowDeleting(Me, New GenAGItemMasterRowChangeEvent(CType(e.Row,GenAGItemMasterRow), e.Action))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GenAGItemMasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableGenAGItemMaster As GenAGItemMasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenAGItemMaster = CType(Me.Table,GenAGItemMasterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItCode() As Long
            Get
                Return CType(Me(Me.tableGenAGItemMaster.nItCodeColumn),Long)
            End Get
            Set
                Me(Me.tableGenAGItemMaster.nItCodeColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class GenAGItemMasterRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GenAGItemMasterRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As GenAGItemMasterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As GenAGItemMasterRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class GenTortaLioBOMDataTable
        Inherits Global.System.Data.TypedTableBase(Of GenTortaLioBOMRow)
        
        Private columnnGenBOMCode As Global.System.Data.DataColumn
        
        Private columnnItCode As Global.System.Data.DataColumn
        
        Private columnnItMCode As Global.System.Data.DataColumn
        
        Private columnnQty As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GenTortaLioBOM"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nItCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnItCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GenTortaLioBOMRow
            Get
                Return CType(Me.Rows(index),GenTortaLioBOMRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GenTortaLioBOMRowChanging As GenTortaLioBOMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GenTortaLioBOMRowChanged As GenTortaLioBOMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GenTortaLioBOMRowDeleting As GenTortaLioBOMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GenTortaLioBOMRowDeleted As GenTortaLioBOMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnGenBOMCode = MyBase.Columns("nGenBOMCode")
            Me.columnnItCode = MyBase.Columns("nItCode")
            Me.columnnItMCode = MyBase.Columns("nItMCode")
            Me.columnnQty = MyBase.Columns("nQty")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnGenBOMCode = New Global.System.Data.DataColumn("nGenBOMCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnGenBOMCode)
            Me.columnnItCode = New Global.System.Data.DataColumn("nItCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnItCode)
            Me.columnnItMCode = New Global.System.Data.DataColumn("nItMCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnItMCode)
            Me.columnnQty = New Global.System.Data.DataColumn("nQty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnQty)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnGenBOMCode}, true))
            Me.columnnGenBOMCode.AutoIncrement = true
            Me.columnnGenBOMCode.AutoIncrementSeed = -1
            Me.columnnGenBOMCode.AutoIncrementStep = -1
            Me.columnnGenBOMCode.AllowDBNull = false
            Me.columnnGenBOMCode.ReadOnly = true
            Me.columnnGenBOMCode.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GenTortaLioBOMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GenTortaLioBOMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GenTortaLioBOMRowChangedEvent) Is Nothing) Then
                RaiseEvent GenTortaLioBOMRowChanged(Me, New GenTortaLioBOMRowChangeEvent(CType(e.Row,GenTortaLioBOMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GenTortaLioBOMRowChangingEvent) Is Nothing) Then
                RaiseEvent GenTortaLioBOMRowChanging(Me, New GenTortaLioBOMRowChangeEvent(CType(e.Row,GenTortaLioBOMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GenTortaLioBOMRowDeletedEvent) Is Nothing) Then
                RaiseEvent GenTortaLioBOMRowDeleted(Me, New GenTortaLioBOMRowChangeEvent(CType(e.Row,GenTortaLioBOMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GenTortaLioBOMRowDeletingEvent) Is Nothing) Then
                RaiseEvent GenTortaLioBOMRowDeleting(Me, New GenTortaLioBOMRowChangeEvent(CType(e.Row,GenTortaLioBOMRow), e.Action))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GenTortaLioBOMRow
        Inherits Global.System.Data.DataRow
        
        Private tableGenTortaLioBOM As GenTortaLioBOMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenTortaLioBOM = CType(Me.Table,GenTortaLioBOMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItCode() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGenTortaLioBOM.nItCodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItCode' in table 'GenTortaLioBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTortaLioBOM.nItCodeColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class GenTortaLioBOMRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GenTortaLioBOMRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As GenTortaLioBOMRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As GenTortaLioBOMRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
