Option Strict Off
Option Explicit On

Partial Public Class PurchaseDetail
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GenPartyInfo1DataTable
        Inherits Global.System.Data.TypedTableBase(Of GenPartyInfo1Row)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GenPartyInfo1RowDeleted As GenPartyInfo1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGenPartyInfo1Row(ByVal row As GenPartyInfo1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGenPartyInfo1Row( _
                    ByVal nPartyCode As Integer,  _
                    ByVal cPartyName As String,  _
                    ByVal cPartyAdd1 As String,  _
                    ByVal cPartyAdd2 As String,  _
                    ByVal cPartyAdd3 As String,  _
                    ByVal cPartyCity As String,  _
                    ByVal cPartyState As String,  _
                    ByVal cPartyNation As String,  _
                    ByVal cPartyPin As String,  _
                    ByVal cPartyCST As String,  _
                    ByVal cPartyGST As String,  _
                    ByVal cPartySTD As String,  _
                    ByVal cPartyTel1 As String,  _
                    ByVal cPartyTel2 As String,  _
                    ByVal cPartyTelR1 As String,  _
                    ByVal cPartyTelR2 As String,  _
                    ByVal cPartyMob1 As String,  _
                    ByVal cPartyMob2 As String,  _
                    ByVal cPartyFax As String,  _
                    ByVal cPartyFax2 As String,  _
                    ByVal nPartyType As Integer,  _
                    ByVal nPartyGrp1 As Integer,  _
                    ByVal nPartyGrp2 As Integer,  _
                    ByVal cPartyWeb As String,  _
                    ByVal cPartyMail As String,  _
                    ByVal nPartyCast As Integer,  _
                    ByVal cPartycomment As String,  _
                    ByVal nDeact As Integer,  _
                    ByVal cVendorCode As String,  _
                    ByVal cShpAdd1 As String,  _
                    ByVal cShpAdd2 As String,  _
                    ByVal cShpAdd3 As String,  _
                    ByVal cShpCity As String,  _
                    ByVal cShpState As String,  _
                    ByVal cShpPinCode As String,  _
                    ByVal cShpNation As String,  _
                    ByVal cRegAdd1 As String,  _
                    ByVal cRegadd2 As String,  _
                    ByVal cRegAdd3 As String,  _
                    ByVal cRegCity As String,  _
                    ByVal cRegState As String,  _
                    ByVal cRegPinCode As String,  _
                    ByVal cRegNation As String,  _
                    ByVal cComm As String,  _
                    ByVal cRange As String) As GenPartyInfo1Row
            Dim rowGenPartyInfo1Row As GenPartyInfo1Row = CType(Me.NewRow,GenPartyInfo1Row)
            Dim columnValuesArray() As Object = New Object() {nPartyCode, cPartyName, cPartyAdd1, cPartyAdd2, cPartyAdd3, cPartyCity, cPartyState, cPartyNation, cPartyPin, cPartyCST, cPartyGST, cPartySTD, cPartyTel1, cPartyTel2, cPartyTelR1, cPartyTelR2, cPartyMob1, cPartyMob2, cPartyFax, cPartyFax2, nPartyType, nPartyGrp1, nPartyGrp2, cPartyWeb, cPartyMail, nPartyCast, cPartycomment, nDeact, cVendorCode, cShpAdd1, cShpAdd2, cShpAdd3, cShpCity, cShpState, cShpPinCode, cShpNation, cRegAdd1, cRegadd2, cRegAdd3, cRegCity, cRegState, cRegPinCode, cRegNation, cComm, cRange}
            rowGenPartyInfo1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowGenPartyInfo1Row)
            Return rowGenPartyInfo1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBynPartyCode(ByVal nPartyCode As Integer) As GenPartyInfo1Row
            Return CType(Me.Rows.Find(New Object() {nPartyCode}),GenPartyInfo1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GenPartyInfo1DataTable = CType(MyBase.Clone,GenPartyInfo1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GenPartyInfo1DataTable()
        End Function
        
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
        Public Function NewGenPartyInfo1Row() As GenPartyInfo1Row
            Return CType(Me.NewRow,GenPartyInfo1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GenPartyInfo1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GenPartyInfo1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GenPartyInfo1RowChangedEvent) Is Nothing) Then
                RaiseEvent GenPartyInfo1RowChanged(Me, New GenPartyInfo1RowChangeEvent(CType(e.Row,GenPartyInfo1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GenPartyInfo1RowChangingEvent) Is Nothing) Then
                RaiseEvent GenPartyInfo1RowChanging(Me, New GenPartyInfo1RowChangeEvent(CType(e.Row,GenPartyInfo1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GenPartyInfo1RowDeletedEvent) Is Nothing) Then
                RaiseEvent GenPartyInfo1RowDeleted(Me, New GenPartyInfo1RowChangeEvent(CType(e.Row,GenPartyInfo1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GenPartyInfo1RowDeletingEvent) Is Nothing) Then
                RaiseEvent GenPartyInfo1RowDeleting(Me, New GenPartyInfo1RowChangeEvent(CType(e.Row,GenPartyInfo1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveGenPartyInfo1Row(ByVal row As GenPartyInfo1Row)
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
            attribute2.FixedValue = "GenPartyInfo1DataTable"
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
    Partial Public Class Gen_POPrintDataTable
        Inherits Global.System.Data.TypedTableBase(Of Gen_POPrintRow)
        
        Private columncPartyName As Global.System.Data.DataColumn
        
        Private columncPartyAdd1 As Global.System.Data.DataColumn
        
        Private columncPartyAdd2 As Global.System.Data.DataColumn
        
        Private columncPartyAdd3 As Global.System.Data.DataColumn
        
        Private columncPartyCity As Global.System.Data.DataColumn
        
        Private columncPartyState As Global.System.Data.DataColumn
        
        Private columncPartyNation As Global.System.Data.DataColumn
        
        Private columncPartyPin As Global.System.Data.DataColumn
        
        Private columncPartyGST As Global.System.Data.DataColumn
        
        Private columncItName As Global.System.Data.DataColumn
        
        Private columncContPrefix As Global.System.Data.DataColumn
        
        Private columncContName As Global.System.Data.DataColumn
        
        Private columnnUcode As Global.System.Data.DataColumn
        
        Private columnnPartycode As Global.System.Data.DataColumn
        
        Private columnnContcode As Global.System.Data.DataColumn
        
        Private columndDate As Global.System.Data.DataColumn
        
        Private columncRef_no As Global.System.Data.DataColumn
        
        Private columnnDiscPer As Global.System.Data.DataColumn
        
        Private columnnDiscAmt As Global.System.Data.DataColumn
        
        Private columncDel_Place As Global.System.Data.DataColumn
        
        Private columnnValidity As Global.System.Data.DataColumn
        
        Private columncComment As Global.System.Data.DataColumn
        
        Private columnnCompCode As Global.System.Data.DataColumn
        
        Private columnnComp_Srno As Global.System.Data.DataColumn
        
        Private columncComp_Srno As Global.System.Data.DataColumn
        
        Private columncTrnThrough As Global.System.Data.DataColumn
        
        Private columnnPayMode As Global.System.Data.DataColumn
        
        Private columnnPayDays As Global.System.Data.DataColumn
        
        Private columnnDropDown As Global.System.Data.DataColumn
        
        Private columnnDropDownReson As Global.System.Data.DataColumn
        
        Private columnnCurrency As Global.System.Data.DataColumn
        
        Private columnnQty As Global.System.Data.DataColumn
        
        Private columnnItCode As Global.System.Data.DataColumn
        
        Private columnnItDiscAmt As Global.System.Data.DataColumn
        
        Private columnnItDiscPer As Global.System.Data.DataColumn
        
        Private columnnRate As Global.System.Data.DataColumn
        
        Private columnnCess As Global.System.Data.DataColumn
        
        Private columnnIGST As Global.System.Data.DataColumn
        
        Private columnnCGST As Global.System.Data.DataColumn
        
        Private columnnSGST As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Gen_POPrint"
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
        Public ReadOnly Property cPartyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncPartyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cPartyAdd1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncPartyAdd1
            End Get
        End Property
        
    End Class
    
End Class
