Option Strict Off
Option Explicit On

Partial Public Class ProductionOrder
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Gen_MatInfo_ShortageDataTable
        Inherits Global.System.Data.TypedTableBase(Of Gen_MatInfo_ShortageRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ProductionOrder = New ProductionOrder()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Gen_MatInfo_ShortageDataTable"
            type.Attributes.Add(attribute2)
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
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class GenItemMaster_AlterNameDataTable
        Inherits Global.System.Data.TypedTableBase(Of GenItemMaster_AlterNameRow)
        
        Private columnnItCode As Global.System.Data.DataColumn
        
        Private columncItemCode As Global.System.Data.DataColumn
        
        Private columncItDesc As Global.System.Data.DataColumn
        
        Private columncItUnit As Global.System.Data.DataColumn
        
        Private columncItAltUnit As Global.System.Data.DataColumn
        
        Private columnfItFrac As Global.System.Data.DataColumn
        
        Private columnnItClass As Global.System.Data.DataColumn
        
        Private columnnItType As Global.System.Data.DataColumn
        
        Private columnnItBillGrp As Global.System.Data.DataColumn
        
        Private columnnItGrp1 As Global.System.Data.DataColumn
        
        Private columnnItGrp2 As Global.System.Data.DataColumn
        
        Private columnnItReciveTime As Global.System.Data.DataColumn
        
        Private columnfItOpBal As Global.System.Data.DataColumn
        
        Private columnfItMinQty As Global.System.Data.DataColumn
        
        Private columnfItMinOrd As Global.System.Data.DataColumn
        
        Private columncItMAPUSU As Global.System.Data.DataColumn
        
        Private columncItComment As Global.System.Data.DataColumn
        
        Private _columnnPart_Inventory As Global.System.Data.DataColumn
        
        Private columnnItPurchaseCost As Global.System.Data.DataColumn
        
        Private columnnCostingGrp As Global.System.Data.DataColumn
        
        Private columnnTaxGrp As Global.System.Data.DataColumn
        
        Private columnnAfterTaxBasePrice As Global.System.Data.DataColumn
        
        Private columnnTotalReq As Global.System.Data.DataColumn
        
        Private columnnStk As Global.System.Data.DataColumn
        
        Private columnnIssue As Global.System.Data.DataColumn
        
        Private columnnPerQty As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GenItemMaster_AlterName"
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
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nItCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnItCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cItemCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncItemCode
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
        Public ReadOnly Property cItUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncItUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cItAltUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncItAltUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fItFracColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfItFrac
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nItClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnItClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nItTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnItType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nItBillGrpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnItBillGrp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nItGrp1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnItGrp1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nItGrp2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnItGrp2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nItReciveTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnItReciveTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fItOpBalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfItOpBal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fItMinQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfItMinQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fItMinOrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfItMinOrd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cItMAPUSUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncItMAPUSU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cItCommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncItComment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _nPart_InventoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnnPart_Inventory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nItPurchaseCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnItPurchaseCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nCostingGrpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCostingGrp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nTaxGrpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTaxGrp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nAfterTaxBasePriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnAfterTaxBasePrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nTotalReqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTotalReq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nStkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnStk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nIssueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnIssue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nPerQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPerQty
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GenItemMaster_AlterNameRow
            Get
                Return CType(Me.Rows(index),GenItemMaster_AlterNameRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GenItemMaster_AlterNameRowChanging As GenItemMaster_AlterNameRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GenItemMaster_AlterNameRowChanged As GenItemMaster_AlterNameRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GenItemMaster_AlterNameRowDeleting As GenItemMaster_AlterNameRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GenItemMaster_AlterNameRowDeleted As GenItemMaster_AlterNameRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGenItemMaster_AlterNameRow(ByVal row As GenItemMaster_AlterNameRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGenItemMaster_AlterNameRow(ByVal nItCode As Double, ByVal cItemCode As String, ByVal cItDesc As String, ByVal cItUnit As String, ByVal cItAltUnit As String, ByVal fItFrac As Double, ByVal nItClass As Integer, ByVal nItType As Integer, ByVal nItBillGrp As Integer, ByVal nItGrp1 As Integer, ByVal nItGrp2 As Integer, ByVal nItReciveTime As Integer, ByVal fItOpBal As Double, ByVal fItMinQty As Double, ByVal fItMinOrd As Double, ByVal cItMAPUSU As String, ByVal cItComment As String, ByVal _nPart_Inventory As Integer, ByVal nItPurchaseCost As Double, ByVal nCostingGrp As Integer, ByVal nTaxGrp As Integer, ByVal nAfterTaxBasePrice As Double, ByVal nTotalReq As Double, ByVal nStk As Double, ByVal nIssue As Double, ByVal nPerQty As Double) As GenItemMaster_AlterNameRow
            Dim rowGenItemMaster_AlterNameRow As GenItemMaster_AlterNameRow = CType(Me.NewRow,GenItemMaster_AlterNameRow)
            Dim columnValuesArray() As Object = New Object() {nItCode, cItemCode, cItDesc, cItUnit, cItAltUnit, fItFrac, nItClass, nItType, nItBillGrp, nItGrp1, nItGrp2, nItReciveTime, fItOpBal, fItMinQty, fItMinOrd, cItMAPUSU, cItComment, _nPart_Inventory, nItPurchaseCost, nCostingGrp, nTaxGrp, nAfterTaxBasePrice, nTotalReq, nStk, nIssue, nPerQty}
            rowGenItemMaster_AlterNameRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGenItemMaster_AlterNameRow)
            Return rowGenItemMaster_AlterNameRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GenItemMaster_AlterNameDataTable = CType(MyBase.Clone,GenItemMaster_AlterNameDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GenItemMaster_AlterNameDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnItCode = MyBase.Columns("nItCode")
            Me.columncItemCode = MyBase.Columns("cItemCode")
            Me.columncItDesc = MyBase.Columns("cItDesc")
            Me.columncItUnit = MyBase.Columns("cItUnit")
            Me.columncItAltUnit = MyBase.Columns("cItAltUnit")
            Me.columnfItFrac = MyBase.Columns("fItFrac")
            Me.columnnItClass = MyBase.Columns("nItClass")
            Me.columnnItType = MyBase.Columns("nItType")
            Me.columnnItBillGrp = MyBase.Columns("nItBillGrp")
            Me.columnnItGrp1 = MyBase.Columns("nItGrp1")
            Me.columnnItGrp2 = MyBase.Columns("nItGrp2")
            Me.columnnItReciveTime = MyBase.Columns("nItReciveTime")
            Me.columnfItOpBal = MyBase.Columns("fItOpBal")
            Me.columnfItMinQty = MyBase.Columns("fItMinQty")
            Me.columnfItMinOrd = MyBase.Columns("fItMinOrd")
            Me.columncItMAPUSU = MyBase.Columns("cItMAPUSU")
            Me.columncItComment = MyBase.Columns("cItComment")
            Me._columnnPart_Inventory = MyBase.Columns("nPart/Inventory")
            Me.columnnItPurchaseCost = MyBase.Columns("nItPurchaseCost")
            Me.columnnCostingGrp = MyBase.Columns("nCostingGrp")
            Me.columnnTaxGrp = MyBase.Columns("nTaxGrp")
            Me.columnnAfterTaxBasePrice = MyBase.Columns("nAfterTaxBasePrice")
            Me.columnnTotalReq = MyBase.Columns("nTotalReq")
            Me.columnnStk = MyBase.Columns("nStk")
            Me.columnnIssue = MyBase.Columns("nIssue")
            Me.columnnPerQty = MyBase.Columns("nPerQty")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnItCode = New Global.System.Data.DataColumn("nItCode", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnItCode)
            Me.columncItemCode = New Global.System.Data.DataColumn("cItemCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncItemCode)
            Me.columncItDesc = New Global.System.Data.DataColumn("cItDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncItDesc)
            Me.columncItUnit = New Global.System.Data.DataColumn("cItUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncItUnit)
            Me.columncItAltUnit = New Global.System.Data.DataColumn("cItAltUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncItAltUnit)
            Me.columnfItFrac = New Global.System.Data.DataColumn("fItFrac", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfItFrac)
            Me.columnnItClass = New Global.System.Data.DataColumn("nItClass", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnItClass)
            Me.columnnItType = New Global.System.Data.DataColumn("nItType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnItType)
            Me.columnnItBillGrp = New Global.System.Data.DataColumn("nItBillGrp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnItBillGrp)
            Me.columnnItGrp1 = New Global.System.Data.DataColumn("nItGrp1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnItGrp1)
            Me.columnnItGrp2 = New Global.System.Data.DataColumn("nItGrp2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnItGrp2)
            Me.columnnItReciveTime = New Global.System.Data.DataColumn("nItReciveTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnItReciveTime)
            Me.columnfItOpBal = New Global.System.Data.DataColumn("fItOpBal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfItOpBal)
            Me.columnfItMinQty = New Global.System.Data.DataColumn("fItMinQty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfItMinQty)
            Me.columnfItMinOrd = New Global.System.Data.DataColumn("fItMinOrd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfItMinOrd)
            Me.columncItMAPUSU = New Global.System.Data.DataColumn("cItMAPUSU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncItMAPUSU)
            Me.columncItComment = New Global.System.Data.DataColumn("cItComment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncItComment)
            Me._columnnPart_Inventory = New Global.System.Data.DataColumn("nPart/Inventory", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnnPart_Inventory.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnnPart_Inventory")
            Me._columnnPart_Inventory.ExtendedProperties.Add("Generator_UserColumnName", "nPart/Inventory")
            MyBase.Columns.Add(Me._columnnPart_Inventory)
            Me.columnnItPurchaseCost = New Global.System.Data.DataColumn("nItPurchaseCost", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnItPurchaseCost)
            Me.columnnCostingGrp = New Global.System.Data.DataColumn("nCostingGrp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCostingGrp)
            Me.columnnTaxGrp = New Global.System.Data.DataColumn("nTaxGrp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTaxGrp)
            Me.columnnAfterTaxBasePrice = New Global.System.Data.DataColumn("nAfterTaxBasePrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnAfterTaxBasePrice)
            Me.columnnTotalReq = New Global.System.Data.DataColumn("nTotalReq", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTotalReq)
            Me.columnnStk = New Global.System.Data.DataColumn("nStk", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnStk)
            Me.columnnIssue = New Global.System.Data.DataColumn("nIssue", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnIssue)
            Me.columnnPerQty = New Global.System.Data.DataColumn("nPerQty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPerQty)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGenItemMaster_AlterNameRow() As GenItemMaster_AlterNameRow
            Return CType(Me.NewRow,GenItemMaster_AlterNameRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GenItemMaster_AlterNameRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GenItemMaster_AlterNameRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GenItemMaster_AlterNameRowChangedEvent) Is Nothing) Then
                RaiseEvent GenItemMaster_AlterNameRowChanged(Me, New GenItemMaster_AlterNameRowChangeEvent(CType(e.Row,GenItemMaster_AlterNameRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GenItemMaster_AlterNameRowChangingEvent) Is Nothing) Then
                RaiseEvent GenItemMaster_AlterNameRowChanging(Me, New GenItemMaster_AlterNameRowChangeEvent(CType(e.Row,GenItemMaster_AlterNameRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
