Option Strict Off
Option Explicit On

Partial Public Class DSSODetail
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Gen_MonthSaleRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _11() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale._11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '11' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale._11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDis11() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale.nDis11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDis11' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale.nDis11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale._12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '12' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale._12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDis12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale.nDis12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDis12' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale.nDis12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _13() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale._13Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '13' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale._13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDis13() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale.nDis13Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDis13' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale.nDis13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _14() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale._14Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '14' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale._14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDis14() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale.nDis14Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDis14' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale.nDis14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _15() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale._15Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '15' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale._15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDis15() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale.nDis15Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDis15' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale.nDis15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _16() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale._16Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '16' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale._16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDis16() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale.nDis16Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDis16' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale.nDis16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _17() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale._17Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '17' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale._17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDis17() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale.nDis17Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDis17' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale.nDis17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _18() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale._18Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '18' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale._18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDis18() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale.nDis18Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDis18' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale.nDis18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _19() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale._19Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '19' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale._19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDis19() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale.nDis19Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDis19' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale.nDis19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _20() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale._20Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '20' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale._20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDis20() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale.nDis20Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDis20' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale.nDis20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _21() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale._21Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '21' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale._21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDis21() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale.nDis21Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDis21' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale.nDis21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _22() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale._22Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '22' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale._22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDis22() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale.nDis22Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDis22' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale.nDis22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _23() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale._23Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '23' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale._23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDis23() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale.nDis23Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDis23' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale.nDis23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _24() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale._24Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '24' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale._24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDis24() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale.nDis24Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDis24' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale.nDis24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _25() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale._25Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '25' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale._25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDis25() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale.nDis25Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDis25' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale.nDis25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _26() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale._26Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '26' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale._26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDis26() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale.nDis26Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDis26' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale.nDis26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _27() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale._27Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '27' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale._27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDis27() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale.nDis27Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDis27' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale.nDis27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _28() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale._28Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '28' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale._28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDis28() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale.nDis28Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDis28' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale.nDis28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _29() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale._29Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '29' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale._29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDis29() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale.nDis29Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDis29' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale.nDis29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _30() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_MonthSale._30Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '30' in table 'Gen_MonthSale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_MonthSale._30Column) = value
            End Set
        End Property
        
    End Class
    
End Class
