Option Strict Off
Option Explicit On

Partial Public Class ProductionOrder
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GenGodownRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenGodown.cCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cCity' in table 'GenGodown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenGodown.cCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cState() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenGodown.cStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cState' in table 'GenGodown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenGodown.cStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cNation() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenGodown.cNationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cNation' in table 'GenGodown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenGodown.cNationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPinCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenGodown.cPinCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPinCode' in table 'GenGodown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenGodown.cPinCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnUCodeNull() As Boolean
            Return Me.IsNull(Me.tableGenGodown.nUCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnUCodeNull()
            Me(Me.tableGenGodown.nUCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnCompCodeNull() As Boolean
            Return Me.IsNull(Me.tableGenGodown.nCompCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnCompCodeNull()
            Me(Me.tableGenGodown.nCompCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscGodownNameNull() As Boolean
            Return Me.IsNull(Me.tableGenGodown.cGodownNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcGodownNameNull()
            Me(Me.tableGenGodown.cGodownNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscAdd1Null() As Boolean
            Return Me.IsNull(Me.tableGenGodown.cAdd1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcAdd1Null()
            Me(Me.tableGenGodown.cAdd1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscAdd2Null() As Boolean
            Return Me.IsNull(Me.tableGenGodown.cAdd2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcAdd2Null()
            Me(Me.tableGenGodown.cAdd2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscAdd3Null() As Boolean
            Return Me.IsNull(Me.tableGenGodown.cAdd3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcAdd3Null()
            Me(Me.tableGenGodown.cAdd3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscPh1Null() As Boolean
            Return Me.IsNull(Me.tableGenGodown.cPh1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcPh1Null()
            Me(Me.tableGenGodown.cPh1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscCityNull() As Boolean
            Return Me.IsNull(Me.tableGenGodown.cCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcCityNull()
            Me(Me.tableGenGodown.cCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscStateNull() As Boolean
            Return Me.IsNull(Me.tableGenGodown.cStateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcStateNull()
            Me(Me.tableGenGodown.cStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscNationNull() As Boolean
            Return Me.IsNull(Me.tableGenGodown.cNationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcNationNull()
            Me(Me.tableGenGodown.cNationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscPinCodeNull() As Boolean
            Return Me.IsNull(Me.tableGenGodown.cPinCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcPinCodeNull()
            Me(Me.tableGenGodown.cPinCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class GenReckMasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableGenReckMaster As GenReckMasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenReckMaster = CType(Me.Table,GenReckMasterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nUcode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenReckMaster.nUcodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nUcode' in table 'GenReckMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenReckMaster.nUcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nGodownCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenReckMaster.nGodownCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nGodownCode' in table 'GenReckMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenReckMaster.nGodownCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cRackName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenReckMaster.cRackNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cRackName' in table 'GenReckMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenReckMaster.cRackNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnUcodeNull() As Boolean
            Return Me.IsNull(Me.tableGenReckMaster.nUcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnUcodeNull()
            Me(Me.tableGenReckMaster.nUcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnGodownCodeNull() As Boolean
            Return Me.IsNull(Me.tableGenReckMaster.nGodownCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnGodownCodeNull()
            Me(Me.tableGenReckMaster.nGodownCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscRackNameNull() As Boolean
            Return Me.IsNull(Me.tableGenReckMaster.cRackNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcRackNameNull()
            Me(Me.tableGenReckMaster.cRackNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class Rpt_ProductionOrder_SingleRow
        Inherits Global.System.Data.DataRow
        
        Private tableRpt_ProductionOrder_Single As Rpt_ProductionOrder_SingleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRpt_ProductionOrder_Single = CType(Me.Table,Rpt_ProductionOrder_SingleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nUcode() As Double
            Get
                Return CType(Me(Me.tableRpt_ProductionOrder_Single.nUcodeColumn),Double)
            End Get
            Set
                Me(Me.tableRpt_ProductionOrder_Single.nUcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRpt_ProductionOrder_Single.dDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dDate' in table 'Rpt_ProductionOrder_Single' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_ProductionOrder_Single.dDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cRef_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableRpt_ProductionOrder_Single.cRef_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cRef_no' in table 'Rpt_ProductionOrder_Single' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_ProductionOrder_Single.cRef_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nComp_Srno() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_ProductionOrder_Single.nComp_SrnoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nComp_Srno' in table 'Rpt_ProductionOrder_Single' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_ProductionOrder_Single.nComp_SrnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItCode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_ProductionOrder_Single.nItCodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItCode' in table 'Rpt_ProductionOrder_Single' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_ProductionOrder_Single.nItCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nIt_MCode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_ProductionOrder_Single.nIt_MCodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nIt_MCode' in table 'Rpt_ProductionOrder_Single' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_ProductionOrder_Single.nIt_MCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_ProductionOrder_Single.nQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nQty' in table 'Rpt_ProductionOrder_Single' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_ProductionOrder_Single.nQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MastQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_ProductionOrder_Single.MastQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MastQty' in table 'Rpt_ProductionOrder_Single' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_ProductionOrder_Single.MastQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableRpt_ProductionOrder_Single.cItDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItDesc' in table 'Rpt_ProductionOrder_Single' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_ProductionOrder_Single.cItDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableRpt_ProductionOrder_Single.cItUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItUnit' in table 'Rpt_ProductionOrder_Single' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_ProductionOrder_Single.cItUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MastItDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableRpt_ProductionOrder_Single.MastItDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MastItDesc' in table 'Rpt_ProductionOrder_Single' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_ProductionOrder_Single.MastItDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MastItUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableRpt_ProductionOrder_Single.MastItUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MastItUnit' in table 'Rpt_ProductionOrder_Single' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_ProductionOrder_Single.MastItUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cFactName() As String
            Get
                Try 
                    Return CType(Me(Me.tableRpt_ProductionOrder_Single.cFactNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cFactName' in table 'Rpt_ProductionOrder_Single' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_ProductionOrder_Single.cFactNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IndSrno() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_ProductionOrder_Single.IndSrnoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IndSrno' in table 'Rpt_ProductionOrder_Single' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_ProductionOrder_Single.IndSrnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItemCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableRpt_ProductionOrder_Single.cItemCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItemCode' in table 'Rpt_ProductionOrder_Single' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_ProductionOrder_Single.cItemCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cGrade() As String
            Get
                Try 
                    Return CType(Me(Me.tableRpt_ProductionOrder_Single.cGradeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cGrade' in table 'Rpt_ProductionOrder_Single' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_ProductionOrder_Single.cGradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cRack() As String
            Get
                Try 
                    Return CType(Me(Me.tableRpt_ProductionOrder_Single.cRackColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cRack' in table 'Rpt_ProductionOrder_Single' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_ProductionOrder_Single.cRackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cComment() As String
            Get
                Try 
                    Return CType(Me(Me.tableRpt_ProductionOrder_Single.cCommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cComment' in table 'Rpt_ProductionOrder_Single' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_ProductionOrder_Single.cCommentColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
