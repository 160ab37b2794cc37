Option Strict Off
Option Explicit On

Partial Public Class DSSODetail
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DSSODetail = New DSSODetail()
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitExpressions()
        Me.Gen_AGInvItem.nTotalColumn.Expression = "nQty*nRate"
        Me.Rpt_PrintBill.nTotColumn.Expression = "nQty*nRate"
        Me.Rpt_PrintBill.nDiscAColumn.Expression = "(nTot*nDisc)/100"
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Gen_AGInvItemDataTable
        Inherits Global.System.Data.TypedTableBase(Of Gen_AGInvItemRow)
        
        Private columnnInvItemCode As Global.System.Data.DataColumn
        
        Private columnnInvCode As Global.System.Data.DataColumn
        
        Private columnnOrderCode As Global.System.Data.DataColumn
        
        Private columnnItCode As Global.System.Data.DataColumn
        
        Private columnnQty As Global.System.Data.DataColumn
        
        Private columnnPrint As Global.System.Data.DataColumn
        
        Private columnnRate As Global.System.Data.DataColumn
        
        Private columncComment As Global.System.Data.DataColumn
        
        Private columnnStatus As Global.System.Data.DataColumn
        
        Private columnnTotal As Global.System.Data.DataColumn
        
        Private columncItName As Global.System.Data.DataColumn
        
        Private columnnStock As Global.System.Data.DataColumn
        
        Private columncHSNCode As Global.System.Data.DataColumn
        
        Private columnnSGST As Global.System.Data.DataColumn
        
        Private columnnCGST As Global.System.Data.DataColumn
        
        Private columnnIGST As Global.System.Data.DataColumn
        
        Private columnnCess As Global.System.Data.DataColumn
        
        Private columnnACSGST As Global.System.Data.DataColumn
        
        Private columnnACCGST As Global.System.Data.DataColumn
        
        Private columnnACCess As Global.System.Data.DataColumn
        
        Private columnnSel As Global.System.Data.DataColumn
        
        Private columnnDisc1 As Global.System.Data.DataColumn
        
        Private columnnDeposit As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New()
            Me.TableName = "Gen_AGInvItem"
            Me.BeginInit
            Me.InitClass
            If (initExpressions = true) Then
                Me.InitExpressions
            End If
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nInvItemCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnInvItemCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nInvCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnInvCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nOrderCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnOrderCode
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
        Public ReadOnly Property nQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nPrintColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPrint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cCommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncComment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cItNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncItName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nStockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnStock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cHSNCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncHSNCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nSGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnSGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nCGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nIGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnIGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nCessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCess
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nACSGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnACSGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nACCGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnACCGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nACCessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnACCess
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nSelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnSel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nDisc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnDisc1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nDepositColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnDeposit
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Gen_AGInvItemRow
            Get
                Return CType(Me.Rows(index),Gen_AGInvItemRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_AGInvItemRowChanging As Gen_AGInvItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_AGInvItemRowChanged As Gen_AGInvItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_AGInvItemRowDeleting As Gen_AGInvItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_AGInvItemRowDeleted As Gen_AGInvItemRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGen_AGInvItemRow(ByVal row As Gen_AGInvItemRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGen_AGInvItemRow( _
                    ByVal nInvCode As Long,  _
                    ByVal nOrderCode As Long,  _
                    ByVal nItCode As Long,  _
                    ByVal nQty As Double,  _
                    ByVal nPrint As Integer,  _
                    ByVal nRate As Double,  _
                    ByVal cComment As String,  _
                    ByVal nStatus As Integer,  _
                    ByVal nTotal As Double,  _
                    ByVal cItName As String,  _
                    ByVal nStock As Double,  _
                    ByVal cHSNCode As String,  _
                    ByVal nSGST As Double,  _
                    ByVal nCGST As Double,  _
                    ByVal nIGST As Double,  _
                    ByVal nCess As Double,  _
                    ByVal nACSGST As Double,  _
                    ByVal nACCGST As Double,  _
                    ByVal nACCess As Double,  _
                    ByVal nSel As Integer,  _
                    ByVal nDisc1 As Integer,  _
                    ByVal nDeposit As Double) As Gen_AGInvItemRow
            Dim rowGen_AGInvItemRow As Gen_AGInvItemRow = CType(Me.NewRow,Gen_AGInvItemRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, nInvCode, nOrderCode, nItCode, nQty, nPrint, nRate, cComment, nStatus, nTotal, cItName, nStock, cHSNCode, nSGST, nCGST, nIGST, nCess, nACSGST, nACCGST, nACCess, nSel, nDisc1, nDeposit}
            rowGen_AGInvItemRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGen_AGInvItemRow)
            Return rowGen_AGInvItemRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGen_AGInvItemRow( _
                    ByVal nInvCode As Long,  _
                    ByVal nOrderCode As Long,  _
                    ByVal nItCode As Long,  _
                    ByVal nQty As Double,  _
                    ByVal nPrint As Integer,  _
                    ByVal nRate As Double,  _
                    ByVal cComment As String,  _
                    ByVal nStatus As Integer,  _
                    ByVal cItName As String,  _
                    ByVal nStock As Double,  _
                    ByVal cHSNCode As String,  _
                    ByVal nSGST As Double,  _
                    ByVal nCGST As Double,  _
                    ByVal nIGST As Double,  _
                    ByVal nCess As Double,  _
                    ByVal nACSGST As Double,  _
                    ByVal nACCGST As Double,  _
                    ByVal nACCess As Double,  _
                    ByVal nSel As Integer,  _
                    ByVal nDisc1 As Integer,  _
                    ByVal nDeposit As Double) As Gen_AGInvItemRow
            Dim rowGen_AGInvItemRow As Gen_AGInvItemRow = CType(Me.NewRow,Gen_AGInvItemRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, nInvCode, nOrderCode, nItCode, nQty, nPrint, nRate, cComment, nStatus, Nothing, cItName, nStock, cHSNCode, nSGST, nCGST, nIGST, nCess, nACSGST, nACCGST, nACCess, nSel, nDisc1, nDeposit}
            rowGen_AGInvItemRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGen_AGInvItemRow)
            Return rowGen_AGInvItemRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBynInvItemCode(ByVal nInvItemCode As Long) As Gen_AGInvItemRow
            Return CType(Me.Rows.Find(New Object() {nInvItemCode}),Gen_AGInvItemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Gen_AGInvItemDataTable = CType(MyBase.Clone,Gen_AGInvItemDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Gen_AGInvItemDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnInvItemCode = MyBase.Columns("nInvItemCode")
            Me.columnnInvCode = MyBase.Columns("nInvCode")
            Me.columnnOrderCode = MyBase.Columns("nOrderCode")
            Me.columnnItCode = MyBase.Columns("nItCode")
            Me.columnnQty = MyBase.Columns("nQty")
            Me.columnnPrint = MyBase.Columns("nPrint")
            Me.columnnRate = MyBase.Columns("nRate")
            Me.columncComment = MyBase.Columns("cComment")
            Me.columnnStatus = MyBase.Columns("nStatus")
            Me.columnnTotal = MyBase.Columns("nTotal")
            Me.columncItName = MyBase.Columns("cItName")
            Me.columnnStock = MyBase.Columns("nStock")
            Me.columncHSNCode = MyBase.Columns("cHSNCode")
            Me.columnnSGST = MyBase.Columns("nSGST")
            Me.columnnCGST = MyBase.Columns("nCGST")
            Me.columnnIGST = MyBase.Columns("nIGST")
            Me.columnnCess = MyBase.Columns("nCess")
            Me.columnnACSGST = MyBase.Columns("nACSGST")
            Me.columnnACCGST = MyBase.Columns("nACCGST")
            Me.columnnACCess = MyBase.Columns("nACCess")
            Me.columnnSel = MyBase.Columns("nSel")
            Me.columnnDisc1 = MyBase.Columns("nDisc1")
            Me.columnnDeposit = MyBase.Columns("nDeposit")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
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
            Me.columncComment = New Global.System.Data.DataColumn("cComment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncComment)
            Me.columnnStatus = New Global.System.Data.DataColumn("nStatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnStatus)
            Me.columnnTotal = New Global.System.Data.DataColumn("nTotal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTotal)
            Me.columncItName = New Global.System.Data.DataColumn("cItName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncItName)
            Me.columnnStock = New Global.System.Data.DataColumn("nStock", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnStock)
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
            Me.columnnACSGST = New Global.System.Data.DataColumn("nACSGST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnACSGST)
            Me.columnnACCGST = New Global.System.Data.DataColumn("nACCGST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnACCGST)
            Me.columnnACCess = New Global.System.Data.DataColumn("nACCess", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnACCess)
            Me.columnnSel = New Global.System.Data.DataColumn("nSel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnSel)
            Me.columnnDisc1 = New Global.System.Data.DataColumn("nDisc1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDisc1)
            Me.columnnDeposit = New Global.System.Data.DataColumn("nDeposit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDeposit)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnInvItemCode}, true))
            Me.columnnInvItemCode.AutoIncrement = true
            Me.columnnInvItemCode.AutoIncrementSeed = -1
            Me.columnnInvItemCode.AutoIncrementStep = -1
            Me.columnnInvItemCode.AllowDBNull = false
            Me.columnnInvItemCode.ReadOnly = true
            Me.columnnInvItemCode.Unique = true
            Me.columnnQty.DefaultValue = CType(0,Double)
            Me.columnnRate.DefaultValue = CType(0,Double)
            Me.columncComment.MaxLength = 2147483647
            Me.columnnTotal.ReadOnly = true
            Me.columncHSNCode.MaxLength = 50
            Me.columnnSel.DefaultValue = CType(0,Integer)
            Me.columnnDeposit.DefaultValue = CType(0,Double)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGen_AGInvItemRow() As Gen_AGInvItemRow
            Return CType(Me.NewRow,Gen_AGInvItemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Gen_AGInvItemRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Gen_AGInvItemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitExpressions()
            Me.nTotalColumn.Expression = "nQty*nRate"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Gen_AGInvItemRowChangedEvent) Is Nothing) Then
                RaiseEvent Gen_AGInvItemRowChanged(Me, New Gen_AGInvItemRowChangeEvent(CType(e.Row,Gen_AGInvItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Gen_AGInvItemRowChangingEvent) Is Nothing) Then
                RaiseEvent Gen_AGInvItemRowChanging(Me, New Gen_AGInvItemRowChangeEvent(CType(e.Row,Gen_AGInvItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Gen_AGInvItemRowDeletedEvent) Is Nothing) Then
                RaiseEvent Gen_AGInvItemRowDeleted(Me, New Gen_AGInvItemRowChangeEvent(CType(e.Row,Gen_AGInvItemRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
