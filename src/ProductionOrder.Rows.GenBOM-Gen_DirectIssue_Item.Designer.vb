Option Strict Off
Option Explicit On

Partial Public Class ProductionOrder
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GenBOMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ncode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenBOM.ncodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ncode' in table 'GenBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenBOM.ncodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nIt_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenBOM.nIt_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nIt_code' in table 'GenBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenBOM.nIt_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nIt_MCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenBOM.nIt_MCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nIt_MCode' in table 'GenBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenBOM.nIt_MCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fIt_qty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenBOM.fIt_qtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fIt_qty' in table 'GenBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenBOM.fIt_qtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDel() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenBOM.nDelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDel' in table 'GenBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenBOM.nDelColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class Gen_Producton_BatchRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGen_Producton_Batch = CType(Me.Table,Gen_Producton_BatchDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nUCode() As Long
            Get
                Return CType(Me(Me.tableGen_Producton_Batch.nUCodeColumn),Long)
            End Get
            Set
                Me(Me.tableGen_Producton_Batch.nUCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nFromSrno() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_Producton_Batch.nFromSrnoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nFromSrno' in table 'Gen_Producton_Batch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_Producton_Batch.nFromSrnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nToSrno() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_Producton_Batch.nToSrnoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nToSrno' in table 'Gen_Producton_Batch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_Producton_Batch.nToSrnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cBatchNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_Producton_Batch.cBatchNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cBatchNo' in table 'Gen_Producton_Batch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_Producton_Batch.cBatchNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dMfgDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGen_Producton_Batch.dMfgDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dMfgDate' in table 'Gen_Producton_Batch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_Producton_Batch.dMfgDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dExpDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGen_Producton_Batch.dExpDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dExpDate' in table 'Gen_Producton_Batch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_Producton_Batch.dExpDateColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class Rpt_ProductionOrder_SingleRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cDesign() As String
            Get
                Try 
                    Return CType(Me(Me.tableRpt_ProductionOrder_Single.cDesignColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cDesign' in table 'Rpt_ProductionOrder_Single' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_ProductionOrder_Single.cDesignColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItComment() As String
            Get
                Try 
                    Return CType(Me(Me.tableRpt_ProductionOrder_Single.cItCommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItComment' in table 'Rpt_ProductionOrder_Single' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_ProductionOrder_Single.cItCommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItCommentMain() As String
            Get
                Try 
                    Return CType(Me(Me.tableRpt_ProductionOrder_Single.cItCommentMainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItCommentMain' in table 'Rpt_ProductionOrder_Single' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_ProductionOrder_Single.cItCommentMainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nOPBAL() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_ProductionOrder_Single.nOPBALColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nOPBAL' in table 'Rpt_ProductionOrder_Single' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_ProductionOrder_Single.nOPBALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nBOMEdit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRpt_ProductionOrder_Single.nBOMEditColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nBOMEdit' in table 'Rpt_ProductionOrder_Single' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_ProductionOrder_Single.nBOMEditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cProcess() As String
            Get
                Try 
                    Return CType(Me(Me.tableRpt_ProductionOrder_Single.cProcessColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cProcess' in table 'Rpt_ProductionOrder_Single' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_ProductionOrder_Single.cProcessColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Gen_ProductionItem_IndRow
        Inherits Global.System.Data.DataRow
        
        Private tableGen_ProductionItem_Ind As Gen_ProductionItem_IndDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGen_ProductionItem_Ind = CType(Me.Table,Gen_ProductionItem_IndDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nUcode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_ProductionItem_Ind.nUcodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nUcode' in table 'Gen_ProductionItem_Ind' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_ProductionItem_Ind.nUcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nIndNo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_ProductionItem_Ind.nIndNoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nIndNo' in table 'Gen_ProductionItem_Ind' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_ProductionItem_Ind.nIndNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nITCode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_ProductionItem_Ind.nITCodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nITCode' in table 'Gen_ProductionItem_Ind' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_ProductionItem_Ind.nITCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_ProductionItem_Ind.nQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nQty' in table 'Gen_ProductionItem_Ind' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_ProductionItem_Ind.nQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCompleted() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_ProductionItem_Ind.nCompletedColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCompleted' in table 'Gen_ProductionItem_Ind' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_ProductionItem_Ind.nCompletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nRound() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_ProductionItem_Ind.nRoundColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nRound' in table 'Gen_ProductionItem_Ind' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_ProductionItem_Ind.nRoundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCompCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_ProductionItem_Ind.nCompCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCompCode' in table 'Gen_ProductionItem_Ind' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_ProductionItem_Ind.nCompCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nMonth() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_ProductionItem_Ind.nMonthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nMonth' in table 'Gen_ProductionItem_Ind' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_ProductionItem_Ind.nMonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nYear() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_ProductionItem_Ind.nYearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nYear' in table 'Gen_ProductionItem_Ind' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_ProductionItem_Ind.nYearColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Gen_ProductionMast_IndRow
        Inherits Global.System.Data.DataRow
        
        Private tableGen_ProductionMast_Ind As Gen_ProductionMast_IndDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGen_ProductionMast_Ind = CType(Me.Table,Gen_ProductionMast_IndDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nUcode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_ProductionMast_Ind.nUcodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nUcode' in table 'Gen_ProductionMast_Ind' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_ProductionMast_Ind.nUcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nComp_Srno() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_ProductionMast_Ind.nComp_SrnoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nComp_Srno' in table 'Gen_ProductionMast_Ind' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_ProductionMast_Ind.nComp_SrnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGen_ProductionMast_Ind.dDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dDate' in table 'Gen_ProductionMast_Ind' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_ProductionMast_Ind.dDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCompCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_ProductionMast_Ind.nCompCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCompCode' in table 'Gen_ProductionMast_Ind' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_ProductionMast_Ind.nCompCodeColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Gen_DirectIssue_ItemRow
        Inherits Global.System.Data.DataRow
        
        Private tableGen_DirectIssue_Item As Gen_DirectIssue_ItemDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGen_DirectIssue_Item = CType(Me.Table,Gen_DirectIssue_ItemDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDIIDItem() As Long
            Get
                Return CType(Me(Me.tableGen_DirectIssue_Item.nDIIDItemColumn),Long)
            End Get
            Set
                Me(Me.tableGen_DirectIssue_Item.nDIIDItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItCode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_DirectIssue_Item.nItCodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItCode' in table 'Gen_DirectIssue_Item' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DirectIssue_Item.nItCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_DirectIssue_Item.nQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nQty' in table 'Gen_DirectIssue_Item' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DirectIssue_Item.nQtyColumn) = value
            End Set
        End Property
    End Class
    
End Class
