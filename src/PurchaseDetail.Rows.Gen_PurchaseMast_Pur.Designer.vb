Option Strict Off
Option Explicit On

Partial Public Class PurchaseDetail
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Gen_PurchaseMast_PurRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nExciseper() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.nExciseperColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nExciseper' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.nExciseperColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSalesTaxNo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.nSalesTaxNoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSalesTaxNo' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.nSalesTaxNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSalesTaxParameter() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.nSalesTaxParameterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSalesTaxParameter' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.nSalesTaxParameterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSalesTaxPer() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.nSalesTaxPerColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSalesTaxPer' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.nSalesTaxPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSalesTaxAmt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.nSalesTaxAmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSalesTaxAmt' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.nSalesTaxAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDiscParameter() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.nDiscParameterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDiscParameter' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.nDiscParameterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDiscPer() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.nDiscPerColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDiscPer' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.nDiscPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDiscAmt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.nDiscAmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDiscAmt' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.nDiscAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPackingParameter() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.nPackingParameterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPackingParameter' in table 'Gen_PurchaseMast_Pur' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.nPackingParameterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPackingAmt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.nPackingAmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPackingAmt' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.nPackingAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPackingPer() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.nPackingPerColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPackingPer' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.nPackingPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSurchargeParameter() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.nSurchargeParameterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSurchargeParameter' in table 'Gen_PurchaseMast_Pur' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.nSurchargeParameterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSurcharge() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.nSurchargeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSurcharge' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.nSurchargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSurchargeAmt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.nSurchargeAmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSurchargeAmt' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.nSurchargeAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nTransportParameter() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.nTransportParameterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nTransportParameter' in table 'Gen_PurchaseMast_Pur' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.nTransportParameterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nTransportAmt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.nTransportAmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nTransportAmt' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.nTransportAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nTransportPer() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.nTransportPerColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nTransportPer' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.nTransportPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cDel_Place() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.cDel_PlaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cDel_Place' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.cDel_PlaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nValidity() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.nValidityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nValidity' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.nValidityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cComment() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.cCommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cComment' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.cCommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCompCode() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.nCompCodeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCompCode' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.nCompCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nComp_Srno() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.nComp_SrnoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nComp_Srno' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.nComp_SrnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cComp_Srno() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.cComp_SrnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cComp_Srno' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.cComp_SrnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cTrnThrough() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.cTrnThroughColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cTrnThrough' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.cTrnThroughColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPayDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.nPayDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPayDays' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.nPayDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPayMode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.nPayModeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPayMode' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.nPayModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPONO() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.cPONOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPONO' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.cPONOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dPODate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.dPODateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dPODate' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.dPODateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nAmendOrder() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.nAmendOrderColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nAmendOrder' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.nAmendOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cDeliverySchedule() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.cDeliveryScheduleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cDeliverySchedule' in table 'Gen_PurchaseMast_Pur' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.cDeliveryScheduleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPkgInst() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.cPkgInstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPkgInst' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.cPkgInstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cGuaranetee() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.cGuaraneteeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cGuaranetee' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.cGuaraneteeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cInspection() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.cInspectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cInspection' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.cInspectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cEnclosures() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.cEnclosuresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cEnclosures' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.cEnclosuresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cInspectionInst() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_PurchaseMast_Pur.cInspectionInstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cInspectionInst' in table 'Gen_PurchaseMast_Pur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_PurchaseMast_Pur.cInspectionInstColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
