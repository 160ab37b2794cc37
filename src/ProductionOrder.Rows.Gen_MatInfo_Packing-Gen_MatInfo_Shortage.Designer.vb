Option Strict Off
Option Explicit On

Partial Public Class ProductionOrder
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Gen_MatInfo_PackingRow
        Inherits Global.System.Data.DataRow
        
        Private tableGen_MatInfo_Packing As Gen_MatInfo_PackingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnPerPackQtyNull()
            Me(Me.tableGen_MatInfo_Packing.nPerPackQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnPackQtyNull() As Boolean
            Return Me.IsNull(Me.tableGen_MatInfo_Packing.nPackQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnPackQtyNull()
            Me(Me.tableGen_MatInfo_Packing.nPackQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnJobNull() As Boolean
            Return Me.IsNull(Me.tableGen_MatInfo_Packing.nJobColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnJobNull()
            Me(Me.tableGen_MatInfo_Packing.nJobColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Gen_PurInw_StockRow
        Inherits Global.System.Data.DataRow
        
        Private tableGen_PurInw_Stock As Gen_PurInw_StockDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGen_PurInw_Stock = CType(Me.Table,Gen_PurInw_StockDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nIt_Qty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurInw_Stock.nIt_QtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nIt_Qty' in table 'Gen_PurInw_Stock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurInw_Stock.nIt_QtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nRej_Qty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurInw_Stock.nRej_QtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nRej_Qty' in table 'Gen_PurInw_Stock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurInw_Stock.nRej_QtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nIT_Code() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurInw_Stock.nIT_CodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nIT_Code' in table 'Gen_PurInw_Stock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurInw_Stock.nIT_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nConsum() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurInw_Stock.nConsumColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nConsum' in table 'Gen_PurInw_Stock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurInw_Stock.nConsumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPending() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurInw_Stock.nPendingColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPending' in table 'Gen_PurInw_Stock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurInw_Stock.nPendingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nComp_Code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurInw_Stock.nComp_CodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nComp_Code' in table 'Gen_PurInw_Stock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurInw_Stock.nComp_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nAllocate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurInw_Stock.nAllocateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nAllocate' in table 'Gen_PurInw_Stock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurInw_Stock.nAllocateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nUcode() As Integer
            Get
                Return CType(Me(Me.tableGen_PurInw_Stock.nUcodeColumn),Integer)
            End Get
            Set
                Me(Me.tableGen_PurInw_Stock.nUcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPrtName() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurInw_Stock.nPrtNameColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPrtName' in table 'Gen_PurInw_Stock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurInw_Stock.nPrtNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnIt_QtyNull() As Boolean
            Return Me.IsNull(Me.tableGen_PurInw_Stock.nIt_QtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnIt_QtyNull()
            Me(Me.tableGen_PurInw_Stock.nIt_QtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnRej_QtyNull() As Boolean
            Return Me.IsNull(Me.tableGen_PurInw_Stock.nRej_QtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnRej_QtyNull()
            Me(Me.tableGen_PurInw_Stock.nRej_QtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnIT_CodeNull() As Boolean
            Return Me.IsNull(Me.tableGen_PurInw_Stock.nIT_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnIT_CodeNull()
            Me(Me.tableGen_PurInw_Stock.nIT_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnConsumNull() As Boolean
            Return Me.IsNull(Me.tableGen_PurInw_Stock.nConsumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnConsumNull()
            Me(Me.tableGen_PurInw_Stock.nConsumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnPendingNull() As Boolean
            Return Me.IsNull(Me.tableGen_PurInw_Stock.nPendingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnPendingNull()
            Me(Me.tableGen_PurInw_Stock.nPendingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnComp_CodeNull() As Boolean
            Return Me.IsNull(Me.tableGen_PurInw_Stock.nComp_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnComp_CodeNull()
            Me(Me.tableGen_PurInw_Stock.nComp_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnAllocateNull() As Boolean
            Return Me.IsNull(Me.tableGen_PurInw_Stock.nAllocateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnAllocateNull()
            Me(Me.tableGen_PurInw_Stock.nAllocateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnPrtNameNull() As Boolean
            Return Me.IsNull(Me.tableGen_PurInw_Stock.nPrtNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnPrtNameNull()
            Me(Me.tableGen_PurInw_Stock.nPrtNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Gen_MatInfo_ShortageRow
        Inherits Global.System.Data.DataRow
        
        Private tableGen_MatInfo_Shortage As Gen_MatInfo_ShortageDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGen_MatInfo_Shortage = CType(Me.Table,Gen_MatInfo_ShortageDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nUcode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Shortage.nUcodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nUcode' in table 'Gen_MatInfo_Shortage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Shortage.nUcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nProNo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Shortage.nProNoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nProNo' in table 'Gen_MatInfo_Shortage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Shortage.nProNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItCode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Shortage.nItCodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItCode' in table 'Gen_MatInfo_Shortage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Shortage.nItCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nIt_MCode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Shortage.nIt_MCodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nIt_MCode' in table 'Gen_MatInfo_Shortage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Shortage.nIt_MCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Shortage.nQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nQty' in table 'Gen_MatInfo_Shortage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Shortage.nQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Shortage.dDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dDate' in table 'Gen_MatInfo_Shortage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Shortage.dDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nQtyFinal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Shortage.nQtyFinalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nQtyFinal' in table 'Gen_MatInfo_Shortage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Shortage.nQtyFinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nIssue() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Shortage.nIssueColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nIssue' in table 'Gen_MatInfo_Shortage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Shortage.nIssueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Shortage.cItDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItDesc' in table 'Gen_MatInfo_Shortage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Shortage.cItDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Shortage.cItUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItUnit' in table 'Gen_MatInfo_Shortage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Shortage.cItUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPerQty() As Single
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Shortage.nPerQtyColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPerQty' in table 'Gen_MatInfo_Shortage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Shortage.nPerQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nStk() As Single
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Shortage.nStkColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nStk' in table 'Gen_MatInfo_Shortage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Shortage.nStkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nReq() As Single
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Shortage.nReqColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nReq' in table 'Gen_MatInfo_Shortage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Shortage.nReqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stk_Unclear() As Single
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Shortage.Stk_UnclearColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stk_Unclear' in table 'Gen_MatInfo_Shortage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Shortage.Stk_UnclearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDel() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Shortage.nDelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDel' in table 'Gen_MatInfo_Shortage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Shortage.nDelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nJob() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Shortage.nJobColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nJob' in table 'Gen_MatInfo_Shortage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Shortage.nJobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nShortage() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Shortage.nShortageColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nShortage' in table 'Gen_MatInfo_Shortage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Shortage.nShortageColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
