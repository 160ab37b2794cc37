Option Strict Off
Option Explicit On

Partial Public Class DSSODetail
    Inherits Global.System.Data.DataSet

    Partial Public Class Rpt_PrintBillDataTable
        Inherits Global.System.Data.TypedTableBase(Of Rpt_PrintBillRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddRpt_PrintBillRow(ByVal cItName As String, ByVal cItDesc As String, ByVal dDate As Date, ByVal nTableCode As Long, ByVal nDisc As Double, ByVal nVat As Double, ByVal nAVat As Double, ByVal nOhter As Double, ByVal nInvItemCode As Long, ByVal nInvCode As Long, ByVal nOrderCode As Long, ByVal nItCode As Long, ByVal nQty As Double, ByVal nPrint As Integer, ByVal nRate As Double, ByVal nStatus As Integer, ByVal nDiscType As Short, ByVal nInvType As Short, ByVal nStax As Double, ByVal cCreditNote As String, ByVal nDel As Short, ByVal nInvCancel As Integer, ByVal nItPrimaryCode As Integer, ByVal nItGrp1 As Integer, ByVal ndDay As Integer, ByVal nTot As Double, ByVal nYSrNo As Long, ByVal cPartyName As String, ByVal cMobileNo As String, ByVal cEmail As String, ByVal nCounterNo As Long, ByVal cCompuName As String, ByVal nDiscA As Double, ByVal nSGST As Double, ByVal nCGST As Double, ByVal nSGSTAmt As Double, ByVal nCGSTAmt As Double) As Rpt_PrintBillRow
            Dim rowRpt_PrintBillRow As Rpt_PrintBillRow = CType(Me.NewRow, Rpt_PrintBillRow)
            Dim columnValuesArray() As Object = New Object() {cItName, cItDesc, dDate, nTableCode, nDisc, nVat, nAVat, nOhter, nInvItemCode, nInvCode, nOrderCode, nItCode, nQty, nPrint, nRate, nStatus, nDiscType, nInvType, nStax, cCreditNote, nDel, nInvCancel, nItPrimaryCode, nItGrp1, ndDay, nTot, nYSrNo, cPartyName, cMobileNo, cEmail, nCounterNo, cCompuName, nDiscA, nSGST, nCGST, nSGSTAmt, nCGSTAmt}
            rowRpt_PrintBillRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRpt_PrintBillRow)
            Return rowRpt_PrintBillRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddRpt_PrintBillRow(ByVal cItName As String, ByVal cItDesc As String, ByVal dDate As Date, ByVal nTableCode As Long, ByVal nDisc As Double, ByVal nVat As Double, ByVal nAVat As Double, ByVal nOhter As Double, ByVal nInvItemCode As Long, ByVal nInvCode As Long, ByVal nOrderCode As Long, ByVal nItCode As Long, ByVal nQty As Double, ByVal nPrint As Integer, ByVal nRate As Double, ByVal nStatus As Integer, ByVal nDiscType As Short, ByVal nInvType As Short, ByVal nStax As Double, ByVal cCreditNote As String, ByVal nDel As Short, ByVal nInvCancel As Integer, ByVal nItPrimaryCode As Integer, ByVal nItGrp1 As Integer, ByVal ndDay As Integer, ByVal nYSrNo As Long, ByVal cPartyName As String, ByVal cMobileNo As String, ByVal cEmail As String, ByVal nCounterNo As Long, ByVal cCompuName As String, ByVal nSGST As Double, ByVal nCGST As Double, ByVal nSGSTAmt As Double, ByVal nCGSTAmt As Double) As Rpt_PrintBillRow
            Dim rowRpt_PrintBillRow As Rpt_PrintBillRow = CType(Me.NewRow, Rpt_PrintBillRow)
            Dim columnValuesArray() As Object = New Object() {cItName, cItDesc, dDate, nTableCode, nDisc, nVat, nAVat, nOhter, nInvItemCode, nInvCode, nOrderCode, nItCode, nQty, nPrint, nRate, nStatus, nDiscType, nInvType, nStax, cCreditNote, nDel, nInvCancel, nItPrimaryCode, nItGrp1, ndDay, Nothing, nYSrNo, cPartyName, cMobileNo, cEmail, nCounterNo, cCompuName, Nothing, nSGST, nCGST, nSGSTAmt, nCGSTAmt}
            rowRpt_PrintBillRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRpt_PrintBillRow)
            Return rowRpt_PrintBillRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Rpt_PrintBillDataTable = CType(MyBase.Clone, Rpt_PrintBillDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Rpt_PrintBillDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columncItName = MyBase.Columns("cItName")
            Me.columncItDesc = MyBase.Columns("cItDesc")
            Me.columndDate = MyBase.Columns("dDate")
            Me.columnnTableCode = MyBase.Columns("nTableCode")
            Me.columnnDisc = MyBase.Columns("nDisc")
            Me.columnnVat = MyBase.Columns("nVat")
            Me.columnnAVat = MyBase.Columns("nAVat")
            Me.columnnOhter = MyBase.Columns("nOhter")
            Me.columnnInvItemCode = MyBase.Columns("nInvItemCode")
            Me.columnnInvCode = MyBase.Columns("nInvCode")
            Me.columnnOrderCode = MyBase.Columns("nOrderCode")
            Me.columnnItCode = MyBase.Columns("nItCode")
            Me.columnnQty = MyBase.Columns("nQty")
            Me.columnnPrint = MyBase.Columns("nPrint")
            Me.columnnRate = MyBase.Columns("nRate")
            Me.columnnStatus = MyBase.Columns("nStatus")
            Me.columnnDiscType = MyBase.Columns("nDiscType")
            Me.columnnInvType = MyBase.Columns("nInvType")
            Me.columnnStax = MyBase.Columns("nStax")
            Me.columncCreditNote = MyBase.Columns("cCreditNote")
            Me.columnnDel = MyBase.Columns("nDel")
            Me.columnnInvCancel = MyBase.Columns("nInvCancel")
            Me.columnnItPrimaryCode = MyBase.Columns("nItPrimaryCode")
            Me.columnnItGrp1 = MyBase.Columns("nItGrp1")
            Me.columnndDay = MyBase.Columns("ndDay")
            Me.columnnTot = MyBase.Columns("nTot")
            Me.columnnYSrNo = MyBase.Columns("nYSrNo")
            Me.columncPartyName = MyBase.Columns("cPartyName")
            Me.columncMobileNo = MyBase.Columns("cMobileNo")
            Me.columncEmail = MyBase.Columns("cEmail")
            Me.columnnCounterNo = MyBase.Columns("nCounterNo")
            Me.columncCompuName = MyBase.Columns("cCompuName")
            Me.columnnDiscA = MyBase.Columns("nDiscA")
            Me.columnnSGST = MyBase.Columns("nSGST")
            Me.columnnCGST = MyBase.Columns("nCGST")
            Me.columnnSGSTAmt = MyBase.Columns("nSGSTAmt")
            Me.columnnCGSTAmt = MyBase.Columns("nCGSTAmt")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columncItName = New Global.System.Data.DataColumn("cItName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncItName)
            Me.columncItDesc = New Global.System.Data.DataColumn("cItDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncItDesc)
            Me.columndDate = New Global.System.Data.DataColumn("dDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndDate)
            Me.columnnTableCode = New Global.System.Data.DataColumn("nTableCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTableCode)
            Me.columnnDisc = New Global.System.Data.DataColumn("nDisc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDisc)
            Me.columnnVat = New Global.System.Data.DataColumn("nVat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnVat)
            Me.columnnAVat = New Global.System.Data.DataColumn("nAVat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnAVat)
            Me.columnnOhter = New Global.System.Data.DataColumn("nOhter", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnOhter)
            Me.columnnInvItemCode = New Global.System.Data.DataColumn("nInvItemCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnInvItemCode)
            Me.columnnInvCode = New Global.System.Data.DataColumn("nInvCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnInvCode)
            Me.columnnOrderCode = New Global.System.Data.DataColumn("nOrderCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnOrderCode)
            Me.columnnItCode = New Global.System.Data.DataColumn("nItCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnItCode)
            Me.columnnQty = New Global.System.Data.DataColumn("nQty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnQty)
            Me.columnnPrint = New Global.System.Data.DataColumn("nPrint", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPrint)
            Me.columnnRate = New Global.System.Data.DataColumn("nRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnRate)
            Me.columnnStatus = New Global.System.Data.DataColumn("nStatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnStatus)
            Me.columnnDiscType = New Global.System.Data.DataColumn("nDiscType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDiscType)
            Me.columnnInvType = New Global.System.Data.DataColumn("nInvType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnInvType)
            Me.columnnStax = New Global.System.Data.DataColumn("nStax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnStax)
            Me.columncCreditNote = New Global.System.Data.DataColumn("cCreditNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncCreditNote)
            Me.columnnDel = New Global.System.Data.DataColumn("nDel", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDel)
            Me.columnnInvCancel = New Global.System.Data.DataColumn("nInvCancel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnInvCancel)
            Me.columnnItPrimaryCode = New Global.System.Data.DataColumn("nItPrimaryCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnItPrimaryCode)
            Me.columnnItGrp1 = New Global.System.Data.DataColumn("nItGrp1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnItGrp1)
            Me.columnndDay = New Global.System.Data.DataColumn("ndDay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnndDay)
            Me.columnnTot = New Global.System.Data.DataColumn("nTot", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTot)
            Me.columnnYSrNo = New Global.System.Data.DataColumn("nYSrNo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnYSrNo)
            Me.columncPartyName = New Global.System.Data.DataColumn("cPartyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncPartyName)
            Me.columncMobileNo = New Global.System.Data.DataColumn("cMobileNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncMobileNo)
            Me.columncEmail = New Global.System.Data.DataColumn("cEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncEmail)
            Me.columnnCounterNo = New Global.System.Data.DataColumn("nCounterNo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCounterNo)
            Me.columncCompuName = New Global.System.Data.DataColumn("cCompuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncCompuName)
            Me.columnnDiscA = New Global.System.Data.DataColumn("nDiscA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDiscA)
            Me.columnnSGST = New Global.System.Data.DataColumn("nSGST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnSGST)
            Me.columnnCGST = New Global.System.Data.DataColumn("nCGST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCGST)
            Me.columnnSGSTAmt = New Global.System.Data.DataColumn("nSGSTAmt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnSGSTAmt)
            Me.columnnCGSTAmt = New Global.System.Data.DataColumn("nCGSTAmt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCGSTAmt)
            Me.columncItName.MaxLength = 2147483647
            Me.columncItDesc.MaxLength = 2147483647
            Me.columnnTot.ReadOnly = True
            Me.columnnYSrNo.DefaultValue = CType(0, Long)
            Me.columnnDiscA.ReadOnly = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewRpt_PrintBillRow() As Rpt_PrintBillRow
            Return CType(Me.NewRow, Rpt_PrintBillRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Rpt_PrintBillRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Rpt_PrintBillRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitExpressions()
            Me.nTotColumn.Expression = "nQty*nRate"
            Me.nDiscAColumn.Expression = "(nTot*nDisc)/100"
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Rpt_PrintBillRowChangedEvent) Is Nothing) Then
                RaiseEvent Rpt_PrintBillRowChanged(Me, New Rpt_PrintBillRowChangeEvent(CType(e.Row, Rpt_PrintBillRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Rpt_PrintBillRowChangingEvent) Is Nothing) Then
                RaiseEvent Rpt_PrintBillRowChanging(Me, New Rpt_PrintBillRowChangeEvent(CType(e.Row, Rpt_PrintBillRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Rpt_PrintBillRowDeletedEvent) Is Nothing) Then
                RaiseEvent Rpt_PrintBillRowDeleted(Me, New Rpt_PrintBillRowChangeEvent(CType(e.Row, Rpt_PrintBillRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Rpt_PrintBillRowDeletingEvent) Is Nothing) Then
                RaiseEvent Rpt_PrintBillRowDeleting(Me, New Rpt_PrintBillRowChangeEvent(CType(e.Row, Rpt_PrintBillRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveRpt_PrintBillRow(ByVal row As Rpt_PrintBillRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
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
            attribute2.FixedValue = "Rpt_PrintBillDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class Rpt_PrintSODataTable
        Inherits Global.System.Data.TypedTableBase(Of Rpt_PrintSORow)

        Private columnnOrderItemCode As Global.System.Data.DataColumn

        Private columnnOrderCode As Global.System.Data.DataColumn

        Private columnnItCode As Global.System.Data.DataColumn

        Private columnnQty As Global.System.Data.DataColumn

        Private columnnPrint As Global.System.Data.DataColumn

        Private columnnRate As Global.System.Data.DataColumn

        Private columncComment As Global.System.Data.DataColumn

        Private columnnStatus As Global.System.Data.DataColumn

        Private columnnTableCode As Global.System.Data.DataColumn

        Private columndDate As Global.System.Data.DataColumn

        Private columnnOpen As Global.System.Data.DataColumn

        Private columncItPrimary As Global.System.Data.DataColumn

        Private columncTableName As Global.System.Data.DataColumn

        Private columncItName As Global.System.Data.DataColumn

        Private columncPartyName As Global.System.Data.DataColumn

        Private columncMobileNo As Global.System.Data.DataColumn

        Private columncEmail As Global.System.Data.DataColumn

        Private columncItDesc As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Rpt_PrintSO"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property nOrderItemCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnOrderItemCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property nOrderCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnOrderCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property nItCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnItCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property nQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnQty
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property nPrintColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPrint
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property nRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnRate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property cCommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncComment
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property nStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnStatus
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property nTableCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTableCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property dDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property nOpenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnOpen
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property cItPrimaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncItPrimary
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property cTableNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncTableName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property cItNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncItName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property cPartyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncPartyName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property cMobileNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncMobileNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property cEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncEmail
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property cItDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncItDesc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

    End Class

End Class
