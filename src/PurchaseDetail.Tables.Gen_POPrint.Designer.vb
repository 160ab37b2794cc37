Partial Public Class PurchaseDetail
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Gen_POPrintDataTable
        Inherits Global.System.Data.TypedTableBase(Of Gen_POPrintRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cPartyAdd2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncPartyAdd2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cPartyAdd3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncPartyAdd3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cPartyCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncPartyCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cPartyStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncPartyState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cPartyNationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncPartyNation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cPartyPinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncPartyPin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cPartyGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncPartyGST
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
        Public ReadOnly Property nUcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnUcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nPartycodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPartycode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nContcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnContcode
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
        Public ReadOnly Property cRef_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncRef_no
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
        Public ReadOnly Property nPayModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPayMode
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
        Public ReadOnly Property nDropDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnDropDown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nDropDownResonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnDropDownReson
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCurrency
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
        Public ReadOnly Property nItCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnItCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nItDiscAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnItDiscAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nItDiscPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnItDiscPer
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
        Public ReadOnly Property nCessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCess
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
        Public ReadOnly Property nCGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCGST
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Gen_POPrintRow
            Get
                Return CType(Me.Rows(index),Gen_POPrintRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_POPrintRowChanging As Gen_POPrintRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_POPrintRowChanged As Gen_POPrintRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_POPrintRowDeleting As Gen_POPrintRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_POPrintRowDeleted As Gen_POPrintRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGen_POPrintRow(ByVal row As Gen_POPrintRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGen_POPrintRow( _
                    ByVal cPartyName As String,  _
                    ByVal cPartyAdd1 As String,  _
                    ByVal cPartyAdd2 As String,  _
                    ByVal cPartyAdd3 As String,  _
                    ByVal cPartyCity As String,  _
                    ByVal cPartyState As String,  _
                    ByVal cPartyNation As String,  _
                    ByVal cPartyPin As String,  _
                    ByVal cPartyGST As String,  _
                    ByVal cItName As String,  _
                    ByVal cContPrefix As String,  _
                    ByVal cContName As String,  _
                    ByVal nUcode As Double,  _
                    ByVal nPartycode As Double,  _
                    ByVal nContcode As Double,  _
                    ByVal dDate As Date,  _
                    ByVal cRef_no As String,  _
                    ByVal nDiscPer As Double,  _
                    ByVal nDiscAmt As Double,  _
                    ByVal cDel_Place As String,  _
                    ByVal nValidity As Integer,  _
                    ByVal cComment As String,  _
                    ByVal nCompCode As Double,  _
                    ByVal nComp_Srno As Double,  _
                    ByVal cComp_Srno As String,  _
                    ByVal cTrnThrough As String,  _
                    ByVal nPayMode As Integer,  _
                    ByVal nPayDays As Integer,  _
                    ByVal nDropDown As Integer,  _
                    ByVal nDropDownReson As Double,  _
                    ByVal nCurrency As Integer,  _
                    ByVal nQty As Double,  _
                    ByVal nItCode As Double,  _
                    ByVal nItDiscAmt As Double,  _
                    ByVal nItDiscPer As Double,  _
                    ByVal nRate As Double,  _
                    ByVal nCess As Double,  _
                    ByVal nIGST As Double,  _
                    ByVal nCGST As Double,  _
                    ByVal nSGST As Double) As Gen_POPrintRow
            Dim rowGen_POPrintRow As Gen_POPrintRow = CType(Me.NewRow,Gen_POPrintRow)
            Dim columnValuesArray() As Object = New Object() {cPartyName, cPartyAdd1, cPartyAdd2, cPartyAdd3, cPartyCity, cPartyState, cPartyNation, cPartyPin, cPartyGST, cItName, cContPrefix, cContName, nUcode, nPartycode, nContcode, dDate, cRef_no, nDiscPer, nDiscAmt, cDel_Place, nValidity, cComment, nCompCode, nComp_Srno, cComp_Srno, cTrnThrough, nPayMode, nPayDays, nDropDown, nDropDownReson, nCurrency, nQty, nItCode, nItDiscAmt, nItDiscPer, nRate, nCess, nIGST, nCGST, nSGST}
            rowGen_POPrintRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGen_POPrintRow)
            Return rowGen_POPrintRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Gen_POPrintDataTable = CType(MyBase.Clone,Gen_POPrintDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Gen_POPrintDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncPartyName = MyBase.Columns("cPartyName")
            Me.columncPartyAdd1 = MyBase.Columns("cPartyAdd1")
            Me.columncPartyAdd2 = MyBase.Columns("cPartyAdd2")
            Me.columncPartyAdd3 = MyBase.Columns("cPartyAdd3")
            Me.columncPartyCity = MyBase.Columns("cPartyCity")
            Me.columncPartyState = MyBase.Columns("cPartyState")
            Me.columncPartyNation = MyBase.Columns("cPartyNation")
            Me.columncPartyPin = MyBase.Columns("cPartyPin")
            Me.columncPartyGST = MyBase.Columns("cPartyGST")
            Me.columncItName = MyBase.Columns("cItName")
            Me.columncContPrefix = MyBase.Columns("cContPrefix")
            Me.columncContName = MyBase.Columns("cContName")
            Me.columnnUcode = MyBase.Columns("nUcode")
            Me.columnnPartycode = MyBase.Columns("nPartycode")
            Me.columnnContcode = MyBase.Columns("nContcode")
            Me.columndDate = MyBase.Columns("dDate")
            Me.columncRef_no = MyBase.Columns("cRef_no")
            Me.columnnDiscPer = MyBase.Columns("nDiscPer")
            Me.columnnDiscAmt = MyBase.Columns("nDiscAmt")
            Me.columncDel_Place = MyBase.Columns("cDel_Place")
            Me.columnnValidity = MyBase.Columns("nValidity")
            Me.columncComment = MyBase.Columns("cComment")
            Me.columnnCompCode = MyBase.Columns("nCompCode")
            Me.columnnComp_Srno = MyBase.Columns("nComp_Srno")
            Me.columncComp_Srno = MyBase.Columns("cComp_Srno")
            Me.columncTrnThrough = MyBase.Columns("cTrnThrough")
            Me.columnnPayMode = MyBase.Columns("nPayMode")
            Me.columnnPayDays = MyBase.Columns("nPayDays")
            Me.columnnDropDown = MyBase.Columns("nDropDown")
            Me.columnnDropDownReson = MyBase.Columns("nDropDownReson")
            Me.columnnCurrency = MyBase.Columns("nCurrency")
            Me.columnnQty = MyBase.Columns("nQty")
            Me.columnnItCode = MyBase.Columns("nItCode")
            Me.columnnItDiscAmt = MyBase.Columns("nItDiscAmt")
            Me.columnnItDiscPer = MyBase.Columns("nItDiscPer")
            Me.columnnRate = MyBase.Columns("nRate")
            Me.columnnCess = MyBase.Columns("nCess")
            Me.columnnIGST = MyBase.Columns("nIGST")
            Me.columnnCGST = MyBase.Columns("nCGST")
            Me.columnnSGST = MyBase.Columns("nSGST")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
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
            Me.columncPartyGST = New Global.System.Data.DataColumn("cPartyGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncPartyGST)
            Me.columncItName = New Global.System.Data.DataColumn("cItName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncItName)
            Me.columncContPrefix = New Global.System.Data.DataColumn("cContPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncContPrefix)
            Me.columncContName = New Global.System.Data.DataColumn("cContName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncContName)
            Me.columnnUcode = New Global.System.Data.DataColumn("nUcode", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnUcode)
            Me.columnnPartycode = New Global.System.Data.DataColumn("nPartycode", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPartycode)
            Me.columnnContcode = New Global.System.Data.DataColumn("nContcode", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnContcode)
            Me.columndDate = New Global.System.Data.DataColumn("dDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndDate)
            Me.columncRef_no = New Global.System.Data.DataColumn("cRef_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncRef_no)
            Me.columnnDiscPer = New Global.System.Data.DataColumn("nDiscPer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDiscPer)
            Me.columnnDiscAmt = New Global.System.Data.DataColumn("nDiscAmt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDiscAmt)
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
            Me.columnnPayMode = New Global.System.Data.DataColumn("nPayMode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPayMode)
            Me.columnnPayDays = New Global.System.Data.DataColumn("nPayDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPayDays)
            Me.columnnDropDown = New Global.System.Data.DataColumn("nDropDown", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDropDown)
            Me.columnnDropDownReson = New Global.System.Data.DataColumn("nDropDownReson", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDropDownReson)
            Me.columnnCurrency = New Global.System.Data.DataColumn("nCurrency", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCurrency)
            Me.columnnQty = New Global.System.Data.DataColumn("nQty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnQty)
            Me.columnnItCode = New Global.System.Data.DataColumn("nItCode", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnItCode)
            Me.columnnItDiscAmt = New Global.System.Data.DataColumn("nItDiscAmt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnItDiscAmt)
            Me.columnnItDiscPer = New Global.System.Data.DataColumn("nItDiscPer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnItDiscPer)
            Me.columnnRate = New Global.System.Data.DataColumn("nRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnRate)
            Me.columnnCess = New Global.System.Data.DataColumn("nCess", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCess)
            Me.columnnIGST = New Global.System.Data.DataColumn("nIGST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnIGST)
            Me.columnnCGST = New Global.System.Data.DataColumn("nCGST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCGST)
            Me.columnnSGST = New Global.System.Data.DataColumn("nSGST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnSGST)
            Me.columncPartyName.MaxLength = 50
            Me.columncPartyAdd1.MaxLength = 50
            Me.columncPartyAdd2.MaxLength = 50
            Me.columncPartyAdd3.MaxLength = 50
            Me.columncPartyCity.MaxLength = 50
            Me.columncPartyState.MaxLength = 50
            Me.columncPartyNation.MaxLength = 50
            Me.columncPartyPin.MaxLength = 50
            Me.columncPartyGST.MaxLength = 50
            Me.columncItName.MaxLength = 2147483647
            Me.columncContPrefix.MaxLength = 10
            Me.columncContName.MaxLength = 50
            Me.columncRef_no.MaxLength = 50
            Me.columncDel_Place.MaxLength = 50
            Me.columncComment.MaxLength = 500
            Me.columncComp_Srno.MaxLength = 50
            Me.columncTrnThrough.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGen_POPrintRow() As Gen_POPrintRow
            Return CType(Me.NewRow,Gen_POPrintRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Gen_POPrintRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Gen_POPrintRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Gen_POPrintRowChangedEvent) Is Nothing) Then
                RaiseEvent Gen_POPrintRowChanged(Me, New Gen_POPrintRowChangeEvent(CType(e.Row,Gen_POPrintRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Gen_POPrintRowChangingEvent) Is Nothing) Then
                RaiseEvent Gen_POPrintRowChanging(Me, New Gen_POPrintRowChangeEvent(CType(e.Row,Gen_POPrintRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
