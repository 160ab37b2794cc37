Option Strict Off
Option Explicit On

Partial Public Class DSSODetail
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Rpt_PrintBill_GrpRow
        Inherits Global.System.Data.DataRow
        
        Private tableRpt_PrintBill_Grp As Rpt_PrintBill_GrpDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nTableCode() As Long
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.nTableCodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nTableCode' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.nTableCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDisc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.nDiscColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDisc' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.nDiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nVat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.nVatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nVat' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.nVatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nAVat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.nAVatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nAVat' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.nAVatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nOhter() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.nOhterColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nOhter' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.nOhterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nInvItemCode() As Long
            Get
                Return CType(Me(Me.tableRpt_PrintBill_Grp.nInvItemCodeColumn),Long)
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.nInvItemCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nInvCode() As Long
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.nInvCodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nInvCode' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.nInvCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nOrderCode() As Long
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.nOrderCodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nOrderCode' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.nOrderCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItCode() As Long
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.nItCodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItCode' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.nItCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.nQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nQty' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.nQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPrint() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.nPrintColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPrint' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.nPrintColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.nRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nRate' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.nRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nStatus() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.nStatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nStatus' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.nStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDiscType() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.nDiscTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDiscType' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.nDiscTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nInvType() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.nInvTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nInvType' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.nInvTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nStax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.nStaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nStax' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.nStaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cCreditNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.cCreditNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cCreditNote' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.cCreditNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDel() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.nDelColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDel' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.nDelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItPrimary() As String
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.cItPrimaryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItPrimary' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.cItPrimaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItPrimaryCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.nItPrimaryCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItPrimaryCode' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.nItPrimaryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nInvCancel() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.nInvCancelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nInvCancel' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.nInvCancelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cHSNCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.cHSNCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cHSNCode' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.cHSNCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSGST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.nSGSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSGST' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.nSGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCGST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.nCGSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCGST' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.nCGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nIGST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.nIGSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nIGST' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.nIGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCess() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.nCessColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCess' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.nCessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nAFDRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.nAFDRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nAFDRate' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.nAFDRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.cPartyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyName' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.cPartyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cMobileNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.cMobileNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cMobileNo' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.cMobileNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.cEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cEmail' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.cEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nYSrNo() As Long
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.nYSrNoColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nYSrNo' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.nYSrNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDeposit() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.nDepositColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDeposit' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.nDepositColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCounterNo() As Long
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.nCounterNoColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCounterNo' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.nCounterNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cCompuName() As String
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.cCompuNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cCompuName' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.cCompuNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCGSTAmt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.nCGSTAmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCGSTAmt' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.nCGSTAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSGSTAmt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRpt_PrintBill_Grp.nSGSTAmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSGSTAmt' in table 'Rpt_PrintBill_Grp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRpt_PrintBill_Grp.nSGSTAmtColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
