Option Strict Off
Option Explicit On

Partial Public Class DSSODetail
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GenDenomation_OutRow
        Inherits Global.System.Data.DataRow
        
        Private tableGenDenomation_Out As GenDenomation_OutDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscDescNull() As Boolean
            Return Me.IsNull(Me.tableGenDenomation_Out.cDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcDescNull()
            Me(Me.tableGenDenomation_Out.cDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnAmtNull() As Boolean
            Return Me.IsNull(Me.tableGenDenomation_Out.nAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnAmtNull()
            Me(Me.tableGenDenomation_Out.nAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnActiveNull() As Boolean
            Return Me.IsNull(Me.tableGenDenomation_Out.nActiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnActiveNull()
            Me(Me.tableGenDenomation_Out.nActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnSrNoNull() As Boolean
            Return Me.IsNull(Me.tableGenDenomation_Out.nSrNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnSrNoNull()
            Me(Me.tableGenDenomation_Out.nSrNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnNoNull() As Boolean
            Return Me.IsNull(Me.tableGenDenomation_Out.nNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnNoNull()
            Me(Me.tableGenDenomation_Out.nNoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Rpt_PrintBillRow
        Inherits Global.System.Data.DataRow
        
        Private tableRpt_PrintBill As Rpt_PrintBillDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRpt_PrintBill = CType(Me.Table,Rpt_PrintBillDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItName() As String
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.cItNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItName' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.cItNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.cItDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItDesc' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.cItDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.dDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dDate' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.dDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nTableCode() As Long
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.nTableCodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nTableCode' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.nTableCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDisc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.nDiscColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDisc' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.nDiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nVat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.nVatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nVat' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.nVatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nAVat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.nAVatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nAVat' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.nAVatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nOhter() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.nOhterColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nOhter' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.nOhterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nInvItemCode() As Long
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.nInvItemCodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nInvItemCode' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.nInvItemCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nInvCode() As Long
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.nInvCodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nInvCode' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.nInvCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nOrderCode() As Long
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.nOrderCodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nOrderCode' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.nOrderCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItCode() As Long
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.nItCodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItCode' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.nItCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.nQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nQty' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.nQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPrint() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.nPrintColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPrint' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.nPrintColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.nRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nRate' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.nRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nStatus() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.nStatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nStatus' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.nStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDiscType() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.nDiscTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDiscType' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.nDiscTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nInvType() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.nInvTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nInvType' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.nInvTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nStax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.nStaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nStax' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.nStaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cCreditNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.cCreditNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cCreditNote' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.cCreditNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDel() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.nDelColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDel' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.nDelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nInvCancel() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.nInvCancelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nInvCancel' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.nInvCancelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItPrimaryCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.nItPrimaryCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItPrimaryCode' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.nItPrimaryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItGrp1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.nItGrp1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItGrp1' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.nItGrp1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ndDay() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.ndDayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ndDay' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.ndDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nTot() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.nTotColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nTot' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.nTotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nYSrNo() As Long
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.nYSrNoColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nYSrNo' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.nYSrNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.cPartyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyName' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.cPartyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cMobileNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.cMobileNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cMobileNo' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.cMobileNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.cEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cEmail' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.cEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCounterNo() As Long
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.nCounterNoColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCounterNo' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.nCounterNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cCompuName() As String
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.cCompuNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cCompuName' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.cCompuNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDiscA() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill.nDiscAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDiscA' in table 'Rpt_PrintBill' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill.nDiscAColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
