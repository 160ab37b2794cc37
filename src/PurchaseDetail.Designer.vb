Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("PurchaseDetail"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class PurchaseDetail
    Inherits Global.System.Data.DataSet
    
    Private tableGenTaxMast As GenTaxMastDataTable
    
    Private tableGenTaxGroupMaster As GenTaxGroupMasterDataTable
    
    Private tableGenTaxGroupItem As GenTaxGroupItemDataTable
    
    Private tableGenPartyInfo As GenPartyInfoDataTable
    
    Private tableGenPartyContact As GenPartyContactDataTable
    
    Private tableGenItemMaster As GenItemMasterDataTable
    
    Private tableGenPartyInfo1 As GenPartyInfo1DataTable
    
    Private tableGen_POPrint As Gen_POPrintDataTable
    
    Private tableGen_POTax As Gen_POTaxDataTable
    
    Private tableGen_PurchaseItem_Pur As Gen_PurchaseItem_PurDataTable
    
    Private tableGen_PurchaseTax_Pur As Gen_PurchaseTax_PurDataTable
    
    Private tableGen_PurchaseMast_Pur As Gen_PurchaseMast_PurDataTable
    
    Private tableGen_PurchaseView As Gen_PurchaseViewDataTable
    
    Private tableGenSalesStore As GenSalesStoreDataTable
    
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
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("GenTaxMast")) Is Nothing) Then
                MyBase.Tables.Add(New GenTaxMastDataTable(ds.Tables("GenTaxMast")))
            End If
            If (Not (ds.Tables("GenTaxGroupMaster")) Is Nothing) Then
                MyBase.Tables.Add(New GenTaxGroupMasterDataTable(ds.Tables("GenTaxGroupMaster")))
            End If
            If (Not (ds.Tables("GenTaxGroupItem")) Is Nothing) Then
                MyBase.Tables.Add(New GenTaxGroupItemDataTable(ds.Tables("GenTaxGroupItem")))
            End If
            If (Not (ds.Tables("GenPartyInfo")) Is Nothing) Then
                MyBase.Tables.Add(New GenPartyInfoDataTable(ds.Tables("GenPartyInfo")))
            End If
            If (Not (ds.Tables("GenPartyContact")) Is Nothing) Then
                MyBase.Tables.Add(New GenPartyContactDataTable(ds.Tables("GenPartyContact")))
            End If
            If (Not (ds.Tables("GenItemMaster")) Is Nothing) Then
                MyBase.Tables.Add(New GenItemMasterDataTable(ds.Tables("GenItemMaster")))
            End If
            If (Not (ds.Tables("GenPartyInfo1")) Is Nothing) Then
                MyBase.Tables.Add(New GenPartyInfo1DataTable(ds.Tables("GenPartyInfo1")))
            End If
            If (Not (ds.Tables("Gen_POPrint")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_POPrintDataTable(ds.Tables("Gen_POPrint")))
            End If
            If (Not (ds.Tables("Gen_POTax")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_POTaxDataTable(ds.Tables("Gen_POTax")))
            End If
            If (Not (ds.Tables("Gen_PurchaseItem_Pur")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_PurchaseItem_PurDataTable(ds.Tables("Gen_PurchaseItem_Pur")))
            End If
            If (Not (ds.Tables("Gen_PurchaseTax_Pur")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_PurchaseTax_PurDataTable(ds.Tables("Gen_PurchaseTax_Pur")))
            End If
            If (Not (ds.Tables("Gen_PurchaseMast_Pur")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_PurchaseMast_PurDataTable(ds.Tables("Gen_PurchaseMast_Pur")))
            End If
            If (Not (ds.Tables("Gen_PurchaseView")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_PurchaseViewDataTable(ds.Tables("Gen_PurchaseView")))
            End If
            If (Not (ds.Tables("GenSalesStore")) Is Nothing) Then
                MyBase.Tables.Add(New GenSalesStoreDataTable(ds.Tables("GenSalesStore")))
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
    Public ReadOnly Property GenTaxMast() As GenTaxMastDataTable
        Get
            Return Me.tableGenTaxMast
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenTaxGroupMaster() As GenTaxGroupMasterDataTable
        Get
            Return Me.tableGenTaxGroupMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenTaxGroupItem() As GenTaxGroupItemDataTable
        Get
            Return Me.tableGenTaxGroupItem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenPartyInfo() As GenPartyInfoDataTable
        Get
            Return Me.tableGenPartyInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenPartyContact() As GenPartyContactDataTable
        Get
            Return Me.tableGenPartyContact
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
    Public ReadOnly Property GenPartyInfo1() As GenPartyInfo1DataTable
        Get
            Return Me.tableGenPartyInfo1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_POPrint() As Gen_POPrintDataTable
        Get
            Return Me.tableGen_POPrint
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_POTax() As Gen_POTaxDataTable
        Get
            Return Me.tableGen_POTax
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_PurchaseItem_Pur() As Gen_PurchaseItem_PurDataTable
        Get
            Return Me.tableGen_PurchaseItem_Pur
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_PurchaseTax_Pur() As Gen_PurchaseTax_PurDataTable
        Get
            Return Me.tableGen_PurchaseTax_Pur
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_PurchaseMast_Pur() As Gen_PurchaseMast_PurDataTable
        Get
            Return Me.tableGen_PurchaseMast_Pur
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_PurchaseView() As Gen_PurchaseViewDataTable
        Get
            Return Me.tableGen_PurchaseView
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
        Dim cln As PurchaseDetail = CType(MyBase.Clone,PurchaseDetail)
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
            If (Not (ds.Tables("GenTaxMast")) Is Nothing) Then
                MyBase.Tables.Add(New GenTaxMastDataTable(ds.Tables("GenTaxMast")))
            End If
            If (Not (ds.Tables("GenTaxGroupMaster")) Is Nothing) Then
                MyBase.Tables.Add(New GenTaxGroupMasterDataTable(ds.Tables("GenTaxGroupMaster")))
            End If
            If (Not (ds.Tables("GenTaxGroupItem")) Is Nothing) Then
                MyBase.Tables.Add(New GenTaxGroupItemDataTable(ds.Tables("GenTaxGroupItem")))
            End If
            If (Not (ds.Tables("GenPartyInfo")) Is Nothing) Then
                MyBase.Tables.Add(New GenPartyInfoDataTable(ds.Tables("GenPartyInfo")))
            End If
            If (Not (ds.Tables("GenPartyContact")) Is Nothing) Then
                MyBase.Tables.Add(New GenPartyContactDataTable(ds.Tables("GenPartyContact")))
            End If
            If (Not (ds.Tables("GenItemMaster")) Is Nothing) Then
                MyBase.Tables.Add(New GenItemMasterDataTable(ds.Tables("GenItemMaster")))
            End If
            If (Not (ds.Tables("GenPartyInfo1")) Is Nothing) Then
                MyBase.Tables.Add(New GenPartyInfo1DataTable(ds.Tables("GenPartyInfo1")))
            End If
            If (Not (ds.Tables("Gen_POPrint")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_POPrintDataTable(ds.Tables("Gen_POPrint")))
            End If
            If (Not (ds.Tables("Gen_POTax")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_POTaxDataTable(ds.Tables("Gen_POTax")))
            End If
            If (Not (ds.Tables("Gen_PurchaseItem_Pur")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_PurchaseItem_PurDataTable(ds.Tables("Gen_PurchaseItem_Pur")))
            End If
            If (Not (ds.Tables("Gen_PurchaseTax_Pur")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_PurchaseTax_PurDataTable(ds.Tables("Gen_PurchaseTax_Pur")))
            End If
            If (Not (ds.Tables("Gen_PurchaseMast_Pur")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_PurchaseMast_PurDataTable(ds.Tables("Gen_PurchaseMast_Pur")))
            End If
            If (Not (ds.Tables("Gen_PurchaseView")) Is Nothing) Then
                MyBase.Tables.Add(New Gen_PurchaseViewDataTable(ds.Tables("Gen_PurchaseView")))
            End If
            If (Not (ds.Tables("GenSalesStore")) Is Nothing) Then
                MyBase.Tables.Add(New GenSalesStoreDataTable(ds.Tables("GenSalesStore")))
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
        Me.tableGenTaxMast = CType(MyBase.Tables("GenTaxMast"),GenTaxMastDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenTaxMast) Is Nothing) Then
                Me.tableGenTaxMast.InitVars
            End If
        End If
        Me.tableGenTaxGroupMaster = CType(MyBase.Tables("GenTaxGroupMaster"),GenTaxGroupMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenTaxGroupMaster) Is Nothing) Then
                Me.tableGenTaxGroupMaster.InitVars
            End If
        End If
        Me.tableGenTaxGroupItem = CType(MyBase.Tables("GenTaxGroupItem"),GenTaxGroupItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenTaxGroupItem) Is Nothing) Then
                Me.tableGenTaxGroupItem.InitVars
            End If
        End If
        Me.tableGenPartyInfo = CType(MyBase.Tables("GenPartyInfo"),GenPartyInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenPartyInfo) Is Nothing) Then
                Me.tableGenPartyInfo.InitVars
            End If
        End If
        Me.tableGenPartyContact = CType(MyBase.Tables("GenPartyContact"),GenPartyContactDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenPartyContact) Is Nothing) Then
                Me.tableGenPartyContact.InitVars
            End If
        End If
        Me.tableGenItemMaster = CType(MyBase.Tables("GenItemMaster"),GenItemMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenItemMaster) Is Nothing) Then
                Me.tableGenItemMaster.InitVars
            End If
        End If
        Me.tableGenPartyInfo1 = CType(MyBase.Tables("GenPartyInfo1"),GenPartyInfo1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenPartyInfo1) Is Nothing) Then
                Me.tableGenPartyInfo1.InitVars
            End If
        End If
        Me.tableGen_POPrint = CType(MyBase.Tables("Gen_POPrint"),Gen_POPrintDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGen_POPrint) Is Nothing) Then
                Me.tableGen_POPrint.InitVars
            End If
        End If
        Me.tableGen_POTax = CType(MyBase.Tables("Gen_POTax"),Gen_POTaxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGen_POTax) Is Nothing) Then
                Me.tableGen_POTax.InitVars
            End If
        End If
        Me.tableGen_PurchaseItem_Pur = CType(MyBase.Tables("Gen_PurchaseItem_Pur"),Gen_PurchaseItem_PurDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGen_PurchaseItem_Pur) Is Nothing) Then
                Me.tableGen_PurchaseItem_Pur.InitVars
            End If
        End If
        Me.tableGen_PurchaseTax_Pur = CType(MyBase.Tables("Gen_PurchaseTax_Pur"),Gen_PurchaseTax_PurDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGen_PurchaseTax_Pur) Is Nothing) Then
                Me.tableGen_PurchaseTax_Pur.InitVars
            End If
        End If
        Me.tableGen_PurchaseMast_Pur = CType(MyBase.Tables("Gen_PurchaseMast_Pur"),Gen_PurchaseMast_PurDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGen_PurchaseMast_Pur) Is Nothing) Then
                Me.tableGen_PurchaseMast_Pur.InitVars
            End If
        End If
        Me.tableGen_PurchaseView = CType(MyBase.Tables("Gen_PurchaseView"),Gen_PurchaseViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGen_PurchaseView) Is Nothing) Then
                Me.tableGen_PurchaseView.InitVars
            End If
        End If
        Me.tableGenSalesStore = CType(MyBase.Tables("GenSalesStore"),GenSalesStoreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenSalesStore) Is Nothing) Then
                Me.tableGenSalesStore.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "PurchaseDetail"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/PurchaseDetail.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableGenTaxMast = New GenTaxMastDataTable()
        MyBase.Tables.Add(Me.tableGenTaxMast)
        Me.tableGenTaxGroupMaster = New GenTaxGroupMasterDataTable()
        MyBase.Tables.Add(Me.tableGenTaxGroupMaster)
        Me.tableGenTaxGroupItem = New GenTaxGroupItemDataTable()
        MyBase.Tables.Add(Me.tableGenTaxGroupItem)
        Me.tableGenPartyInfo = New GenPartyInfoDataTable()
        MyBase.Tables.Add(Me.tableGenPartyInfo)
        Me.tableGenPartyContact = New GenPartyContactDataTable()
        MyBase.Tables.Add(Me.tableGenPartyContact)
        Me.tableGenItemMaster = New GenItemMasterDataTable()
        MyBase.Tables.Add(Me.tableGenItemMaster)
        Me.tableGenPartyInfo1 = New GenPartyInfo1DataTable()
        MyBase.Tables.Add(Me.tableGenPartyInfo1)
        Me.tableGen_POPrint = New Gen_POPrintDataTable()
        MyBase.Tables.Add(Me.tableGen_POPrint)
        Me.tableGen_POTax = New Gen_POTaxDataTable()
        MyBase.Tables.Add(Me.tableGen_POTax)
        Me.tableGen_PurchaseItem_Pur = New Gen_PurchaseItem_PurDataTable()
        MyBase.Tables.Add(Me.tableGen_PurchaseItem_Pur)
        Me.tableGen_PurchaseTax_Pur = New Gen_PurchaseTax_PurDataTable()
        MyBase.Tables.Add(Me.tableGen_PurchaseTax_Pur)
        Me.tableGen_PurchaseMast_Pur = New Gen_PurchaseMast_PurDataTable()
        MyBase.Tables.Add(Me.tableGen_PurchaseMast_Pur)
        Me.tableGen_PurchaseView = New Gen_PurchaseViewDataTable()
        MyBase.Tables.Add(Me.tableGen_PurchaseView)
        Me.tableGenSalesStore = New GenSalesStoreDataTable()
        MyBase.Tables.Add(Me.tableGenSalesStore)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenTaxMast() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenTaxGroupMaster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenTaxGroupItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenPartyInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenPartyContact() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenItemMaster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenPartyInfo1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGen_POPrint() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGen_POTax() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGen_PurchaseItem_Pur() As Boolean
        Return false
    End Function
    
End Class
