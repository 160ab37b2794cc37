Option Strict Off
Option Explicit On

Partial Public Class ProductionOrder
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Gen_DirectIssue_ItemRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDIID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGen_DirectIssue_Item.nDIIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDIID' in table 'Gen_DirectIssue_Item' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DirectIssue_Item.nDIIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_DirectIssue_Item.cItDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItDesc' in table 'Gen_DirectIssue_Item' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DirectIssue_Item.cItDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_DirectIssue_Item.cItUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItUnit' in table 'Gen_DirectIssue_Item' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DirectIssue_Item.cItUnitColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Gen_DirectIssue_MastRow
        Inherits Global.System.Data.DataRow
        
        Private tableGen_DirectIssue_Mast As Gen_DirectIssue_MastDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGen_DirectIssue_Mast = CType(Me.Table,Gen_DirectIssue_MastDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDIID() As Long
            Get
                Return CType(Me(Me.tableGen_DirectIssue_Mast.nDIIDColumn),Long)
            End Get
            Set
                Me(Me.tableGen_DirectIssue_Mast.nDIIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGen_DirectIssue_Mast.dDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dDate' in table 'Gen_DirectIssue_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DirectIssue_Mast.dDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCompCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_DirectIssue_Mast.nCompCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCompCode' in table 'Gen_DirectIssue_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DirectIssue_Mast.nCompCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCompSrNo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_DirectIssue_Mast.nCompSrNoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCompSrNo' in table 'Gen_DirectIssue_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DirectIssue_Mast.nCompSrNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_DirectIssue_Mast.cRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cRef' in table 'Gen_DirectIssue_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DirectIssue_Mast.cRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cCommnet() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_DirectIssue_Mast.cCommnetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cCommnet' in table 'Gen_DirectIssue_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DirectIssue_Mast.cCommnetColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class GenGodown_TrnRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenGodown_Trn = CType(Me.Table,GenGodown_TrnDataTable)
        End Sub
    End Class
    
    Partial Public Class Consumtion_AmountRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConsumtion_Amount.nTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nType' in table 'Consumtion_Amount' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsumtion_Amount.nTypeColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class POOnlyRow
        Inherits Global.System.Data.DataRow
        
        Private tablePOOnly As POOnlyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePOOnly = CType(Me.Table,POOnlyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tablePOOnly.cItDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItDesc' in table 'POOnly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOOnly.cItDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nComp_Srno() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePOOnly.nComp_SrnoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nComp_Srno' in table 'POOnly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOOnly.nComp_SrnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePOOnly.dDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dDate' in table 'POOnly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOOnly.dDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cRef_no() As String
            Get
                Try 
                    Return CType(Me(Me.tablePOOnly.cRef_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cRef_no' in table 'POOnly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOOnly.cRef_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePOOnly.nQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nQty' in table 'POOnly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOOnly.nQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tablePOOnly.cItUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItUnit' in table 'POOnly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOOnly.cItUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItComment() As String
            Get
                Try 
                    Return CType(Me(Me.tablePOOnly.cItCommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItComment' in table 'POOnly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOOnly.cItCommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCompCode() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePOOnly.nCompCodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCompCode' in table 'POOnly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOOnly.nCompCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nUcode() As Double
            Get
                Return CType(Me(Me.tablePOOnly.nUcodeColumn),Double)
            End Get
            Set
                Me(Me.tablePOOnly.nUcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItCode() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePOOnly.nItCodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItCode' in table 'POOnly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOOnly.nItCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nInd_no() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePOOnly.nInd_noColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nInd_no' in table 'POOnly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOOnly.nInd_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cDel_Place() As String
            Get
                Try 
                    Return CType(Me(Me.tablePOOnly.cDel_PlaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cDel_Place' in table 'POOnly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOOnly.cDel_PlaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cComment() As String
            Get
                Try 
                    Return CType(Me(Me.tablePOOnly.cCommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cComment' in table 'POOnly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOOnly.cCommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nFactCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePOOnly.nFactCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nFactCode' in table 'POOnly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOOnly.nFactCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cComp_Srno() As String
            Get
                Try 
                    Return CType(Me(Me.tablePOOnly.cComp_SrnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cComp_Srno' in table 'POOnly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOOnly.cComp_SrnoColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class RPT_Consumtion_PRO_ALLRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRPT_Consumtion_PRO_ALL = CType(Me.Table,RPT_Consumtion_PRO_ALLDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MatItem() As String
            Get
                Try 
                    Return CType(Me(Me.tableRPT_Consumtion_PRO_ALL.MatItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatItem' in table 'RPT_Consumtion_PRO_ALL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRPT_Consumtion_PRO_ALL.MatItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MainItem() As String
            Get
                Try 
                    Return CType(Me(Me.tableRPT_Consumtion_PRO_ALL.MainItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MainItem' in table 'RPT_Consumtion_PRO_ALL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRPT_Consumtion_PRO_ALL.MainItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRPT_Consumtion_PRO_ALL.dDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dDate' in table 'RPT_Consumtion_PRO_ALL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRPT_Consumtion_PRO_ALL.dDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Gen_JobOrderRow
        Inherits Global.System.Data.DataRow
        
        Private tableGen_JobOrder As Gen_JobOrderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGen_JobOrder = CType(Me.Table,Gen_JobOrderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nInd_no() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_JobOrder.nInd_noColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nInd_no' in table 'Gen_JobOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_JobOrder.nInd_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGen_JobOrder.dDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dDate' in table 'Gen_JobOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_JobOrder.dDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cRef_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_JobOrder.cRef_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cRef_no' in table 'Gen_JobOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_JobOrder.cRef_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cComment() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_JobOrder.cCommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cComment' in table 'Gen_JobOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_JobOrder.cCommentColumn) = value
            End Set
        End Property
    End Class
    
End Class
