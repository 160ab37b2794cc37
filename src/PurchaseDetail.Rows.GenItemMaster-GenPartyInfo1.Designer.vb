Partial Public Class PurchaseDetail
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GenItemMasterRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcItDescNull()
            Me(Me.tableGenItemMaster.cItDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnItPrimaryCodeNull() As Boolean
            Return Me.IsNull(Me.tableGenItemMaster.nItPrimaryCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnItPrimaryCodeNull()
            Me(Me.tableGenItemMaster.nItPrimaryCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscItImageNull() As Boolean
            Return Me.IsNull(Me.tableGenItemMaster.cItImageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcItImageNull()
            Me(Me.tableGenItemMaster.cItImageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscItImageBigNull() As Boolean
            Return Me.IsNull(Me.tableGenItemMaster.cItImageBigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcItImageBigNull()
            Me(Me.tableGenItemMaster.cItImageBigColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnPriceNull() As Boolean
            Return Me.IsNull(Me.tableGenItemMaster.nPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnPriceNull()
            Me(Me.tableGenItemMaster.nPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnLandingNull() As Boolean
            Return Me.IsNull(Me.tableGenItemMaster.nLandingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnLandingNull()
            Me(Me.tableGenItemMaster.nLandingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscItUnitNull() As Boolean
            Return Me.IsNull(Me.tableGenItemMaster.cItUnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcItUnitNull()
            Me(Me.tableGenItemMaster.cItUnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnQtyNull() As Boolean
            Return Me.IsNull(Me.tableGenItemMaster.nQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnQtyNull()
            Me(Me.tableGenItemMaster.nQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnRateNull() As Boolean
            Return Me.IsNull(Me.tableGenItemMaster.nRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnRateNull()
            Me(Me.tableGenItemMaster.nRateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GenPartyInfo1Row
        Inherits Global.System.Data.DataRow
        
        Private tableGenPartyInfo1 As GenPartyInfo1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenPartyInfo1 = CType(Me.Table,GenPartyInfo1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPartyCode() As Integer
            Get
                Return CType(Me(Me.tableGenPartyInfo1.nPartyCodeColumn),Integer)
            End Get
            Set
                Me(Me.tableGenPartyInfo1.nPartyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo1.cPartyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyName' in table 'GenPartyInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo1.cPartyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyAdd1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo1.cPartyAdd1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyAdd1' in table 'GenPartyInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo1.cPartyAdd1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyAdd2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo1.cPartyAdd2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyAdd2' in table 'GenPartyInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo1.cPartyAdd2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyAdd3() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo1.cPartyAdd3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyAdd3' in table 'GenPartyInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo1.cPartyAdd3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo1.cPartyCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyCity' in table 'GenPartyInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo1.cPartyCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyState() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo1.cPartyStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyState' in table 'GenPartyInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo1.cPartyStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyNation() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo1.cPartyNationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyNation' in table 'GenPartyInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo1.cPartyNationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyPin() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo1.cPartyPinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyPin' in table 'GenPartyInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo1.cPartyPinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyCST() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo1.cPartyCSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyCST' in table 'GenPartyInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo1.cPartyCSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyGST() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo1.cPartyGSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyGST' in table 'GenPartyInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo1.cPartyGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartySTD() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo1.cPartySTDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartySTD' in table 'GenPartyInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo1.cPartySTDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyTel1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo1.cPartyTel1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyTel1' in table 'GenPartyInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo1.cPartyTel1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyTel2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo1.cPartyTel2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyTel2' in table 'GenPartyInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo1.cPartyTel2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyTelR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo1.cPartyTelR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyTelR1' in table 'GenPartyInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo1.cPartyTelR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyTelR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo1.cPartyTelR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyTelR2' in table 'GenPartyInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo1.cPartyTelR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyMob1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo1.cPartyMob1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyMob1' in table 'GenPartyInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo1.cPartyMob1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyMob2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo1.cPartyMob2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyMob2' in table 'GenPartyInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo1.cPartyMob2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyFax() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo1.cPartyFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyFax' in table 'GenPartyInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo1.cPartyFaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyFax2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo1.cPartyFax2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyFax2' in table 'GenPartyInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo1.cPartyFax2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPartyType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo1.nPartyTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPartyType' in table 'GenPartyInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo1.nPartyTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPartyGrp1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo1.nPartyGrp1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPartyGrp1' in table 'GenPartyInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo1.nPartyGrp1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPartyGrp2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo1.nPartyGrp2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPartyGrp2' in table 'GenPartyInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo1.nPartyGrp2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyWeb() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo1.cPartyWebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyWeb' in table 'GenPartyInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo1.cPartyWebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartyMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo1.cPartyMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartyMail' in table 'GenPartyInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo1.cPartyMailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPartyCast() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo1.nPartyCastColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPartyCast' in table 'GenPartyInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo1.nPartyCastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cPartycomment() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo1.cPartycommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cPartycomment' in table 'GenPartyInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo1.cPartycommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDeact() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo1.nDeactColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDeact' in table 'GenPartyInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo1.nDeactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cVendorCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo1.cVendorCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cVendorCode' in table 'GenPartyInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo1.cVendorCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cShpAdd1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenPartyInfo1.cShpAdd1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cShpAdd1' in table 'GenPartyInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenPartyInfo1.cShpAdd1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
