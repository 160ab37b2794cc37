Option Strict Off
Option Explicit On

Partial Public Class ProductionOrder
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Gen_MatInfo_ShortageRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nProceeCode() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Shortage.nProceeCodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nProceeCode' in table 'Gen_MatInfo_Shortage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Shortage.nProceeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nShortageFor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MatInfo_Shortage.nShortageForColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nShortageFor' in table 'Gen_MatInfo_Shortage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MatInfo_Shortage.nShortageForColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GenItemMaster_AlterNameRow
        Inherits Global.System.Data.DataRow
        
        Private tableGenItemMaster_AlterName As GenItemMaster_AlterNameDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenItemMaster_AlterName = CType(Me.Table,GenItemMaster_AlterNameDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItCode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster_AlterName.nItCodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItCode' in table 'GenItemMaster_AlterName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster_AlterName.nItCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItemCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster_AlterName.cItemCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItemCode' in table 'GenItemMaster_AlterName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster_AlterName.cItemCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster_AlterName.cItDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItDesc' in table 'GenItemMaster_AlterName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster_AlterName.cItDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster_AlterName.cItUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItUnit' in table 'GenItemMaster_AlterName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster_AlterName.cItUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItAltUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster_AlterName.cItAltUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItAltUnit' in table 'GenItemMaster_AlterName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster_AlterName.cItAltUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fItFrac() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster_AlterName.fItFracColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fItFrac' in table 'GenItemMaster_AlterName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster_AlterName.fItFracColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItClass() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster_AlterName.nItClassColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItClass' in table 'GenItemMaster_AlterName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster_AlterName.nItClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster_AlterName.nItTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItType' in table 'GenItemMaster_AlterName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster_AlterName.nItTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItBillGrp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster_AlterName.nItBillGrpColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItBillGrp' in table 'GenItemMaster_AlterName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster_AlterName.nItBillGrpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItGrp1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster_AlterName.nItGrp1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItGrp1' in table 'GenItemMaster_AlterName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster_AlterName.nItGrp1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItGrp2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster_AlterName.nItGrp2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItGrp2' in table 'GenItemMaster_AlterName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster_AlterName.nItGrp2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItReciveTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster_AlterName.nItReciveTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItReciveTime' in table 'GenItemMaster_AlterName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster_AlterName.nItReciveTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fItOpBal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster_AlterName.fItOpBalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fItOpBal' in table 'GenItemMaster_AlterName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster_AlterName.fItOpBalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fItMinQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster_AlterName.fItMinQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fItMinQty' in table 'GenItemMaster_AlterName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster_AlterName.fItMinQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fItMinOrd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster_AlterName.fItMinOrdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fItMinOrd' in table 'GenItemMaster_AlterName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster_AlterName.fItMinOrdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItMAPUSU() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster_AlterName.cItMAPUSUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItMAPUSU' in table 'GenItemMaster_AlterName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster_AlterName.cItMAPUSUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItComment() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster_AlterName.cItCommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItComment' in table 'GenItemMaster_AlterName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster_AlterName.cItCommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _nPart_Inventory() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster_AlterName._nPart_InventoryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPart/Inventory' in table 'GenItemMaster_AlterName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster_AlterName._nPart_InventoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItPurchaseCost() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster_AlterName.nItPurchaseCostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItPurchaseCost' in table 'GenItemMaster_AlterName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster_AlterName.nItPurchaseCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCostingGrp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster_AlterName.nCostingGrpColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCostingGrp' in table 'GenItemMaster_AlterName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster_AlterName.nCostingGrpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nTaxGrp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster_AlterName.nTaxGrpColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nTaxGrp' in table 'GenItemMaster_AlterName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster_AlterName.nTaxGrpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nAfterTaxBasePrice() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster_AlterName.nAfterTaxBasePriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nAfterTaxBasePrice' in table 'GenItemMaster_AlterName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster_AlterName.nAfterTaxBasePriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nTotalReq() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster_AlterName.nTotalReqColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nTotalReq' in table 'GenItemMaster_AlterName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster_AlterName.nTotalReqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nStk() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster_AlterName.nStkColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nStk' in table 'GenItemMaster_AlterName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster_AlterName.nStkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nIssue() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster_AlterName.nIssueColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nIssue' in table 'GenItemMaster_AlterName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster_AlterName.nIssueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPerQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenItemMaster_AlterName.nPerQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPerQty' in table 'GenItemMaster_AlterName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemMaster_AlterName.nPerQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnStkNull() As Boolean
            Return Me.IsNull(Me.tableGenItemMaster_AlterName.nStkColumn)
        End Function
    End Class
    
    Partial Public Class RPT_Consumtion_PACK_ALL1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRPT_Consumtion_PACK_ALL1 = CType(Me.Table,RPT_Consumtion_PACK_ALL1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MatItem() As String
            Get
                Try 
                    Return CType(Me(Me.tableRPT_Consumtion_PACK_ALL1.MatItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatItem' in table 'RPT_Consumtion_PACK_ALL1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRPT_Consumtion_PACK_ALL1.MatItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MainItem() As String
            Get
                Try 
                    Return CType(Me(Me.tableRPT_Consumtion_PACK_ALL1.MainItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MainItem' in table 'RPT_Consumtion_PACK_ALL1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRPT_Consumtion_PACK_ALL1.MainItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRPT_Consumtion_PACK_ALL1.dDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dDate' in table 'RPT_Consumtion_PACK_ALL1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRPT_Consumtion_PACK_ALL1.dDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class Gen_AccessMatIssuePro_ItemRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Gen_AccessMatIssuePro_ItemRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Gen_AccessMatIssuePro_ItemRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As Gen_AccessMatIssuePro_ItemRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
