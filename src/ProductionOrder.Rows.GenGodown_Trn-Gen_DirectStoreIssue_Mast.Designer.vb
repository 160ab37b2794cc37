Option Strict Off
Option Explicit On

Partial Public Class ProductionOrder
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GenGodown_TrnRow
        Inherits Global.System.Data.DataRow
        
        Private tableGenGodown_Trn As GenGodown_TrnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nUcode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenGodown_Trn.nUcodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nUcode' in table 'GenGodown_Trn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenGodown_Trn.nUcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nGDCode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenGodown_Trn.nGDCodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nGDCode' in table 'GenGodown_Trn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenGodown_Trn.nGDCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCompCode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenGodown_Trn.nCompCodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCompCode' in table 'GenGodown_Trn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenGodown_Trn.nCompCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenGodown_Trn.nQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nQty' in table 'GenGodown_Trn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenGodown_Trn.nQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenGodown_Trn.nTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nType' in table 'GenGodown_Trn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenGodown_Trn.nTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nOrderNo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenGodown_Trn.nOrderNoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nOrderNo' in table 'GenGodown_Trn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenGodown_Trn.nOrderNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItCode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenGodown_Trn.nItCodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItCode' in table 'GenGodown_Trn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenGodown_Trn.nItCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nRackCode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenGodown_Trn.nRackCodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nRackCode' in table 'GenGodown_Trn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenGodown_Trn.nRackCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGenGodown_Trn.dDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dDate' in table 'GenGodown_Trn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenGodown_Trn.dDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnUcodeNull() As Boolean
            Return Me.IsNull(Me.tableGenGodown_Trn.nUcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnUcodeNull()
            Me(Me.tableGenGodown_Trn.nUcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnGDCodeNull() As Boolean
            Return Me.IsNull(Me.tableGenGodown_Trn.nGDCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnGDCodeNull()
            Me(Me.tableGenGodown_Trn.nGDCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnCompCodeNull() As Boolean
            Return Me.IsNull(Me.tableGenGodown_Trn.nCompCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnCompCodeNull()
            Me(Me.tableGenGodown_Trn.nCompCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnQtyNull() As Boolean
            Return Me.IsNull(Me.tableGenGodown_Trn.nQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnQtyNull()
            Me(Me.tableGenGodown_Trn.nQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnTypeNull() As Boolean
            Return Me.IsNull(Me.tableGenGodown_Trn.nTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnTypeNull()
            Me(Me.tableGenGodown_Trn.nTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnOrderNoNull() As Boolean
            Return Me.IsNull(Me.tableGenGodown_Trn.nOrderNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnOrderNoNull()
            Me(Me.tableGenGodown_Trn.nOrderNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnItCodeNull() As Boolean
            Return Me.IsNull(Me.tableGenGodown_Trn.nItCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnItCodeNull()
            Me(Me.tableGenGodown_Trn.nItCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnRackCodeNull() As Boolean
            Return Me.IsNull(Me.tableGenGodown_Trn.nRackCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnRackCodeNull()
            Me(Me.tableGenGodown_Trn.nRackCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdDateNull() As Boolean
            Return Me.IsNull(Me.tableGenGodown_Trn.dDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdDateNull()
            Me(Me.tableGenGodown_Trn.dDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Gen_DirectStoreIssue_ItemRow
        Inherits Global.System.Data.DataRow
        
        Private tableGen_DirectStoreIssue_Item As Gen_DirectStoreIssue_ItemDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGen_DirectStoreIssue_Item = CType(Me.Table,Gen_DirectStoreIssue_ItemDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nStoreIssueItem() As Long
            Get
                Return CType(Me(Me.tableGen_DirectStoreIssue_Item.nStoreIssueItemColumn),Long)
            End Get
            Set
                Me(Me.tableGen_DirectStoreIssue_Item.nStoreIssueItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItCode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_DirectStoreIssue_Item.nItCodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItCode' in table 'Gen_DirectStoreIssue_Item' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DirectStoreIssue_Item.nItCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nQtyIn() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_DirectStoreIssue_Item.nQtyInColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nQtyIn' in table 'Gen_DirectStoreIssue_Item' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DirectStoreIssue_Item.nQtyInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nQtyOut() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_DirectStoreIssue_Item.nQtyOutColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nQtyOut' in table 'Gen_DirectStoreIssue_Item' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DirectStoreIssue_Item.nQtyOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nOrderNo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_DirectStoreIssue_Item.nOrderNoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nOrderNo' in table 'Gen_DirectStoreIssue_Item' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DirectStoreIssue_Item.nOrderNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nStoreIssueMast() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGen_DirectStoreIssue_Item.nStoreIssueMastColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nStoreIssueMast' in table 'Gen_DirectStoreIssue_Item' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DirectStoreIssue_Item.nStoreIssueMastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnItCodeNull() As Boolean
            Return Me.IsNull(Me.tableGen_DirectStoreIssue_Item.nItCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnItCodeNull()
            Me(Me.tableGen_DirectStoreIssue_Item.nItCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnQtyInNull() As Boolean
            Return Me.IsNull(Me.tableGen_DirectStoreIssue_Item.nQtyInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnQtyInNull()
            Me(Me.tableGen_DirectStoreIssue_Item.nQtyInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnQtyOutNull() As Boolean
            Return Me.IsNull(Me.tableGen_DirectStoreIssue_Item.nQtyOutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnQtyOutNull()
            Me(Me.tableGen_DirectStoreIssue_Item.nQtyOutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnOrderNoNull() As Boolean
            Return Me.IsNull(Me.tableGen_DirectStoreIssue_Item.nOrderNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnOrderNoNull()
            Me(Me.tableGen_DirectStoreIssue_Item.nOrderNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnStoreIssueMastNull() As Boolean
            Return Me.IsNull(Me.tableGen_DirectStoreIssue_Item.nStoreIssueMastColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnStoreIssueMastNull()
            Me(Me.tableGen_DirectStoreIssue_Item.nStoreIssueMastColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Gen_DirectStoreIssue_MastRow
        Inherits Global.System.Data.DataRow
        
        Private tableGen_DirectStoreIssue_Mast As Gen_DirectStoreIssue_MastDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGen_DirectStoreIssue_Mast = CType(Me.Table,Gen_DirectStoreIssue_MastDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nStoreIssueMast() As Long
            Get
                Return CType(Me(Me.tableGen_DirectStoreIssue_Mast.nStoreIssueMastColumn),Long)
            End Get
            Set
                Me(Me.tableGen_DirectStoreIssue_Mast.nStoreIssueMastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGen_DirectStoreIssue_Mast.dDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dDate' in table 'Gen_DirectStoreIssue_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DirectStoreIssue_Mast.dDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cRefNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_DirectStoreIssue_Mast.cRefNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cRefNo' in table 'Gen_DirectStoreIssue_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DirectStoreIssue_Mast.cRefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nType() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGen_DirectStoreIssue_Mast.nTypeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nType' in table 'Gen_DirectStoreIssue_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DirectStoreIssue_Mast.nTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdDateNull() As Boolean
            Return Me.IsNull(Me.tableGen_DirectStoreIssue_Mast.dDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdDateNull()
            Me(Me.tableGen_DirectStoreIssue_Mast.dDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscRefNoNull() As Boolean
            Return Me.IsNull(Me.tableGen_DirectStoreIssue_Mast.cRefNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcRefNoNull()
            Me(Me.tableGen_DirectStoreIssue_Mast.cRefNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnTypeNull() As Boolean
            Return Me.IsNull(Me.tableGen_DirectStoreIssue_Mast.nTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnTypeNull()
            Me(Me.tableGen_DirectStoreIssue_Mast.nTypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RPT_PRO_INW_VIEWRow
        Inherits Global.System.Data.DataRow
        
        Private tableRPT_PRO_INW_VIEW As RPT_PRO_INW_VIEWDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRPT_PRO_INW_VIEW = CType(Me.Table,RPT_PRO_INW_VIEWDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nUcode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRPT_PRO_INW_VIEW.nUcodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nUcode' in table 'RPT_PRO_INW_VIEW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRPT_PRO_INW_VIEW.nUcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nProNo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRPT_PRO_INW_VIEW.nProNoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nProNo' in table 'RPT_PRO_INW_VIEW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRPT_PRO_INW_VIEW.nProNoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
