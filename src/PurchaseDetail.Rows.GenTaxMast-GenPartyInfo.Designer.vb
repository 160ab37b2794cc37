Option Strict Off
Option Explicit On

Partial Public Class PurchaseDetail
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GenTaxMastRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnTypeNull() As Boolean
            Return Me.IsNull(Me.tableGenTaxMast.nTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnTypeNull()
            Me(Me.tableGenTaxMast.nTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnIsOutStateNull() As Boolean
            Return Me.IsNull(Me.tableGenTaxMast.nIsOutStateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnIsOutStateNull()
            Me(Me.tableGenTaxMast.nIsOutStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnCreditAvailNull() As Boolean
            Return Me.IsNull(Me.tableGenTaxMast.nCreditAvailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnCreditAvailNull()
            Me(Me.tableGenTaxMast.nCreditAvailColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class GenTaxGroupMasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableGenTaxGroupMaster As GenTaxGroupMasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenTaxGroupMaster = CType(Me.Table,GenTaxGroupMasterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nUCode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenTaxGroupMaster.nUCodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nUCode' in table 'GenTaxGroupMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTaxGroupMaster.nUCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cGroupName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenTaxGroupMaster.cGroupNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cGroupName' in table 'GenTaxGroupMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTaxGroupMaster.cGroupNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDefPur() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenTaxGroupMaster.nDefPurColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDefPur' in table 'GenTaxGroupMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTaxGroupMaster.nDefPurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDefSal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenTaxGroupMaster.nDefSalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDefSal' in table 'GenTaxGroupMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTaxGroupMaster.nDefSalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDefSub() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenTaxGroupMaster.nDefSubColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDefSub' in table 'GenTaxGroupMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTaxGroupMaster.nDefSubColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnUCodeNull() As Boolean
            Return Me.IsNull(Me.tableGenTaxGroupMaster.nUCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnUCodeNull()
            Me(Me.tableGenTaxGroupMaster.nUCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscGroupNameNull() As Boolean
            Return Me.IsNull(Me.tableGenTaxGroupMaster.cGroupNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcGroupNameNull()
            Me(Me.tableGenTaxGroupMaster.cGroupNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnDefPurNull() As Boolean
            Return Me.IsNull(Me.tableGenTaxGroupMaster.nDefPurColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnDefPurNull()
            Me(Me.tableGenTaxGroupMaster.nDefPurColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnDefSalNull() As Boolean
            Return Me.IsNull(Me.tableGenTaxGroupMaster.nDefSalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnDefSalNull()
            Me(Me.tableGenTaxGroupMaster.nDefSalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnDefSubNull() As Boolean
            Return Me.IsNull(Me.tableGenTaxGroupMaster.nDefSubColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnDefSubNull()
            Me(Me.tableGenTaxGroupMaster.nDefSubColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class GenTaxGroupItemRow
        Inherits Global.System.Data.DataRow
        
        Private tableGenTaxGroupItem As GenTaxGroupItemDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenTaxGroupItem = CType(Me.Table,GenTaxGroupItemDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nUCode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenTaxGroupItem.nUCodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nUCode' in table 'GenTaxGroupItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTaxGroupItem.nUCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nMastcode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenTaxGroupItem.nMastcodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nMastcode' in table 'GenTaxGroupItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTaxGroupItem.nMastcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nTaxCode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenTaxGroupItem.nTaxCodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nTaxCode' in table 'GenTaxGroupItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTaxGroupItem.nTaxCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPer() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenTaxGroupItem.nPerColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPer' in table 'GenTaxGroupItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTaxGroupItem.nPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSrNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenTaxGroupItem.nSrNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSrNo' in table 'GenTaxGroupItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTaxGroupItem.nSrNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnUCodeNull() As Boolean
            Return Me.IsNull(Me.tableGenTaxGroupItem.nUCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnUCodeNull()
            Me(Me.tableGenTaxGroupItem.nUCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnMastcodeNull() As Boolean
            Return Me.IsNull(Me.tableGenTaxGroupItem.nMastcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnMastcodeNull()
            Me(Me.tableGenTaxGroupItem.nMastcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnTaxCodeNull() As Boolean
            Return Me.IsNull(Me.tableGenTaxGroupItem.nTaxCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnTaxCodeNull()
            Me(Me.tableGenTaxGroupItem.nTaxCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnPerNull() As Boolean
            Return Me.IsNull(Me.tableGenTaxGroupItem.nPerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnPerNull()
            Me(Me.tableGenTaxGroupItem.nPerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnSrNoNull() As Boolean
            Return Me.IsNull(Me.tableGenTaxGroupItem.nSrNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnSrNoNull()
            Me(Me.tableGenTaxGroupItem.nSrNoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GenPartyInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenPartyInfo = CType(Me.Table,GenPartyInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPartyCode() As Integer
            Get
                Return CType(Me(Me.tableGenPartyInfo.nPartyCodeColumn),Integer)
            End Get
            Set
                Me(Me.tableGenPartyInfo.nPartyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cPartyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyName' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cPartyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyAdd1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cPartyAdd1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyAdd1' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cPartyAdd1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyAdd2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cPartyAdd2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyAdd2' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cPartyAdd2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyAdd3() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cPartyAdd3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyAdd3' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cPartyAdd3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cPartyCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyCity' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cPartyCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyState() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cPartyStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyState' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cPartyStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyNation() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cPartyNationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyNation' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cPartyNationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyPin() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cPartyPinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyPin' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cPartyPinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyCST() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cPartyCSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyCST' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cPartyCSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyGST() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cPartyGSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyGST' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cPartyGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartySTD() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cPartySTDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartySTD' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cPartySTDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyTel1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cPartyTel1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyTel1' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cPartyTel1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyTel2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cPartyTel2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyTel2' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cPartyTel2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyTelR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cPartyTelR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyTelR1' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cPartyTelR1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
