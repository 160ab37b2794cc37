Option Strict Off
Option Explicit On

Partial Public Class DSMaterialManagement
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class GenTortaLio_MatIssueDataTable
        Inherits Global.System.Data.TypedTableBase(Of GenTortaLio_MatIssueRow)
        
        Private columnnIssueCode As Global.System.Data.DataColumn
        
        Private columndIssueDate As Global.System.Data.DataColumn
        
        Private columnnItCode As Global.System.Data.DataColumn
        
        Private columncReson As Global.System.Data.DataColumn
        
        Private columnnQty As Global.System.Data.DataColumn
        
        Private columnnSellStore As Global.System.Data.DataColumn
        
        Private columnnCompCode As Global.System.Data.DataColumn
        
        Private columnnUserID As Global.System.Data.DataColumn
        
        Private columnnForStore As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GenTortaLio_MatIssue"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dIssueDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndIssueDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nSellStoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnSellStore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nCompCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCompCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nForStoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnForStore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GenTortaLio_MatIssueRow
            Get
                Return CType(Me.Rows(index),GenTortaLio_MatIssueRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GenTortaLio_MatIssueRowChanging As GenTortaLio_MatIssueRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GenTortaLio_MatIssueRowChanged As GenTortaLio_MatIssueRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GenTortaLio_MatIssueRowDeleting As GenTortaLio_MatIssueRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GenTortaLio_MatIssueRowDeleted As GenTortaLio_MatIssueRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnIssueCode = MyBase.Columns("nIssueCode")
            Me.columndIssueDate = MyBase.Columns("dIssueDate")
            Me.columnnItCode = MyBase.Columns("nItCode")
            Me.columncReson = MyBase.Columns("cReson")
            Me.columnnQty = MyBase.Columns("nQty")
            Me.columnnSellStore = MyBase.Columns("nSellStore")
            Me.columnnCompCode = MyBase.Columns("nCompCode")
            Me.columnnUserID = MyBase.Columns("nUserID")
            Me.columnnForStore = MyBase.Columns("nForStore")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnIssueCode = New Global.System.Data.DataColumn("nIssueCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnIssueCode)
            Me.columndIssueDate = New Global.System.Data.DataColumn("dIssueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndIssueDate)
            Me.columnnItCode = New Global.System.Data.DataColumn("nItCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnItCode)
            Me.columncReson = New Global.System.Data.DataColumn("cReson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncReson)
            Me.columnnQty = New Global.System.Data.DataColumn("nQty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnQty)
            Me.columnnSellStore = New Global.System.Data.DataColumn("nSellStore", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnSellStore)
            Me.columnnCompCode = New Global.System.Data.DataColumn("nCompCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCompCode)
            Me.columnnUserID = New Global.System.Data.DataColumn("nUserID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnUserID)
            Me.columnnForStore = New Global.System.Data.DataColumn("nForStore", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnForStore)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnIssueCode}, true))
            Me.columnnIssueCode.AutoIncrement = true
            Me.columnnIssueCode.AutoIncrementSeed = -1
            Me.columnnIssueCode.AutoIncrementStep = -1
            Me.columnnIssueCode.AllowDBNull = false
            Me.columnnIssueCode.ReadOnly = true
            Me.columnnIssueCode.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GenTortaLio_MatIssueRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GenTortaLio_MatIssueRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GenTortaLio_MatIssueRowChangedEvent) Is Nothing) Then
                RaiseEvent GenTortaLio_MatIssueRowChanged(Me, New GenTortaLio_MatIssueRowChangeEvent(CType(e.Row,GenTortaLio_MatIssueRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GenTortaLio_MatIssueRowChangingEvent) Is Nothing) Then
                RaiseEvent GenTortaLio_MatIssueRowChanging(Me, New GenTortaLio_MatIssueRowChangeEvent(CType(e.Row,GenTortaLio_MatIssueRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GenTortaLio_MatIssueRowDeletedEvent) Is Nothing) Then
                RaiseEvent GenTortaLio_MatIssueRowDeleted(Me, New GenTortaLio_MatIssueRowChangeEvent(CType(e.Row,GenTortaLio_MatIssueRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GenTortaLio_MatIssueRowDeletingEvent) Is Nothing) Then
                RaiseEvent GenTortaLio_MatIssueRowDeleting(Me, New GenTortaLio_MatIssueRowChangeEvent(CType(e.Row,GenTortaLio_MatIssueRow), e.Action))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GenTortaLio_MatIssueRow
        Inherits Global.System.Data.DataRow
        
        Private tableGenTortaLio_MatIssue As GenTortaLio_MatIssueDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenTortaLio_MatIssue = CType(Me.Table,GenTortaLio_MatIssueDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dIssueDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGenTortaLio_MatIssue.dIssueDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dIssueDate' in table 'GenTortaLio_MatIssue' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTortaLio_MatIssue.dIssueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSellStore() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenTortaLio_MatIssue.nSellStoreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSellStore' in table 'GenTortaLio_MatIssue' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTortaLio_MatIssue.nSellStoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCompCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenTortaLio_MatIssue.nCompCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCompCode' in table 'GenTortaLio_MatIssue' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTortaLio_MatIssue.nCompCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nUserID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGenTortaLio_MatIssue.nUserIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nUserID' in table 'GenTortaLio_MatIssue' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTortaLio_MatIssue.nUserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nForStore() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGenTortaLio_MatIssue.nForStoreColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nForStore' in table 'GenTortaLio_MatIssue' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTortaLio_MatIssue.nForStoreColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class GenTortaLio_MatIssueRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GenTortaLio_MatIssueRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As GenTortaLio_MatIssueRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As GenTortaLio_MatIssueRow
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class GenTortaLio_ProDataTable
        Inherits Global.System.Data.TypedTableBase(Of GenTortaLio_ProRow)
        
        Private columnnProCode As Global.System.Data.DataColumn
        
        Private columndIssueDate As Global.System.Data.DataColumn
        
        Private columnnItCode As Global.System.Data.DataColumn
        
        Private columncReson As Global.System.Data.DataColumn
        
        Private columnnQty As Global.System.Data.DataColumn
        
        Private columnnSellStore As Global.System.Data.DataColumn
        
        Private columnnCompCode As Global.System.Data.DataColumn
        
        Private columnnUserID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GenTortaLio_Pro"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dIssueDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndIssueDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nSellStoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnSellStore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nCompCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCompCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GenTortaLio_ProRow
            Get
                Return CType(Me.Rows(index),GenTortaLio_ProRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GenTortaLio_ProRowChanging As GenTortaLio_ProRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GenTortaLio_ProRowChanged As GenTortaLio_ProRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GenTortaLio_ProRowDeleting As GenTortaLio_ProRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GenTortaLio_ProRowDeleted As GenTortaLio_ProRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnProCode = MyBase.Columns("nProCode")
            Me.columndIssueDate = MyBase.Columns("dIssueDate")
            Me.columnnItCode = MyBase.Columns("nItCode")
            Me.columncReson = MyBase.Columns("cReson")
            Me.columnnQty = MyBase.Columns("nQty")
            Me.columnnSellStore = MyBase.Columns("nSellStore")
            Me.columnnCompCode = MyBase.Columns("nCompCode")
            Me.columnnUserID = MyBase.Columns("nUserID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnProCode = New Global.System.Data.DataColumn("nProCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnProCode)
            Me.columndIssueDate = New Global.System.Data.DataColumn("dIssueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndIssueDate)
            Me.columnnItCode = New Global.System.Data.DataColumn("nItCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnItCode)
            Me.columncReson = New Global.System.Data.DataColumn("cReson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncReson)
            Me.columnnQty = New Global.System.Data.DataColumn("nQty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnQty)
            Me.columnnSellStore = New Global.System.Data.DataColumn("nSellStore", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnSellStore)
            Me.columnnCompCode = New Global.System.Data.DataColumn("nCompCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCompCode)
            Me.columnnUserID = New Global.System.Data.DataColumn("nUserID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnUserID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnProCode}, true))
            Me.columnnProCode.AutoIncrement = true
            Me.columnnProCode.AutoIncrementSeed = -1
            Me.columnnProCode.AutoIncrementStep = -1
            Me.columnnProCode.AllowDBNull = false
            Me.columnnProCode.ReadOnly = true
            Me.columnnProCode.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GenTortaLio_ProRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GenTortaLio_ProRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GenTortaLio_ProRowChangedEvent) Is Nothing) Then
                RaiseEvent GenTortaLio_ProRowChanged(Me, New GenTortaLio_ProRowChangeEvent(CType(e.Row,GenTortaLio_ProRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GenTortaLio_ProRowChangingEvent) Is Nothing) Then
                RaiseEvent GenTortaLio_ProRowChanging(Me, New GenTortaLio_ProRowChangeEvent(CType(e.Row,GenTortaLio_ProRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GenTortaLio_ProRowDeletedEvent) Is Nothing) Then
                RaiseEvent GenTortaLio_ProRowDeleted(Me, New GenTortaLio_ProRowChangeEvent(CType(e.Row,GenTortaLio_ProRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GenTortaLio_ProRowDeletingEvent) Is Nothing) Then
                RaiseEvent GenTortaLio_ProRowDeleting(Me, New GenTortaLio_ProRowChangeEvent(CType(e.Row,GenTortaLio_ProRow), e.Action))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GenTortaLio_ProRow
        Inherits Global.System.Data.DataRow
        
        Private tableGenTortaLio_Pro As GenTortaLio_ProDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenTortaLio_Pro = CType(Me.Table,GenTortaLio_ProDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dIssueDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGenTortaLio_Pro.dIssueDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dIssueDate' in table 'GenTortaLio_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTortaLio_Pro.dIssueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSellStore() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenTortaLio_Pro.nSellStoreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSellStore' in table 'GenTortaLio_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTortaLio_Pro.nSellStoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCompCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenTortaLio_Pro.nCompCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCompCode' in table 'GenTortaLio_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTortaLio_Pro.nCompCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nUserID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGenTortaLio_Pro.nUserIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nUserID' in table 'GenTortaLio_Pro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenTortaLio_Pro.nUserIDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class GenTortaLio_ProRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GenTortaLio_ProRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As GenTortaLio_ProRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As GenTortaLio_ProRow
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Gen_DayCloseDataTable
        Inherits Global.System.Data.TypedTableBase(Of Gen_DayCloseRow)
        
        Private columnnDayClose As Global.System.Data.DataColumn
        
        Private columnnItCode As Global.System.Data.DataColumn
        
        Private columnnCloseQty As Global.System.Data.DataColumn
        
        Private columnnInQty As Global.System.Data.DataColumn
        
        Private columnnOutQty As Global.System.Data.DataColumn
        
        Private columnnDayCloseCode As Global.System.Data.DataColumn
        
        Private columnnDisposeQty As Global.System.Data.DataColumn
        
        Private columncItName As Global.System.Data.DataColumn
        
        Private columncItUnit As Global.System.Data.DataColumn
        
        Private columnnActive As Global.System.Data.DataColumn
        
        Private columnnTrnIn As Global.System.Data.DataColumn
        
        Private columnnOp As Global.System.Data.DataColumn
        
        Private columnnTrnOut As Global.System.Data.DataColumn
        
        Private columnnMatIssue As Global.System.Data.DataColumn
        
        Private columnnSales As Global.System.Data.DataColumn
        
        Private columnnPrice As Global.System.Data.DataColumn
        
        Private columnnTotalSalAmt As Global.System.Data.DataColumn
        
        Private columnnSellStore As Global.System.Data.DataColumn
        
        Private columnnPro As Global.System.Data.DataColumn
        
        Private columnnDiscAmt As Global.System.Data.DataColumn
        
        Private columnnActual As Global.System.Data.DataColumn
        
        Private columnnDiff As Global.System.Data.DataColumn
        
        Private columnnDiffCode As Global.System.Data.DataColumn
        
        Private columncReason As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Gen_DayClose"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nItCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnItCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nCloseQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCloseQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nInQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnInQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nOutQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnOutQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nDayCloseCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnDayCloseCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nDisposeQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnDisposeQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cItNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncItName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cItUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncItUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nTrnInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTrnIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nOpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnOp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nTrnOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTrnOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nMatIssueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnMatIssue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnSales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nTotalSalAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTotalSalAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nProColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nDiscAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnDiscAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nActualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnActual
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnDiff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nDiffCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnDiffCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cReasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncReason
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Gen_DayCloseRow
            Get
                Return CType(Me.Rows(index),Gen_DayCloseRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_DayCloseRowChanging As Gen_DayCloseRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_DayCloseRowChanged As Gen_DayCloseRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_DayCloseRowDeleting As Gen_DayCloseRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_DayCloseRowDeleted As Gen_DayCloseRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGen_DayCloseRow(ByVal nItCode As Long, ByVal nCloseQty As Double, ByVal nInQty As Double, ByVal nOutQty As Double, ByVal nDayCloseCode As Long, ByVal nDisposeQty As Double, ByVal cItName As String, ByVal cItUnit As String, ByVal nActive As Integer, ByVal nTrnIn As Double, ByVal nOp As Double, ByVal nTrnOut As Double, ByVal nMatIssue As Double, ByVal nSales As Double, ByVal nPrice As Double, ByVal nTotalSalAmt As Double, ByVal nSellStore As Long, ByVal nPro As Double, ByVal nDiscAmt As Double, ByVal nActual As Double, ByVal nDiff As Double, ByVal nDiffCode As Long, ByVal cReason As String) As Gen_DayCloseRow
            Dim rowGen_DayCloseRow As Gen_DayCloseRow = CType(Me.NewRow,Gen_DayCloseRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, nItCode, nCloseQty, nInQty, nOutQty, nDayCloseCode, nDisposeQty, cItName, cItUnit, nActive, nTrnIn, nOp, nTrnOut, nMatIssue, nSales, nPrice, nTotalSalAmt, nSellStore, nPro, nDiscAmt, nActual, nDiff, nDiffCode, cReason}
            rowGen_DayCloseRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGen_DayCloseRow)
            Return rowGen_DayCloseRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnDayClose = MyBase.Columns("nDayClose")
            Me.columnnItCode = MyBase.Columns("nItCode")
            Me.columnnCloseQty = MyBase.Columns("nCloseQty")
            Me.columnnInQty = MyBase.Columns("nInQty")
            Me.columnnOutQty = MyBase.Columns("nOutQty")
            Me.columnnDayCloseCode = MyBase.Columns("nDayCloseCode")
            Me.columnnDisposeQty = MyBase.Columns("nDisposeQty")
            Me.columncItName = MyBase.Columns("cItName")
            Me.columncItUnit = MyBase.Columns("cItUnit")
            Me.columnnActive = MyBase.Columns("nActive")
            Me.columnnTrnIn = MyBase.Columns("nTrnIn")
            Me.columnnOp = MyBase.Columns("nOp")
            Me.columnnTrnOut = MyBase.Columns("nTrnOut")
            Me.columnnMatIssue = MyBase.Columns("nMatIssue")
            Me.columnnSales = MyBase.Columns("nSales")
            Me.columnnPrice = MyBase.Columns("nPrice")
            Me.columnnTotalSalAmt = MyBase.Columns("nTotalSalAmt")
            Me.columnnSellStore = MyBase.Columns("nSellStore")
            Me.columnnPro = MyBase.Columns("nPro")
            Me.columnnDiscAmt = MyBase.Columns("nDiscAmt")
            Me.columnnActual = MyBase.Columns("nActual")
            Me.columnnDiff = MyBase.Columns("nDiff")
            Me.columnnDiffCode = MyBase.Columns("nDiffCode")
            Me.columncReason = MyBase.Columns("cReason")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnDayClose = New Global.System.Data.DataColumn("nDayClose", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDayClose)
            Me.columnnItCode = New Global.System.Data.DataColumn("nItCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnItCode)
            Me.columnnCloseQty = New Global.System.Data.DataColumn("nCloseQty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCloseQty)
            Me.columnnInQty = New Global.System.Data.DataColumn("nInQty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnInQty)
            Me.columnnOutQty = New Global.System.Data.DataColumn("nOutQty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnOutQty)
            Me.columnnDayCloseCode = New Global.System.Data.DataColumn("nDayCloseCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDayCloseCode)
            Me.columnnDisposeQty = New Global.System.Data.DataColumn("nDisposeQty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDisposeQty)
            Me.columncItName = New Global.System.Data.DataColumn("cItName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncItName)
            Me.columncItUnit = New Global.System.Data.DataColumn("cItUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncItUnit)
            Me.columnnActive = New Global.System.Data.DataColumn("nActive", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnActive)
            Me.columnnTrnIn = New Global.System.Data.DataColumn("nTrnIn", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTrnIn)
            Me.columnnOp = New Global.System.Data.DataColumn("nOp", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnOp)
            Me.columnnTrnOut = New Global.System.Data.DataColumn("nTrnOut", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTrnOut)
            Me.columnnMatIssue = New Global.System.Data.DataColumn("nMatIssue", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnMatIssue)
            Me.columnnSales = New Global.System.Data.DataColumn("nSales", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnSales)
            Me.columnnPrice = New Global.System.Data.DataColumn("nPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPrice)
            Me.columnnTotalSalAmt = New Global.System.Data.DataColumn("nTotalSalAmt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTotalSalAmt)
            Me.columnnSellStore = New Global.System.Data.DataColumn("nSellStore", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnSellStore)
            Me.columnnPro = New Global.System.Data.DataColumn("nPro", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPro)
            Me.columnnDiscAmt = New Global.System.Data.DataColumn("nDiscAmt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDiscAmt)
            Me.columnnActual = New Global.System.Data.DataColumn("nActual", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnActual)
            Me.columnnDiff = New Global.System.Data.DataColumn("nDiff", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDiff)
            Me.columnnDiffCode = New Global.System.Data.DataColumn("nDiffCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDiffCode)
            Me.columncReason = New Global.System.Data.DataColumn("cReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncReason)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnDayClose}, true))
            Me.columnnDayClose.AutoIncrement = true
            Me.columnnDayClose.AutoIncrementSeed = -1
            Me.columnnDayClose.AutoIncrementStep = -1
            Me.columnnDayClose.AllowDBNull = false
            Me.columnnDayClose.ReadOnly = true
            Me.columnnDayClose.Unique = true
            Me.columnnDiscAmt.DefaultValue = CType(0R,Object)
            Me.columnnDiffCode.DefaultValue = CType(0,Object)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Gen_DayCloseRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Gen_DayCloseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Gen_DayCloseRowChangedEvent) Is Nothing) Then
                RaiseEvent Gen_DayCloseRowChanged(Me, New Gen_DayCloseRowChangeEvent(CType(e.Row,Gen_DayCloseRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Gen_DayCloseRowChangingEvent) Is Nothing) Then
                RaiseEvent Gen_DayCloseRowChanging(Me, New Gen_DayCloseRowChangeEvent(CType(e.Row,Gen_DayCloseRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Gen_DayCloseRowDeletedEvent) Is Nothing) Then
                RaiseEvent Gen_DayCloseRowDeleted(Me, New Gen_DayCloseRowChangeEvent(CType(e.Row,Gen_DayCloseRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Gen_DayCloseRowDeletingEvent) Is Nothing) Then
                RaiseEvent Gen_DayCloseRowDeleting(Me, New Gen_DayCloseRowChangeEvent(CType(e.Row,Gen_DayCloseRow), e.Action))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Gen_DayCloseRow
        Inherits Global.System.Data.DataRow
        
        Private tableGen_DayClose As Gen_DayCloseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGen_DayClose = CType(Me.Table,Gen_DayCloseDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItCode() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGen_DayClose.nItCodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItCode' in table 'Gen_DayClose' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DayClose.nItCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCloseQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_DayClose.nCloseQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCloseQty' in table 'Gen_DayClose' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DayClose.nCloseQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nInQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_DayClose.nInQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nInQty' in table 'Gen_DayClose' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DayClose.nInQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nOutQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_DayClose.nOutQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nOutQty' in table 'Gen_DayClose' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DayClose.nOutQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDayCloseCode() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGen_DayClose.nDayCloseCodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDayCloseCode' in table 'Gen_DayClose' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DayClose.nDayCloseCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDisposeQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_DayClose.nDisposeQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDisposeQty' in table 'Gen_DayClose' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DayClose.nDisposeQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_DayClose.cItNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItName' in table 'Gen_DayClose' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DayClose.cItNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_DayClose.cItUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItUnit' in table 'Gen_DayClose' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DayClose.cItUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nTrnIn() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_DayClose.nTrnInColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nTrnIn' in table 'Gen_DayClose' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DayClose.nTrnInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nOp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_DayClose.nOpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nOp' in table 'Gen_DayClose' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DayClose.nOpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nTrnOut() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_DayClose.nTrnOutColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nTrnOut' in table 'Gen_DayClose' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DayClose.nTrnOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nMatIssue() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_DayClose.nMatIssueColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nMatIssue' in table 'Gen_DayClose' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DayClose.nMatIssueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSales() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_DayClose.nSalesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSales' in table 'Gen_DayClose' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DayClose.nSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPrice() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_DayClose.nPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPrice' in table 'Gen_DayClose' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DayClose.nPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nTotalSalAmt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_DayClose.nTotalSalAmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nTotalSalAmt' in table 'Gen_DayClose' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DayClose.nTotalSalAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPro() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_DayClose.nProColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPro' in table 'Gen_DayClose' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DayClose.nProColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDiscAmt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_DayClose.nDiscAmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDiscAmt' in table 'Gen_DayClose' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DayClose.nDiscAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nActual() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_DayClose.nActualColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nActual' in table 'Gen_DayClose' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DayClose.nActualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDiff() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGen_DayClose.nDiffColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDiff' in table 'Gen_DayClose' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DayClose.nDiffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDiffCode() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGen_DayClose.nDiffCodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDiffCode' in table 'Gen_DayClose' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DayClose.nDiffCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cReason() As String
            Get
                Try 
                    Return CType(Me(Me.tableGen_DayClose.cReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cReason' in table 'Gen_DayClose' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGen_DayClose.cReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscItUnitNull() As Boolean
            Return Me.IsNull(Me.tableGen_DayClose.cItUnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnDiffNull() As Boolean
            Return Me.IsNull(Me.tableGen_DayClose.nDiffColumn)
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class Gen_DayCloseRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Gen_DayCloseRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Gen_DayCloseRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As Gen_DayCloseRow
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
