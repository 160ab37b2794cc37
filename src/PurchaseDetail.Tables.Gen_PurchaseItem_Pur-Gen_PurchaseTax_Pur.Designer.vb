Option Strict Off
Option Explicit On

Partial Public Class PurchaseDetail
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Gen_PurchaseItem_PurDataTable
        Inherits Global.System.Data.TypedTableBase(Of Gen_PurchaseItem_PurRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nComp_SrnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnComp_Srno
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
        Public ReadOnly Property nRejqtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnRejqty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dDelDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndDelDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nExciseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnExcise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nCESSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCESS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nSCVDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnSCVD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nHESSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnHESS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nMfg_ASSValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnMfg_ASSValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nMfg_InvoiceNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnMfg_InvoiceNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nMfg_QtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnMfg_Qty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nMfg_ExciseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnMfg_Excise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nMfg_CESSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnMfg_CESS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nMfg_HESSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnMfg_HESS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cBatchNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncBatchNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nFreeQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnFreeQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DORNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDORN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnLocation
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Gen_PurchaseItem_PurRow
            Get
                Return CType(Me.Rows(index),Gen_PurchaseItem_PurRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_PurchaseItem_PurRowChanging As Gen_PurchaseItem_PurRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_PurchaseItem_PurRowChanged As Gen_PurchaseItem_PurRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_PurchaseItem_PurRowDeleting As Gen_PurchaseItem_PurRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_PurchaseItem_PurRowDeleted As Gen_PurchaseItem_PurRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGen_PurchaseItem_PurRow(ByVal row As Gen_PurchaseItem_PurRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGen_PurchaseItem_PurRow( _
                    ByVal nItCode As Long,  _
                    ByVal nQty As Double,  _
                    ByVal nSendQty As Double,  _
                    ByVal nDiscParameter As Integer,  _
                    ByVal nDiscAmt As Double,  _
                    ByVal nDiscPer As Double,  _
                    ByVal nRate As Double,  _
                    ByVal cItDesc As String,  _
                    ByVal nPOrd_No As Double,  _
                    ByVal nCompCode As Integer,  _
                    ByVal nComp_Srno As Double,  _
                    ByVal nRound As Integer,  _
                    ByVal nRejqty As Double,  _
                    ByVal dDelDate As Date,  _
                    ByVal nExcise As Double,  _
                    ByVal nCESS As Double,  _
                    ByVal nSCVD As Double,  _
                    ByVal nHESS As Double,  _
                    ByVal nMfg_ASSValue As Double,  _
                    ByVal nMfg_InvoiceNo As String,  _
                    ByVal nMfg_Qty As Double,  _
                    ByVal nMfg_Excise As Double,  _
                    ByVal nMfg_CESS As Double,  _
                    ByVal nMfg_HESS As Double,  _
                    ByVal cBatchNo As String,  _
                    ByVal nFreeQty As Double,  _
                    ByVal DORN As Short, _
                    ByVal nLocation As Long) As Gen_PurchaseItem_PurRow
            Dim rowGen_PurchaseItem_PurRow As Gen_PurchaseItem_PurRow = CType(Me.NewRow,Gen_PurchaseItem_PurRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, nItCode, nQty, nSendQty, nDiscParameter, nDiscAmt, nDiscPer, nRate, cItDesc, nPOrd_No, nCompCode, nComp_Srno, nRound, nRejqty, dDelDate, nExcise, nCESS, nSCVD, nHESS, nMfg_ASSValue, nMfg_InvoiceNo, nMfg_Qty, nMfg_Excise, nMfg_CESS, nMfg_HESS, cBatchNo, nFreeQty, DORN, nLocation}
            rowGen_PurchaseItem_PurRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGen_PurchaseItem_PurRow)
            Return rowGen_PurchaseItem_PurRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBynUcode(ByVal nUcode As Long) As Gen_PurchaseItem_PurRow
            Return CType(Me.Rows.Find(New Object() {nUcode}),Gen_PurchaseItem_PurRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Gen_PurchaseItem_PurDataTable = CType(MyBase.Clone,Gen_PurchaseItem_PurDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Gen_PurchaseItem_PurDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnUcode = MyBase.Columns("nUcode")
            Me.columnnItCode = MyBase.Columns("nItCode")
            Me.columnnQty = MyBase.Columns("nQty")
            Me.columnnSendQty = MyBase.Columns("nSendQty")
            Me.columnnDiscParameter = MyBase.Columns("nDiscParameter")
            Me.columnnDiscAmt = MyBase.Columns("nDiscAmt")
            Me.columnnDiscPer = MyBase.Columns("nDiscPer")
            Me.columnnRate = MyBase.Columns("nRate")
            Me.columncItDesc = MyBase.Columns("cItDesc")
            Me.columnnPOrd_No = MyBase.Columns("nPOrd_No")
            Me.columnnCompCode = MyBase.Columns("nCompCode")
            Me.columnnComp_Srno = MyBase.Columns("nComp_Srno")
            Me.columnnRound = MyBase.Columns("nRound")
            Me.columnnRejqty = MyBase.Columns("nRejqty")
            Me.columndDelDate = MyBase.Columns("dDelDate")
            Me.columnnExcise = MyBase.Columns("nExcise")
            Me.columnnCESS = MyBase.Columns("nCESS")
            Me.columnnSCVD = MyBase.Columns("nSCVD")
            Me.columnnHESS = MyBase.Columns("nHESS")
            Me.columnnMfg_ASSValue = MyBase.Columns("nMfg_ASSValue")
            Me.columnnMfg_InvoiceNo = MyBase.Columns("nMfg_InvoiceNo")
            Me.columnnMfg_Qty = MyBase.Columns("nMfg_Qty")
            Me.columnnMfg_Excise = MyBase.Columns("nMfg_Excise")
            Me.columnnMfg_CESS = MyBase.Columns("nMfg_CESS")
            Me.columnnMfg_HESS = MyBase.Columns("nMfg_HESS")
            Me.columncBatchNo = MyBase.Columns("cBatchNo")
            Me.columnnFreeQty = MyBase.Columns("nFreeQty")
            Me.columnDORN = MyBase.Columns("DORN")
            Me.columnnLocation = MyBase.Columns("nLocation")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnUcode = New Global.System.Data.DataColumn("nUcode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnUcode)
            Me.columnnItCode = New Global.System.Data.DataColumn("nItCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnItCode)
            Me.columnnQty = New Global.System.Data.DataColumn("nQty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnQty)
            Me.columnnSendQty = New Global.System.Data.DataColumn("nSendQty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnSendQty)
            Me.columnnDiscParameter = New Global.System.Data.DataColumn("nDiscParameter", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDiscParameter)
            Me.columnnDiscAmt = New Global.System.Data.DataColumn("nDiscAmt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDiscAmt)
            Me.columnnDiscPer = New Global.System.Data.DataColumn("nDiscPer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDiscPer)
            Me.columnnRate = New Global.System.Data.DataColumn("nRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnRate)
            Me.columncItDesc = New Global.System.Data.DataColumn("cItDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncItDesc)
            Me.columnnPOrd_No = New Global.System.Data.DataColumn("nPOrd_No", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPOrd_No)
            Me.columnnCompCode = New Global.System.Data.DataColumn("nCompCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCompCode)
            Me.columnnComp_Srno = New Global.System.Data.DataColumn("nComp_Srno", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnComp_Srno)
            Me.columnnRound = New Global.System.Data.DataColumn("nRound", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnRound)
            Me.columnnRejqty = New Global.System.Data.DataColumn("nRejqty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnRejqty)
            Me.columndDelDate = New Global.System.Data.DataColumn("dDelDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndDelDate)
            Me.columnnExcise = New Global.System.Data.DataColumn("nExcise", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnExcise)
            Me.columnnCESS = New Global.System.Data.DataColumn("nCESS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCESS)
            Me.columnnSCVD = New Global.System.Data.DataColumn("nSCVD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnSCVD)
            Me.columnnHESS = New Global.System.Data.DataColumn("nHESS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnHESS)
            Me.columnnMfg_ASSValue = New Global.System.Data.DataColumn("nMfg_ASSValue", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnMfg_ASSValue)
            Me.columnnMfg_InvoiceNo = New Global.System.Data.DataColumn("nMfg_InvoiceNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnMfg_InvoiceNo)
            Me.columnnMfg_Qty = New Global.System.Data.DataColumn("nMfg_Qty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnMfg_Qty)
            Me.columnnMfg_Excise = New Global.System.Data.DataColumn("nMfg_Excise", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnMfg_Excise)
            Me.columnnMfg_CESS = New Global.System.Data.DataColumn("nMfg_CESS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnMfg_CESS)
            Me.columnnMfg_HESS = New Global.System.Data.DataColumn("nMfg_HESS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnMfg_HESS)
            Me.columncBatchNo = New Global.System.Data.DataColumn("cBatchNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncBatchNo)
            Me.columnnFreeQty = New Global.System.Data.DataColumn("nFreeQty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnFreeQty)
            Me.columnDORN = New Global.System.Data.DataColumn("DORN", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDORN)
            Me.columnnLocation = New Global.System.Data.DataColumn("nLocation", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnLocation)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnUcode}, true))
            Me.columnnUcode.AutoIncrement = true
            Me.columnnUcode.AutoIncrementSeed = -1
            Me.columnnUcode.AutoIncrementStep = -1
            Me.columnnUcode.AllowDBNull = false
            Me.columnnUcode.ReadOnly = true
            Me.columnnUcode.Unique = true
            Me.columnnQty.DefaultValue = CType(0,Double)
            Me.columnnSendQty.DefaultValue = CType(0,Double)
            Me.columnnDiscParameter.DefaultValue = CType(0,Integer)
            Me.columnnDiscAmt.DefaultValue = CType(0,Double)
            Me.columnnDiscPer.DefaultValue = CType(0,Double)
            Me.columnnRate.DefaultValue = CType(0,Double)
            Me.columncItDesc.MaxLength = 500
            Me.columnnRejqty.DefaultValue = CType(0,Double)
            Me.columnnExcise.DefaultValue = CType(0,Double)
            Me.columnnCESS.DefaultValue = CType(0,Double)
            Me.columnnSCVD.DefaultValue = CType(0,Double)
            Me.columnnHESS.DefaultValue = CType(0,Double)
            Me.columnnMfg_ASSValue.DefaultValue = CType(0,Double)
            Me.columnnMfg_InvoiceNo.DefaultValue = CType("0",String)
            Me.columnnMfg_InvoiceNo.MaxLength = 20
            Me.columncBatchNo.MaxLength = 100
            Me.columnnFreeQty.DefaultValue = CType(0,Double)
            Me.columnDORN.DefaultValue = CType(0,Short)
            Me.columnnLocation.DefaultValue = CType(1,Long)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGen_PurchaseItem_PurRow() As Gen_PurchaseItem_PurRow
            Return CType(Me.NewRow,Gen_PurchaseItem_PurRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Gen_PurchaseItem_PurRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Gen_PurchaseItem_PurRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Gen_PurchaseItem_PurRowChanged(Me, New Gen_PurchaseItem_PurRowChangeEvent(CType(e.Row,Gen_PurchaseItem_PurRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Gen_PurchaseItem_PurRowChanging(Me, New Gen_PurchaseItem_PurRowChangeEvent(CType(e.Row,Gen_PurchaseItem_PurRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Gen_PurchaseItem_PurRowDeleted(Me, New Gen_PurchaseItem_PurRowChangeEvent(CType(e.Row,Gen_PurchaseItem_PurRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Gen_PurchaseItem_PurRowDeleting(Me, New Gen_PurchaseItem_PurRowChangeEvent(CType(e.Row,Gen_PurchaseItem_PurRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveGen_PurchaseItem_PurRow(ByVal row As Gen_PurchaseItem_PurRow)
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
            attribute2.FixedValue = "Gen_PurchaseItem_PurDataTable"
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
    Partial Public Class Gen_PurchaseTax_PurDataTable
        Inherits Global.System.Data.TypedTableBase(Of Gen_PurchaseTax_PurRow)
        
        Private columnnUCode As Global.System.Data.DataColumn
        
        Private columnnPurOrdNo As Global.System.Data.DataColumn
        
        Private columnnTaxCode As Global.System.Data.DataColumn
        
        Private columnnTaxPer As Global.System.Data.DataColumn
        
        Private columnnTaxAmt As Global.System.Data.DataColumn
        
        Private columnnNotConsider As Global.System.Data.DataColumn
        
        Private columncTaxName As Global.System.Data.DataColumn
        
        Private columnnTaxTotal As Global.System.Data.DataColumn
        
        Private columnfTaxRate As Global.System.Data.DataColumn
        
        Private columnfTaxAmt As Global.System.Data.DataColumn
        
        Private columncFormula As Global.System.Data.DataColumn
        
    End Class
    
End Class
