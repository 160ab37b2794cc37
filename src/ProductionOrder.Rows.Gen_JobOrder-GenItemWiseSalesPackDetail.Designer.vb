Option Strict Off
Option Explicit On

Partial Public Class ProductionOrder
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Gen_JobOrderRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCompCode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_JobOrder.nCompCodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCompCode' in table 'Gen_JobOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_JobOrder.nCompCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nFactCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_JobOrder.nFactCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nFactCode' in table 'Gen_JobOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_JobOrder.nFactCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cComp_Srno() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_JobOrder.cComp_SrnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cComp_Srno' in table 'Gen_JobOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_JobOrder.cComp_SrnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nComp_Srno() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_JobOrder.nComp_SrnoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nComp_Srno' in table 'Gen_JobOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_JobOrder.nComp_SrnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_JobOrder.cItDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItDesc' in table 'Gen_JobOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_JobOrder.cItDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_JobOrder.cItUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItUnit' in table 'Gen_JobOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_JobOrder.cItUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItCode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_JobOrder.nItCodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItCode' in table 'Gen_JobOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_JobOrder.nItCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_JobOrder.nQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nQty' in table 'Gen_JobOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_JobOrder.nQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cSpecification() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_JobOrder.cSpecificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cSpecification' in table 'Gen_JobOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_JobOrder.cSpecificationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cSpecificationValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_JobOrder.cSpecificationValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cSpecificationValue' in table 'Gen_JobOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_JobOrder.cSpecificationValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nJobNo() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGen_JobOrder.nJobNoColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nJobNo' in table 'Gen_JobOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_JobOrder.nJobNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSrNo() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGen_JobOrder.nSrNoColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSrNo' in table 'Gen_JobOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_JobOrder.nSrNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_JobOrder.cPartyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyName' in table 'Gen_JobOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_JobOrder.cPartyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dDelDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGen_JobOrder.dDelDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dDelDate' in table 'Gen_JobOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_JobOrder.dDelDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cDesign() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_JobOrder.cDesignColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cDesign' in table 'Gen_JobOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_JobOrder.cDesignColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Gen_ProInw_PackQtyRow
        Inherits Global.System.Data.DataRow
        
        Private tableGen_ProInw_PackQty As Gen_ProInw_PackQtyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGen_ProInw_PackQty = CType(Me.Table,Gen_ProInw_PackQtyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nProInwPack() As Long
            Get
                Return CType(Me(Me.tableGen_ProInw_PackQty.nProInwPackColumn),Long)
            End Get
            Set
                Me(Me.tableGen_ProInw_PackQty.nProInwPackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItCode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_ProInw_PackQty.nItCodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItCode' in table 'Gen_ProInw_PackQty' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_ProInw_PackQty.nItCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItemPackCode() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGen_ProInw_PackQty.nItemPackCodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItemPackCode' in table 'Gen_ProInw_PackQty' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_ProInw_PackQty.nItemPackCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPackQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_ProInw_PackQty.nPackQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPackQty' in table 'Gen_ProInw_PackQty' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_ProInw_PackQty.nPackQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_ProInw_PackQty.nQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nQty' in table 'Gen_ProInw_PackQty' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_ProInw_PackQty.nQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSendQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_ProInw_PackQty.nSendQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSendQty' in table 'Gen_ProInw_PackQty' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_ProInw_PackQty.nSendQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nProInwNo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_ProInw_PackQty.nProInwNoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nProInwNo' in table 'Gen_ProInw_PackQty' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_ProInw_PackQty.nProInwNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPackName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_ProInw_PackQty.cPackNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPackName' in table 'Gen_ProInw_PackQty' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_ProInw_PackQty.cPackNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cSrNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_ProInw_PackQty.cSrNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cSrNo' in table 'Gen_ProInw_PackQty' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_ProInw_PackQty.cSrNoColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GenItemWiseSalesPackRow
        Inherits Global.System.Data.DataRow
        
        Private tableGenItemWiseSalesPack As GenItemWiseSalesPackDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenItemWiseSalesPack = CType(Me.Table,GenItemWiseSalesPackDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItemPackCode() As Long
            Get
                Return CType(Me(Me.tableGenItemWiseSalesPack.nItemPackCodeColumn),Long)
            End Get
            Set
                Me(Me.tableGenItemWiseSalesPack.nItemPackCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPackName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenItemWiseSalesPack.cPackNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPackName' in table 'GenItemWiseSalesPack' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemWiseSalesPack.cPackNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPackQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenItemWiseSalesPack.nPackQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPackQty' in table 'GenItemWiseSalesPack' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemWiseSalesPack.nPackQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSalesRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenItemWiseSalesPack.nSalesRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSalesRate' in table 'GenItemWiseSalesPack' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemWiseSalesPack.nSalesRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItCode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenItemWiseSalesPack.nItCodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItCode' in table 'GenItemWiseSalesPack' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemWiseSalesPack.nItCodeColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class GenItemWiseSalesPackDetailRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenItemWiseSalesPackDetail = CType(Me.Table,GenItemWiseSalesPackDetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItemPackBomCode() As Long
            Get
                Return CType(Me(Me.tableGenItemWiseSalesPackDetail.nItemPackBomCodeColumn),Long)
            End Get
            Set
                Me(Me.tableGenItemWiseSalesPackDetail.nItemPackBomCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItemPackCode() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGenItemWiseSalesPackDetail.nItemPackCodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItemPackCode' in table 'GenItemWiseSalesPackDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemWiseSalesPackDetail.nItemPackCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nMatCode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenItemWiseSalesPackDetail.nMatCodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nMatCode' in table 'GenItemWiseSalesPackDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemWiseSalesPackDetail.nMatCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenItemWiseSalesPackDetail.nQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nQty' in table 'GenItemWiseSalesPackDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemWiseSalesPackDetail.nQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPer() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenItemWiseSalesPackDetail.nPerColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPer' in table 'GenItemWiseSalesPackDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemWiseSalesPackDetail.nPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItCode() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGenItemWiseSalesPackDetail.nItCodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItCode' in table 'GenItemWiseSalesPackDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenItemWiseSalesPackDetail.nItCodeColumn) = value
            End Set
        End Property
    End Class
    
End Class
