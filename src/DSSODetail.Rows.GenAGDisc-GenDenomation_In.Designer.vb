Option Strict Off
Option Explicit On

Partial Public Class DSSODetail
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GenAGItemMasterRow
        Inherits Global.System.Data.DataRow
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GenAGDiscRow
        Inherits Global.System.Data.DataRow
        
        Private tableGenAGDisc As GenAGDiscDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenAGDisc = CType(Me.Table,GenAGDiscDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDiscCode() As Long
            Get
                Return CType(Me(Me.tableGenAGDisc.nDiscCodeColumn),Long)
            End Get
            Set
                Me(Me.tableGenAGDisc.nDiscCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cDiscName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenAGDisc.cDiscNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cDiscName' in table 'GenAGDisc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGDisc.cDiscNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDiscPer() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenAGDisc.nDiscPerColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDiscPer' in table 'GenAGDisc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGDisc.nDiscPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDiscType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenAGDisc.nDiscTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDiscType' in table 'GenAGDisc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGDisc.nDiscTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDiscAmt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenAGDisc.nDiscAmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDiscAmt' in table 'GenAGDisc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGDisc.nDiscAmtColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Gen_TortaLioTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableGen_TortaLioType As Gen_TortaLioTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGen_TortaLioType = CType(Me.Table,Gen_TortaLioTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nInvType() As Integer
            Get
                Return CType(Me(Me.tableGen_TortaLioType.nInvTypeColumn),Integer)
            End Get
            Set
                Me(Me.tableGen_TortaLioType.nInvTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cInvType() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_TortaLioType.cInvTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cInvType' in table 'Gen_TortaLioType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_TortaLioType.cInvTypeColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Gen_AGInvMastRow
        Inherits Global.System.Data.DataRow
        
        Private tableGen_AGInvMast As Gen_AGInvMastDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGen_AGInvMast = CType(Me.Table,Gen_AGInvMastDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nInvCode() As Long
            Get
                Return CType(Me(Me.tableGen_AGInvMast.nInvCodeColumn),Long)
            End Get
            Set
                Me(Me.tableGen_AGInvMast.nInvCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nTableCode() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGInvMast.nTableCodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nTableCode' in table 'Gen_AGInvMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGInvMast.nTableCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGInvMast.dDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dDate' in table 'Gen_AGInvMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGInvMast.dDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDisc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGInvMast.nDiscColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDisc' in table 'Gen_AGInvMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGInvMast.nDiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nVat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGInvMast.nVatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nVat' in table 'Gen_AGInvMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGInvMast.nVatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nAVat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGInvMast.nAVatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nAVat' in table 'Gen_AGInvMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGInvMast.nAVatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nOhter() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGInvMast.nOhterColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nOhter' in table 'Gen_AGInvMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGInvMast.nOhterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCompCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGInvMast.nCompCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCompCode' in table 'Gen_AGInvMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGInvMast.nCompCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCancel() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGInvMast.nCancelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCancel' in table 'Gen_AGInvMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGInvMast.nCancelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nInvType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGInvMast.nInvTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nInvType' in table 'Gen_AGInvMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGInvMast.nInvTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDiscType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGInvMast.nDiscTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDiscType' in table 'Gen_AGInvMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGInvMast.nDiscTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCash() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGInvMast.nCashColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCash' in table 'Gen_AGInvMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGInvMast.nCashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCredit() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGInvMast.nCreditColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCredit' in table 'Gen_AGInvMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGInvMast.nCreditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nOther() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGInvMast.nOtherColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nOther' in table 'Gen_AGInvMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGInvMast.nOtherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGInvMast.cItNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItName' in table 'Gen_AGInvMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGInvMast.cItNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cTableName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGInvMast.cTableNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cTableName' in table 'Gen_AGInvMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGInvMast.cTableNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SalTotal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGInvMast.SalTotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalTotal' in table 'Gen_AGInvMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGInvMast.SalTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPayOn() As Short
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGInvMast.nPayOnColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPayOn' in table 'Gen_AGInvMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGInvMast.nPayOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cCreditNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGInvMast.cCreditNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cCreditNote' in table 'Gen_AGInvMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGInvMast.cCreditNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nInvCancel() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGInvMast.nInvCancelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nInvCancel' in table 'Gen_AGInvMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGInvMast.nInvCancelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nGross1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGInvMast.nGross1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nGross1' in table 'Gen_AGInvMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGInvMast.nGross1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDelivery() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGInvMast.nDeliveryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDelivery' in table 'Gen_AGInvMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGInvMast.nDeliveryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDeliDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGInvMast.nDeliDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDeliDate' in table 'Gen_AGInvMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGInvMast.nDeliDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nYSrNo() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGInvMast.nYSrNoColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nYSrNo' in table 'Gen_AGInvMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGInvMast.nYSrNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGInvMast.cPartyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyName' in table 'Gen_AGInvMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGInvMast.cPartyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cMobileNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGInvMast.cMobileNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cMobileNo' in table 'Gen_AGInvMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGInvMast.cMobileNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGInvMast.cEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cEmail' in table 'Gen_AGInvMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGInvMast.cEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cInvType() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGInvMast.cInvTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cInvType' in table 'Gen_AGInvMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGInvMast.cInvTypeColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RPT_UserLogRow
        Inherits Global.System.Data.DataRow
        
        Private tableRPT_UserLog As RPT_UserLogDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRPT_UserLog = CType(Me.Table,RPT_UserLogDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cUserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableRPT_UserLog.cUserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cUserName' in table 'RPT_UserLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRPT_UserLog.cUserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRPT_UserLog.dDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dDate' in table 'RPT_UserLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRPT_UserLog.dDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRPT_UserLog.nTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nType' in table 'RPT_UserLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRPT_UserLog.nTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nUserIDLog() As Long
            Get
                Return CType(Me(Me.tableRPT_UserLog.nUserIDLogColumn),Long)
            End Get
            Set
                Me(Me.tableRPT_UserLog.nUserIDLogColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _cType() As String
            Get
                Try 
                    Return CType(Me(Me.tableRPT_UserLog.cTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cType' in table 'RPT_UserLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRPT_UserLog.cTypeColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GenAGItemPrimary1Row
        Inherits Global.System.Data.DataRow
        
        Private tableGenAGItemPrimary1 As GenAGItemPrimary1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenAGItemPrimary1 = CType(Me.Table,GenAGItemPrimary1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItPrimaryCode() As Long
            Get
                Return CType(Me(Me.tableGenAGItemPrimary1.nItPrimaryCodeColumn),Long)
            End Get
            Set
                Me(Me.tableGenAGItemPrimary1.nItPrimaryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItPrimary() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemPrimary1.cItPrimaryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItPrimary' in table 'GenAGItemPrimary1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemPrimary1.cItPrimaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPrimarySImage() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemPrimary1.cPrimarySImageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPrimarySImage' in table 'GenAGItemPrimary1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemPrimary1.cPrimarySImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPrimaryBImage() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemPrimary1.cPrimaryBImageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPrimaryBImage' in table 'GenAGItemPrimary1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemPrimary1.cPrimaryBImageColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GenHSNRow
        Inherits Global.System.Data.DataRow
        
        Private tableGenHSN As GenHSNDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenHSN = CType(Me.Table,GenHSNDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Gen_AGInvDenomationRow
        Inherits Global.System.Data.DataRow
        
        Private tableGen_AGInvDenomation As Gen_AGInvDenomationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGen_AGInvDenomation = CType(Me.Table,Gen_AGInvDenomationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nInvDenomation() As Long
            Get
                Return CType(Me(Me.tableGen_AGInvDenomation.nInvDenomationColumn),Long)
            End Get
            Set
                Me(Me.tableGen_AGInvDenomation.nInvDenomationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nInvCode() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGInvDenomation.nInvCodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nInvCode' in table 'Gen_AGInvDenomation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGInvDenomation.nInvCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDenomation() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGInvDenomation.nDenomationColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDenomation' in table 'Gen_AGInvDenomation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGInvDenomation.nDenomationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nInOut() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGInvDenomation.nInOutColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nInOut' in table 'Gen_AGInvDenomation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGInvDenomation.nInOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_AGInvDenomation.nNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nNo' in table 'Gen_AGInvDenomation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_AGInvDenomation.nNoColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GenDenomationRow
        Inherits Global.System.Data.DataRow
        
        Private tableGenDenomation As GenDenomationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenDenomation = CType(Me.Table,GenDenomationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDenomation() As Long
            Get
                Return CType(Me(Me.tableGenDenomation.nDenomationColumn),Long)
            End Get
            Set
                Me(Me.tableGenDenomation.nDenomationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenDenomation.cDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cDesc' in table 'GenDenomation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenDenomation.cDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nAmt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenDenomation.nAmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nAmt' in table 'GenDenomation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenDenomation.nAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nActive() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenDenomation.nActiveColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nActive' in table 'GenDenomation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenDenomation.nActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSrNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenDenomation.nSrNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSrNo' in table 'GenDenomation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenDenomation.nSrNoColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GenDenomation_InRow
        Inherits Global.System.Data.DataRow
        
        Private tableGenDenomation_In As GenDenomation_InDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenDenomation_In = CType(Me.Table,GenDenomation_InDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDenomation() As Long
            Get
                Return CType(Me(Me.tableGenDenomation_In.nDenomationColumn),Long)
            End Get
            Set
                Me(Me.tableGenDenomation_In.nDenomationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenDenomation_In.cDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cDesc' in table 'GenDenomation_In' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenDenomation_In.cDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nAmt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenDenomation_In.nAmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nAmt' in table 'GenDenomation_In' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenDenomation_In.nAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nActive() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenDenomation_In.nActiveColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nActive' in table 'GenDenomation_In' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenDenomation_In.nActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSrNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenDenomation_In.nSrNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSrNo' in table 'GenDenomation_In' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenDenomation_In.nSrNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenDenomation_In.nNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nNo' in table 'GenDenomation_In' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenDenomation_In.nNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnNoNull() As Boolean
            Return Me.IsNull(Me.tableGenDenomation_In.nNoColumn)
        End Function
        
    End Class
    
End Class
