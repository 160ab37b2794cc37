Option Strict Off
Option Explicit On

Partial Public Class ProductionOrder
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ProductionOrder"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ProductionOrder.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableGen_AccessMatIssuePro_Item = New Gen_AccessMatIssuePro_ItemDataTable()
        MyBase.Tables.Add(Me.tableGen_AccessMatIssuePro_Item)
        Me.tableGen_AccessMatIssuePro_Mast = New Gen_AccessMatIssuePro_MastDataTable()
        MyBase.Tables.Add(Me.tableGen_AccessMatIssuePro_Mast)
        Me.tableGen_MatInfo = New Gen_MatInfoDataTable()
        MyBase.Tables.Add(Me.tableGen_MatInfo)
        Me.tableGen_ProductionItem_Pro = New Gen_ProductionItem_ProDataTable()
        MyBase.Tables.Add(Me.tableGen_ProductionItem_Pro)
        Me.tableGen_ProductionMast_Pro = New Gen_ProductionMast_ProDataTable()
        MyBase.Tables.Add(Me.tableGen_ProductionMast_Pro)
        Me.tableGenItemMaster = New GenItemMasterDataTable()
        MyBase.Tables.Add(Me.tableGenItemMaster)
        Me.tableGenBOM = New GenBOMDataTable()
        MyBase.Tables.Add(Me.tableGenBOM)
        Me.tableGen_Producton_Batch = New Gen_Producton_BatchDataTable()
        MyBase.Tables.Add(Me.tableGen_Producton_Batch)
        Me.tableGen_ProductionScrap_Pro = New Gen_ProductionScrap_ProDataTable()
        MyBase.Tables.Add(Me.tableGen_ProductionScrap_Pro)
        Me.tableGenGodown = New GenGodownDataTable()
        MyBase.Tables.Add(Me.tableGenGodown)
        Me.tableGenReckMaster = New GenReckMasterDataTable()
        MyBase.Tables.Add(Me.tableGenReckMaster)
        Me.tableRpt_ProductionOrder_Single = New Rpt_ProductionOrder_SingleDataTable()
        MyBase.Tables.Add(Me.tableRpt_ProductionOrder_Single)
        Me.tableGen_ProductionItem_Ind = New Gen_ProductionItem_IndDataTable()
        MyBase.Tables.Add(Me.tableGen_ProductionItem_Ind)
        Me.tableGen_ProductionMast_Ind = New Gen_ProductionMast_IndDataTable()
        MyBase.Tables.Add(Me.tableGen_ProductionMast_Ind)
        Me.tableGen_DirectIssue_Item = New Gen_DirectIssue_ItemDataTable()
        MyBase.Tables.Add(Me.tableGen_DirectIssue_Item)
        Me.tableGen_DirectIssue_Mast = New Gen_DirectIssue_MastDataTable()
        MyBase.Tables.Add(Me.tableGen_DirectIssue_Mast)
        Me.tableGenGodown_Trn = New GenGodown_TrnDataTable()
        MyBase.Tables.Add(Me.tableGenGodown_Trn)
        Me.tableGen_DirectStoreIssue_Item = New Gen_DirectStoreIssue_ItemDataTable()
        MyBase.Tables.Add(Me.tableGen_DirectStoreIssue_Item)
        Me.tableGen_DirectStoreIssue_Mast = New Gen_DirectStoreIssue_MastDataTable()
        MyBase.Tables.Add(Me.tableGen_DirectStoreIssue_Mast)
        Me.tableRPT_PRO_INW_VIEW = New RPT_PRO_INW_VIEWDataTable()
        MyBase.Tables.Add(Me.tableRPT_PRO_INW_VIEW)
        Me.tableConsumtion_Amount = New Consumtion_AmountDataTable()
        MyBase.Tables.Add(Me.tableConsumtion_Amount)
        Me.tablePOOnly = New POOnlyDataTable()
        MyBase.Tables.Add(Me.tablePOOnly)
        Me.tableRPT_Consumtion_PRO_ALL = New RPT_Consumtion_PRO_ALLDataTable()
        MyBase.Tables.Add(Me.tableRPT_Consumtion_PRO_ALL)
        Me.tableRpt_Gen_DirectIssue_Item = New Rpt_Gen_DirectIssue_ItemDataTable()
        MyBase.Tables.Add(Me.tableRpt_Gen_DirectIssue_Item)
        Me.tableGen_JobOrder = New Gen_JobOrderDataTable()
        MyBase.Tables.Add(Me.tableGen_JobOrder)
        Me.tableGen_ProInw_PackQty = New Gen_ProInw_PackQtyDataTable()
        MyBase.Tables.Add(Me.tableGen_ProInw_PackQty)
        Me.tableGenItemWiseSalesPack = New GenItemWiseSalesPackDataTable()
        MyBase.Tables.Add(Me.tableGenItemWiseSalesPack)
        Me.tableGenItemWiseSalesPackDetail = New GenItemWiseSalesPackDetailDataTable()
        MyBase.Tables.Add(Me.tableGenItemWiseSalesPackDetail)
        Me.tableGenProcessDefination = New GenProcessDefinationDataTable()
        MyBase.Tables.Add(Me.tableGenProcessDefination)
        Me.tableGen_PurInwConsum = New Gen_PurInwConsumDataTable()
        MyBase.Tables.Add(Me.tableGen_PurInwConsum)
        Me.tableGenMatRequest = New GenMatRequestDataTable()
        MyBase.Tables.Add(Me.tableGenMatRequest)
        Me.tableGen_Pro_PackQty = New Gen_Pro_PackQtyDataTable()
        MyBase.Tables.Add(Me.tableGen_Pro_PackQty)
        Me.tableGen_MatInfo_Packing = New Gen_MatInfo_PackingDataTable()
        MyBase.Tables.Add(Me.tableGen_MatInfo_Packing)
        Me.tableGen_PurInw_Stock = New Gen_PurInw_StockDataTable()
        MyBase.Tables.Add(Me.tableGen_PurInw_Stock)
        Me.tableGen_MatInfo_Shortage = New Gen_MatInfo_ShortageDataTable()
        MyBase.Tables.Add(Me.tableGen_MatInfo_Shortage)
        Me.tableGenItemMaster_AlterName = New GenItemMaster_AlterNameDataTable()
        MyBase.Tables.Add(Me.tableGenItemMaster_AlterName)
        Me.tableRPT_Consumtion_PACK_ALL1 = New RPT_Consumtion_PACK_ALL1DataTable()
        MyBase.Tables.Add(Me.tableRPT_Consumtion_PACK_ALL1)
        Me.tableGenMatReq = New GenMatReqDataTable()
        MyBase.Tables.Add(Me.tableGenMatReq)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ProductionOrder = New ProductionOrder()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Gen_AccessMatIssuePro_ItemRowChangeEventHandler(ByVal sender As Object, ByVal e As Gen_AccessMatIssuePro_ItemRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Gen_AccessMatIssuePro_MastRowChangeEventHandler(ByVal sender As Object, ByVal e As Gen_AccessMatIssuePro_MastRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Gen_MatInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As Gen_MatInfoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Gen_ProductionItem_ProRowChangeEventHandler(ByVal sender As Object, ByVal e As Gen_ProductionItem_ProRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Gen_ProductionMast_ProRowChangeEventHandler(ByVal sender As Object, ByVal e As Gen_ProductionMast_ProRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenItemMasterRowChangeEventHandler(ByVal sender As Object, ByVal e As GenItemMasterRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenBOMRowChangeEventHandler(ByVal sender As Object, ByVal e As GenBOMRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Gen_Producton_BatchRowChangeEventHandler(ByVal sender As Object, ByVal e As Gen_Producton_BatchRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Gen_ProductionScrap_ProRowChangeEventHandler(ByVal sender As Object, ByVal e As Gen_ProductionScrap_ProRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenGodownRowChangeEventHandler(ByVal sender As Object, ByVal e As GenGodownRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenReckMasterRowChangeEventHandler(ByVal sender As Object, ByVal e As GenReckMasterRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Rpt_ProductionOrder_SingleRowChangeEventHandler(ByVal sender As Object, ByVal e As Rpt_ProductionOrder_SingleRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Gen_ProductionItem_IndRowChangeEventHandler(ByVal sender As Object, ByVal e As Gen_ProductionItem_IndRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Gen_ProductionMast_IndRowChangeEventHandler(ByVal sender As Object, ByVal e As Gen_ProductionMast_IndRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Gen_DirectIssue_ItemRowChangeEventHandler(ByVal sender As Object, ByVal e As Gen_DirectIssue_ItemRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Gen_DirectIssue_MastRowChangeEventHandler(ByVal sender As Object, ByVal e As Gen_DirectIssue_MastRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenGodown_TrnRowChangeEventHandler(ByVal sender As Object, ByVal e As GenGodown_TrnRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Gen_DirectStoreIssue_ItemRowChangeEventHandler(ByVal sender As Object, ByVal e As Gen_DirectStoreIssue_ItemRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Gen_DirectStoreIssue_MastRowChangeEventHandler(ByVal sender As Object, ByVal e As Gen_DirectStoreIssue_MastRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RPT_PRO_INW_VIEWRowChangeEventHandler(ByVal sender As Object, ByVal e As RPT_PRO_INW_VIEWRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Consumtion_AmountRowChangeEventHandler(ByVal sender As Object, ByVal e As Consumtion_AmountRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub POOnlyRowChangeEventHandler(ByVal sender As Object, ByVal e As POOnlyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RPT_Consumtion_PRO_ALLRowChangeEventHandler(ByVal sender As Object, ByVal e As RPT_Consumtion_PRO_ALLRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Rpt_Gen_DirectIssue_ItemRowChangeEventHandler(ByVal sender As Object, ByVal e As Rpt_Gen_DirectIssue_ItemRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Gen_JobOrderRowChangeEventHandler(ByVal sender As Object, ByVal e As Gen_JobOrderRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Gen_ProInw_PackQtyRowChangeEventHandler(ByVal sender As Object, ByVal e As Gen_ProInw_PackQtyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenItemWiseSalesPackRowChangeEventHandler(ByVal sender As Object, ByVal e As GenItemWiseSalesPackRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenItemWiseSalesPackDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As GenItemWiseSalesPackDetailRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenProcessDefinationRowChangeEventHandler(ByVal sender As Object, ByVal e As GenProcessDefinationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Gen_PurInwConsumRowChangeEventHandler(ByVal sender As Object, ByVal e As Gen_PurInwConsumRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenMatRequestRowChangeEventHandler(ByVal sender As Object, ByVal e As GenMatRequestRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Gen_Pro_PackQtyRowChangeEventHandler(ByVal sender As Object, ByVal e As Gen_Pro_PackQtyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Gen_MatInfo_PackingRowChangeEventHandler(ByVal sender As Object, ByVal e As Gen_MatInfo_PackingRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Gen_PurInw_StockRowChangeEventHandler(ByVal sender As Object, ByVal e As Gen_PurInw_StockRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Gen_MatInfo_ShortageRowChangeEventHandler(ByVal sender As Object, ByVal e As Gen_MatInfo_ShortageRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenItemMaster_AlterNameRowChangeEventHandler(ByVal sender As Object, ByVal e As GenItemMaster_AlterNameRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RPT_Consumtion_PACK_ALL1RowChangeEventHandler(ByVal sender As Object, ByVal e As RPT_Consumtion_PACK_ALL1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenMatReqRowChangeEventHandler(ByVal sender As Object, ByVal e As GenMatReqRowChangeEvent)
    
    Partial Public Class Gen_AccessMatIssuePro_ItemDataTable
        Inherits Global.System.Data.TypedTableBase(Of Gen_AccessMatIssuePro_ItemRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Gen_AccessMatIssuePro_Item"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nUCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnUCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nMastCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnMastCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nMastItCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnMastItCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nMatItCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnMatItCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cMastItDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncMastItDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cMatItDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncMatItDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cMastItUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncMastItUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cMatItUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncMatItUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nRatioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnRatio
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_AccessMatIssuePro_ItemRowChanging As Gen_AccessMatIssuePro_ItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_AccessMatIssuePro_ItemRowChanged As Gen_AccessMatIssuePro_ItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_AccessMatIssuePro_ItemRowDeleting As Gen_AccessMatIssuePro_ItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_AccessMatIssuePro_ItemRowDeleted As Gen_AccessMatIssuePro_ItemRowChangeEventHandler
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Gen_ProductionItem_ProDataTable
        Inherits Global.System.Data.TypedTableBase(Of Gen_ProductionItem_ProRow)
        
        Private columnnUcode As Global.System.Data.DataColumn
        
        Private columnnProOrd_No As Global.System.Data.DataColumn
        
        Private columnnItCode As Global.System.Data.DataColumn
        
        Private columncItDesc As Global.System.Data.DataColumn
        
        Private columnnQty As Global.System.Data.DataColumn
        
        Private columnnSendQty As Global.System.Data.DataColumn
        
        Private columnnRound As Global.System.Data.DataColumn
        
        Private columnnFactCode As Global.System.Data.DataColumn
        
        Private columnnCompCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Gen_ProductionItem_Pro"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nUcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnUcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nProOrd_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnProOrd_No
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nItCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnItCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cItDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncItDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nSendQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnSendQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nRoundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnRound
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nFactCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnFactCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nCompCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCompCode
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_ProductionItem_ProRowChanging As Gen_ProductionItem_ProRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_ProductionItem_ProRowChanged As Gen_ProductionItem_ProRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_ProductionItem_ProRowDeleting As Gen_ProductionItem_ProRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_ProductionItem_ProRowDeleted As Gen_ProductionItem_ProRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Gen_ProductionItem_ProDataTable = CType(MyBase.Clone,Gen_ProductionItem_ProDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Gen_ProductionItem_ProDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnUcode = MyBase.Columns("nUcode")
            Me.columnnProOrd_No = MyBase.Columns("nProOrd_No")
            Me.columnnItCode = MyBase.Columns("nItCode")
            Me.columncItDesc = MyBase.Columns("cItDesc")
            Me.columnnQty = MyBase.Columns("nQty")
            Me.columnnSendQty = MyBase.Columns("nSendQty")
            Me.columnnRound = MyBase.Columns("nRound")
            Me.columnnFactCode = MyBase.Columns("nFactCode")
            Me.columnnCompCode = MyBase.Columns("nCompCode")
        End Sub
    End Class
    
End Class
