Option Strict Off
Option Explicit On

Partial Public Class DSSODetail
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Gen_AGInvItemRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnCGSTNull() As Boolean
            Return Me.IsNull(Me.tableGen_AGInvItem.nCGSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnDepositNull() As Boolean
            Return Me.IsNull(Me.tableGen_AGInvItem.nDepositColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnDisc1Null() As Boolean
            Return Me.IsNull(Me.tableGen_AGInvItem.nDisc1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnSGSTNull() As Boolean
            Return Me.IsNull(Me.tableGen_AGInvItem.nSGSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnSelNull() As Boolean
            Return Me.IsNull(Me.tableGen_AGInvItem.nSelColumn)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Gen_AGOrderItemRow
        Inherits Global.System.Data.DataRow
        
        Private tableGen_AGOrderItem As Gen_AGOrderItemDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGen_AGOrderItem = CType(Me.Table,Gen_AGOrderItemDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nOrderItemCode() As Long
            Get
                Return CType(Me(Me.tableGen_AGOrderItem.nOrderItemCodeColumn),Long)
            End Get
            Set
                Me(Me.tableGen_AGOrderItem.nOrderItemCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nOrderCode() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGOrderItem.nOrderCodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nOrderCode' in table 'Gen_AGOrderItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGOrderItem.nOrderCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItCode() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGOrderItem.nItCodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItCode' in table 'Gen_AGOrderItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGOrderItem.nItCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGOrderItem.nQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nQty' in table 'Gen_AGOrderItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGOrderItem.nQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPrint() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGOrderItem.nPrintColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPrint' in table 'Gen_AGOrderItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGOrderItem.nPrintColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGOrderItem.nRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nRate' in table 'Gen_AGOrderItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGOrderItem.nRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cComment() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGOrderItem.cCommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cComment' in table 'Gen_AGOrderItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGOrderItem.cCommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nStatus() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGOrderItem.nStatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nStatus' in table 'Gen_AGOrderItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGOrderItem.nStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGOrderItem.cItNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItName' in table 'Gen_AGOrderItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGOrderItem.cItNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cTableName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGOrderItem.cTableNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cTableName' in table 'Gen_AGOrderItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGOrderItem.cTableNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nStock() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGOrderItem.nStockColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nStock' in table 'Gen_AGOrderItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGOrderItem.nStockColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Gen_AGOrderMastRow
        Inherits Global.System.Data.DataRow
        
        Private tableGen_AGOrderMast As Gen_AGOrderMastDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGen_AGOrderMast = CType(Me.Table,Gen_AGOrderMastDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nOrderCode() As Long
            Get
                Return CType(Me(Me.tableGen_AGOrderMast.nOrderCodeColumn),Long)
            End Get
            Set
                Me(Me.tableGen_AGOrderMast.nOrderCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nTableCode() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGOrderMast.nTableCodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nTableCode' in table 'Gen_AGOrderMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGOrderMast.nTableCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGOrderMast.dDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dDate' in table 'Gen_AGOrderMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGOrderMast.dDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nOpen() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGOrderMast.nOpenColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nOpen' in table 'Gen_AGOrderMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGOrderMast.nOpenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nBillReq() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGOrderMast.nBillReqColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nBillReq' in table 'Gen_AGOrderMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGOrderMast.nBillReqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCaptainID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGOrderMast.nCaptainIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCaptainID' in table 'Gen_AGOrderMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGOrderMast.nCaptainIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSellStore() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGOrderMast.nSellStoreColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSellStore' in table 'Gen_AGOrderMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGOrderMast.nSellStoreColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GenAGItemPrimaryRow
        Inherits Global.System.Data.DataRow
        
        Private tableGenAGItemPrimary As GenAGItemPrimaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenAGItemPrimary = CType(Me.Table,GenAGItemPrimaryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItPrimaryCode() As Long
            Get
                Return CType(Me(Me.tableGenAGItemPrimary.nItPrimaryCodeColumn),Long)
            End Get
            Set
                Me(Me.tableGenAGItemPrimary.nItPrimaryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItPrimary() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemPrimary.cItPrimaryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItPrimary' in table 'GenAGItemPrimary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemPrimary.cItPrimaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPrimarySImage() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemPrimary.cPrimarySImageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPrimarySImage' in table 'GenAGItemPrimary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemPrimary.cPrimarySImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPrimaryBImage() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemPrimary.cPrimaryBImageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPrimaryBImage' in table 'GenAGItemPrimary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemPrimary.cPrimaryBImageColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GenAGMainLogRow
        Inherits Global.System.Data.DataRow
        
        Private tableGenAGMainLog As GenAGMainLogDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenAGMainLog = CType(Me.Table,GenAGMainLogDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nMainLogCode() As Long
            Get
                Return CType(Me(Me.tableGenAGMainLog.nMainLogCodeColumn),Long)
            End Get
            Set
                Me(Me.tableGenAGMainLog.nMainLogCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nUserID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGenAGMainLog.nUserIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nUserID' in table 'GenAGMainLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGMainLog.nUserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cIPAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenAGMainLog.cIPAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cIPAddress' in table 'GenAGMainLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGMainLog.cIPAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nAction() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenAGMainLog.nActionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nAction' in table 'GenAGMainLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGMainLog.nActionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cUserID() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenAGMainLog.cUserIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cUserID' in table 'GenAGMainLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGMainLog.cUserIDColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GenAGPasswordRow
        Inherits Global.System.Data.DataRow
        
        Private tableGenAGPassword As GenAGPasswordDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenAGPassword = CType(Me.Table,GenAGPasswordDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPasswordCode() As Long
            Get
                Return CType(Me(Me.tableGenAGPassword.nPasswordCodeColumn),Long)
            End Get
            Set
                Me(Me.tableGenAGPassword.nPasswordCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPassFor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenAGPassword.nPassForColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPassFor' in table 'GenAGPassword' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGPassword.nPassForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenAGPassword.cPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPassword' in table 'GenAGPassword' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGPassword.cPasswordColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GenAGTableRow
        Inherits Global.System.Data.DataRow
        
        Private tableGenAGTable As GenAGTableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenAGTable = CType(Me.Table,GenAGTableDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nTableCode() As Long
            Get
                Return CType(Me(Me.tableGenAGTable.nTableCodeColumn),Long)
            End Get
            Set
                Me(Me.tableGenAGTable.nTableCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cTableName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenAGTable.cTableNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cTableName' in table 'GenAGTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGTable.cTableNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cUserId() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenAGTable.cUserIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cUserId' in table 'GenAGTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGTable.cUserIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenAGTable.cPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPassword' in table 'GenAGTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGTable.cPasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cImage() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenAGTable.cImageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cImage' in table 'GenAGTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGTable.cImageColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GenAGPelmeriaRow
        Inherits Global.System.Data.DataRow
        
        Private tableGenAGPelmeria As GenAGPelmeriaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenAGPelmeria = CType(Me.Table,GenAGPelmeriaDataTable)
        End Sub
        
    End Class
    
End Class
