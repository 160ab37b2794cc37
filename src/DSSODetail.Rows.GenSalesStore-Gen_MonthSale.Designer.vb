Option Strict Off
Option Explicit On

Partial Public Class DSSODetail
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GenSalesStoreRow
        Inherits Global.System.Data.DataRow
        
        Private tableGenSalesStore As GenSalesStoreDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nActive() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenSalesStore.nActiveColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nActive' in table 'GenSalesStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenSalesStore.nActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCompCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenSalesStore.nCompCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCompCode' in table 'GenSalesStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenSalesStore.nCompCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnSellStoreNull() As Boolean
            Return Me.IsNull(Me.tableGenSalesStore.nSellStoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnSellStoreNull()
            Me(Me.tableGenSalesStore.nSellStoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscSellStoreNameNull() As Boolean
            Return Me.IsNull(Me.tableGenSalesStore.cSellStoreNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcSellStoreNameNull()
            Me(Me.tableGenSalesStore.cSellStoreNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnActiveNull() As Boolean
            Return Me.IsNull(Me.tableGenSalesStore.nActiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnActiveNull()
            Me(Me.tableGenSalesStore.nActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnCompCodeNull() As Boolean
            Return Me.IsNull(Me.tableGenSalesStore.nCompCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnCompCodeNull()
            Me(Me.tableGenSalesStore.nCompCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class GenSalesStore1Row
        Inherits Global.System.Data.DataRow
        
        Private tableGenSalesStore1 As GenSalesStore1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenSalesStore1 = CType(Me.Table,GenSalesStore1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSellStore() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGenSalesStore1.nSellStoreColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSellStore' in table 'GenSalesStore1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenSalesStore1.nSellStoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cSellStoreName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenSalesStore1.cSellStoreNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cSellStoreName' in table 'GenSalesStore1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenSalesStore1.cSellStoreNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nActive() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenSalesStore1.nActiveColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nActive' in table 'GenSalesStore1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenSalesStore1.nActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCompCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenSalesStore1.nCompCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCompCode' in table 'GenSalesStore1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenSalesStore1.nCompCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nStk1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenSalesStore1.nStk1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nStk1' in table 'GenSalesStore1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenSalesStore1.nStk1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnSellStoreNull() As Boolean
            Return Me.IsNull(Me.tableGenSalesStore1.nSellStoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnSellStoreNull()
            Me(Me.tableGenSalesStore1.nSellStoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscSellStoreNameNull() As Boolean
            Return Me.IsNull(Me.tableGenSalesStore1.cSellStoreNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcSellStoreNameNull()
            Me(Me.tableGenSalesStore1.cSellStoreNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnActiveNull() As Boolean
            Return Me.IsNull(Me.tableGenSalesStore1.nActiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnActiveNull()
            Me(Me.tableGenSalesStore1.nActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnCompCodeNull() As Boolean
            Return Me.IsNull(Me.tableGenSalesStore1.nCompCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnCompCodeNull()
            Me(Me.tableGenSalesStore1.nCompCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnStk1Null() As Boolean
            Return Me.IsNull(Me.tableGenSalesStore1.nStk1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnStk1Null()
            Me(Me.tableGenSalesStore1.nStk1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Gen_MonthSaleRow
        Inherits Global.System.Data.DataRow
        
        Private tableGen_MonthSale As Gen_MonthSaleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGen_MonthSale = CType(Me.Table,Gen_MonthSaleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nRecNo() As Long
            Get
                Return CType(Me(Me.tableGen_MonthSale.nRecNoColumn),Long)
            End Get
            Set
                Me(Me.tableGen_MonthSale.nRecNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItCode() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale.nItCodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItCode' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale.nItCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale.cItDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItDesc' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale.cItDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale._1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '1' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale._1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDis1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale.nDis1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDis1' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale.nDis1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale._2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '2' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale._2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDis2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale.nDis2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDis2' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale.nDis2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale._3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '3' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale._3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDis3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale.nDis3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDis3' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale.nDis3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale._4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '4' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale._4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDis4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale.nDis4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDis4' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale.nDis4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale._5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '5' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale._5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDis5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale.nDis5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDis5' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale.nDis5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale._6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '6' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale._6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDis6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale.nDis6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDis6' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale.nDis6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale._7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '7' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale._7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDis7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale.nDis7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDis7' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale.nDis7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale._8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '8' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale._8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDis8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale.nDis8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDis8' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale.nDis8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale._9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '9' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale._9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDis9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale.nDis9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDis9' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale.nDis9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale._10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '10' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale._10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDis10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale.nDis10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDis10' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale.nDis10Column) = value
            End Set
        End Property
        
    End Class
    
End Class
