Option Strict Off
Option Explicit On

Partial Public Class DSSODetail
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Gen_AGInvMastDataTable
        Inherits Global.System.Data.TypedTableBase(Of Gen_AGInvMastRow)
        
        Private columnnInvCode As Global.System.Data.DataColumn
        
        Private columnnTableCode As Global.System.Data.DataColumn
        
        Private columndDate As Global.System.Data.DataColumn
        
        Private columnnDisc As Global.System.Data.DataColumn
        
        Private columnnVat As Global.System.Data.DataColumn
        
        Private columnnAVat As Global.System.Data.DataColumn
        
        Private columnnOhter As Global.System.Data.DataColumn
        
        Private columnnCompCode As Global.System.Data.DataColumn
        
        Private columnnCancel As Global.System.Data.DataColumn
        
        Private columnnInvType As Global.System.Data.DataColumn
        
        Private columnnDiscType As Global.System.Data.DataColumn
        
        Private columnnCash As Global.System.Data.DataColumn
        
        Private columnnCredit As Global.System.Data.DataColumn
        
        Private columnnOther As Global.System.Data.DataColumn
        
        Private columncItName As Global.System.Data.DataColumn
        
        Private columncTableName As Global.System.Data.DataColumn
        
        Private columnSalTotal As Global.System.Data.DataColumn
        
        Private columnnPayOn As Global.System.Data.DataColumn
        
        Private columncCreditNote As Global.System.Data.DataColumn
        
        Private columnnInvCancel As Global.System.Data.DataColumn
        
        Private columnnGross1 As Global.System.Data.DataColumn
        
        Private columnnDelivery As Global.System.Data.DataColumn
        
        Private columnnDeliDate As Global.System.Data.DataColumn
        
        Private columnnYSrNo As Global.System.Data.DataColumn
        
        Private columncPartyName As Global.System.Data.DataColumn
        
        Private columncMobileNo As Global.System.Data.DataColumn
        
        Private columncEmail As Global.System.Data.DataColumn
        
        Private columncInvType As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nGross1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnGross1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nDeliveryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnDelivery
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nDeliDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnDeliDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nYSrNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnYSrNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cPartyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncPartyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cMobileNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncMobileNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cInvTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncInvType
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Gen_AGInvMastRow
            Get
                Return CType(Me.Rows(index),Gen_AGInvMastRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_AGInvMastRowChanging As Gen_AGInvMastRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_AGInvMastRowChanged As Gen_AGInvMastRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_AGInvMastRowDeleting As Gen_AGInvMastRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_AGInvMastRowDeleted As Gen_AGInvMastRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGen_AGInvMastRow(ByVal row As Gen_AGInvMastRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGen_AGInvMastRow(ByVal nTableCode As Long, ByVal dDate As Date, ByVal nDisc As Double, ByVal nVat As Double, ByVal nAVat As Double, ByVal nOhter As Double, ByVal nCompCode As Integer, ByVal nCancel As Integer, ByVal nInvType As Integer, ByVal nDiscType As Integer, ByVal nCash As Double, ByVal nCredit As Double, ByVal nOther As Double, ByVal cItName As String, ByVal cTableName As String, ByVal SalTotal As Double, ByVal nPayOn As Short, ByVal cCreditNote As String, ByVal nInvCancel As Integer, ByVal nGross1 As Double, ByVal nDelivery As Integer, ByVal nDeliDate As Date, ByVal nYSrNo As Long, ByVal cPartyName As String, ByVal cMobileNo As String, ByVal cEmail As String, ByVal cInvType As String) As Gen_AGInvMastRow
            Dim rowGen_AGInvMastRow As Gen_AGInvMastRow = CType(Me.NewRow,Gen_AGInvMastRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, nTableCode, dDate, nDisc, nVat, nAVat, nOhter, nCompCode, nCancel, nInvType, nDiscType, nCash, nCredit, nOther, cItName, cTableName, SalTotal, nPayOn, cCreditNote, nInvCancel, nGross1, nDelivery, nDeliDate, nYSrNo, cPartyName, cMobileNo, cEmail, cInvType}
            rowGen_AGInvMastRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGen_AGInvMastRow)
            Return rowGen_AGInvMastRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBynInvCode(ByVal nInvCode As Long) As Gen_AGInvMastRow
            Return CType(Me.Rows.Find(New Object() {nInvCode}),Gen_AGInvMastRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Gen_AGInvMastDataTable = CType(MyBase.Clone,Gen_AGInvMastDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Gen_AGInvMastDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnInvCode = MyBase.Columns("nInvCode")
            Me.columnnTableCode = MyBase.Columns("nTableCode")
            Me.columndDate = MyBase.Columns("dDate")
            Me.columnnDisc = MyBase.Columns("nDisc")
            Me.columnnVat = MyBase.Columns("nVat")
            Me.columnnAVat = MyBase.Columns("nAVat")
            Me.columnnOhter = MyBase.Columns("nOhter")
            Me.columnnCompCode = MyBase.Columns("nCompCode")
            Me.columnnCancel = MyBase.Columns("nCancel")
            Me.columnnInvType = MyBase.Columns("nInvType")
            Me.columnnDiscType = MyBase.Columns("nDiscType")
            Me.columnnCash = MyBase.Columns("nCash")
            Me.columnnCredit = MyBase.Columns("nCredit")
            Me.columnnOther = MyBase.Columns("nOther")
            Me.columncItName = MyBase.Columns("cItName")
            Me.columncTableName = MyBase.Columns("cTableName")
            Me.columnSalTotal = MyBase.Columns("SalTotal")
            Me.columnnPayOn = MyBase.Columns("nPayOn")
            Me.columncCreditNote = MyBase.Columns("cCreditNote")
            Me.columnnInvCancel = MyBase.Columns("nInvCancel")
            Me.columnnGross1 = MyBase.Columns("nGross1")
            Me.columnnDelivery = MyBase.Columns("nDelivery")
            Me.columnnDeliDate = MyBase.Columns("nDeliDate")
            Me.columnnYSrNo = MyBase.Columns("nYSrNo")
            Me.columncPartyName = MyBase.Columns("cPartyName")
            Me.columncMobileNo = MyBase.Columns("cMobileNo")
            Me.columncEmail = MyBase.Columns("cEmail")
            Me.columncInvType = MyBase.Columns("cInvType")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnInvCode = New Global.System.Data.DataColumn("nInvCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnInvCode)
            Me.columnnTableCode = New Global.System.Data.DataColumn("nTableCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTableCode)
            Me.columndDate = New Global.System.Data.DataColumn("dDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndDate)
            Me.columnnDisc = New Global.System.Data.DataColumn("nDisc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDisc)
            Me.columnnVat = New Global.System.Data.DataColumn("nVat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnVat)
            Me.columnnAVat = New Global.System.Data.DataColumn("nAVat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnAVat)
            Me.columnnOhter = New Global.System.Data.DataColumn("nOhter", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnOhter)
            Me.columnnCompCode = New Global.System.Data.DataColumn("nCompCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCompCode)
            Me.columnnCancel = New Global.System.Data.DataColumn("nCancel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCancel)
            Me.columnnInvType = New Global.System.Data.DataColumn("nInvType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnInvType)
            Me.columnnDiscType = New Global.System.Data.DataColumn("nDiscType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDiscType)
            Me.columnnCash = New Global.System.Data.DataColumn("nCash", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCash)
            Me.columnnCredit = New Global.System.Data.DataColumn("nCredit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCredit)
            Me.columnnOther = New Global.System.Data.DataColumn("nOther", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnOther)
            Me.columncItName = New Global.System.Data.DataColumn("cItName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncItName)
            Me.columncTableName = New Global.System.Data.DataColumn("cTableName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncTableName)
            Me.columnSalTotal = New Global.System.Data.DataColumn("SalTotal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalTotal)
            Me.columnnPayOn = New Global.System.Data.DataColumn("nPayOn", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPayOn)
            Me.columncCreditNote = New Global.System.Data.DataColumn("cCreditNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncCreditNote)
            Me.columnnInvCancel = New Global.System.Data.DataColumn("nInvCancel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnInvCancel)
            Me.columnnGross1 = New Global.System.Data.DataColumn("nGross1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnGross1)
            Me.columnnDelivery = New Global.System.Data.DataColumn("nDelivery", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDelivery)
            Me.columnnDeliDate = New Global.System.Data.DataColumn("nDeliDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDeliDate)
            Me.columnnYSrNo = New Global.System.Data.DataColumn("nYSrNo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnYSrNo)
            Me.columncPartyName = New Global.System.Data.DataColumn("cPartyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncPartyName)
            Me.columncMobileNo = New Global.System.Data.DataColumn("cMobileNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncMobileNo)
            Me.columncEmail = New Global.System.Data.DataColumn("cEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncEmail)
            Me.columncInvType = New Global.System.Data.DataColumn("cInvType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncInvType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnInvCode}, true))
            Me.columnnInvCode.AutoIncrement = true
            Me.columnnInvCode.AutoIncrementSeed = -1
            Me.columnnInvCode.AutoIncrementStep = -1
            Me.columnnInvCode.AllowDBNull = false
            Me.columnnInvCode.ReadOnly = true
            Me.columnnInvCode.Unique = true
            Me.columnnPayOn.DefaultValue = CType(0,Short)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGen_AGInvMastRow() As Gen_AGInvMastRow
            Return CType(Me.NewRow,Gen_AGInvMastRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Gen_AGInvMastRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Gen_AGInvMastRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Gen_AGInvMastRowChangedEvent) Is Nothing) Then
                RaiseEvent Gen_AGInvMastRowChanged(Me, New Gen_AGInvMastRowChangeEvent(CType(e.Row,Gen_AGInvMastRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Gen_AGInvMastRowChangingEvent) Is Nothing) Then
                RaiseEvent Gen_AGInvMastRowChanging(Me, New Gen_AGInvMastRowChangeEvent(CType(e.Row,Gen_AGInvMastRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Gen_AGInvMastRowDeletedEvent) Is Nothing) Then
                RaiseEvent Gen_AGInvMastRowDeleted(Me, New Gen_AGInvMastRowChangeEvent(CType(e.Row,Gen_AGInvMastRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Gen_AGInvMastRowDeletingEvent) Is Nothing) Then
                RaiseEvent Gen_AGInvMastRowDeleting(Me, New Gen_AGInvMastRowChangeEvent(CType(e.Row,Gen_AGInvMastRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveGen_AGInvMastRow(ByVal row As Gen_AGInvMastRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DSSODetail = New DSSODetail()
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
            attribute2.FixedValue = "Gen_AGInvMastDataTable"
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
        
        Private Sub Gen_AGInvMastDataTable_ColumnChanging(ByVal sender As Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs)
            
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RPT_UserLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of RPT_UserLogRow)
        
        Private columncUserName As Global.System.Data.DataColumn
        
        Private columndDate As Global.System.Data.DataColumn
        
        Private columnnType As Global.System.Data.DataColumn
        
        Private columnnUserIDLog As Global.System.Data.DataColumn
        
        Private columncType As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RPT_UserLog"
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
        Public ReadOnly Property cUserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncUserName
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
        Public ReadOnly Property nTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nUserIDLogColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnUserIDLog
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncType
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As RPT_UserLogRow
            Get
                Return CType(Me.Rows(index),RPT_UserLogRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RPT_UserLogRowChanging As RPT_UserLogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RPT_UserLogRowChanged As RPT_UserLogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RPT_UserLogRowDeleting As RPT_UserLogRowChangeEventHandler
        
    End Class
    
End Class
