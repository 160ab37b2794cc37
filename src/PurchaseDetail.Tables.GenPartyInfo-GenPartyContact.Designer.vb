Option Strict Off
Option Explicit On

Partial Public Class PurchaseDetail
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GenPartyInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of GenPartyInfoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnPartyCode = MyBase.Columns("nPartyCode")
            Me.columncPartyName = MyBase.Columns("cPartyName")
            Me.columncPartyAdd1 = MyBase.Columns("cPartyAdd1")
            Me.columncPartyAdd2 = MyBase.Columns("cPartyAdd2")
            Me.columncPartyAdd3 = MyBase.Columns("cPartyAdd3")
            Me.columncPartyCity = MyBase.Columns("cPartyCity")
            Me.columncPartyState = MyBase.Columns("cPartyState")
            Me.columncPartyNation = MyBase.Columns("cPartyNation")
            Me.columncPartyPin = MyBase.Columns("cPartyPin")
            Me.columncPartyCST = MyBase.Columns("cPartyCST")
            Me.columncPartyGST = MyBase.Columns("cPartyGST")
            Me.columncPartySTD = MyBase.Columns("cPartySTD")
            Me.columncPartyTel1 = MyBase.Columns("cPartyTel1")
            Me.columncPartyTel2 = MyBase.Columns("cPartyTel2")
            Me.columncPartyTelR1 = MyBase.Columns("cPartyTelR1")
            Me.columncPartyTelR2 = MyBase.Columns("cPartyTelR2")
            Me.columncPartyMob1 = MyBase.Columns("cPartyMob1")
            Me.columncPartyMob2 = MyBase.Columns("cPartyMob2")
            Me.columncPartyFax = MyBase.Columns("cPartyFax")
            Me.columncPartyFax2 = MyBase.Columns("cPartyFax2")
            Me.columnnPartyType = MyBase.Columns("nPartyType")
            Me.columnnPartyGrp1 = MyBase.Columns("nPartyGrp1")
            Me.columnnPartyGrp2 = MyBase.Columns("nPartyGrp2")
            Me.columncPartyWeb = MyBase.Columns("cPartyWeb")
            Me.columncPartyMail = MyBase.Columns("cPartyMail")
            Me.columnnPartyCast = MyBase.Columns("nPartyCast")
            Me.columncPartycomment = MyBase.Columns("cPartycomment")
            Me.columnnDeact = MyBase.Columns("nDeact")
            Me.columncVendorCode = MyBase.Columns("cVendorCode")
            Me.columncShpAdd1 = MyBase.Columns("cShpAdd1")
            Me.columncShpAdd2 = MyBase.Columns("cShpAdd2")
            Me.columncShpAdd3 = MyBase.Columns("cShpAdd3")
            Me.columncShpCity = MyBase.Columns("cShpCity")
            Me.columncShpState = MyBase.Columns("cShpState")
            Me.columncShpPinCode = MyBase.Columns("cShpPinCode")
            Me.columncShpNation = MyBase.Columns("cShpNation")
            Me.columncRegAdd1 = MyBase.Columns("cRegAdd1")
            Me.columncRegadd2 = MyBase.Columns("cRegadd2")
            Me.columncRegAdd3 = MyBase.Columns("cRegAdd3")
            Me.columncRegCity = MyBase.Columns("cRegCity")
            Me.columncRegState = MyBase.Columns("cRegState")
            Me.columncRegPinCode = MyBase.Columns("cRegPinCode")
            Me.columncRegNation = MyBase.Columns("cRegNation")
            Me.columncComm = MyBase.Columns("cComm")
            Me.columncRange = MyBase.Columns("cRange")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnPartyCode = New Global.System.Data.DataColumn("nPartyCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPartyCode)
            Me.columncPartyName = New Global.System.Data.DataColumn("cPartyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncPartyName)
            Me.columncPartyAdd1 = New Global.System.Data.DataColumn("cPartyAdd1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncPartyAdd1)
            Me.columncPartyAdd2 = New Global.System.Data.DataColumn("cPartyAdd2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncPartyAdd2)
            Me.columncPartyAdd3 = New Global.System.Data.DataColumn("cPartyAdd3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncPartyAdd3)
            Me.columncPartyCity = New Global.System.Data.DataColumn("cPartyCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncPartyCity)
            Me.columncPartyState = New Global.System.Data.DataColumn("cPartyState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncPartyState)
            Me.columncPartyNation = New Global.System.Data.DataColumn("cPartyNation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncPartyNation)
            Me.columncPartyPin = New Global.System.Data.DataColumn("cPartyPin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncPartyPin)
            Me.columncPartyCST = New Global.System.Data.DataColumn("cPartyCST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncPartyCST)
            Me.columncPartyGST = New Global.System.Data.DataColumn("cPartyGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncPartyGST)
            Me.columncPartySTD = New Global.System.Data.DataColumn("cPartySTD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncPartySTD)
            Me.columncPartyTel1 = New Global.System.Data.DataColumn("cPartyTel1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncPartyTel1)
            Me.columncPartyTel2 = New Global.System.Data.DataColumn("cPartyTel2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncPartyTel2)
            Me.columncPartyTelR1 = New Global.System.Data.DataColumn("cPartyTelR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncPartyTelR1)
            Me.columncPartyTelR2 = New Global.System.Data.DataColumn("cPartyTelR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncPartyTelR2)
            Me.columncPartyMob1 = New Global.System.Data.DataColumn("cPartyMob1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncPartyMob1)
            Me.columncPartyMob2 = New Global.System.Data.DataColumn("cPartyMob2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncPartyMob2)
            Me.columncPartyFax = New Global.System.Data.DataColumn("cPartyFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncPartyFax)
            Me.columncPartyFax2 = New Global.System.Data.DataColumn("cPartyFax2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncPartyFax2)
            Me.columnnPartyType = New Global.System.Data.DataColumn("nPartyType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPartyType)
            Me.columnnPartyGrp1 = New Global.System.Data.DataColumn("nPartyGrp1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPartyGrp1)
            Me.columnnPartyGrp2 = New Global.System.Data.DataColumn("nPartyGrp2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPartyGrp2)
            Me.columncPartyWeb = New Global.System.Data.DataColumn("cPartyWeb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncPartyWeb)
            Me.columncPartyMail = New Global.System.Data.DataColumn("cPartyMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncPartyMail)
            Me.columnnPartyCast = New Global.System.Data.DataColumn("nPartyCast", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPartyCast)
            Me.columncPartycomment = New Global.System.Data.DataColumn("cPartycomment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncPartycomment)
            Me.columnnDeact = New Global.System.Data.DataColumn("nDeact", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDeact)
            Me.columncVendorCode = New Global.System.Data.DataColumn("cVendorCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncVendorCode)
            Me.columncShpAdd1 = New Global.System.Data.DataColumn("cShpAdd1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncShpAdd1)
            Me.columncShpAdd2 = New Global.System.Data.DataColumn("cShpAdd2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncShpAdd2)
            Me.columncShpAdd3 = New Global.System.Data.DataColumn("cShpAdd3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncShpAdd3)
            Me.columncShpCity = New Global.System.Data.DataColumn("cShpCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncShpCity)
            Me.columncShpState = New Global.System.Data.DataColumn("cShpState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncShpState)
            Me.columncShpPinCode = New Global.System.Data.DataColumn("cShpPinCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncShpPinCode)
            Me.columncShpNation = New Global.System.Data.DataColumn("cShpNation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncShpNation)
            Me.columncRegAdd1 = New Global.System.Data.DataColumn("cRegAdd1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncRegAdd1)
            Me.columncRegadd2 = New Global.System.Data.DataColumn("cRegadd2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncRegadd2)
            Me.columncRegAdd3 = New Global.System.Data.DataColumn("cRegAdd3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncRegAdd3)
            Me.columncRegCity = New Global.System.Data.DataColumn("cRegCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncRegCity)
            Me.columncRegState = New Global.System.Data.DataColumn("cRegState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncRegState)
            Me.columncRegPinCode = New Global.System.Data.DataColumn("cRegPinCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncRegPinCode)
            Me.columncRegNation = New Global.System.Data.DataColumn("cRegNation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncRegNation)
            Me.columncComm = New Global.System.Data.DataColumn("cComm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncComm)
            Me.columncRange = New Global.System.Data.DataColumn("cRange", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncRange)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnPartyCode}, true))
            Me.columnnPartyCode.AllowDBNull = false
            Me.columnnPartyCode.Unique = true
            Me.columncPartyName.MaxLength = 50
            Me.columncPartyAdd1.MaxLength = 50
            Me.columncPartyAdd2.MaxLength = 50
            Me.columncPartyAdd3.MaxLength = 50
            Me.columncPartyCity.MaxLength = 50
            Me.columncPartyState.MaxLength = 50
            Me.columncPartyNation.MaxLength = 50
            Me.columncPartyPin.MaxLength = 50
            Me.columncPartyCST.MaxLength = 50
            Me.columncPartyGST.MaxLength = 50
            Me.columncPartySTD.MaxLength = 50
            Me.columncPartyTel1.MaxLength = 50
            Me.columncPartyTel2.MaxLength = 50
            Me.columncPartyTelR1.MaxLength = 50
            Me.columncPartyTelR2.MaxLength = 50
            Me.columncPartyMob1.MaxLength = 50
            Me.columncPartyMob2.MaxLength = 50
            Me.columncPartyFax.MaxLength = 50
            Me.columncPartyFax2.MaxLength = 50
            Me.columncPartyWeb.MaxLength = 50
            Me.columncPartyMail.MaxLength = 50
            Me.columncPartycomment.MaxLength = 50
            Me.columncVendorCode.MaxLength = 50
            Me.columncShpAdd1.MaxLength = 50
            Me.columncShpAdd2.MaxLength = 50
            Me.columncShpAdd3.MaxLength = 50
            Me.columncShpCity.MaxLength = 50
            Me.columncShpState.MaxLength = 50
            Me.columncShpPinCode.MaxLength = 50
            Me.columncShpNation.MaxLength = 50
            Me.columncRegAdd1.MaxLength = 50
            Me.columncRegadd2.MaxLength = 50
            Me.columncRegAdd3.MaxLength = 50
            Me.columncRegCity.MaxLength = 50
            Me.columncRegState.MaxLength = 50
            Me.columncRegPinCode.MaxLength = 50
            Me.columncRegNation.MaxLength = 50
            Me.columncComm.MaxLength = 50
            Me.columncRange.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGenPartyInfoRow() As GenPartyInfoRow
            Return CType(Me.NewRow,GenPartyInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GenPartyInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GenPartyInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GenPartyInfoRowChangedEvent) Is Nothing) Then
                RaiseEvent GenPartyInfoRowChanged(Me, New GenPartyInfoRowChangeEvent(CType(e.Row,GenPartyInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GenPartyInfoRowChangingEvent) Is Nothing) Then
                RaiseEvent GenPartyInfoRowChanging(Me, New GenPartyInfoRowChangeEvent(CType(e.Row,GenPartyInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GenPartyInfoRowDeletedEvent) Is Nothing) Then
                RaiseEvent GenPartyInfoRowDeleted(Me, New GenPartyInfoRowChangeEvent(CType(e.Row,GenPartyInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GenPartyInfoRowDeletingEvent) Is Nothing) Then
                RaiseEvent GenPartyInfoRowDeleting(Me, New GenPartyInfoRowChangeEvent(CType(e.Row,GenPartyInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveGenPartyInfoRow(ByVal row As GenPartyInfoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PurchaseDetail = New PurchaseDetail()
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
            attribute2.FixedValue = "GenPartyInfoDataTable"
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
    Partial Public Class GenPartyContactDataTable
        Inherits Global.System.Data.TypedTableBase(Of GenPartyContactRow)
        
        Private columnnPContCode As Global.System.Data.DataColumn
        
        Private columnnPartyCode As Global.System.Data.DataColumn
        
        Private columncContPrefix As Global.System.Data.DataColumn
        
        Private columncContName As Global.System.Data.DataColumn
        
        Private columncContAdd1 As Global.System.Data.DataColumn
        
        Private columncContAdd2 As Global.System.Data.DataColumn
        
        Private columncContAdd3 As Global.System.Data.DataColumn
        
        Private columncContCity As Global.System.Data.DataColumn
        
        Private columncContStat As Global.System.Data.DataColumn
        
        Private columnccontNametion As Global.System.Data.DataColumn
        
        Private columncContPin As Global.System.Data.DataColumn
        
        Private columncContDesign As Global.System.Data.DataColumn
        
        Private columncContPger As Global.System.Data.DataColumn
        
        Private columncContMobile As Global.System.Data.DataColumn
        
        Private columncContHomeno As Global.System.Data.DataColumn
        
        Private columncContofficeNo As Global.System.Data.DataColumn
        
        Private columncContFaxNo As Global.System.Data.DataColumn
        
        Private columncContEmail As Global.System.Data.DataColumn
        
        Private columnnDel As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GenPartyContact"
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
        Public ReadOnly Property nPContCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPContCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nPartyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPartyCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cContPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncContPrefix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cContNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncContName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cContAdd1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncContAdd1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cContAdd2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncContAdd2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cContAdd3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncContAdd3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cContCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncContCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cContStatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncContStat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ccontNametionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnccontNametion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cContPinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncContPin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cContDesignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncContDesign
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cContPgerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncContPger
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cContMobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncContMobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cContHomenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncContHomeno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cContofficeNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncContofficeNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cContFaxNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncContFaxNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cContEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncContEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nDelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnDel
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As GenPartyContactRow
            Get
                Return CType(Me.Rows(index),GenPartyContactRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GenPartyContactRowChanging As GenPartyContactRowChangeEventHandler
        
    End Class
    
End Class
