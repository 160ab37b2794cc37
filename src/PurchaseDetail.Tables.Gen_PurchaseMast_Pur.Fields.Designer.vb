Option Strict Off
Option Explicit On

Partial Public Class PurchaseDetail
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Gen_PurchaseMast_PurDataTable
        Inherits Global.System.Data.TypedTableBase(Of Gen_PurchaseMast_PurRow)
        
        Private columnnUcode As Global.System.Data.DataColumn
        
        Private columnnPartycode As Global.System.Data.DataColumn
        
        Private columnnContcode As Global.System.Data.DataColumn
        
        Private columnnQuat_no As Global.System.Data.DataColumn
        
        Private columnnInd_no As Global.System.Data.DataColumn
        
        Private columndDate As Global.System.Data.DataColumn
        
        Private columnnSalesExec As Global.System.Data.DataColumn
        
        Private columncRef_no As Global.System.Data.DataColumn
        
        Private columnnExciseParameter As Global.System.Data.DataColumn
        
        Private columnnExciseAmt As Global.System.Data.DataColumn
        
        Private columnnExciseper As Global.System.Data.DataColumn
        
        Private columnnSalesTaxNo As Global.System.Data.DataColumn
        
        Private columnnSalesTaxParameter As Global.System.Data.DataColumn
        
        Private columnnSalesTaxPer As Global.System.Data.DataColumn
        
        Private columnnSalesTaxAmt As Global.System.Data.DataColumn
        
        Private columnnDiscParameter As Global.System.Data.DataColumn
        
        Private columnnDiscPer As Global.System.Data.DataColumn
        
        Private columnnDiscAmt As Global.System.Data.DataColumn
        
        Private columnnPackingParameter As Global.System.Data.DataColumn
        
        Private columnnPackingAmt As Global.System.Data.DataColumn
        
        Private columnnPackingPer As Global.System.Data.DataColumn
        
        Private columnnSurchargeParameter As Global.System.Data.DataColumn
        
        Private columnnSurcharge As Global.System.Data.DataColumn
        
        Private columnnSurchargeAmt As Global.System.Data.DataColumn
        
        Private columnnTransportParameter As Global.System.Data.DataColumn
        
        Private columnnTransportAmt As Global.System.Data.DataColumn
        
        Private columnnTransportPer As Global.System.Data.DataColumn
        
        Private columncDel_Place As Global.System.Data.DataColumn
        
        Private columnnValidity As Global.System.Data.DataColumn
        
        Private columncComment As Global.System.Data.DataColumn
        
        Private columnnCompCode As Global.System.Data.DataColumn
        
        Private columnnComp_Srno As Global.System.Data.DataColumn
        
        Private columncComp_Srno As Global.System.Data.DataColumn
        
        Private columncTrnThrough As Global.System.Data.DataColumn
        
        Private columnnPayDays As Global.System.Data.DataColumn
        
        Private columnnPayMode As Global.System.Data.DataColumn
        
        Private columncPONO As Global.System.Data.DataColumn
        
        Private columndPODate As Global.System.Data.DataColumn
        
        Private columnnAmendOrder As Global.System.Data.DataColumn
        
        Private columncDeliverySchedule As Global.System.Data.DataColumn
        
        Private columncPkgInst As Global.System.Data.DataColumn
        
        Private columncGuaranetee As Global.System.Data.DataColumn
        
        Private columncInspection As Global.System.Data.DataColumn
        
        Private columncEnclosures As Global.System.Data.DataColumn
        
        Private columncInspectionInst As Global.System.Data.DataColumn
        
        Private columnnMfg_Code As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Gen_PurchaseMast_Pur"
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
        Public ReadOnly Property nQuat_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnQuat_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nInd_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnInd_no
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
        Public ReadOnly Property nSalesExecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnSalesExec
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
        Public ReadOnly Property nExciseParameterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnExciseParameter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nExciseAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnExciseAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nExciseperColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnExciseper
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nSalesTaxNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnSalesTaxNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nSalesTaxParameterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnSalesTaxParameter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nSalesTaxPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnSalesTaxPer
            End Get
        End Property
        
    End Class
    
End Class
