Option Strict Off
Option Explicit On

Partial Public Class DSSODetail
    Inherits Global.System.Data.DataSet
    
    Public Class GenAGTable1Row
        Inherits Global.System.Data.DataRow
        
        Private tableGenAGTable1 As GenAGTable1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenAGTable1 = CType(Me.Table,GenAGTable1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nTableCode() As Long
            Get
                Return CType(Me(Me.tableGenAGTable1.nTableCodeColumn),Long)
            End Get
            Set
                Me(Me.tableGenAGTable1.nTableCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cTableName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenAGTable1.cTableNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cTableName' in table 'GenAGTable1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGTable1.cTableNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cUserId() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenAGTable1.cUserIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cUserId' in table 'GenAGTable1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGTable1.cUserIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenAGTable1.cPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPassword' in table 'GenAGTable1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGTable1.cPasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cImage() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenAGTable1.cImageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cImage' in table 'GenAGTable1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGTable1.cImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscTableNameNull() As Boolean
            Return Me.IsNull(Me.tableGenAGTable1.cTableNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcTableNameNull()
            Me(Me.tableGenAGTable1.cTableNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscUserIdNull() As Boolean
            Return Me.IsNull(Me.tableGenAGTable1.cUserIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcUserIdNull()
            Me(Me.tableGenAGTable1.cUserIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscPasswordNull() As Boolean
            Return Me.IsNull(Me.tableGenAGTable1.cPasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcPasswordNull()
            Me(Me.tableGenAGTable1.cPasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscImageNull() As Boolean
            Return Me.IsNull(Me.tableGenAGTable1.cImageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcImageNull()
            Me(Me.tableGenAGTable1.cImageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GenAGItemMasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableGenAGItemMaster As GenAGItemMasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenAGItemMaster = CType(Me.Table,GenAGItemMasterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItCode() As Long
            Get
                Return CType(Me(Me.tableGenAGItemMaster.nItCodeColumn),Long)
            End Get
            Set
                Me(Me.tableGenAGItemMaster.nItCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster.cItNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItName' in table 'GenAGItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster.cItNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster.cItDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItDesc' in table 'GenAGItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster.cItDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItPrimaryCode() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster.nItPrimaryCodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItPrimaryCode' in table 'GenAGItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster.nItPrimaryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItImage() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster.cItImageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItImage' in table 'GenAGItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster.cItImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItImageBig() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster.cItImageBigColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItImageBig' in table 'GenAGItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster.cItImageBigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPrice() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster.nPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPrice' in table 'GenAGItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster.nPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nLanding() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster.nLandingColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nLanding' in table 'GenAGItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster.nLandingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster.cItUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItUnit' in table 'GenAGItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster.cItUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItGrp1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster.nItGrp1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItGrp1' in table 'GenAGItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster.nItGrp1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cHSNCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster.cHSNCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cHSNCode' in table 'GenAGItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster.cHSNCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSGST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster.nSGSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSGST' in table 'GenAGItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster.nSGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCGST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster.nCGSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCGST' in table 'GenAGItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster.nCGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nIGST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster.nIGSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nIGST' in table 'GenAGItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster.nIGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCess() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster.nCessColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCess' in table 'GenAGItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster.nCessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nMOQ() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster.nMOQColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nMOQ' in table 'GenAGItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster.nMOQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nMinQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster.nMinQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nMinQty' in table 'GenAGItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster.nMinQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nACSGST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster.nACSGSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nACSGST' in table 'GenAGItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster.nACSGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nACCGST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster.nACCGSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nACCGST' in table 'GenAGItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster.nACCGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nACCess() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster.nACCessColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nACCess' in table 'GenAGItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster.nACCessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nRaw() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster.nRawColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nRaw' in table 'GenAGItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster.nRawColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDisc1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster.nDisc1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDisc1' in table 'GenAGItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster.nDisc1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDay1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster.nDay1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDay1' in table 'GenAGItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster.nDay1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDeposit() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster.nDepositColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDeposit' in table 'GenAGItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster.nDepositColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscItNameNull() As Boolean
            Return Me.IsNull(Me.tableGenAGItemMaster.cItNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcItNameNull()
            Me(Me.tableGenAGItemMaster.cItNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscItDescNull() As Boolean
            Return Me.IsNull(Me.tableGenAGItemMaster.cItDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcItDescNull()
            Me(Me.tableGenAGItemMaster.cItDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnItPrimaryCodeNull() As Boolean
            Return Me.IsNull(Me.tableGenAGItemMaster.nItPrimaryCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnItPrimaryCodeNull()
            Me(Me.tableGenAGItemMaster.nItPrimaryCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscItImageNull() As Boolean
            Return Me.IsNull(Me.tableGenAGItemMaster.cItImageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcItImageNull()
            Me(Me.tableGenAGItemMaster.cItImageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscItImageBigNull() As Boolean
            Return Me.IsNull(Me.tableGenAGItemMaster.cItImageBigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcItImageBigNull()
            Me(Me.tableGenAGItemMaster.cItImageBigColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnPriceNull() As Boolean
            Return Me.IsNull(Me.tableGenAGItemMaster.nPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnPriceNull()
            Me(Me.tableGenAGItemMaster.nPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnLandingNull() As Boolean
            Return Me.IsNull(Me.tableGenAGItemMaster.nLandingColumn)
        End Function
        
    End Class
    
End Class
