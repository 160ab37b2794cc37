Option Strict Off
Option Explicit On

Partial Public Class ProductionOrder
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Gen_Pro_PackQtyDataTable
        Inherits Global.System.Data.TypedTableBase(Of Gen_Pro_PackQtyRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnProPack = MyBase.Columns("nProPack")
            Me.columnnProNo = MyBase.Columns("nProNo")
            Me.columnnItemPackCode = MyBase.Columns("nItemPackCode")
            Me.columnnPerPackQty = MyBase.Columns("nPerPackQty")
            Me.columnnPackQty = MyBase.Columns("nPackQty")
            Me.columncPackName = MyBase.Columns("cPackName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnProPack = New Global.System.Data.DataColumn("nProPack", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnProPack)
            Me.columnnProNo = New Global.System.Data.DataColumn("nProNo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnProNo)
            Me.columnnItemPackCode = New Global.System.Data.DataColumn("nItemPackCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnItemPackCode)
            Me.columnnPerPackQty = New Global.System.Data.DataColumn("nPerPackQty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPerPackQty)
            Me.columnnPackQty = New Global.System.Data.DataColumn("nPackQty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPackQty)
            Me.columncPackName = New Global.System.Data.DataColumn("cPackName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncPackName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnProPack}, true))
            Me.columnnProPack.AutoIncrement = true
            Me.columnnProPack.AutoIncrementSeed = -1
            Me.columnnProPack.AutoIncrementStep = -1
            Me.columnnProPack.AllowDBNull = false
            Me.columnnProPack.ReadOnly = true
            Me.columnnProPack.Unique = true
            Me.columncPackName.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGen_Pro_PackQtyRow() As Gen_Pro_PackQtyRow
            Return CType(Me.NewRow,Gen_Pro_PackQtyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Gen_Pro_PackQtyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Gen_Pro_PackQtyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Gen_Pro_PackQtyRowChangedEvent) Is Nothing) Then
                RaiseEvent Gen_Pro_PackQtyRowChanged(Me, New Gen_Pro_PackQtyRowChangeEvent(CType(e.Row,Gen_Pro_PackQtyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Gen_Pro_PackQtyRowChangingEvent) Is Nothing) Then
                RaiseEvent Gen_Pro_PackQtyRowChanging(Me, New Gen_Pro_PackQtyRowChangeEvent(CType(e.Row,Gen_Pro_PackQtyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Gen_Pro_PackQtyRowDeletedEvent) Is Nothing) Then
                RaiseEvent Gen_Pro_PackQtyRowDeleted(Me, New Gen_Pro_PackQtyRowChangeEvent(CType(e.Row,Gen_Pro_PackQtyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Gen_Pro_PackQtyRowDeletingEvent) Is Nothing) Then
                RaiseEvent Gen_Pro_PackQtyRowDeleting(Me, New Gen_Pro_PackQtyRowChangeEvent(CType(e.Row,Gen_Pro_PackQtyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveGen_Pro_PackQtyRow(ByVal row As Gen_Pro_PackQtyRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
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
            attribute2.FixedValue = "Gen_Pro_PackQtyDataTable"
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
    Partial Public Class Gen_MatInfo_PackingDataTable
        Inherits Global.System.Data.TypedTableBase(Of Gen_MatInfo_PackingRow)
        
        Private columnnPackMatCode As Global.System.Data.DataColumn
        
        Private columnnProNo As Global.System.Data.DataColumn
        
        Private columnnItCode As Global.System.Data.DataColumn
        
        Private columnnIt_MCode As Global.System.Data.DataColumn
        
        Private columnnQty As Global.System.Data.DataColumn
        
        Private columndDate As Global.System.Data.DataColumn
        
        Private columnnQtyFinal As Global.System.Data.DataColumn
        
        Private columnnIssue As Global.System.Data.DataColumn
        
        Private columnnReserve As Global.System.Data.DataColumn
        
        Private columnnVergin As Global.System.Data.DataColumn
        
        Private columnnGrinding As Global.System.Data.DataColumn
        
        Private columnnPerHrVer As Global.System.Data.DataColumn
        
        Private columnnPerHrGrd As Global.System.Data.DataColumn
        
        Private columnnPerQty As Global.System.Data.DataColumn
        
        Private columnnReprocess As Global.System.Data.DataColumn
        
        Private columnnPerHrReproc As Global.System.Data.DataColumn
        
        Private columnnDel As Global.System.Data.DataColumn
        
        Private columnnProceeCode As Global.System.Data.DataColumn
        
        Private columnnProPack As Global.System.Data.DataColumn
        
        Private columncPackName As Global.System.Data.DataColumn
        
        Private columncItDesc As Global.System.Data.DataColumn
        
        Private columncItUnit As Global.System.Data.DataColumn
        
        Private columnnStock As Global.System.Data.DataColumn
        
        Private columnnItemPackCode As Global.System.Data.DataColumn
        
        Private columnnPerPackQty As Global.System.Data.DataColumn
        
        Private columnnPackQty As Global.System.Data.DataColumn
        
        Private columnnJob As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Gen_MatInfo_Packing"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nPackMatCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPackMatCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nProNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnProNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nItCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnItCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nIt_MCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnIt_MCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nQtyFinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnQtyFinal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nIssueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnIssue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nReserveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnReserve
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nVerginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnVergin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nGrindingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnGrinding
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nPerHrVerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPerHrVer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nPerHrGrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPerHrGrd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nPerQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPerQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nReprocessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnReprocess
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nPerHrReprocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPerHrReproc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nDelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnDel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nProceeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnProceeCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nProPackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnProPack
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cPackNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncPackName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cItDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncItDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cItUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncItUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nStockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnStock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nItemPackCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnItemPackCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nPerPackQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPerPackQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nPackQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPackQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nJobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnJob
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Gen_MatInfo_PackingRow
            Get
                Return CType(Me.Rows(index),Gen_MatInfo_PackingRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_MatInfo_PackingRowChanging As Gen_MatInfo_PackingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_MatInfo_PackingRowChanged As Gen_MatInfo_PackingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_MatInfo_PackingRowDeleting As Gen_MatInfo_PackingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_MatInfo_PackingRowDeleted As Gen_MatInfo_PackingRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGen_MatInfo_PackingRow(ByVal row As Gen_MatInfo_PackingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGen_MatInfo_PackingRow( _
                    ByVal nProNo As Double,  _
                    ByVal nItCode As Double,  _
                    ByVal nIt_MCode As Double,  _
                    ByVal nQty As Double,  _
                    ByVal dDate As Date,  _
                    ByVal nQtyFinal As Double,  _
                    ByVal nIssue As Double,  _
                    ByVal nReserve As Double,  _
                    ByVal nVergin As Double,  _
                    ByVal nGrinding As Double,  _
                    ByVal nPerHrVer As Double,  _
                    ByVal nPerHrGrd As Double,  _
                    ByVal nPerQty As Double,  _
                    ByVal nReprocess As Double,  _
                    ByVal nPerHrReproc As Double,  _
                    ByVal nDel As Integer,  _
                    ByVal nProceeCode As Long,  _
                    ByVal nProPack As Long,  _
                    ByVal cPackName As String,  _
                    ByVal cItDesc As String,  _
                    ByVal cItUnit As String,  _
                    ByVal nStock As Double,  _
                    ByVal nItemPackCode As Integer,  _
                    ByVal nPerPackQty As Double,  _
                    ByVal nPackQty As String,  _
                    ByVal nJob As Integer) As Gen_MatInfo_PackingRow
            Dim rowGen_MatInfo_PackingRow As Gen_MatInfo_PackingRow = CType(Me.NewRow,Gen_MatInfo_PackingRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, nProNo, nItCode, nIt_MCode, nQty, dDate, nQtyFinal, nIssue, nReserve, nVergin, nGrinding, nPerHrVer, nPerHrGrd, nPerQty, nReprocess, nPerHrReproc, nDel, nProceeCode, nProPack, cPackName, cItDesc, cItUnit, nStock, nItemPackCode, nPerPackQty, nPackQty, nJob}
            rowGen_MatInfo_PackingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGen_MatInfo_PackingRow)
            Return rowGen_MatInfo_PackingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBynPackMatCode(ByVal nPackMatCode As Integer) As Gen_MatInfo_PackingRow
            Return CType(Me.Rows.Find(New Object() {nPackMatCode}),Gen_MatInfo_PackingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Gen_MatInfo_PackingDataTable = CType(MyBase.Clone,Gen_MatInfo_PackingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Gen_MatInfo_PackingDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnPackMatCode = MyBase.Columns("nPackMatCode")
            Me.columnnProNo = MyBase.Columns("nProNo")
            Me.columnnItCode = MyBase.Columns("nItCode")
            Me.columnnIt_MCode = MyBase.Columns("nIt_MCode")
            Me.columnnQty = MyBase.Columns("nQty")
            Me.columndDate = MyBase.Columns("dDate")
            Me.columnnQtyFinal = MyBase.Columns("nQtyFinal")
            Me.columnnIssue = MyBase.Columns("nIssue")
            Me.columnnReserve = MyBase.Columns("nReserve")
            Me.columnnVergin = MyBase.Columns("nVergin")
            Me.columnnGrinding = MyBase.Columns("nGrinding")
            Me.columnnPerHrVer = MyBase.Columns("nPerHrVer")
            Me.columnnPerHrGrd = MyBase.Columns("nPerHrGrd")
            Me.columnnPerQty = MyBase.Columns("nPerQty")
            Me.columnnReprocess = MyBase.Columns("nReprocess")
            Me.columnnPerHrReproc = MyBase.Columns("nPerHrReproc")
            Me.columnnDel = MyBase.Columns("nDel")
            Me.columnnProceeCode = MyBase.Columns("nProceeCode")
            Me.columnnProPack = MyBase.Columns("nProPack")
            Me.columncPackName = MyBase.Columns("cPackName")
            Me.columncItDesc = MyBase.Columns("cItDesc")
            Me.columncItUnit = MyBase.Columns("cItUnit")
            Me.columnnStock = MyBase.Columns("nStock")
            Me.columnnItemPackCode = MyBase.Columns("nItemPackCode")
            Me.columnnPerPackQty = MyBase.Columns("nPerPackQty")
            Me.columnnPackQty = MyBase.Columns("nPackQty")
            Me.columnnJob = MyBase.Columns("nJob")
        End Sub
        
    End Class
    
End Class
