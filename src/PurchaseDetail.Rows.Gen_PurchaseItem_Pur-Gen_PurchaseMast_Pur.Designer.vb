Option Strict Off
Option Explicit On

Partial Public Class PurchaseDetail
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Gen_PurchaseItem_PurRow
        Inherits Global.System.Data.DataRow
        
        Private tableGen_PurchaseItem_Pur As Gen_PurchaseItem_PurDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnMfg_HESSNull()
            Me(Me.tableGen_PurchaseItem_Pur.nMfg_HESSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscBatchNoNull() As Boolean
            Return Me.IsNull(Me.tableGen_PurchaseItem_Pur.cBatchNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcBatchNoNull()
            Me(Me.tableGen_PurchaseItem_Pur.cBatchNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnFreeQtyNull() As Boolean
            Return Me.IsNull(Me.tableGen_PurchaseItem_Pur.nFreeQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnFreeQtyNull()
            Me(Me.tableGen_PurchaseItem_Pur.nFreeQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDORNNull() As Boolean
            Return Me.IsNull(Me.tableGen_PurchaseItem_Pur.DORNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDORNNull()
            Me(Me.tableGen_PurchaseItem_Pur.DORNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnLocationNull() As Boolean
            Return Me.IsNull(Me.tableGen_PurchaseItem_Pur.nLocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnLocationNull()
            Me(Me.tableGen_PurchaseItem_Pur.nLocationColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Gen_PurchaseTax_PurRow
        Inherits Global.System.Data.DataRow
        
        Private tableGen_PurchaseTax_Pur As Gen_PurchaseTax_PurDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGen_PurchaseTax_Pur = CType(Me.Table,Gen_PurchaseTax_PurDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nUCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseTax_Pur.nUCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nUCode' in table 'Gen_PurchaseTax_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseTax_Pur.nUCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPurOrdNo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseTax_Pur.nPurOrdNoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPurOrdNo' in table 'Gen_PurchaseTax_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseTax_Pur.nPurOrdNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nTaxCode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseTax_Pur.nTaxCodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nTaxCode' in table 'Gen_PurchaseTax_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseTax_Pur.nTaxCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nTaxPer() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseTax_Pur.nTaxPerColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nTaxPer' in table 'Gen_PurchaseTax_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseTax_Pur.nTaxPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nTaxAmt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseTax_Pur.nTaxAmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nTaxAmt' in table 'Gen_PurchaseTax_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseTax_Pur.nTaxAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nNotConsider() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseTax_Pur.nNotConsiderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nNotConsider' in table 'Gen_PurchaseTax_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseTax_Pur.nNotConsiderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cTaxName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseTax_Pur.cTaxNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cTaxName' in table 'Gen_PurchaseTax_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseTax_Pur.cTaxNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nTaxTotal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseTax_Pur.nTaxTotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nTaxTotal' in table 'Gen_PurchaseTax_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseTax_Pur.nTaxTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fTaxRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseTax_Pur.fTaxRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fTaxRate' in table 'Gen_PurchaseTax_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseTax_Pur.fTaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fTaxAmt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseTax_Pur.fTaxAmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fTaxAmt' in table 'Gen_PurchaseTax_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseTax_Pur.fTaxAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cFormula() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseTax_Pur.cFormulaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cFormula' in table 'Gen_PurchaseTax_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseTax_Pur.cFormulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnUCodeNull() As Boolean
            Return Me.IsNull(Me.tableGen_PurchaseTax_Pur.nUCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnUCodeNull()
            Me(Me.tableGen_PurchaseTax_Pur.nUCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnPurOrdNoNull() As Boolean
            Return Me.IsNull(Me.tableGen_PurchaseTax_Pur.nPurOrdNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnPurOrdNoNull()
            Me(Me.tableGen_PurchaseTax_Pur.nPurOrdNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnTaxCodeNull() As Boolean
            Return Me.IsNull(Me.tableGen_PurchaseTax_Pur.nTaxCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnTaxCodeNull()
            Me(Me.tableGen_PurchaseTax_Pur.nTaxCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnTaxPerNull() As Boolean
            Return Me.IsNull(Me.tableGen_PurchaseTax_Pur.nTaxPerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnTaxPerNull()
            Me(Me.tableGen_PurchaseTax_Pur.nTaxPerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnTaxAmtNull() As Boolean
            Return Me.IsNull(Me.tableGen_PurchaseTax_Pur.nTaxAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnTaxAmtNull()
            Me(Me.tableGen_PurchaseTax_Pur.nTaxAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnNotConsiderNull() As Boolean
            Return Me.IsNull(Me.tableGen_PurchaseTax_Pur.nNotConsiderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnNotConsiderNull()
            Me(Me.tableGen_PurchaseTax_Pur.nNotConsiderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscTaxNameNull() As Boolean
            Return Me.IsNull(Me.tableGen_PurchaseTax_Pur.cTaxNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcTaxNameNull()
            Me(Me.tableGen_PurchaseTax_Pur.cTaxNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnTaxTotalNull() As Boolean
            Return Me.IsNull(Me.tableGen_PurchaseTax_Pur.nTaxTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnTaxTotalNull()
            Me(Me.tableGen_PurchaseTax_Pur.nTaxTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfTaxRateNull() As Boolean
            Return Me.IsNull(Me.tableGen_PurchaseTax_Pur.fTaxRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfTaxRateNull()
            Me(Me.tableGen_PurchaseTax_Pur.fTaxRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfTaxAmtNull() As Boolean
            Return Me.IsNull(Me.tableGen_PurchaseTax_Pur.fTaxAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfTaxAmtNull()
            Me(Me.tableGen_PurchaseTax_Pur.fTaxAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscFormulaNull() As Boolean
            Return Me.IsNull(Me.tableGen_PurchaseTax_Pur.cFormulaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcFormulaNull()
            Me(Me.tableGen_PurchaseTax_Pur.cFormulaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Gen_PurchaseMast_PurRow
        Inherits Global.System.Data.DataRow
        
        Private tableGen_PurchaseMast_Pur As Gen_PurchaseMast_PurDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGen_PurchaseMast_Pur = CType(Me.Table,Gen_PurchaseMast_PurDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nUcode() As Long
            Get
                Return CType(Me(Me.tableGen_PurchaseMast_Pur.nUcodeColumn),Long)
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.nUcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPartycode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.nPartycodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPartycode' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.nPartycodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nContcode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.nContcodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nContcode' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.nContcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nQuat_no() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.nQuat_noColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nQuat_no' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.nQuat_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nInd_no() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.nInd_noColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nInd_no' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.nInd_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.dDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dDate' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.dDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSalesExec() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.nSalesExecColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSalesExec' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.nSalesExecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cRef_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.cRef_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cRef_no' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.cRef_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nExciseParameter() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.nExciseParameterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nExciseParameter' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.nExciseParameterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nExciseAmt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.nExciseAmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nExciseAmt' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.nExciseAmtColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
