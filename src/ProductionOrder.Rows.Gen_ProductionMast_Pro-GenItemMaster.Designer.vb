Option Strict Off
Option Explicit On

Partial Public Class ProductionOrder
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Gen_ProductionMast_ProRow
        Inherits Global.System.Data.DataRow
        
        Private tableGen_ProductionMast_Pro As Gen_ProductionMast_ProDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGen_ProductionMast_Pro.dDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dDate' in table 'Gen_ProductionMast_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_ProductionMast_Pro.dDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cRef_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_ProductionMast_Pro.cRef_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cRef_no' in table 'Gen_ProductionMast_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_ProductionMast_Pro.cRef_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cDel_Place() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_ProductionMast_Pro.cDel_PlaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cDel_Place' in table 'Gen_ProductionMast_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_ProductionMast_Pro.cDel_PlaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cComment() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_ProductionMast_Pro.cCommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cComment' in table 'Gen_ProductionMast_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_ProductionMast_Pro.cCommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCompCode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_ProductionMast_Pro.nCompCodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCompCode' in table 'Gen_ProductionMast_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_ProductionMast_Pro.nCompCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nFactCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_ProductionMast_Pro.nFactCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nFactCode' in table 'Gen_ProductionMast_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_ProductionMast_Pro.nFactCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nComp_Srno() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_ProductionMast_Pro.nComp_SrnoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nComp_Srno' in table 'Gen_ProductionMast_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_ProductionMast_Pro.nComp_SrnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cComp_Srno() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_ProductionMast_Pro.cComp_SrnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cComp_Srno' in table 'Gen_ProductionMast_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_ProductionMast_Pro.cComp_SrnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnUcodeNull() As Boolean
            Return Me.IsNull(Me.tableGen_ProductionMast_Pro.nUcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnUcodeNull()
            Me(Me.tableGen_ProductionMast_Pro.nUcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnQuat_noNull() As Boolean
            Return Me.IsNull(Me.tableGen_ProductionMast_Pro.nQuat_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnQuat_noNull()
            Me(Me.tableGen_ProductionMast_Pro.nQuat_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnInd_noNull() As Boolean
            Return Me.IsNull(Me.tableGen_ProductionMast_Pro.nInd_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnInd_noNull()
            Me(Me.tableGen_ProductionMast_Pro.nInd_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdDateNull() As Boolean
            Return Me.IsNull(Me.tableGen_ProductionMast_Pro.dDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdDateNull()
            Me(Me.tableGen_ProductionMast_Pro.dDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscRef_noNull() As Boolean
            Return Me.IsNull(Me.tableGen_ProductionMast_Pro.cRef_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcRef_noNull()
            Me(Me.tableGen_ProductionMast_Pro.cRef_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscDel_PlaceNull() As Boolean
            Return Me.IsNull(Me.tableGen_ProductionMast_Pro.cDel_PlaceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcDel_PlaceNull()
            Me(Me.tableGen_ProductionMast_Pro.cDel_PlaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscCommentNull() As Boolean
            Return Me.IsNull(Me.tableGen_ProductionMast_Pro.cCommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcCommentNull()
            Me(Me.tableGen_ProductionMast_Pro.cCommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnCompCodeNull() As Boolean
            Return Me.IsNull(Me.tableGen_ProductionMast_Pro.nCompCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnCompCodeNull()
            Me(Me.tableGen_ProductionMast_Pro.nCompCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnFactCodeNull() As Boolean
            Return Me.IsNull(Me.tableGen_ProductionMast_Pro.nFactCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnFactCodeNull()
            Me(Me.tableGen_ProductionMast_Pro.nFactCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnComp_SrnoNull() As Boolean
            Return Me.IsNull(Me.tableGen_ProductionMast_Pro.nComp_SrnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnComp_SrnoNull()
            Me(Me.tableGen_ProductionMast_Pro.nComp_SrnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscComp_SrnoNull() As Boolean
            Return Me.IsNull(Me.tableGen_ProductionMast_Pro.cComp_SrnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcComp_SrnoNull()
            Me(Me.tableGen_ProductionMast_Pro.cComp_SrnoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GenItemMasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableGenItemMaster As GenItemMasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenItemMaster = CType(Me.Table,GenItemMasterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItCode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster.nItCodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItCode' in table 'GenItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster.nItCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItemCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster.cItemCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItemCode' in table 'GenItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster.cItemCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster.cItDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItDesc' in table 'GenItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster.cItDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster.cItUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItUnit' in table 'GenItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster.cItUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItAltUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster.cItAltUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItAltUnit' in table 'GenItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster.cItAltUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fItFrac() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster.fItFracColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fItFrac' in table 'GenItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster.fItFracColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItClass() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster.nItClassColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItClass' in table 'GenItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster.nItClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster.nItTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItType' in table 'GenItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster.nItTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItBillGrp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster.nItBillGrpColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItBillGrp' in table 'GenItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster.nItBillGrpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItGrp1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster.nItGrp1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItGrp1' in table 'GenItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster.nItGrp1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItGrp2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster.nItGrp2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItGrp2' in table 'GenItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster.nItGrp2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItReciveTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster.nItReciveTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItReciveTime' in table 'GenItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster.nItReciveTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fItOpBal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster.fItOpBalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fItOpBal' in table 'GenItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster.fItOpBalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fItMinQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster.fItMinQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fItMinQty' in table 'GenItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster.fItMinQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fItMinOrd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster.fItMinOrdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fItMinOrd' in table 'GenItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster.fItMinOrdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItMAPUSU() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster.cItMAPUSUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItMAPUSU' in table 'GenItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster.cItMAPUSUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItComment() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster.cItCommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItComment' in table 'GenItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster.cItCommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _nPart_Inventory() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster._nPart_InventoryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPart/Inventory' in table 'GenItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster._nPart_InventoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItPurchaseCost() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster.nItPurchaseCostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItPurchaseCost' in table 'GenItemMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster.nItPurchaseCostColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
