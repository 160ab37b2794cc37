Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DSSODetail"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DSSODetail
    Inherits Global.System.Data.DataSet
    
    Private tableGen_AGInvItem As Gen_AGInvItemDataTable
    
    Private tableGen_AGOrderItem As Gen_AGOrderItemDataTable
    
    Private tableGen_AGOrderMast As Gen_AGOrderMastDataTable
    
    Private tableGenAGItemPrimary As GenAGItemPrimaryDataTable
    
    Private tableGenAGMainLog As GenAGMainLogDataTable
    
    Private tableGenAGPassword As GenAGPasswordDataTable
    
    Private tableGenAGTable As GenAGTableDataTable
    
    Private tableGenAGPelmeria As GenAGPelmeriaDataTable
    
    Private tableGenAGTable1 As GenAGTable1DataTable
    
    Private tableGenAGItemMaster As GenAGItemMasterDataTable
    
    Private tableGenAGDisc As GenAGDiscDataTable
    
    Private tableGen_TortaLioType As Gen_TortaLioTypeDataTable
    
    Private tableGen_AGInvMast As Gen_AGInvMastDataTable
    
    Private tableRPT_UserLog As RPT_UserLogDataTable
    
    Private tableGenAGItemPrimary1 As GenAGItemPrimary1DataTable
    
    Private tableGenHSN As GenHSNDataTable
    
    Private tableGen_AGInvDenomation As Gen_AGInvDenomationDataTable
    
    Private tableGenDenomation As GenDenomationDataTable
    
    Private tableGenDenomation_In As GenDenomation_InDataTable
    
    Private tableGenDenomation_Out As GenDenomation_OutDataTable
    
    Private tableRpt_PrintBill As Rpt_PrintBillDataTable
    
    Private tableRpt_PrintSO As Rpt_PrintSODataTable
    
    Private tableGenAGItemMaster1 As GenAGItemMaster1DataTable
    
    Private tableGen_Happy As Gen_HappyDataTable
    
    Private tableRpt_PrintBill_Grp As Rpt_PrintBill_GrpDataTable
    
    Private tableGenSalesStore As GenSalesStoreDataTable
    
    Private tableGenSalesStore1 As GenSalesStore1DataTable
    
    Private tableGen_MonthSale As Gen_MonthSaleDataTable
    
    Private tableRptTaxAmt As RptTaxAmtDataTable
    
    Private tableGenHSN1 As GenHSN1DataTable
    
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
        Me.InitExpressions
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
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.ExcludeSchema) Then
                Me.InitExpressions
            End If
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            Me.InitExpressions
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
    Public ReadOnly Property Gen_AGInvItem() As Gen_AGInvItemDataTable
        Get
            Return Me.tableGen_AGInvItem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_AGOrderItem() As Gen_AGOrderItemDataTable
        Get
            Return Me.tableGen_AGOrderItem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_AGOrderMast() As Gen_AGOrderMastDataTable
        Get
            Return Me.tableGen_AGOrderMast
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
    Public ReadOnly Property GenAGMainLog() As GenAGMainLogDataTable
        Get
            Return Me.tableGenAGMainLog
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenAGPassword() As GenAGPasswordDataTable
        Get
            Return Me.tableGenAGPassword
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenAGTable() As GenAGTableDataTable
        Get
            Return Me.tableGenAGTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenAGPelmeria() As GenAGPelmeriaDataTable
        Get
            Return Me.tableGenAGPelmeria
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenAGTable1() As GenAGTable1DataTable
        Get
            Return Me.tableGenAGTable1
        End Get
    End Property
    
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
    Public ReadOnly Property GenAGDisc() As GenAGDiscDataTable
        Get
            Return Me.tableGenAGDisc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_TortaLioType() As Gen_TortaLioTypeDataTable
        Get
            Return Me.tableGen_TortaLioType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_AGInvMast() As Gen_AGInvMastDataTable
        Get
            Return Me.tableGen_AGInvMast
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RPT_UserLog() As RPT_UserLogDataTable
        Get
            Return Me.tableRPT_UserLog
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
    Public ReadOnly Property GenHSN() As GenHSNDataTable
        Get
            Return Me.tableGenHSN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_AGInvDenomation() As Gen_AGInvDenomationDataTable
        Get
            Return Me.tableGen_AGInvDenomation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenDenomation() As GenDenomationDataTable
        Get
            Return Me.tableGenDenomation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenDenomation_In() As GenDenomation_InDataTable
        Get
            Return Me.tableGenDenomation_In
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenDenomation_Out() As GenDenomation_OutDataTable
        Get
            Return Me.tableGenDenomation_Out
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Rpt_PrintBill() As Rpt_PrintBillDataTable
        Get
            Return Me.tableRpt_PrintBill
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Rpt_PrintSO() As Rpt_PrintSODataTable
        Get
            Return Me.tableRpt_PrintSO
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
    Public ReadOnly Property Gen_Happy() As Gen_HappyDataTable
        Get
            Return Me.tableGen_Happy
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Rpt_PrintBill_Grp() As Rpt_PrintBill_GrpDataTable
        Get
            Return Me.tableRpt_PrintBill_Grp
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
    Public ReadOnly Property GenSalesStore1() As GenSalesStore1DataTable
        Get
            Return Me.tableGenSalesStore1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gen_MonthSale() As Gen_MonthSaleDataTable
        Get
            Return Me.tableGen_MonthSale
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RptTaxAmt() As RptTaxAmtDataTable
        Get
            Return Me.tableRptTaxAmt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenHSN1() As GenHSN1DataTable
        Get
            Return Me.tableGenHSN1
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
        Dim cln As DSSODetail = CType(MyBase.Clone,DSSODetail)
        cln.InitVars
        cln.InitExpressions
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
    
End Class
