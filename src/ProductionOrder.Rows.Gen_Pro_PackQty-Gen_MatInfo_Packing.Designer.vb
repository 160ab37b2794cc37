Option Strict Off
Option Explicit On

Partial Public Class ProductionOrder
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GenMatRequestRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nProceeCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenMatRequest.nProceeCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nProceeCode' in table 'GenMatRequest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenMatRequest.nProceeCodeColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Gen_Pro_PackQtyRow
        Inherits Global.System.Data.DataRow
        
        Private tableGen_Pro_PackQty As Gen_Pro_PackQtyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGen_Pro_PackQty = CType(Me.Table,Gen_Pro_PackQtyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nProPack() As Long
            Get
                Return CType(Me(Me.tableGen_Pro_PackQty.nProPackColumn),Long)
            End Get
            Set
                Me(Me.tableGen_Pro_PackQty.nProPackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nProNo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_Pro_PackQty.nProNoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nProNo' in table 'Gen_Pro_PackQty' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_Pro_PackQty.nProNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItemPackCode() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGen_Pro_PackQty.nItemPackCodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItemPackCode' in table 'Gen_Pro_PackQty' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_Pro_PackQty.nItemPackCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPerPackQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_Pro_PackQty.nPerPackQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPerPackQty' in table 'Gen_Pro_PackQty' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_Pro_PackQty.nPerPackQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPackQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_Pro_PackQty.nPackQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPackQty' in table 'Gen_Pro_PackQty' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_Pro_PackQty.nPackQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPackName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_Pro_PackQty.cPackNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPackName' in table 'Gen_Pro_PackQty' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_Pro_PackQty.cPackNameColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class Gen_MatInfo_PackingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGen_MatInfo_Packing = CType(Me.Table,Gen_MatInfo_PackingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPackMatCode() As Integer
            Get
                Return CType(Me(Me.tableGen_MatInfo_Packing.nPackMatCodeColumn),Integer)
            End Get
            Set
                Me(Me.tableGen_MatInfo_Packing.nPackMatCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nProNo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Packing.nProNoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nProNo' in table 'Gen_MatInfo_Packing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Packing.nProNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItCode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Packing.nItCodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItCode' in table 'Gen_MatInfo_Packing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Packing.nItCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nIt_MCode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Packing.nIt_MCodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nIt_MCode' in table 'Gen_MatInfo_Packing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Packing.nIt_MCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Packing.nQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nQty' in table 'Gen_MatInfo_Packing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Packing.nQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Packing.dDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dDate' in table 'Gen_MatInfo_Packing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Packing.dDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nQtyFinal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Packing.nQtyFinalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nQtyFinal' in table 'Gen_MatInfo_Packing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Packing.nQtyFinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nIssue() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Packing.nIssueColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nIssue' in table 'Gen_MatInfo_Packing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Packing.nIssueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nReserve() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Packing.nReserveColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nReserve' in table 'Gen_MatInfo_Packing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Packing.nReserveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nVergin() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Packing.nVerginColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nVergin' in table 'Gen_MatInfo_Packing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Packing.nVerginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nGrinding() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Packing.nGrindingColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nGrinding' in table 'Gen_MatInfo_Packing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Packing.nGrindingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPerHrVer() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Packing.nPerHrVerColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPerHrVer' in table 'Gen_MatInfo_Packing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Packing.nPerHrVerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPerHrGrd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Packing.nPerHrGrdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPerHrGrd' in table 'Gen_MatInfo_Packing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Packing.nPerHrGrdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPerQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Packing.nPerQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPerQty' in table 'Gen_MatInfo_Packing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Packing.nPerQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nReprocess() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Packing.nReprocessColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nReprocess' in table 'Gen_MatInfo_Packing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Packing.nReprocessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPerHrReproc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Packing.nPerHrReprocColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPerHrReproc' in table 'Gen_MatInfo_Packing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Packing.nPerHrReprocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDel() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Packing.nDelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDel' in table 'Gen_MatInfo_Packing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Packing.nDelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nProceeCode() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Packing.nProceeCodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nProceeCode' in table 'Gen_MatInfo_Packing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Packing.nProceeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nProPack() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Packing.nProPackColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nProPack' in table 'Gen_MatInfo_Packing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Packing.nProPackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPackName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Packing.cPackNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPackName' in table 'Gen_MatInfo_Packing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Packing.cPackNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Packing.cItDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItDesc' in table 'Gen_MatInfo_Packing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Packing.cItDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Packing.cItUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItUnit' in table 'Gen_MatInfo_Packing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Packing.cItUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nStock() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Packing.nStockColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nStock' in table 'Gen_MatInfo_Packing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Packing.nStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItemPackCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Packing.nItemPackCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItemPackCode' in table 'Gen_MatInfo_Packing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Packing.nItemPackCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPerPackQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Packing.nPerPackQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPerPackQty' in table 'Gen_MatInfo_Packing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Packing.nPerPackQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPackQty() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Packing.nPackQtyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPackQty' in table 'Gen_MatInfo_Packing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Packing.nPackQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nJob() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Packing.nJobColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nJob' in table 'Gen_MatInfo_Packing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Packing.nJobColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class Gen_MatInfo_ShortageRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cProcess() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Shortage.cProcessColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cProcess' in table 'Gen_MatInfo_Shortage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Shortage.cProcessColumn) = value
            End Set
        End Property
    End Class
    
End Class
