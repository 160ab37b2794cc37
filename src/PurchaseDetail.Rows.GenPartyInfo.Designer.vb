Option Strict Off
Option Explicit On

Partial Public Class PurchaseDetail
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GenPartyInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableGenPartyInfo As GenPartyInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyTelR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cPartyTelR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyTelR2' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cPartyTelR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyMob1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cPartyMob1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyMob1' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cPartyMob1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyMob2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cPartyMob2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyMob2' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cPartyMob2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyFax() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cPartyFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyFax' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cPartyFaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyFax2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cPartyFax2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyFax2' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cPartyFax2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPartyType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.nPartyTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPartyType' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.nPartyTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPartyGrp1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.nPartyGrp1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPartyGrp1' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.nPartyGrp1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPartyGrp2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.nPartyGrp2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPartyGrp2' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.nPartyGrp2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyWeb() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cPartyWebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyWeb' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cPartyWebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cPartyMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyMail' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cPartyMailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPartyCast() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.nPartyCastColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPartyCast' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.nPartyCastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartycomment() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cPartycommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartycomment' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cPartycommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDeact() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.nDeactColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDeact' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.nDeactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cVendorCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cVendorCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cVendorCode' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cVendorCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cShpAdd1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cShpAdd1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cShpAdd1' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cShpAdd1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cShpAdd2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cShpAdd2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cShpAdd2' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cShpAdd2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cShpAdd3() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cShpAdd3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cShpAdd3' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cShpAdd3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cShpCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cShpCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cShpCity' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cShpCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cShpState() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cShpStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cShpState' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cShpStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cShpPinCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cShpPinCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cShpPinCode' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cShpPinCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cShpNation() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cShpNationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cShpNation' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cShpNationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cRegAdd1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cRegAdd1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cRegAdd1' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cRegAdd1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cRegadd2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cRegadd2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cRegadd2' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cRegadd2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cRegAdd3() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cRegAdd3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cRegAdd3' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cRegAdd3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cRegCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cRegCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cRegCity' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cRegCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cRegState() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cRegStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cRegState' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cRegStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cRegPinCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cRegPinCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cRegPinCode' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cRegPinCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cRegNation() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cRegNationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cRegNation' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cRegNationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cComm() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cCommColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cComm' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cRange() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo.cRangeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cRange' in table 'GenPartyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo.cRangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscPartyNameNull() As Boolean
            Return Me.IsNull(Me.tableGenPartyInfo.cPartyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcPartyNameNull()
            Me(Me.tableGenPartyInfo.cPartyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscPartyAdd1Null() As Boolean
            Return Me.IsNull(Me.tableGenPartyInfo.cPartyAdd1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcPartyAdd1Null()
            Me(Me.tableGenPartyInfo.cPartyAdd1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscPartyAdd2Null() As Boolean
            Return Me.IsNull(Me.tableGenPartyInfo.cPartyAdd2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcPartyAdd2Null()
            Me(Me.tableGenPartyInfo.cPartyAdd2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscPartyAdd3Null() As Boolean
            Return Me.IsNull(Me.tableGenPartyInfo.cPartyAdd3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcPartyAdd3Null()
            Me(Me.tableGenPartyInfo.cPartyAdd3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscPartyCityNull() As Boolean
            Return Me.IsNull(Me.tableGenPartyInfo.cPartyCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcPartyCityNull()
            Me(Me.tableGenPartyInfo.cPartyCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscPartyStateNull() As Boolean
            Return Me.IsNull(Me.tableGenPartyInfo.cPartyStateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcPartyStateNull()
            Me(Me.tableGenPartyInfo.cPartyStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscPartyNationNull() As Boolean
            Return Me.IsNull(Me.tableGenPartyInfo.cPartyNationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcPartyNationNull()
            Me(Me.tableGenPartyInfo.cPartyNationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscPartyPinNull() As Boolean
            Return Me.IsNull(Me.tableGenPartyInfo.cPartyPinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcPartyPinNull()
            Me(Me.tableGenPartyInfo.cPartyPinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscPartyCSTNull() As Boolean
            Return Me.IsNull(Me.tableGenPartyInfo.cPartyCSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcPartyCSTNull()
            Me(Me.tableGenPartyInfo.cPartyCSTColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
