Option Strict Off
Option Explicit On

Partial Public Class ProductionOrder
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Gen_AccessMatIssuePro_ItemDataTable
        Inherits Global.System.Data.TypedTableBase(Of Gen_AccessMatIssuePro_ItemRow)
        
        Private columnnUCode As Global.System.Data.DataColumn
        
        Private columnnMastCode As Global.System.Data.DataColumn
        
        Private columnnMastItCode As Global.System.Data.DataColumn
        
        Private columnnMatItCode As Global.System.Data.DataColumn
        
        Private columnnQty As Global.System.Data.DataColumn
        
        Private columncMastItDesc As Global.System.Data.DataColumn
        
        Private columncMatItDesc As Global.System.Data.DataColumn
        
        Private columncMastItUnit As Global.System.Data.DataColumn
        
        Private columncMatItUnit As Global.System.Data.DataColumn
        
        Private columnnRatio As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGen_AccessMatIssuePro_ItemRow(ByVal nMastCode As Double, ByVal nMastItCode As Double, ByVal nMatItCode As Double, ByVal nQty As Double, ByVal cMastItDesc As String, ByVal cMatItDesc As String, ByVal cMastItUnit As String, ByVal cMatItUnit As String, ByVal nRatio As Single) As Gen_AccessMatIssuePro_ItemRow
            Dim rowGen_AccessMatIssuePro_ItemRow As Gen_AccessMatIssuePro_ItemRow = CType(Me.NewRow,Gen_AccessMatIssuePro_ItemRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, nMastCode, nMastItCode, nMatItCode, nQty, cMastItDesc, cMatItDesc, cMastItUnit, cMatItUnit, nRatio}
            rowGen_AccessMatIssuePro_ItemRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGen_AccessMatIssuePro_ItemRow)
            Return rowGen_AccessMatIssuePro_ItemRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBynUCode(ByVal nUCode As Long) As Gen_AccessMatIssuePro_ItemRow
            Return CType(Me.Rows.Find(New Object() {nUCode}),Gen_AccessMatIssuePro_ItemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Gen_AccessMatIssuePro_ItemDataTable = CType(MyBase.Clone,Gen_AccessMatIssuePro_ItemDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Gen_AccessMatIssuePro_ItemDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnUCode = MyBase.Columns("nUCode")
            Me.columnnMastCode = MyBase.Columns("nMastCode")
            Me.columnnMastItCode = MyBase.Columns("nMastItCode")
            Me.columnnMatItCode = MyBase.Columns("nMatItCode")
            Me.columnnQty = MyBase.Columns("nQty")
            Me.columncMastItDesc = MyBase.Columns("cMastItDesc")
            Me.columncMatItDesc = MyBase.Columns("cMatItDesc")
            Me.columncMastItUnit = MyBase.Columns("cMastItUnit")
            Me.columncMatItUnit = MyBase.Columns("cMatItUnit")
            Me.columnnRatio = MyBase.Columns("nRatio")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnUCode = New Global.System.Data.DataColumn("nUCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnUCode)
            Me.columnnMastCode = New Global.System.Data.DataColumn("nMastCode", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnMastCode)
            Me.columnnMastItCode = New Global.System.Data.DataColumn("nMastItCode", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnMastItCode)
            Me.columnnMatItCode = New Global.System.Data.DataColumn("nMatItCode", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnMatItCode)
            Me.columnnQty = New Global.System.Data.DataColumn("nQty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnQty)
            Me.columncMastItDesc = New Global.System.Data.DataColumn("cMastItDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncMastItDesc)
            Me.columncMatItDesc = New Global.System.Data.DataColumn("cMatItDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncMatItDesc)
            Me.columncMastItUnit = New Global.System.Data.DataColumn("cMastItUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncMastItUnit)
            Me.columncMatItUnit = New Global.System.Data.DataColumn("cMatItUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncMatItUnit)
            Me.columnnRatio = New Global.System.Data.DataColumn("nRatio", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnRatio)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("ProductionOrderKey1", New Global.System.Data.DataColumn() {Me.columnnUCode}, true))
            Me.columnnUCode.AutoIncrement = true
            Me.columnnUCode.AllowDBNull = false
            Me.columnnUCode.ReadOnly = true
            Me.columnnUCode.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGen_AccessMatIssuePro_ItemRow() As Gen_AccessMatIssuePro_ItemRow
            Return CType(Me.NewRow,Gen_AccessMatIssuePro_ItemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Gen_AccessMatIssuePro_ItemRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Gen_AccessMatIssuePro_ItemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Gen_AccessMatIssuePro_ItemRowChangedEvent) Is Nothing) Then
                RaiseEvent Gen_AccessMatIssuePro_ItemRowChanged(Me, New Gen_AccessMatIssuePro_ItemRowChangeEvent(CType(e.Row,Gen_AccessMatIssuePro_ItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Gen_AccessMatIssuePro_ItemRowChangingEvent) Is Nothing) Then
                RaiseEvent Gen_AccessMatIssuePro_ItemRowChanging(Me, New Gen_AccessMatIssuePro_ItemRowChangeEvent(CType(e.Row,Gen_AccessMatIssuePro_ItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Gen_AccessMatIssuePro_ItemRowDeletedEvent) Is Nothing) Then
                RaiseEvent Gen_AccessMatIssuePro_ItemRowDeleted(Me, New Gen_AccessMatIssuePro_ItemRowChangeEvent(CType(e.Row,Gen_AccessMatIssuePro_ItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Gen_AccessMatIssuePro_ItemRowDeletingEvent) Is Nothing) Then
                RaiseEvent Gen_AccessMatIssuePro_ItemRowDeleting(Me, New Gen_AccessMatIssuePro_ItemRowChangeEvent(CType(e.Row,Gen_AccessMatIssuePro_ItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveGen_AccessMatIssuePro_ItemRow(ByVal row As Gen_AccessMatIssuePro_ItemRow)
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = "Gen_AccessMatIssuePro_ItemDataTable"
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
    Partial Public Class Gen_AccessMatIssuePro_MastDataTable
        Inherits Global.System.Data.TypedTableBase(Of Gen_AccessMatIssuePro_MastRow)
        
        Private columnnUCode As Global.System.Data.DataColumn
        
        Private columndDate As Global.System.Data.DataColumn
        
        Private columnnCompCode As Global.System.Data.DataColumn
        
        Private columnnComp_Srno As Global.System.Data.DataColumn
        
        Private columnnProSubNo As Global.System.Data.DataColumn
        
        Private columncDel_Place As Global.System.Data.DataColumn
        
        Private columncVehicalNo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Gen_AccessMatIssuePro_Mast"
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
        Public ReadOnly Property nUCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnUCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nCompCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCompCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nComp_SrnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnComp_Srno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nProSubNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnProSubNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cDel_PlaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncDel_Place
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cVehicalNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncVehicalNo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Gen_AccessMatIssuePro_MastRow
            Get
                Return CType(Me.Rows(index),Gen_AccessMatIssuePro_MastRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_AccessMatIssuePro_MastRowChanging As Gen_AccessMatIssuePro_MastRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_AccessMatIssuePro_MastRowChanged As Gen_AccessMatIssuePro_MastRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_AccessMatIssuePro_MastRowDeleting As Gen_AccessMatIssuePro_MastRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_AccessMatIssuePro_MastRowDeleted As Gen_AccessMatIssuePro_MastRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGen_AccessMatIssuePro_MastRow(ByVal row As Gen_AccessMatIssuePro_MastRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGen_AccessMatIssuePro_MastRow(ByVal dDate As Date, ByVal nCompCode As Integer, ByVal nComp_Srno As Double, ByVal nProSubNo As Double, ByVal cDel_Place As String, ByVal cVehicalNo As String) As Gen_AccessMatIssuePro_MastRow
            Dim rowGen_AccessMatIssuePro_MastRow As Gen_AccessMatIssuePro_MastRow = CType(Me.NewRow,Gen_AccessMatIssuePro_MastRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, dDate, nCompCode, nComp_Srno, nProSubNo, cDel_Place, cVehicalNo}
            rowGen_AccessMatIssuePro_MastRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGen_AccessMatIssuePro_MastRow)
            Return rowGen_AccessMatIssuePro_MastRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBynUCode(ByVal nUCode As Long) As Gen_AccessMatIssuePro_MastRow
            Return CType(Me.Rows.Find(New Object() {nUCode}),Gen_AccessMatIssuePro_MastRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Gen_AccessMatIssuePro_MastDataTable = CType(MyBase.Clone,Gen_AccessMatIssuePro_MastDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Gen_AccessMatIssuePro_MastDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnUCode = MyBase.Columns("nUCode")
            Me.columndDate = MyBase.Columns("dDate")
            Me.columnnCompCode = MyBase.Columns("nCompCode")
            Me.columnnComp_Srno = MyBase.Columns("nComp_Srno")
            Me.columnnProSubNo = MyBase.Columns("nProSubNo")
            Me.columncDel_Place = MyBase.Columns("cDel_Place")
            Me.columncVehicalNo = MyBase.Columns("cVehicalNo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnUCode = New Global.System.Data.DataColumn("nUCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnUCode)
            Me.columndDate = New Global.System.Data.DataColumn("dDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndDate)
            Me.columnnCompCode = New Global.System.Data.DataColumn("nCompCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCompCode)
            Me.columnnComp_Srno = New Global.System.Data.DataColumn("nComp_Srno", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnComp_Srno)
            Me.columnnProSubNo = New Global.System.Data.DataColumn("nProSubNo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnProSubNo)
            Me.columncDel_Place = New Global.System.Data.DataColumn("cDel_Place", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncDel_Place)
            Me.columncVehicalNo = New Global.System.Data.DataColumn("cVehicalNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncVehicalNo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("ProductionOrderKey2", New Global.System.Data.DataColumn() {Me.columnnUCode}, true))
            Me.columnnUCode.AutoIncrement = true
            Me.columnnUCode.AllowDBNull = false
            Me.columnnUCode.ReadOnly = true
            Me.columnnUCode.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGen_AccessMatIssuePro_MastRow() As Gen_AccessMatIssuePro_MastRow
            Return CType(Me.NewRow,Gen_AccessMatIssuePro_MastRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Gen_AccessMatIssuePro_MastRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Gen_AccessMatIssuePro_MastRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Gen_AccessMatIssuePro_MastRowChangedEvent) Is Nothing) Then
                RaiseEvent Gen_AccessMatIssuePro_MastRowChanged(Me, New Gen_AccessMatIssuePro_MastRowChangeEvent(CType(e.Row,Gen_AccessMatIssuePro_MastRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Gen_AccessMatIssuePro_MastRowChangingEvent) Is Nothing) Then
                RaiseEvent Gen_AccessMatIssuePro_MastRowChanging(Me, New Gen_AccessMatIssuePro_MastRowChangeEvent(CType(e.Row,Gen_AccessMatIssuePro_MastRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
