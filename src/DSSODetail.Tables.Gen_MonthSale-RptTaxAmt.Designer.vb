Option Strict Off
Option Explicit On

Partial Public Class DSSODetail
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Gen_MonthSaleDataTable
        Inherits Global.System.Data.TypedTableBase(Of Gen_MonthSaleRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnRecNo = New Global.System.Data.DataColumn("nRecNo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnRecNo)
            Me.columnnItCode = New Global.System.Data.DataColumn("nItCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnItCode)
            Me.columncItDesc = New Global.System.Data.DataColumn("cItDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncItDesc)
            Me.column1 = New Global.System.Data.DataColumn("1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column1")
            Me.column1.ExtendedProperties.Add("Generator_UserColumnName", "1")
            MyBase.Columns.Add(Me.column1)
            Me.columnnDis1 = New Global.System.Data.DataColumn("nDis1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDis1)
            Me.column2 = New Global.System.Data.DataColumn("2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2")
            Me.column2.ExtendedProperties.Add("Generator_UserColumnName", "2")
            MyBase.Columns.Add(Me.column2)
            Me.columnnDis2 = New Global.System.Data.DataColumn("nDis2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDis2)
            Me.column3 = New Global.System.Data.DataColumn("3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column3.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column3")
            Me.column3.ExtendedProperties.Add("Generator_UserColumnName", "3")
            MyBase.Columns.Add(Me.column3)
            Me.columnnDis3 = New Global.System.Data.DataColumn("nDis3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDis3)
            Me.column4 = New Global.System.Data.DataColumn("4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column4.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column4")
            Me.column4.ExtendedProperties.Add("Generator_UserColumnName", "4")
            MyBase.Columns.Add(Me.column4)
            Me.columnnDis4 = New Global.System.Data.DataColumn("nDis4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDis4)
            Me.column5 = New Global.System.Data.DataColumn("5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column5.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column5")
            Me.column5.ExtendedProperties.Add("Generator_UserColumnName", "5")
            MyBase.Columns.Add(Me.column5)
            Me.columnnDis5 = New Global.System.Data.DataColumn("nDis5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDis5)
            Me.column6 = New Global.System.Data.DataColumn("6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column6.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column6")
            Me.column6.ExtendedProperties.Add("Generator_UserColumnName", "6")
            MyBase.Columns.Add(Me.column6)
            Me.columnnDis6 = New Global.System.Data.DataColumn("nDis6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDis6)
            Me.column7 = New Global.System.Data.DataColumn("7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column7.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column7")
            Me.column7.ExtendedProperties.Add("Generator_UserColumnName", "7")
            MyBase.Columns.Add(Me.column7)
            Me.columnnDis7 = New Global.System.Data.DataColumn("nDis7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDis7)
            Me.column8 = New Global.System.Data.DataColumn("8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column8.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column8")
            Me.column8.ExtendedProperties.Add("Generator_UserColumnName", "8")
            MyBase.Columns.Add(Me.column8)
            Me.columnnDis8 = New Global.System.Data.DataColumn("nDis8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDis8)
            Me.column9 = New Global.System.Data.DataColumn("9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column9.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column9")
            Me.column9.ExtendedProperties.Add("Generator_UserColumnName", "9")
            MyBase.Columns.Add(Me.column9)
            Me.columnnDis9 = New Global.System.Data.DataColumn("nDis9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDis9)
            Me.column10 = New Global.System.Data.DataColumn("10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column10.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column10")
            Me.column10.ExtendedProperties.Add("Generator_UserColumnName", "10")
            MyBase.Columns.Add(Me.column10)
            Me.columnnDis10 = New Global.System.Data.DataColumn("nDis10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDis10)
            Me.column11 = New Global.System.Data.DataColumn("11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column11.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column11")
            Me.column11.ExtendedProperties.Add("Generator_UserColumnName", "11")
            MyBase.Columns.Add(Me.column11)
            Me.columnnDis11 = New Global.System.Data.DataColumn("nDis11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDis11)
            Me.column12 = New Global.System.Data.DataColumn("12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column12.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column12")
            Me.column12.ExtendedProperties.Add("Generator_UserColumnName", "12")
            MyBase.Columns.Add(Me.column12)
            Me.columnnDis12 = New Global.System.Data.DataColumn("nDis12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDis12)
            Me.column13 = New Global.System.Data.DataColumn("13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column13.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column13")
            Me.column13.ExtendedProperties.Add("Generator_UserColumnName", "13")
            MyBase.Columns.Add(Me.column13)
            Me.columnnDis13 = New Global.System.Data.DataColumn("nDis13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDis13)
            Me.column14 = New Global.System.Data.DataColumn("14", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column14.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column14")
            Me.column14.ExtendedProperties.Add("Generator_UserColumnName", "14")
            MyBase.Columns.Add(Me.column14)
            Me.columnnDis14 = New Global.System.Data.DataColumn("nDis14", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDis14)
            Me.column15 = New Global.System.Data.DataColumn("15", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column15.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column15")
            Me.column15.ExtendedProperties.Add("Generator_UserColumnName", "15")
            MyBase.Columns.Add(Me.column15)
            Me.columnnDis15 = New Global.System.Data.DataColumn("nDis15", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDis15)
            Me.column16 = New Global.System.Data.DataColumn("16", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column16.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column16")
            Me.column16.ExtendedProperties.Add("Generator_UserColumnName", "16")
            MyBase.Columns.Add(Me.column16)
            Me.columnnDis16 = New Global.System.Data.DataColumn("nDis16", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDis16)
            Me.column17 = New Global.System.Data.DataColumn("17", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column17.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column17")
            Me.column17.ExtendedProperties.Add("Generator_UserColumnName", "17")
            MyBase.Columns.Add(Me.column17)
            Me.columnnDis17 = New Global.System.Data.DataColumn("nDis17", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDis17)
            Me.column18 = New Global.System.Data.DataColumn("18", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column18.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column18")
            Me.column18.ExtendedProperties.Add("Generator_UserColumnName", "18")
            MyBase.Columns.Add(Me.column18)
            Me.columnnDis18 = New Global.System.Data.DataColumn("nDis18", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDis18)
            Me.column19 = New Global.System.Data.DataColumn("19", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column19.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column19")
            Me.column19.ExtendedProperties.Add("Generator_UserColumnName", "19")
            MyBase.Columns.Add(Me.column19)
            Me.columnnDis19 = New Global.System.Data.DataColumn("nDis19", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDis19)
            Me.column20 = New Global.System.Data.DataColumn("20", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column20.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column20")
            Me.column20.ExtendedProperties.Add("Generator_UserColumnName", "20")
            MyBase.Columns.Add(Me.column20)
            Me.columnnDis20 = New Global.System.Data.DataColumn("nDis20", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDis20)
            Me.column21 = New Global.System.Data.DataColumn("21", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column21.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column21")
            Me.column21.ExtendedProperties.Add("Generator_UserColumnName", "21")
            MyBase.Columns.Add(Me.column21)
            Me.columnnDis21 = New Global.System.Data.DataColumn("nDis21", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDis21)
            Me.column22 = New Global.System.Data.DataColumn("22", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column22.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column22")
            Me.column22.ExtendedProperties.Add("Generator_UserColumnName", "22")
            MyBase.Columns.Add(Me.column22)
            Me.columnnDis22 = New Global.System.Data.DataColumn("nDis22", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDis22)
            Me.column23 = New Global.System.Data.DataColumn("23", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column23.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column23")
            Me.column23.ExtendedProperties.Add("Generator_UserColumnName", "23")
            MyBase.Columns.Add(Me.column23)
            Me.columnnDis23 = New Global.System.Data.DataColumn("nDis23", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDis23)
            Me.column24 = New Global.System.Data.DataColumn("24", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column24.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column24")
            Me.column24.ExtendedProperties.Add("Generator_UserColumnName", "24")
            MyBase.Columns.Add(Me.column24)
            Me.columnnDis24 = New Global.System.Data.DataColumn("nDis24", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDis24)
            Me.column25 = New Global.System.Data.DataColumn("25", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column25.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column25")
            Me.column25.ExtendedProperties.Add("Generator_UserColumnName", "25")
            MyBase.Columns.Add(Me.column25)
            Me.columnnDis25 = New Global.System.Data.DataColumn("nDis25", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDis25)
            Me.column26 = New Global.System.Data.DataColumn("26", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column26.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column26")
            Me.column26.ExtendedProperties.Add("Generator_UserColumnName", "26")
            MyBase.Columns.Add(Me.column26)
            Me.columnnDis26 = New Global.System.Data.DataColumn("nDis26", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDis26)
            Me.column27 = New Global.System.Data.DataColumn("27", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column27.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column27")
            Me.column27.ExtendedProperties.Add("Generator_UserColumnName", "27")
            MyBase.Columns.Add(Me.column27)
            Me.columnnDis27 = New Global.System.Data.DataColumn("nDis27", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDis27)
            Me.column28 = New Global.System.Data.DataColumn("28", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column28.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column28")
            Me.column28.ExtendedProperties.Add("Generator_UserColumnName", "28")
            MyBase.Columns.Add(Me.column28)
            Me.columnnDis28 = New Global.System.Data.DataColumn("nDis28", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDis28)
            Me.column29 = New Global.System.Data.DataColumn("29", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column29.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column29")
            Me.column29.ExtendedProperties.Add("Generator_UserColumnName", "29")
            MyBase.Columns.Add(Me.column29)
            Me.columnnDis29 = New Global.System.Data.DataColumn("nDis29", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDis29)
            Me.column30 = New Global.System.Data.DataColumn("30", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column30.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column30")
            Me.column30.ExtendedProperties.Add("Generator_UserColumnName", "30")
            MyBase.Columns.Add(Me.column30)
            Me.columnnDis30 = New Global.System.Data.DataColumn("nDis30", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDis30)
            Me.column31 = New Global.System.Data.DataColumn("31", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column31.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column31")
            Me.column31.ExtendedProperties.Add("Generator_UserColumnName", "31")
            MyBase.Columns.Add(Me.column31)
            Me.columnnDis31 = New Global.System.Data.DataColumn("nDis31", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDis31)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnRecNo}, false))
            Me.columnnRecNo.AutoIncrement = true
            Me.columnnRecNo.AutoIncrementSeed = 1
            Me.columnnRecNo.AllowDBNull = false
            Me.columnnRecNo.ReadOnly = true
            Me.columnnRecNo.Unique = true
            Me.columnnItCode.Caption = "Code"
            Me.columncItDesc.Caption = "Description"
            Me.columnnDis1.Caption = "Disc.(1)"
            Me.columnnDis2.Caption = "Disc.(2)"
            Me.columnnDis3.Caption = "Disc.(3)"
            Me.columnnDis4.Caption = "Disc.(4)"
            Me.columnnDis5.Caption = "Disc.(5)"
            Me.columnnDis6.Caption = "Disc.(6)"
            Me.columnnDis7.Caption = "Disc.(7)"
            Me.columnnDis8.Caption = "Disc.(8)"
            Me.columnnDis9.Caption = "Disc.(9)"
            Me.columnnDis10.Caption = "Disc.(10)"
            Me.columnnDis11.Caption = "Disc.(11)"
            Me.columnnDis12.Caption = "Disc.(12)"
            Me.columnnDis13.Caption = "Disc.(13)"
            Me.columnnDis14.Caption = "Disc.(14)"
            Me.columnnDis15.Caption = "Disc.(15)"
            Me.columnnDis16.Caption = "Disc.(16)"
            Me.columnnDis17.Caption = "Disc.(17)"
            Me.columnnDis18.Caption = "Disc.(18)"
            Me.columnnDis19.Caption = "Disc.(19)"
            Me.columnnDis20.Caption = "Disc.(20)"
            Me.columnnDis21.Caption = "Disc.(21)"
            Me.columnnDis22.Caption = "Disc.(22)"
            Me.columnnDis23.Caption = "Disc.(23)"
            Me.columnnDis24.Caption = "Disc.(24)"
            Me.columnnDis25.Caption = "Disc.(25)"
            Me.columnnDis26.Caption = "Disc.(26)"
            Me.columnnDis27.Caption = "Disc.(27)"
            Me.columnnDis28.Caption = "Disc.(28)"
            Me.columnnDis29.Caption = "Disc.(29)"
            Me.columnnDis30.Caption = "Disc.(30)"
            Me.columnnDis31.Caption = "Disc.(31)"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGen_MonthSaleRow() As Gen_MonthSaleRow
            Return CType(Me.NewRow,Gen_MonthSaleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Gen_MonthSaleRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Gen_MonthSaleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Gen_MonthSaleRowChangedEvent) Is Nothing) Then
                RaiseEvent Gen_MonthSaleRowChanged(Me, New Gen_MonthSaleRowChangeEvent(CType(e.Row,Gen_MonthSaleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Gen_MonthSaleRowChangingEvent) Is Nothing) Then
                RaiseEvent Gen_MonthSaleRowChanging(Me, New Gen_MonthSaleRowChangeEvent(CType(e.Row,Gen_MonthSaleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Gen_MonthSaleRowDeletedEvent) Is Nothing) Then
                RaiseEvent Gen_MonthSaleRowDeleted(Me, New Gen_MonthSaleRowChangeEvent(CType(e.Row,Gen_MonthSaleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Gen_MonthSaleRowDeletingEvent) Is Nothing) Then
                RaiseEvent Gen_MonthSaleRowDeleting(Me, New Gen_MonthSaleRowChangeEvent(CType(e.Row,Gen_MonthSaleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveGen_MonthSaleRow(ByVal row As Gen_MonthSaleRow)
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
            attribute2.FixedValue = "Gen_MonthSaleDataTable"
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
        
        Private Sub Gen_MonthSaleDataTable_ColumnChanging(sender As System.Object, e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging

            If (e.Column.ColumnName = Me.nDis11Column.ColumnName) Then
            End If

        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RptTaxAmtDataTable
        Inherits Global.System.Data.TypedTableBase(Of RptTaxAmtRow)
        
        Private columnnSGST As Global.System.Data.DataColumn
        
        Private columnnCGST As Global.System.Data.DataColumn
        
        Private columnnIGST As Global.System.Data.DataColumn
        
        Private columnnSGSTAmt As Global.System.Data.DataColumn
        
        Private columnnCGSTAmt As Global.System.Data.DataColumn
        
        Private columnnIGSTAmt As Global.System.Data.DataColumn
        
        Private columnnCess As Global.System.Data.DataColumn
        
        Private columnnCessAmt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RptTaxAmt"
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
        Public ReadOnly Property nSGSTAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnSGSTAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nCGSTAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCGSTAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nIGSTAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnIGSTAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nCessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCess
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RptTaxAmtRowChanging As RptTaxAmtRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RptTaxAmtRowChanged As RptTaxAmtRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RptTaxAmtRowDeleting As RptTaxAmtRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RptTaxAmtRowDeleted As RptTaxAmtRowChangeEventHandler
        
    End Class
    
End Class
