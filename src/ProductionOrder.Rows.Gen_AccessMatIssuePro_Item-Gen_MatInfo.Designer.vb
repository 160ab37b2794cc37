Option Strict Off
Option Explicit On

Partial Public Class ProductionOrder
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Gen_AccessMatIssuePro_ItemRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnMatItCodeNull() As Boolean
            Return Me.IsNull(Me.tableGen_AccessMatIssuePro_Item.nMatItCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnMatItCodeNull()
            Me(Me.tableGen_AccessMatIssuePro_Item.nMatItCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnQtyNull() As Boolean
            Return Me.IsNull(Me.tableGen_AccessMatIssuePro_Item.nQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnQtyNull()
            Me(Me.tableGen_AccessMatIssuePro_Item.nQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscMastItDescNull() As Boolean
            Return Me.IsNull(Me.tableGen_AccessMatIssuePro_Item.cMastItDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcMastItDescNull()
            Me(Me.tableGen_AccessMatIssuePro_Item.cMastItDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscMatItDescNull() As Boolean
            Return Me.IsNull(Me.tableGen_AccessMatIssuePro_Item.cMatItDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcMatItDescNull()
            Me(Me.tableGen_AccessMatIssuePro_Item.cMatItDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscMastItUnitNull() As Boolean
            Return Me.IsNull(Me.tableGen_AccessMatIssuePro_Item.cMastItUnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcMastItUnitNull()
            Me(Me.tableGen_AccessMatIssuePro_Item.cMastItUnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscMatItUnitNull() As Boolean
            Return Me.IsNull(Me.tableGen_AccessMatIssuePro_Item.cMatItUnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcMatItUnitNull()
            Me(Me.tableGen_AccessMatIssuePro_Item.cMatItUnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnRatioNull() As Boolean
            Return Me.IsNull(Me.tableGen_AccessMatIssuePro_Item.nRatioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnRatioNull()
            Me(Me.tableGen_AccessMatIssuePro_Item.nRatioColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Gen_AccessMatIssuePro_MastRow
        Inherits Global.System.Data.DataRow
        
        Private tableGen_AccessMatIssuePro_Mast As Gen_AccessMatIssuePro_MastDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGen_AccessMatIssuePro_Mast = CType(Me.Table,Gen_AccessMatIssuePro_MastDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nUCode() As Long
            Get
                Return CType(Me(Me.tableGen_AccessMatIssuePro_Mast.nUCodeColumn),Long)
            End Get
            Set
                Me(Me.tableGen_AccessMatIssuePro_Mast.nUCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGen_AccessMatIssuePro_Mast.dDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dDate' in table 'Gen_AccessMatIssuePro_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AccessMatIssuePro_Mast.dDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCompCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_AccessMatIssuePro_Mast.nCompCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCompCode' in table 'Gen_AccessMatIssuePro_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AccessMatIssuePro_Mast.nCompCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nComp_Srno() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_AccessMatIssuePro_Mast.nComp_SrnoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nComp_Srno' in table 'Gen_AccessMatIssuePro_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AccessMatIssuePro_Mast.nComp_SrnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nProSubNo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_AccessMatIssuePro_Mast.nProSubNoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nProSubNo' in table 'Gen_AccessMatIssuePro_Mast' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AccessMatIssuePro_Mast.nProSubNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cDel_Place() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_AccessMatIssuePro_Mast.cDel_PlaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cDel_Place' in table 'Gen_AccessMatIssuePro_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AccessMatIssuePro_Mast.cDel_PlaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cVehicalNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_AccessMatIssuePro_Mast.cVehicalNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cVehicalNo' in table 'Gen_AccessMatIssuePro_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AccessMatIssuePro_Mast.cVehicalNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdDateNull() As Boolean
            Return Me.IsNull(Me.tableGen_AccessMatIssuePro_Mast.dDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdDateNull()
            Me(Me.tableGen_AccessMatIssuePro_Mast.dDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnCompCodeNull() As Boolean
            Return Me.IsNull(Me.tableGen_AccessMatIssuePro_Mast.nCompCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnCompCodeNull()
            Me(Me.tableGen_AccessMatIssuePro_Mast.nCompCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnComp_SrnoNull() As Boolean
            Return Me.IsNull(Me.tableGen_AccessMatIssuePro_Mast.nComp_SrnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnComp_SrnoNull()
            Me(Me.tableGen_AccessMatIssuePro_Mast.nComp_SrnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnProSubNoNull() As Boolean
            Return Me.IsNull(Me.tableGen_AccessMatIssuePro_Mast.nProSubNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnProSubNoNull()
            Me(Me.tableGen_AccessMatIssuePro_Mast.nProSubNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscDel_PlaceNull() As Boolean
            Return Me.IsNull(Me.tableGen_AccessMatIssuePro_Mast.cDel_PlaceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcDel_PlaceNull()
            Me(Me.tableGen_AccessMatIssuePro_Mast.cDel_PlaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscVehicalNoNull() As Boolean
            Return Me.IsNull(Me.tableGen_AccessMatIssuePro_Mast.cVehicalNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcVehicalNoNull()
            Me(Me.tableGen_AccessMatIssuePro_Mast.cVehicalNoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Gen_MatInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableGen_MatInfo As Gen_MatInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGen_MatInfo = CType(Me.Table,Gen_MatInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nUcode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo.nUcodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nUcode' in table 'Gen_MatInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo.nUcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nProNo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo.nProNoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nProNo' in table 'Gen_MatInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo.nProNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItCode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo.nItCodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItCode' in table 'Gen_MatInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo.nItCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nIt_MCode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo.nIt_MCodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nIt_MCode' in table 'Gen_MatInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo.nIt_MCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo.nQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nQty' in table 'Gen_MatInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo.nQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo.dDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dDate' in table 'Gen_MatInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo.dDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nQtyFinal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo.nQtyFinalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nQtyFinal' in table 'Gen_MatInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo.nQtyFinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nIssue() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo.nIssueColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nIssue' in table 'Gen_MatInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo.nIssueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo.cItDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItDesc' in table 'Gen_MatInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo.cItDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo.cItUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItUnit' in table 'Gen_MatInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo.cItUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPerQty() As Single
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo.nPerQtyColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPerQty' in table 'Gen_MatInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo.nPerQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nStk() As Single
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo.nStkColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nStk' in table 'Gen_MatInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo.nStkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nReq() As Single
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo.nReqColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nReq' in table 'Gen_MatInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo.nReqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stk_Unclear() As Single
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo.Stk_UnclearColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stk_Unclear' in table 'Gen_MatInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo.Stk_UnclearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDel() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo.nDelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDel' in table 'Gen_MatInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo.nDelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nJob() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo.nJobColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nJob' in table 'Gen_MatInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo.nJobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnUcodeNull() As Boolean
            Return Me.IsNull(Me.tableGen_MatInfo.nUcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnUcodeNull()
            Me(Me.tableGen_MatInfo.nUcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnProNoNull() As Boolean
            Return Me.IsNull(Me.tableGen_MatInfo.nProNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnProNoNull()
            Me(Me.tableGen_MatInfo.nProNoColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
