Option Strict Off
Option Explicit On

Partial Public Class DSSODetail
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GenDenomation_OutRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenDenomation_Out = CType(Me.Table,GenDenomation_OutDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenDenomation_Out.cDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cDesc' in table 'GenDenomation_Out' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenDenomation_Out.cDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nAmt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenDenomation_Out.nAmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nAmt' in table 'GenDenomation_Out' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenDenomation_Out.nAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nActive() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenDenomation_Out.nActiveColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nActive' in table 'GenDenomation_Out' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenDenomation_Out.nActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSrNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenDenomation_Out.nSrNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSrNo' in table 'GenDenomation_Out' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenDenomation_Out.nSrNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenDenomation_Out.nNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nNo' in table 'GenDenomation_Out' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenDenomation_Out.nNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDenomation() As Long
            Get
                Return CType(Me(Me.tableGenDenomation_Out.nDenomationColumn),Long)
            End Get
            Set
                Me(Me.tableGenDenomation_Out.nDenomationColumn) = value
            End Set
        End Property
        
    End Class
    
    Partial Public Class Rpt_PrintBillRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSGST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.nSGSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSGST' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.nSGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCGST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.nCGSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCGST' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.nCGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSGSTAmt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.nSGSTAmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSGSTAmt' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.nSGSTAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCGSTAmt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.nCGSTAmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCGSTAmt' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.nCGSTAmtColumn) = value
            End Set
        End Property
        
    End Class
    
    Partial Public Class Rpt_PrintSORow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRpt_PrintSO = CType(Me.Table,Rpt_PrintSODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nOrderItemCode() As Long
            Get
                Return CType(Me(Me.tableRpt_PrintSO.nOrderItemCodeColumn),Long)
            End Get
            Set
                Me(Me.tableRpt_PrintSO.nOrderItemCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nOrderCode() As Long
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintSO.nOrderCodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nOrderCode' in table 'Rpt_PrintSO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintSO.nOrderCodeColumn) = value
            End Set
        End Property
        
    End Class
    
    Partial Public Class GenAGItemMaster1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nLanding() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster1.nLandingColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nLanding' in table 'GenAGItemMaster1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster1.nLandingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster1.cItUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItUnit' in table 'GenAGItemMaster1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster1.cItUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster1.nQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nQty' in table 'GenAGItemMaster1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster1.nQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nTotal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster1.nTotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nTotal' in table 'GenAGItemMaster1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster1.nTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItPrimary() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster1.cItPrimaryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItPrimary' in table 'GenAGItemMaster1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster1.cItPrimaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cGrp1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster1.cGrp1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cGrp1' in table 'GenAGItemMaster1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster1.cGrp1Column) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Gen_HappyRow
        Inherits Global.System.Data.DataRow
        
        Private tableGen_Happy As Gen_HappyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGen_Happy = CType(Me.Table,Gen_HappyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nHappyCode() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGen_Happy.nHappyCodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nHappyCode' in table 'Gen_Happy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_Happy.nHappyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nFromDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGen_Happy.nFromDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nFromDate' in table 'Gen_Happy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_Happy.nFromDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nToDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGen_Happy.nToDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nToDate' in table 'Gen_Happy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_Happy.nToDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nFromdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGen_Happy.nFromdateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nFromdateTime' in table 'Gen_Happy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_Happy.nFromdateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nToDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGen_Happy.nToDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nToDateTime' in table 'Gen_Happy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_Happy.nToDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDiscCode() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGen_Happy.nDiscCodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDiscCode' in table 'Gen_Happy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_Happy.nDiscCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cTital() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_Happy.cTitalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cTital' in table 'Gen_Happy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_Happy.cTitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDiscount() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_Happy.nDiscountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDiscount' in table 'Gen_Happy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_Happy.nDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nActive() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_Happy.nActiveColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nActive' in table 'Gen_Happy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_Happy.nActiveColumn) = value
            End Set
        End Property
        
    End Class
    
    Partial Public Class Rpt_PrintBill_GrpRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRpt_PrintBill_Grp = CType(Me.Table,Rpt_PrintBill_GrpDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItName() As String
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.cItNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItName' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.cItNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.cItDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItDesc' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.cItDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.dDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dDate' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.dDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nIGSTAmt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.nIGSTAmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nIGSTAmt' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.nIGSTAmtColumn) = value
            End Set
        End Property
        
    End Class
    
    Partial Public Class GenSalesStoreRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenSalesStore = CType(Me.Table,GenSalesStoreDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSellStore() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGenSalesStore.nSellStoreColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSellStore' in table 'GenSalesStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenSalesStore.nSellStoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cSellStoreName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenSalesStore.cSellStoreNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cSellStoreName' in table 'GenSalesStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenSalesStore.cSellStoreNameColumn) = value
            End Set
        End Property
        
    End Class
    
    Partial Public Class Gen_MonthSaleRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDis30() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale.nDis30Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDis30' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale.nDis30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _31() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale._31Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '31' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale._31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDis31() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale.nDis31Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDis31' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale.nDis31Column) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RptTaxAmtRow
        Inherits Global.System.Data.DataRow
        
        Private tableRptTaxAmt As RptTaxAmtDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRptTaxAmt = CType(Me.Table,RptTaxAmtDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSGST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRptTaxAmt.nSGSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSGST' in table 'RptTaxAmt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptTaxAmt.nSGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCGST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRptTaxAmt.nCGSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCGST' in table 'RptTaxAmt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptTaxAmt.nCGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nIGST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRptTaxAmt.nIGSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nIGST' in table 'RptTaxAmt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptTaxAmt.nIGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSGSTAmt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRptTaxAmt.nSGSTAmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSGSTAmt' in table 'RptTaxAmt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptTaxAmt.nSGSTAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCGSTAmt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRptTaxAmt.nCGSTAmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCGSTAmt' in table 'RptTaxAmt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptTaxAmt.nCGSTAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nIGSTAmt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRptTaxAmt.nIGSTAmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nIGSTAmt' in table 'RptTaxAmt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptTaxAmt.nIGSTAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCess() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRptTaxAmt.nCessColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCess' in table 'RptTaxAmt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptTaxAmt.nCessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCessAmt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRptTaxAmt.nCessAmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCessAmt' in table 'RptTaxAmt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptTaxAmt.nCessAmtColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GenHSN1Row
        Inherits Global.System.Data.DataRow
        
        Private tableGenHSN1 As GenHSN1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenHSN1 = CType(Me.Table,GenHSN1DataTable)
        End Sub
        
    End Class
    
End Class
