Option Strict Off
Option Explicit On

Partial Public Class PurchaseDetail
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Gen_PurchaseMast_PurDataTable
        Inherits Global.System.Data.TypedTableBase(Of Gen_PurchaseMast_PurRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nSalesTaxAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnSalesTaxAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nDiscParameterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnDiscParameter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nDiscPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnDiscPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nDiscAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnDiscAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nPackingParameterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPackingParameter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nPackingAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPackingAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nPackingPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPackingPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nSurchargeParameterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnSurchargeParameter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nSurchargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnSurcharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nSurchargeAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnSurchargeAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nTransportParameterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTransportParameter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nTransportAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTransportAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nTransportPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTransportPer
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
        Public ReadOnly Property nValidityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnValidity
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
        Public ReadOnly Property cComp_SrnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncComp_Srno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cTrnThroughColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncTrnThrough
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nPayDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPayDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nPayModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPayMode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cPONOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncPONO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dPODateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndPODate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nAmendOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnAmendOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cDeliveryScheduleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncDeliverySchedule
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cPkgInstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncPkgInst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cGuaraneteeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncGuaranetee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cInspectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncInspection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cEnclosuresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncEnclosures
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cInspectionInstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncInspectionInst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nMfg_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnMfg_Code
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Gen_PurchaseMast_PurRow
            Get
                Return CType(Me.Rows(index),Gen_PurchaseMast_PurRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_PurchaseMast_PurRowChanged As Gen_PurchaseMast_PurRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_PurchaseMast_PurRowChanging As Gen_PurchaseMast_PurRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_PurchaseMast_PurRowDeleted As Gen_PurchaseMast_PurRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_PurchaseMast_PurRowDeleting As Gen_PurchaseMast_PurRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGen_PurchaseMast_PurRow(ByVal row As Gen_PurchaseMast_PurRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGen_PurchaseMast_PurRow( _
                    ByVal nPartycode As Double,  _
                    ByVal nContcode As Double,  _
                    ByVal nQuat_no As Double,  _
                    ByVal nInd_no As Double,  _
                    ByVal dDate As Date,  _
                    ByVal nSalesExec As Double,  _
                    ByVal cRef_no As String,  _
                    ByVal nExciseParameter As Integer,  _
                    ByVal nExciseAmt As Double,  _
                    ByVal nExciseper As Double,  _
                    ByVal nSalesTaxNo As Double,  _
                    ByVal nSalesTaxParameter As Integer,  _
                    ByVal nSalesTaxPer As Double,  _
                    ByVal nSalesTaxAmt As Double,  _
                    ByVal nDiscParameter As Integer,  _
                    ByVal nDiscPer As Double,  _
                    ByVal nDiscAmt As Double,  _
                    ByVal nPackingParameter As Integer,  _
                    ByVal nPackingAmt As Double,  _
                    ByVal nPackingPer As Double,  _
                    ByVal nSurchargeParameter As Integer,  _
                    ByVal nSurcharge As Double,  _
                    ByVal nSurchargeAmt As Double,  _
                    ByVal nTransportParameter As Integer,  _
                    ByVal nTransportAmt As Double,  _
                    ByVal nTransportPer As Double,  _
                    ByVal cDel_Place As String,  _
                    ByVal nValidity As Integer,  _
                    ByVal cComment As String,  _
                    ByVal nCompCode As Double,  _
                    ByVal nComp_Srno As Double,  _
                    ByVal cComp_Srno As String,  _
                    ByVal cTrnThrough As String,  _
                    ByVal nPayDays As Integer,  _
                    ByVal nPayMode As Integer,  _
                    ByVal cPONO As String,  _
                    ByVal dPODate As Date,  _
                    ByVal nAmendOrder As Double,  _
                    ByVal cDeliverySchedule As String,  _
                    ByVal cPkgInst As String,  _
                    ByVal cGuaranetee As String,  _
                    ByVal cInspection As String,  _
                    ByVal cEnclosures As String,  _
                    ByVal cInspectionInst As String,  _
                    ByVal nMfg_Code As Double) As Gen_PurchaseMast_PurRow
            Dim rowGen_PurchaseMast_PurRow As Gen_PurchaseMast_PurRow = CType(Me.NewRow,Gen_PurchaseMast_PurRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, nPartycode, nContcode, nQuat_no, nInd_no, dDate, nSalesExec, cRef_no, nExciseParameter, nExciseAmt, nExciseper, nSalesTaxNo, nSalesTaxParameter, nSalesTaxPer, nSalesTaxAmt, nDiscParameter, nDiscPer, nDiscAmt, nPackingParameter, nPackingAmt, nPackingPer, nSurchargeParameter, nSurcharge, nSurchargeAmt, nTransportParameter, nTransportAmt, nTransportPer, cDel_Place, nValidity, cComment, nCompCode, nComp_Srno, cComp_Srno, cTrnThrough, nPayDays, nPayMode, cPONO, dPODate, nAmendOrder, cDeliverySchedule, cPkgInst, cGuaranetee, cInspection, cEnclosures, cInspectionInst, nMfg_Code}
            rowGen_PurchaseMast_PurRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGen_PurchaseMast_PurRow)
            Return rowGen_PurchaseMast_PurRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBynUcode(ByVal nUcode As Long) As Gen_PurchaseMast_PurRow
            Return CType(Me.Rows.Find(New Object() {nUcode}),Gen_PurchaseMast_PurRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Gen_PurchaseMast_PurDataTable = CType(MyBase.Clone,Gen_PurchaseMast_PurDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Gen_PurchaseMast_PurDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnUcode = MyBase.Columns("nUcode")
            Me.columnnPartycode = MyBase.Columns("nPartycode")
            Me.columnnContcode = MyBase.Columns("nContcode")
            Me.columnnQuat_no = MyBase.Columns("nQuat_no")
            Me.columnnInd_no = MyBase.Columns("nInd_no")
            Me.columndDate = MyBase.Columns("dDate")
            Me.columnnSalesExec = MyBase.Columns("nSalesExec")
            Me.columncRef_no = MyBase.Columns("cRef_no")
            Me.columnnExciseParameter = MyBase.Columns("nExciseParameter")
            Me.columnnExciseAmt = MyBase.Columns("nExciseAmt")
            Me.columnnExciseper = MyBase.Columns("nExciseper")
            Me.columnnSalesTaxNo = MyBase.Columns("nSalesTaxNo")
            Me.columnnSalesTaxParameter = MyBase.Columns("nSalesTaxParameter")
            Me.columnnSalesTaxPer = MyBase.Columns("nSalesTaxPer")
            Me.columnnSalesTaxAmt = MyBase.Columns("nSalesTaxAmt")
            Me.columnnDiscParameter = MyBase.Columns("nDiscParameter")
            Me.columnnDiscPer = MyBase.Columns("nDiscPer")
            Me.columnnDiscAmt = MyBase.Columns("nDiscAmt")
            Me.columnnPackingParameter = MyBase.Columns("nPackingParameter")
            Me.columnnPackingAmt = MyBase.Columns("nPackingAmt")
            Me.columnnPackingPer = MyBase.Columns("nPackingPer")
            Me.columnnSurchargeParameter = MyBase.Columns("nSurchargeParameter")
            Me.columnnSurcharge = MyBase.Columns("nSurcharge")
            Me.columnnSurchargeAmt = MyBase.Columns("nSurchargeAmt")
            Me.columnnTransportParameter = MyBase.Columns("nTransportParameter")
            Me.columnnTransportAmt = MyBase.Columns("nTransportAmt")
            Me.columnnTransportPer = MyBase.Columns("nTransportPer")
            Me.columncDel_Place = MyBase.Columns("cDel_Place")
            Me.columnnValidity = MyBase.Columns("nValidity")
            Me.columncComment = MyBase.Columns("cComment")
            Me.columnnCompCode = MyBase.Columns("nCompCode")
            Me.columnnComp_Srno = MyBase.Columns("nComp_Srno")
            Me.columncComp_Srno = MyBase.Columns("cComp_Srno")
            Me.columncTrnThrough = MyBase.Columns("cTrnThrough")
            Me.columnnPayDays = MyBase.Columns("nPayDays")
            Me.columnnPayMode = MyBase.Columns("nPayMode")
            Me.columncPONO = MyBase.Columns("cPONO")
            Me.columndPODate = MyBase.Columns("dPODate")
            Me.columnnAmendOrder = MyBase.Columns("nAmendOrder")
            Me.columncDeliverySchedule = MyBase.Columns("cDeliverySchedule")
            Me.columncPkgInst = MyBase.Columns("cPkgInst")
            Me.columncGuaranetee = MyBase.Columns("cGuaranetee")
            Me.columncInspection = MyBase.Columns("cInspection")
            Me.columncEnclosures = MyBase.Columns("cEnclosures")
            Me.columncInspectionInst = MyBase.Columns("cInspectionInst")
            Me.columnnMfg_Code = MyBase.Columns("nMfg_Code")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnUcode = New Global.System.Data.DataColumn("nUcode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnUcode)
            Me.columnnPartycode = New Global.System.Data.DataColumn("nPartycode", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPartycode)
            Me.columnnContcode = New Global.System.Data.DataColumn("nContcode", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnContcode)
            Me.columnnQuat_no = New Global.System.Data.DataColumn("nQuat_no", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnQuat_no)
            Me.columnnInd_no = New Global.System.Data.DataColumn("nInd_no", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnInd_no)
            Me.columndDate = New Global.System.Data.DataColumn("dDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndDate)
            Me.columnnSalesExec = New Global.System.Data.DataColumn("nSalesExec", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnSalesExec)
            Me.columncRef_no = New Global.System.Data.DataColumn("cRef_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncRef_no)
            Me.columnnExciseParameter = New Global.System.Data.DataColumn("nExciseParameter", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnExciseParameter)
            Me.columnnExciseAmt = New Global.System.Data.DataColumn("nExciseAmt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnExciseAmt)
            Me.columnnExciseper = New Global.System.Data.DataColumn("nExciseper", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnExciseper)
            Me.columnnSalesTaxNo = New Global.System.Data.DataColumn("nSalesTaxNo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnSalesTaxNo)
            Me.columnnSalesTaxParameter = New Global.System.Data.DataColumn("nSalesTaxParameter", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnSalesTaxParameter)
            Me.columnnSalesTaxPer = New Global.System.Data.DataColumn("nSalesTaxPer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnSalesTaxPer)
            Me.columnnSalesTaxAmt = New Global.System.Data.DataColumn("nSalesTaxAmt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnSalesTaxAmt)
            Me.columnnDiscParameter = New Global.System.Data.DataColumn("nDiscParameter", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDiscParameter)
            Me.columnnDiscPer = New Global.System.Data.DataColumn("nDiscPer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDiscPer)
            Me.columnnDiscAmt = New Global.System.Data.DataColumn("nDiscAmt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDiscAmt)
            Me.columnnPackingParameter = New Global.System.Data.DataColumn("nPackingParameter", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPackingParameter)
            Me.columnnPackingAmt = New Global.System.Data.DataColumn("nPackingAmt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPackingAmt)
            Me.columnnPackingPer = New Global.System.Data.DataColumn("nPackingPer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPackingPer)
            Me.columnnSurchargeParameter = New Global.System.Data.DataColumn("nSurchargeParameter", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnSurchargeParameter)
            Me.columnnSurcharge = New Global.System.Data.DataColumn("nSurcharge", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnSurcharge)
            Me.columnnSurchargeAmt = New Global.System.Data.DataColumn("nSurchargeAmt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnSurchargeAmt)
            Me.columnnTransportParameter = New Global.System.Data.DataColumn("nTransportParameter", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTransportParameter)
            Me.columnnTransportAmt = New Global.System.Data.DataColumn("nTransportAmt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTransportAmt)
            Me.columnnTransportPer = New Global.System.Data.DataColumn("nTransportPer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTransportPer)
            Me.columncDel_Place = New Global.System.Data.DataColumn("cDel_Place", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncDel_Place)
            Me.columnnValidity = New Global.System.Data.DataColumn("nValidity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnValidity)
            Me.columncComment = New Global.System.Data.DataColumn("cComment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncComment)
            Me.columnnCompCode = New Global.System.Data.DataColumn("nCompCode", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCompCode)
            Me.columnnComp_Srno = New Global.System.Data.DataColumn("nComp_Srno", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnComp_Srno)
            Me.columncComp_Srno = New Global.System.Data.DataColumn("cComp_Srno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncComp_Srno)
            Me.columncTrnThrough = New Global.System.Data.DataColumn("cTrnThrough", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncTrnThrough)
            Me.columnnPayDays = New Global.System.Data.DataColumn("nPayDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPayDays)
            Me.columnnPayMode = New Global.System.Data.DataColumn("nPayMode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPayMode)
            Me.columncPONO = New Global.System.Data.DataColumn("cPONO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncPONO)
            Me.columndPODate = New Global.System.Data.DataColumn("dPODate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndPODate)
            Me.columnnAmendOrder = New Global.System.Data.DataColumn("nAmendOrder", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnAmendOrder)
            Me.columncDeliverySchedule = New Global.System.Data.DataColumn("cDeliverySchedule", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncDeliverySchedule)
            Me.columncPkgInst = New Global.System.Data.DataColumn("cPkgInst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncPkgInst)
            Me.columncGuaranetee = New Global.System.Data.DataColumn("cGuaranetee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncGuaranetee)
            Me.columncInspection = New Global.System.Data.DataColumn("cInspection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncInspection)
            Me.columncEnclosures = New Global.System.Data.DataColumn("cEnclosures", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncEnclosures)
            Me.columncInspectionInst = New Global.System.Data.DataColumn("cInspectionInst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncInspectionInst)
            Me.columnnMfg_Code = New Global.System.Data.DataColumn("nMfg_Code", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnMfg_Code)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnUcode}, true))
            Me.columnnUcode.AutoIncrement = true
            Me.columnnUcode.AutoIncrementSeed = -1
            Me.columnnUcode.AutoIncrementStep = -1
            Me.columnnUcode.AllowDBNull = false
            Me.columnnUcode.ReadOnly = true
            Me.columnnUcode.Unique = true
            Me.columncRef_no.MaxLength = 50
            Me.columncDel_Place.MaxLength = 250
            Me.columncComment.MaxLength = 500
            Me.columncComp_Srno.MaxLength = 50
            Me.columncTrnThrough.MaxLength = 250
            Me.columncPONO.MaxLength = 50
            Me.columncDeliverySchedule.MaxLength = 100
            Me.columncPkgInst.MaxLength = 100
            Me.columncGuaranetee.MaxLength = 50
            Me.columncInspection.MaxLength = 50
            Me.columncEnclosures.MaxLength = 50
            Me.columncInspectionInst.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGen_PurchaseMast_PurRow() As Gen_PurchaseMast_PurRow
            Return CType(Me.NewRow,Gen_PurchaseMast_PurRow)
        End Function
        
    End Class
    
End Class
